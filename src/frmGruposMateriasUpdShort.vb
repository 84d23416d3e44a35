' Edits the four period weights of one group-subject assignment, whose id sits in lblId. The load
' handler fills the subject, group and cycle lookups and, in MODIFICAR mode, calls CargarDatos to
' show the stored weights as percentages. Each weight's ValueChanged handler refreshes txtPctFinal
' with their sum. Saving sends the four control values and the id to a stored procedure, and every
' database call shares the one connection field.
Imports System.Data.SqlClient
Public Class frmGruposMateriasUpdShort
    ''' <summary>
    ''' Shared by CargarDatos and btnGuardar_Click, each of which opens the connection only if it is
    ''' closed and closes it when done.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Saving goes on only when this returns True, and retorno starts as True.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        Dim retorno As Boolean = True
        Try

            'Return True si la información es correcta

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Reads the assignment by id. If the view returns several rows, the last row's values remain;
    ''' if it returns none, the controls keep their current values.
    ''' </summary>
    Public Sub CargarDatos()
        Try

            Dim str_sql As String
            Dim myCommand As SqlCommand
            Dim objReader As SqlDataReader

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            ' CInt throws on a non-numeric id, and the Catch below closes the connection and shows
            ' the message.
            str_sql = "select asignacion_id, materia_id, materia_dsc, grupo_id, grupo_dsc, ciclo_id, ciclo_dsc, " & _
                      " p1, p2, p3, p4" & _
                      " from Vw_Consulta_Grupos_Materias where asignacion_id = " & CInt(lblId.Text)

            myCommand = New SqlCommand(str_sql, sqlConnection1)

            objReader = myCommand.ExecuteReader()

            ' Column positions follow the select list: 1 is the subject, 3 the group, 5 the cycle
            ' and 7 to 10 the weights p1 to p4.
            Do While objReader.Read
                ListaMaterias.Value = IIf(IsDBNull(objReader(1)), Nothing, objReader(1))
                ListaCiclos.Value = IIf(IsDBNull(objReader(5)), Nothing, objReader(5))
                ListaGrupos.Value = IIf(IsDBNull(objReader(3)), Nothing, objReader(3))
                ' If short-circuits, so the multiplication is skipped for DBNull. A stored 0.25
                ' shows as 25.
                txtPctP1.Value = If(IsDBNull(objReader(7)), Nothing, objReader(7) * 100)
                txtPctP2.Value = If(IsDBNull(objReader(8)), Nothing, objReader(8) * 100)
                txtPctP3.Value = If(IsDBNull(objReader(9)), Nothing, objReader(9) * 100)
                txtPctP4.Value = If(IsDBNull(objReader(10)), Nothing, objReader(10) * 100)

            Loop

            sqlConnection1.Close()

            ' A weight stored as 0 becomes 0 after scaling and is cleared here, so it shows blank;
            ' PctOrZero still counts it as 0 in the total.
            If PctOrZero(txtPctP1.Value) = 0 Then txtPctP1.Value = Nothing
            If PctOrZero(txtPctP2.Value) = 0 Then txtPctP2.Value = Nothing
            If PctOrZero(txtPctP3.Value) = 0 Then txtPctP3.Value = Nothing
            If PctOrZero(txtPctP4.Value) = 0 Then txtPctP4.Value = Nothing

        Catch ex As Exception
            sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frmGruposMateriasUpdShort_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' F2 runs the same path as clicking Guardar.
            If e.KeyCode = Keys.F2 Then
                btnGuardar.PerformClick()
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

    Private Sub frmGruposMateriasUpdShort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)
            Me.GruposTableAdapter.Fill(Me.ConfiguracionGeneralDS.Grupos)
            Me.MateriasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Materias)

            txtPctP1.Value = Nothing
            txtPctP2.Value = Nothing
            txtPctP3.Value = Nothing
            txtPctP4.Value = Nothing

            If lblAccion.Text = "AGREGAR" Then

            ElseIf lblAccion.Text = "MODIFICAR" Then
                Call CargarDatos()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Try


            If lblAccion.Text = "AGREGAR" Then

            ElseIf lblAccion.Text = "MODIFICAR" Then

                ' A False result leaves the form open without writing anything.
                If Not f_valida_ingreso() Then
                    'Validación de la Información
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                Dim myCommand As New SqlCommand()

                myCommand.Connection = sqlConnection1
                myCommand.CommandText = "sp_grupo_materia_actualiza"
                myCommand.CommandType = CommandType.StoredProcedure

                myCommand.Parameters.Add("@asignacion_id", SqlDbType.Int)
                myCommand.Parameters.Add("@p1", SqlDbType.Decimal)
                myCommand.Parameters.Add("@p2", SqlDbType.Decimal)
                myCommand.Parameters.Add("@p3", SqlDbType.Decimal)
                myCommand.Parameters.Add("@p4", SqlDbType.Decimal)

                ' Unlike CInt in CargarDatos, Val does not throw; non-numeric text gives 0.
                myCommand.Parameters("@asignacion_id").Value = Val(lblId.Text)
                ' The weights go to the procedure exactly as displayed, for example 25 rather than
                ' 0.25, and a blank control passes Nothing.
                myCommand.Parameters("@p1").Value = txtPctP1.Value
                myCommand.Parameters("@p2").Value = txtPctP2.Value
                myCommand.Parameters("@p3").Value = txtPctP3.Value
                myCommand.Parameters("@p4").Value = txtPctP4.Value

                myCommand.ExecuteNonQuery()
                sqlConnection1.Close()
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtPctP1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPctP1.ValueChanged
        ' Each of the four weight handlers recomputes the whole total, so any single change keeps
        ' txtPctFinal current. For example, 30, blank, 30 and 40 give 100.
        txtPctFinal.Value = SumaPct()
    End Sub

    Private Sub txtPctP2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPctP2.ValueChanged
        txtPctFinal.Value = SumaPct()
    End Sub

    Private Sub txtPctP3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPctP3.ValueChanged
        txtPctFinal.Value = SumaPct()
    End Sub

    Private Sub txtPctP4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPctP4.ValueChanged
        txtPctFinal.Value = SumaPct()
    End Sub

    Private Function SumaPct() As Decimal
        Return PctOrZero(txtPctP1.Value) + PctOrZero(txtPctP2.Value) + PctOrZero(txtPctP3.Value) + PctOrZero(txtPctP4.Value)
    End Function

    ''' <summary>
    ''' Treats Nothing or DBNull as 0. Anything else goes through CDec, which throws on text it
    ''' cannot convert.
    ''' </summary>
    Private Function PctOrZero(v As Object) As Decimal
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return CDec(v)
    End Function

    Private Sub btnMaestros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaestros.Click
        Try
            Dim form_cons_usr As New frmConsultaUsuarios

            form_cons_usr.Text = "CONSULTA MAESTROS"
            Call form_cons_usr.ShowDialog()

            ' The lookup form returns its selection in Tag. Nothing means no selection was made,
            ' so ListaMaestros keeps its value.
            If IsNothing(form_cons_usr.Tag) Then
                Exit Sub
            Else
                ListaMaestros.Value = form_cons_usr.Tag
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
