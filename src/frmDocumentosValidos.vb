' A Windows Forms screen for viewing, editing, saving and exporting the Documentos_Validos table
' of CobrosDS, shown in an UltraGrid bound through a binding source and navigator. On load it
' fills the Estatus table of ConfiguracionGeneralDS and the document table, then applies the
' user's profile permissions to the grids and navigators on the form. Saving pushes pending grid
' edits into the dataset before checking for changes and sending them through the table adapter
' manager. Closing with unsaved changes asks for confirmation, deletions ask before removing rows,
' and the grid can be exported to an xlsx file.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Documents.Excel
Imports Infragistics.Win

Public Class frmDocumentosValidos

    Public Sub ValidaSeguridad()
        Try
            ' This runs before the loop reads g_Deja_Eliminar, g_Deja_Agregar and
            ' g_Deja_Modificar.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim bindingNavigatorObject As New BindingNavigator
            Dim ultraGridObject As New Infragistics.Win.UltraWinGrid.UltraGrid
            Dim FormControl As Object
            ' Only controls placed directly on the form are visited. A grid or navigator inside a
            ' panel or other container is not reached.
            For Each FormControl In Me.Controls

                'Aquí se valida si el componente que está revisando es ultragrid
                If TypeOf FormControl Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    ultraGridObject = CType(FormControl, Infragistics.Win.UltraWinGrid.UltraGrid)
                    If Not g_Deja_Eliminar Then
                        ' Only band 0, the root band, is restricted. Any child bands keep their
                        ' own settings.
                        ultraGridObject.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    End If
                    If Not g_Deja_Agregar Then
                        ultraGridObject.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    End If
                    If Not g_Deja_Modificar Then
                        ultraGridObject.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                    End If

                End If

                'Aquí se valida si el componente que está revisando es binding navigator
                If TypeOf FormControl Is BindingNavigator Then
                    bindingNavigatorObject = CType(FormControl, BindingNavigator)
                    ' The navigator has no edit button, so g_Deja_Modificar only affects grids.
                    If Not g_Deja_Eliminar Then
                        bindingNavigatorObject.DeleteItem.Enabled = False
                    End If
                    If Not g_Deja_Agregar Then
                        bindingNavigatorObject.AddNewItem.Enabled = False
                    End If
                End If

            Next FormControl
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub
    Private Sub Documentos_ValidosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Documentos_ValidosBindingNavigatorSaveItem.Click
        Try
            ' This commits the active cell and row edit into the binding source. Without it, the
            ' last typed value would not reach the dataset, and HasChanges could return False even
            ' though the user changed something.
            Documentos_ValidosUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Documentos_ValidosBindingSource.CancelEdit()
            Me.Validate()
            Documentos_ValidosBindingSource.EndEdit()
            ' The grid and binding source are flushed before this check.
            If CobrosDS.HasChanges() = False Then
                Exit Sub
            End If
            ' A single call sends the inserts, updates and deletes pending in CobrosDS through the
            ' manager's table adapters.
            Me.TableAdapterManager.UpdateAll(Me.CobrosDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are classified by their message text, ignoring case. A message containing
            ' DUPLICATE gets the existing-record warning, REFERENCE gets the constraint message,
            ' and anything else is shown as raised.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            Else
                If ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                    MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
                Else
                    MsgBox(ex.Message())
                End If
            End If
        End Try
    End Sub
    Private Sub frmDocumentosValidos_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If CobrosDS.HasChanges Then
            Dim Respuesta As Integer = 0
            Respuesta = MsgBox("Desea salir sin grabar", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Verifique")
            ' OK lets the form close and discards the pending changes. Cancel sets e.Cancel so the
            ' form stays open.
            If Respuesta = MsgBoxResult.Ok Then

            Else
                e.Cancel = True
            End If

        End If
    End Sub

    Private Sub frmDocumentosValidos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.EstatusTableAdapter.Fill(Me.ConfiguracionGeneralDS.Estatus)
            Me.Documentos_ValidosTableAdapter.Fill(Me.CobrosDS.Documentos_Validos)

            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message())
            ' Permissions are still applied when a Fill fails, so the grid is restricted even if
            ' the data did not load.
            ValidaSeguridad()
        End Try
    End Sub
    Private Sub Documentos_ValidosUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Documentos_ValidosUltraGrid.BeforeRowsDeleted
        Try
            ' The grid's built-in prompt is suppressed so only this message appears. For example,
            ' deleting 3 selected rows shows "Borrando 3 registro(s)", and answering No keeps all
            ' three.
            e.DisplayPromptMsg = False
            Dim msg As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString() & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If DialogResult.No = msg Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    Private Sub Documentos_ValidosUltraGrid_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Documentos_ValidosUltraGrid.InitializeLayout
        ' Columns are stretched or shrunk to fill the grid's width.
        Documentos_ValidosUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Documentos_ValidosBindingNavigator_RefreshItems(sender As System.Object, e As System.EventArgs) Handles Documentos_ValidosBindingNavigator.RefreshItems

    End Sub

    Private Sub Documentos_ValidosBindingNavigator_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Documentos_ValidosBindingNavigator.ItemClicked
        ' Only First, Previous and Add New commit the current edit here. If the commit fails, the
        ' message is shown and the edit is cancelled, discarding that row's pending values.
        If e.ClickedItem.Equals(Documentos_ValidosBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Documentos_ValidosBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Documentos_ValidosBindingNavigator.AddNewItem) Then
            Try
                Documentos_ValidosBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message())
                Documentos_ValidosBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    Private Sub btnExportar_Click(sender As Object, e As EventArgs) Handles btnExportar.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim SaveFileDialog As New SaveFileDialog
            SaveFileDialog.Title = "Ingrese el nombre del archivo a generar"
            SaveFileDialog.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            SaveFileDialog.ShowDialog()
            ' The dialog's result is not checked. A cancelled dialog leaves FileName empty, so the
            ' export is skipped.
            If SaveFileDialog.FileName <> "" Then
                ' The Excel2007 format writes an xlsx workbook of the grid as currently displayed.
                UltraGridExcelExporter1.Export(Documentos_ValidosUltraGrid, SaveFileDialog.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
