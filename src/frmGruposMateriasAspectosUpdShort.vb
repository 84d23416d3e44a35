' A Windows form that shows one group-subject-aspect record and saves its four period percentages,
' status and include-in-average flag. On load it fills the lookup lists from table adapters. When
' the action label reads "MODIFICAR", it then reads the record whose id is in lblId into the
' controls. Saving sends the edited values to a stored procedure and closes the form. The shared
' connection is opened and closed again within each database step.
Imports System.Data.SqlClient

Public Class frmGruposMateriasAspectosUpdShort

    ''' <summary>
    ''' One connection serves both the load and the save. Each opens it only when closed and
    ''' closes it again when done, even after an exception.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Returns True in every case, so the save in btnGuardar_Click always continues past this
    ''' check.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        Dim valRes As Boolean
        valRes = True

        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return valRes

    End Function


    Public Sub CargarDatos()

        Dim tmp As SqlCommand
        Dim lector As SqlDataReader = Nothing


        Try

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            'aspecto_mat_id, asignacion_id, grupo_id, grupo_dsc, aspecto_id, aspecto_dsc, valor_zona_p1, valor_zona_p2, valor_zona_p3, valor_zona_p4, estatus_id, estatus_dsc, ciclo_id, ciclo_dsc, colegio_id, materia_id, materia_dsc, incluir_promedio
            tmp = New SqlCommand("select aspecto_mat_id, asignacion_id, grupo_id, grupo_dsc, aspecto_id, aspecto_dsc, valor_zona_p1, valor_zona_p2, valor_zona_p3, valor_zona_p4, estatus_id, estatus_dsc, ciclo_id, ciclo_dsc, colegio_id, materia_id, " _
                                    & "materia_dsc, incluir_promedio from Vw_Consulta_Grupos_Materias_Aspectos where aspecto_mat_id = @aspecto_mat_id", sqlConnection1)
            ' CInt throws when lblId holds non-numeric text; the Catch below shows the message and
            ' the controls stay as Load left them.
            tmp.Parameters.Add("@aspecto_mat_id", SqlDbType.Int).Value = CInt(lblId.Text)

            lector = tmp.ExecuteReader()

            ' Columns are read by ordinal, so the select list order matters: 15 materia_id, 12
            ' ciclo_id, 4 aspecto_id, 2 grupo_id, 10 estatus_id, 6 to 9 valor_zona_p1 to p4, 17
            ' incluir_promedio. If no row matches, the loop never runs and the percentages keep
            ' the Nothing set in Load.
            While lector.Read()
                ListaMaterias.Value = IIf(IsDBNull(lector(15)), Nothing, lector(15))
                ListaCiclos.Value = IIf(IsDBNull(lector(12)), Nothing, lector(12))
                ListaAspectos.Value = IIf(IsDBNull(lector(4)), Nothing, lector(4))
                ListaGrupos.Value = IIf(IsDBNull(lector(2)), Nothing, lector(2))
                ListaEstatus.Value = IIf(IsDBNull(lector(10)), Nothing, lector(10))

                txtPctP1.Value = IIf(IsDBNull(lector(6)), Nothing, lector(6))
                txtPctP2.Value = IIf(IsDBNull(lector(7)), Nothing, lector(7))
                txtPctP3.Value = IIf(IsDBNull(lector(8)), Nothing, lector(8))
                txtPctP4.Value = IIf(IsDBNull(lector(9)), Nothing, lector(9))

                ' A null incluir_promedio becomes CBool(Nothing), which is False, so the box is
                ' left unchecked.
                checkIncluirPromedio.Checked = CBool(IIf(IsDBNull(lector(17)), Nothing, lector(17)))


            End While

            'Cerramos la conexión para evitar bloqueos
            sqlConnection1.Close()

            ' A stored percentage of 0 or null is shown as an empty field; for example, p2 = 0
            ' displays blank, not "0".
            If IsDBNull(txtPctP1.Value) OrElse txtPctP1.Value = 0 Then txtPctP1.Value = Nothing
            If IsDBNull(txtPctP2.Value) OrElse txtPctP2.Value = 0 Then txtPctP2.Value = Nothing
            If IsDBNull(txtPctP3.Value) OrElse txtPctP3.Value = 0 Then txtPctP3.Value = Nothing
            If IsDBNull(txtPctP4.Value) OrElse txtPctP4.Value = 0 Then txtPctP4.Value = Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike; closing an already closed SqlConnection does
            ' nothing, so the earlier Close is harmless.
            If lector IsNot Nothing Then lector.Close()
            sqlConnection1.Close()
        End Try

    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub frmGruposMateriasAspectosUpdShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Try

            If e.KeyCode = Keys.F2 Then
                Me.btnGuardar.PerformClick()
            End If

            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

            If e.KeyCode = Keys.Enter Then
                ' Enter moves focus to the next control, as Tab would.
                SendKeys.SendWait("{TAB}")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frmGruposMateriasAspectosUpdShort_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The lookup tables are filled before CargarDatos, so the ids it assigns to the lists
            ' have rows to match.
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)
            Me.GruposTableAdapter.Fill(Me.ConfiguracionGeneralDS.Grupos)
            Me.MateriasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Materias)
            Me.Aspectos_EvaluacionTableAdapter.Fill(Me.ConfiguracionGeneralDS.Aspectos_Evaluacion)
            Me.EstatusTableAdapter.FillByCA(Me.SoporteDS.Estatus)

            txtPctP1.Value = Nothing
            txtPctP2.Value = Nothing
            txtPctP3.Value = Nothing
            txtPctP4.Value = Nothing

            ' Only "MODIFICAR" loads an existing record; "AGREGAR" leaves the percentages empty.
            If lblAccion.Text = "AGREGAR" Then


            ElseIf lblAccion.Text = "MODIFICAR" Then

                Call CargarDatos()

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim tmpCommand As SqlCommand

        Try

            ' Only the "MODIFICAR" branch writes anything; with "AGREGAR" the click does nothing
            ' and the form stays open.
            If lblAccion.Text = "AGREGAR" Then

            ElseIf lblAccion.Text = "MODIFICAR" Then

                If Not f_valida_ingreso() Then
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                tmpCommand = New SqlCommand
                tmpCommand.Connection = sqlConnection1

                tmpCommand.CommandText = "sp_grupo_materia_aspecto_actualiza_pct"
                tmpCommand.CommandType = CommandType.StoredProcedure

                tmpCommand.Parameters.Add("@aspecto_mat_id", SqlDbType.Int)
                tmpCommand.Parameters.Add("@p1", SqlDbType.Decimal)
                tmpCommand.Parameters.Add("@p2", SqlDbType.Decimal)
                tmpCommand.Parameters.Add("@p3", SqlDbType.Decimal)
                tmpCommand.Parameters.Add("@p4", SqlDbType.Decimal)
                ' The status id is sent as a two-character code, taken from the status list's
                ' value.
                tmpCommand.Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                tmpCommand.Parameters.Add("@incluir_promedio", SqlDbType.Bit)

                ' Val returns 0 for non-numeric text instead of throwing, unlike the CInt used in
                ' CargarDatos.
                tmpCommand.Parameters("@aspecto_mat_id").Value = Val(lblId.Text)
                tmpCommand.Parameters("@p1").Value = txtPctP1.Value
                tmpCommand.Parameters("@p2").Value = txtPctP2.Value
                tmpCommand.Parameters("@p3").Value = txtPctP3.Value
                tmpCommand.Parameters("@p4").Value = txtPctP4.Value
                tmpCommand.Parameters("@estatus_id").Value = ListaEstatus.Value
                tmpCommand.Parameters("@incluir_promedio").Value = checkIncluirPromedio.Checked

                tmpCommand.ExecuteNonQuery()

                'Cerramos la conexión para evitar bloqueos
                sqlConnection1.Close()

                ' Reached only after ExecuteNonQuery succeeds; on an exception the Catch shows the
                ' error and the form stays open.
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")

                Me.Close()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlConnection1.Close()
        End Try
    End Sub
End Class
