' Links teachers chosen in a grid to one coordinator by calling a stored procedure once per
' selected row. Load fills the grid from the typed dataset. Guardar, by button or F2, then
' confirms, checks that rows are selected, opens the shared connection, inserts each pairing and
' closes the form. Saving acts only while lblAccion reads "AGREGAR", and the form's Tag must hold
' the coordinator id.
Imports System.Data.SqlClient

Public Class frmCoordinadoresMaestrosAdd

    ''' <summary>
    ''' One connection serves the whole form: the save opens it only when closed, and its Finally
    ''' closes it even after a failed insert.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    Private Function f_valida_ingreso() As Boolean
        ' Starts True, so an exception caught below still lets the save continue; only an empty
        ' selection returns False.
        f_valida_ingreso = True
        Try

            If Vw_Consulta_MaestrosUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar al menos un maestro", MsgBoxStyle.Information, "Verifique")
                f_valida_ingreso = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Function

    Private Sub frmCoordinadoresMaestrosAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Vw_Consulta_MaestrosTableAdapter.Fill(Me.SeguridadDS.Vw_Consulta_Maestros)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ' KeyPreview is on and the buttons read "Guardar (F2)" and "Salir (ESC)".
    Private Sub frmCoordinadoresMaestrosAdd_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        Dim respuesta As Integer
        Dim command As SqlCommand
        Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow

        Try

            If Me.lblAccion.Text = "AGREGAR" Then
                respuesta = 0
                ' The question comes before validation, so an empty selection is still asked to
                ' confirm first.
                respuesta = MsgBox("Confirma la asignación de maestros", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirme el proceso")
                If respuesta = MsgBoxResult.Yes Then

                    If Not f_valida_ingreso() Then
                        Exit Sub
                    End If

                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If

                    ' Each selected row is its own call with no enclosing transaction: if the
                    ' third of five inserts fails, the first two stay saved.
                    For Each row In Me.Vw_Consulta_MaestrosUltraGrid.Selected.Rows

                        command = New SqlCommand
                        command.Connection = sqlConnection1
                        command.CommandText = "sp_coordinador_maestro_inserta"
                        command.CommandType = CommandType.StoredProcedure
                        command.Parameters.Add("@coordinador_id", SqlDbType.Int)
                        command.Parameters.Add("@maestro_id", SqlDbType.Int)
                        ' Tag must convert to Integer, or the save fails before
                        ' any insert.
                        command.Parameters.Item("@coordinador_id").Value = CInt(Me.Tag)
                        command.Parameters.Item("@maestro_id").Value = row.Cells("maestro_id").Value
                        command.ExecuteNonQuery()
                    Next

                    ' Finally closes again; a second Close on a closed SqlConnection does nothing.
                    sqlConnection1.Close()
                    MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                    Me.Close()
                End If

            ElseIf Me.lblAccion.Text = "MODIFICAR" Then

            End If

        Catch ex As Exception
            ' On error the form stays open with its selection intact, so the user can retry.
            MsgBox(ex.Message)
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

End Class
