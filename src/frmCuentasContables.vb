''' <summary>
''' Edits the Cuentas_Contables table of GastosDS through an Infragistics grid and a
''' BindingNavigator that share Cuentas_ContablesBindingSource. Load fills the table and then, even
''' if the fill fails, applies the user's add, delete and modify permissions to the grid and
''' navigator. Save commits grid edits, writes changes with TableAdapterManager.UpdateAll and
''' refills, and closing asks before unsaved changes are lost. Grid handlers trim text cells and
''' confirm deletions, and the navigator commits the current row before moving back or adding.
''' Refresh and Excel export act on the same table and grid.
''' </summary>
Public Class frmCuentasContables
    ''' <summary>
    ''' Calls g_valida_acceso with the form name and appUserPerfil, then reads g_Deja_Eliminar,
    ''' g_Deja_Agregar and g_Deja_Modificar. A False flag locks that action on band 0 of each grid
    ''' and disables the navigator's delete or add button. Only controls directly in Me.Controls are
    ''' visited, so a grid nested inside a panel is not restricted. The navigator has no update
    ''' lock, so editing is blocked through the grid alone.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim objetos As System.Collections.IEnumerator
            Dim obj As Object
            Dim bn As New BindingNavigator
            Dim grid As New Infragistics.Win.UltraWinGrid.UltraGrid
            objetos = Controls.GetEnumerator

            While objetos.MoveNext
                obj = objetos.Current

                If TypeOf obj Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    grid = CType(obj, Infragistics.Win.UltraWinGrid.UltraGrid)

                    If Not g_Deja_Eliminar Then
                        grid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If

                    If Not g_Deja_Agregar Then
                        grid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If

                    If Not g_Deja_Modificar Then
                        grid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If

                If TypeOf obj Is BindingNavigator Then
                    bn = CType(obj, BindingNavigator)
                    If Not g_Deja_Eliminar Then
                        bn.DeleteItem.Enabled = False
                    End If
                    If Not g_Deja_Agregar Then
                        bn.AddNewItem.Enabled = False
                    End If
                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Cuentas_ContablesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cuentas_ContablesBindingNavigatorSaveItem.Click
        Try

            ' Pushes any cell still being edited into the binding source, so the CancelEdit below
            ' cannot discard typed values.
            Me.Cuentas_ContablesUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.Cuentas_ContablesBindingSource.CancelEdit()


            ' Validate and EndEdit commit the current row into the DataTable, so HasChanges also
            ' sees that row.
            Me.Validate()
            Me.Cuentas_ContablesBindingSource.EndEdit()

            ' With nothing changed there is no database call and no message.
            If Me.GastosDS.HasChanges Then

                Me.TableAdapterManager.UpdateAll(Me.GastosDS)
                MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")

                ' Reloads the table after saving, so values set by the database during the update
                ' are shown.
                Me.Cuentas_ContablesTableAdapter.Fill(Me.GastosDS.Cuentas_Contables)
            Else
                Exit Sub
            End If

        Catch ex As Exception
            ' Errors are sorted by their message text, compared in upper case, so a key violation
            ' whose message contains "duplicate" in any case gets the friendly text. Messages
            ' matching neither word are shown unchanged.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message())
            End If
        End Try
    End Sub

    Private Sub frmCuentasContables_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A form with no pending changes closes without asking.
        If Me.GastosDS.HasChanges Then
            Dim eleccion As Integer = 0
            ' OK lets the close go on and the changes are lost, while Cancel sets e.Cancel and
            ' keeps the form open.
            eleccion = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            If eleccion = MsgBoxResult.Ok Then

            Else
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub frmCuentasContables_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cuentas_ContablesTableAdapter.Fill(Me.GastosDS.Cuentas_Contables)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs in Finally so that the permissions are applied even when the initial fill
            ' throws.
            ValidaSeguridad()
        End Try

    End Sub

    Private Sub Cuentas_ContablesUltraGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Cuentas_ContablesUltraGrid.BeforeExitEditMode

        Try
            Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid = sender
            Dim cell As Infragistics.Win.UltraWinGrid.UltraGridCell

            cell = grid.ActiveCell

            ' Only string columns are trimmed, so " 1105 " is stored as "1105". Any exception here
            ' is swallowed, so the value stays as typed and leaving edit mode is never blocked.
            If (cell.Column.DataType = GetType(String)) Then
                cell.EditorResolved.Value = cell.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Cuentas_ContablesUltraGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Cuentas_ContablesUltraGrid.BeforeRowsDeleted

        Try
            Dim result As System.Windows.Forms.DialogResult

            ' Turns off the grid's built-in prompt so that only this one asks. Selecting three
            ' rows, for example, shows "Borrando 3 registro(s)".
            e.DisplayPromptMsg = False

            'Confirm Delete with a message box showing how many rows will be deleted.
            result = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            'Set Cancel param if user does not want to delete
            If System.Windows.Forms.DialogResult.No = result Then
                e.Cancel = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Cuentas_ContablesUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Cuentas_ContablesUltraGrid.InitializeLayout
        ' Columns are stretched or shrunk to fill the grid's width.
        Cuentas_ContablesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Cuentas_ContablesBindingNavigator_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Cuentas_ContablesBindingNavigator.ItemClicked
        ' Only First, Previous and AddNew commit the current row here. Next, Last and Delete pass
        ' through untouched.
        If e.ClickedItem.Equals(Cuentas_ContablesBindingNavigator.MoveFirstItem) Or _
            e.ClickedItem.Equals(Cuentas_ContablesBindingNavigator.MovePreviousItem) Or _
            e.ClickedItem.Equals(Cuentas_ContablesBindingNavigator.AddNewItem) Then

            Try
                ' If the current row cannot be committed, the error is shown and its pending edit
                ' is discarded instead.
                Me.Cuentas_ContablesBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Cuentas_ContablesBindingSource.CancelEdit()
            End Try

        End If
    End Sub
    Private Sub btnExportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim FileName As String
            Dim dlg As New SaveFileDialog
            Dim Result As DialogResult

            dlg.Title = "Ingrese el nombre del archivo a generar"
            dlg.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"

            Result = dlg.ShowDialog

            FileName = dlg.FileName

            ' Cancelling the dialog leaves FileName empty, so nothing is exported. The Excel2007
            ' format matches the .xlsx filter.
            If FileName <> "" Then
                Me.UltraGridExcelExporter1.Export(Cuentas_ContablesUltraGrid, FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Restores the cursor on failure too, since the line that resets it in the Try block
            ' is skipped.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnRefrescar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefrescar.Click
        Try
            ' Reloads the table on demand, and any error is only shown.
            Me.Cuentas_ContablesTableAdapter.Fill(Me.GastosDS.Cuentas_Contables)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
