Imports System.Data.SqlClient

''' <summary>
''' Adds an evaluation aspect, with its zone value in each period, to a subject of a group
''' (Grupos_Materias_Aspectos). The caller sets lblAccion to "AGREGAR" before the form loads.
''' </summary>
Public Class frmGruposMateriasAspectosAddShort

    ''' <summary>
    ''' Connection shared by the steps of btnGuardar_Click; it is opened only when closed, and it is
    ''' closed again on each way out: after the insert, when the subject has no assignment in the
    ''' group, and in the Catch.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Checks the group, the subject and the aspect in that order and stops at the first empty one
    ''' with its own message. Any exception during the checks also returns False, so
    ''' btnGuardar_Click inserts nothing after a failed check.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        f_valida_ingreso = True
        Try
            If IsNothing(ListaGrupos.Value) Then
                MsgBox("Debe seleccionar un grupo", MsgBoxStyle.Information, "Verifique")
                Return False
            End If
            If IsNothing(ListaMaterias.Value) Then
                MsgBox("Debe seleccionar una materia", MsgBoxStyle.Information, "Verifique")
                Return False
            End If
            If IsNothing(ListaAspectos.Value) Then
                MsgBox("Debe seleccionar un aspecto", MsgBoxStyle.Information, "Verifique")
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' F2 goes through btnGuardar_Click with its validation, just as the button does; Escape closes
    ''' the form without saving.
    ''' </summary>
    Private Sub frmGruposMateriasAspectosAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then Me.btnGuardar.PerformClick()
            If e.KeyCode = Keys.Escape Then Me.Close()
            ' KeyPreview is on, so Enter moves focus to the next control.
            If e.KeyCode = Keys.Enter Then SendKeys.SendWait("{TAB}")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the cycle, subject and aspect lookups, then empties the four period values. A period
    ''' left empty is stored as NULL by the If(..., DBNull.Value) parameters in btnGuardar_Click;
    ''' include in average starts checked.
    ''' </summary>
    Private Sub frmGruposMateriasAspectosAddShort_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)
            Me.MateriasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Materias)
            Me.Aspectos_EvaluacionTableAdapter.Fill(Me.ConfiguracionGeneralDS.Aspectos_Evaluacion)

            txtPctP1.Value = Nothing
            txtPctP2.Value = Nothing
            txtPctP3.Value = Nothing
            txtPctP4.Value = Nothing
            checkIncluirPromedio.Checked = True

            ' Choosing the cycle fills its groups (ListaCiclos_ValueChanged).
            ListaCiclos.Value = g_ciclo_activo
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the group list with the groups of the chosen cycle. Clearing the cycle exits early
    ''' and leaves the previous group list in place. CShort needs the cycle id to fit in a 16-bit
    ''' integer.
    ''' </summary>
    Private Sub ListaCiclos_ValueChanged(sender As Object, e As EventArgs) Handles ListaCiclos.ValueChanged
        Try
            If IsNothing(ListaCiclos.Value) Then Exit Sub
            Me.Vw_Consulta_GruposTableAdapter.FillByCiclo(Me.ConsultasDS.Vw_Consulta_Grupos, CShort(ListaCiclos.Value))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            ' Any other lblAccion value makes the button do nothing.
            If lblAccion.Text = "AGREGAR" Then

                If Not f_valida_ingreso() Then
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                ' The aspect hangs from the group's assignment of the subject.
                Dim cmdAsignacion As New SqlCommand("SELECT asignacion_id FROM Grupos_Materias WHERE grupo_id = @grupo_id AND materia_id = @materia_id", sqlConnection1)
                cmdAsignacion.Parameters.Add("@grupo_id", SqlDbType.Int).Value = ListaGrupos.Value
                cmdAsignacion.Parameters.Add("@materia_id", SqlDbType.Int).Value = ListaMaterias.Value
                ' ExecuteScalar gives the first column of the first row. It returns Nothing when
                ' no row matches and DBNull when the column is null; both are rejected below. When
                ' several rows match, the first one is used.
                Dim asignacion_id As Object = cmdAsignacion.ExecuteScalar()
                If IsNothing(asignacion_id) OrElse IsDBNull(asignacion_id) Then
                    sqlConnection1.Close()
                    MsgBox("La materia no está asignada al grupo", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If

                Dim tmpCommand As New SqlCommand
                tmpCommand.Connection = sqlConnection1
                tmpCommand.CommandText = "INSERT INTO Grupos_Materias_Aspectos (asignacion_id, aspecto_id, valor_zona_p1, valor_zona_p2, valor_zona_p3, valor_zona_p4, estatus_id, incluir_promedio) " & _
                                         "VALUES (@asignacion_id, @aspecto_id, @p1, @p2, @p3, @p4, @estatus_id, @incluir_promedio)"
                tmpCommand.CommandType = CommandType.Text
                tmpCommand.Parameters.Add("@asignacion_id", SqlDbType.Int).Value = asignacion_id
                tmpCommand.Parameters.Add("@aspecto_id", SqlDbType.Decimal).Value = ListaAspectos.Value
                ' An empty box (Nothing) becomes NULL in the column. For example, P1 = 25 with P2
                ' empty stores valor_zona_p1 = 25 and valor_zona_p2 = NULL.
                tmpCommand.Parameters.Add("@p1", SqlDbType.Decimal).Value = If(txtPctP1.Value, DBNull.Value)
                tmpCommand.Parameters.Add("@p2", SqlDbType.Decimal).Value = If(txtPctP2.Value, DBNull.Value)
                tmpCommand.Parameters.Add("@p3", SqlDbType.Decimal).Value = If(txtPctP3.Value, DBNull.Value)
                tmpCommand.Parameters.Add("@p4", SqlDbType.Decimal).Value = If(txtPctP4.Value, DBNull.Value)
                ' New aspects start active; frmGruposMateriasAspectos activates and deactivates them.
                tmpCommand.Parameters.Add("@estatus_id", SqlDbType.Char, 2).Value = "AC"
                ' Checked stores 1 and unchecked stores 0 in the smallint column.
                tmpCommand.Parameters.Add("@incluir_promedio", SqlDbType.SmallInt).Value = IIf(checkIncluirPromedio.Checked, 1, 0)
                tmpCommand.ExecuteNonQuery()

                sqlConnection1.Close()
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()

            End If
        Catch ex As Exception
            ' Closing a connection that is already closed, or that never opened, raises no error,
            ' so this runs safely whichever step failed.
            sqlConnection1.Close()
            ' A subject of a group holds each aspect once.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub
End Class
