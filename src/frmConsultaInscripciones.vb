' Shows enrollment records from a database view in a grid whose filter row is focused on the
' surname column, so typing narrows the list at once. Double-clicking a data row or pressing Enter
' on one stores its inscripcion_id in the form's Tag and closes the form. The text of lblAccion
' decides which extra button Load makes visible. One button runs a stored procedure once for each
' selected row to create receivables. The other opens a grades form for the active row.
Imports System.Data.SqlClient
Imports Infragistics.Win

Public Class frmConsultaInscripciones

    ''' <summary>
    ''' One connection serves the whole form. Only the receivables button opens it, and it is closed
    ''' after each run.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    Private Sub frmConsultaInscripciones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try
            ' The view is filled before the buttons are set up, so a failed fill skips the
            ' visibility changes and only shows the error message.
            Me.Vw_Consulta_InscripcionesTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Inscripciones)

            If Me.lblAccion.Text = "CUENTAS POR COBRAR" Then
                Me.btnGenerarCuentasPorCobrar.Visible = True
            Else
                ' Any other label text only hides the receivables button; this branch is the only
                ' one that changes the notes button.
                If Me.lblAccion.Text = "COORDINACION" Then
                    Me.btnConsultaNotas.Visible = True
                Else
                    Me.btnGenerarCuentasPorCobrar.Visible = False
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frmConsultaInscripciones_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown

        Dim nombreCol As UltraWinGrid.UltraGridColumn

        'Establecer como columna activa el nombre 
        nombreCol = Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Bands(0).Columns("alumno_apellidos")
        ' The target is the cell of the grid's filter row, not a data row, so keystrokes go into
        ' the surname filter.
        Me.Vw_Consulta_InscripcionesUltraGrid.ActiveCell = Me.Vw_Consulta_InscripcionesUltraGrid.Rows.FilterRow.Cells(nombreCol)
        'Activar la fila de filtro
        Me.Vw_Consulta_InscripcionesUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ActivateCell, False, False)
        ' The cell is activated first and then put into edit mode, so the user can type a filter
        ' without clicking.
        Me.Vw_Consulta_InscripcionesUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode, False, False)

    End Sub

    Private Sub Vw_Consulta_InscripcionesUltraGrid_DoubleClickRow(sender As System.Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_InscripcionesUltraGrid.DoubleClickRow

        ' Tag carries the chosen id back to whatever reads the form after it closes.
        Me.Tag = e.Row.Cells("inscripcion_id").Value
        Me.Close()

    End Sub

    Private Sub Vw_Consulta_InscripcionesUltraGrid_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_InscripcionesUltraGrid.InitializeLayout
        ' Columns are resized to fill the grid's width instead of keeping fixed widths.
        Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Vw_Consulta_InscripcionesUltraGrid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Vw_Consulta_InscripcionesUltraGrid.KeyDown

        Select Case e.KeyValue
            Case Keys.Up
                ' Each arrow key leaves edit mode first, so the filter cell editor does not use
                ' the key to move its caret. The matching grid action then moves the active cell.
                Me.Vw_Consulta_InscripcionesUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_InscripcionesUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.AboveCell, False, False)
                e.Handled = True
            Case Keys.Down
                Me.Vw_Consulta_InscripcionesUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_InscripcionesUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.BelowCell, False, False)
                e.Handled = True
            Case Keys.Right
                Me.Vw_Consulta_InscripcionesUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                ' Left and Right move in tab order, so they can wrap to the next or previous row.
                Me.Vw_Consulta_InscripcionesUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTab, False, False)
                e.Handled = True
            Case Keys.Left
                Me.Vw_Consulta_InscripcionesUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_InscripcionesUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.PrevCellByTab, False, False)
                e.Handled = True
            Case Keys.Enter
                Dim filaActiva As UltraWinGrid.UltraGridRow = Me.Vw_Consulta_InscripcionesUltraGrid.ActiveRow
                ' Enter picks a row only when a data row is active. In the filter row it is left
                ' unhandled.
                If filaActiva IsNot Nothing AndAlso filaActiva.IsDataRow Then
                    Me.Tag = filaActiva.Cells("inscripcion_id").Value
                    Me.Close()
                    e.Handled = True
                End If
            Case Keys.Escape
                ' Escape closes without setting Tag, so Tag keeps whatever value it held before.
                Me.Close()

        End Select
    End Sub

    Private Sub btnGenerarCuentasPorCobrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerarCuentasPorCobrar.Click

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim x As String = Nothing
            Dim result As Integer = 0
            Dim row As UltraWinGrid.UltraGridRow

            result = MsgBox("Confirma que desea generar la cuenta por cobrar de los registros seleccionados",
                            MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "GENERACIÓN DE CUENTA POR COBRAR")

            ' MsgBox returns MsgBoxResult, and its Ok value is 1, the same number as
            ' DialogResult.OK, so this comparison holds when the user presses OK.
            If result = DialogResult.OK Then
                If Me.Vw_Consulta_InscripcionesUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                ' Only a closed connection is opened. It is closed again when a run fails.
                If Me.sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                ' Each selected row gets its own command and call. No transaction wraps the loop,
                ' so rows processed before a failure keep their effect.
                For Each row In Me.Vw_Consulta_InscripcionesUltraGrid.Selected.Rows
                    Dim cmd As New SqlCommand

                    cmd.Connection = sqlConnection1
                    cmd.CommandText = "sp_alumno_cuenta_inserta"
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                    ' The id from the grid is sent as a Decimal parameter, the only input the
                    ' procedure receives.
                    cmd.Parameters("@inscripcion_id").Value = row.Cells("inscripcion_id").Value

                    cmd.ExecuteNonQuery()

                Next

                sqlConnection1.Close()
                MsgBox("Se ha generado la cuenta por cobrar", MsgBoxStyle.Information, "Verifique")
                Me.Close()
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            If Me.sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
            ' The exception text is upper-cased and checked for "DUPLICATE" before "REFERENCE". A
            ' message that contains both gets the duplicate notice.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Gutryrdar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try

    End Sub

    Private Sub btnConsultaNotas_Click(sender As System.Object, e As System.EventArgs) Handles btnConsultaNotas.Click

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim x As String = Nothing
            Dim result As Integer = 0

            ' The check counts selected rows, but the id below is read from ActiveRow.
            If Me.Vw_Consulta_InscripcionesUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            ' The cell value is assigned straight to a String and handed to the grades form
            ' through its Tag.
            x = Me.Vw_Consulta_InscripcionesUltraGrid.ActiveRow.Cells("inscripcion_id").Value

            Dim frmNotas As New frmConsultaNotasAlumno
            frmNotas.Tag = x
            ' ShowDialog blocks until the grades form closes, so the cursor is reset only
            ' afterwards.
            frmNotas.ShowDialog()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)

        End Try

    End Sub

End Class
