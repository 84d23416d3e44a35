' Shows academic periods in a grid bound to a typed dataset and lets the user set the status of
' one period to active or inactive. On load, table adapters fill the periods and status tables.
' Each button asks for confirmation, reads the id from the first selected grid row, and runs a
' parameterized UPDATE over one connection that the form holds. It then refills the periods table
' so the grid shows the new status. Errors go to a message box whose text depends on words found
' in the exception message.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Public Class frmColegiosPeriodos

    ''' <summary>
    ''' Both buttons use this connection. A handler opens it only when it is closed, and closes it
    ''' after the update or in its Catch, so it stays closed between clicks.
    ''' </summary>
    Private sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Both fills share one Try, so if the periods fill throws, the status table is never filled;
    ''' the form still opens after the message.
    ''' </summary>
    Private Sub frmColegiosPeriodos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Soporte_Periodos_AcademicosTableAdapter.Fill(Me.SoporteDS.Soporte_Periodos_Academicos)
            Me.EstatusTableAdapter.Fill(Me.SoporteDS.Estatus)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Soporte_Periodos_AcademicosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Soporte_Periodos_AcademicosUltraGrid.InitializeLayout
        ' ResizeAllColumns fits the columns to the grid width instead of letting them overflow
        ' sideways.
        Soporte_Periodos_AcademicosUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnActivarPeriodo_Click(sender As Object, e As EventArgs) Handles btnActivarPeriodo.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim periodo_id As String = Nothing
            Dim rptaActivar As Integer = 0
            ' MsgBox returns the pressed button; on Cancel nothing runs except resetting the
            ' cursor below.
            rptaActivar = MsgBox("Confirma la activación del período", vbOKCancel + vbQuestion, "ACTIVACIÓN DE PERÍODOS")
            If rptaActivar = vbOK Then
                ' This check must come before reading Rows(0), which would throw when nothing is
                ' selected.
                If Soporte_Periodos_AcademicosUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar una registro", vbInformation, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                ' The id comes from the first selected row, the same selection the guard above
                ' checks for.
                periodo_id = Soporte_Periodos_AcademicosUltraGrid.Selected.Rows(0).Cells("periodo_id").Value
                ' SqlConnection.Open throws if the connection is already open, hence the state
                ' check.
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                Dim cmd As New SqlCommand
                cmd.Connection = sqlConnection1
                cmd.CommandText = "UPDATE Soporte_Periodos_Academicos SET estatus_id = 'AC' WHERE periodo_id = @periodo_id"
                cmd.Parameters.AddWithValue("@periodo_id", periodo_id)
                cmd.CommandType = CommandType.Text
                ' The affected-row count is ignored, so the success message shows even when no row
                ' matched the id.
                cmd.ExecuteNonQuery()
                ' This closes the shared connection. If ExecuteNonQuery throws, the Catch below
                ' closes it instead.
                cmd.Connection.Close()
                MsgBox("Se ha activado el período", vbInformation, "Verifique")
                ' The refill happens only after a successful update, so the grid is never
                ' refreshed after an error.
                Soporte_Periodos_AcademicosTableAdapter.Fill(SoporteDS.Soporte_Periodos_Academicos)
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            sqlConnection1.Close()
            ' The checks run in order, so a message containing both "duplicate" and "reference"
            ' gets the duplicate text; any other error shows its raw message.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") = True Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") = True Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the activate handler except for the 'IN' status and the texts, so any change to one
    ''' belongs in both.
    ''' </summary>
    Private Sub InactivarPeriodo_Click(sender As Object, e As EventArgs) Handles InactivarPeriodo.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim periodo_id As String = Nothing
            Dim rptaActivar As Integer = 0
            rptaActivar = MsgBox("Confirma la inactivación del período", vbOKCancel + vbQuestion, "INACTIVACIÓN DE PERÍODOS")
            If rptaActivar = vbOK Then
                If Soporte_Periodos_AcademicosUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar una registro", vbInformation, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                periodo_id = Soporte_Periodos_AcademicosUltraGrid.Selected.Rows(0).Cells("periodo_id").Value
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                Dim cmd As New SqlCommand
                cmd.Connection = sqlConnection1
                cmd.CommandText = "UPDATE Soporte_Periodos_Academicos SET estatus_id = 'IN' WHERE periodo_id = @periodo_id"
                cmd.Parameters.AddWithValue("@periodo_id", periodo_id)
                cmd.CommandType = CommandType.Text
                cmd.ExecuteNonQuery()
                cmd.Connection.Close()
                MsgBox("Se ha inactivado el período", vbInformation, "Verifique")
                Soporte_Periodos_AcademicosTableAdapter.Fill(SoporteDS.Soporte_Periodos_Academicos)
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Calling Close on a connection that is already closed raises no error, so this is
            ' fine whether or not the update had opened it.
            sqlConnection1.Close()
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") = True Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") = True Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

End Class
