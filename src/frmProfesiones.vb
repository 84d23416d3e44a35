' Shows the Profesiones table from ConfiguracionGeneralDS in an UltraGrid with a BindingNavigator,
' and saves edits back through TableAdapterManager. Load fills the table and then applies
' permission flags, which disable deleting, adding or updating on the grid and navigator. Saving
' commits the grid's edits, then the binding source's, before writing any dataset changes. Closing
' asks for confirmation while unsaved changes remain, and grid events trim text cells and confirm
' row deletions.
Imports Infragistics.Win.UltraWinGrid

Public Class frmProfesiones
    Public Sub ValidaSeguridad()
        Try
            ' Reads g_Deja_Eliminar, g_Deja_Agregar and g_Deja_Modificar after this call, and
            ' restricts only a true False. Only direct children of the form are scanned, so a grid
            ' or navigator nested inside a container is not touched.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim spoTb As New System.Windows.Forms.BindingNavigator
            Dim spoUltraChildGrid As New Infragistics.Win.UltraWinGrid.UltraGrid

            For Each item In Me.Controls
                If TypeOf (item) Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    spoUltraChildGrid = item
                    If (g_Deja_Eliminar = False) Then
                        ' Only band 0, the top level of rows, is restricted.
                        spoUltraChildGrid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If (g_Deja_Agregar = False) Then
                        spoUltraChildGrid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If (g_Deja_Modificar = False) Then
                        spoUltraChildGrid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If

                If TypeOf (item) Is System.Windows.Forms.BindingNavigator Then
                    spoTb = item
                    If (g_Deja_Eliminar = False) Then
                        ' The navigator has no update button, so g_Deja_Modificar is applied only
                        ' to the grid.
                        spoTb.DeleteItem.Enabled = False
                    End If
                    If (g_Deja_Agregar = False) Then
                        spoTb.AddNewItem.Enabled = False
                    End If

                End If

            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ProfesionesBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles ProfesionesBindingNavigatorSaveItem.Click
        Try
            ' The grid's pending cell edit is pushed to the data source first, so the save sees
            ' the value still being typed.
            Me.ProfesionesUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Me.ProfesionesBindingSource.CancelEdit()
            Me.Validate()
            Me.ProfesionesBindingSource.EndEdit()
            ' With no pending inserts, updates or deletes, no database call is made and no message
            ' is shown.
            If Not Me.ConfiguracionGeneralDS.HasChanges() Then
                Return
            End If
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")

        Catch ex As System.Exception
            ' The database error text is matched in upper case. A message containing "DUPLICATE"
            ' is treated as a repeated key, and one containing "REFERENCE" as a foreign-key
            ' conflict.
            If (ex.Message.ToString.ToUpper.Contains("DUPLICATE")) Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf (ex.Message.ToString.ToUpper.Contains("REFERENCE")) Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If

        End Try
    End Sub

    Private Sub frmProfesiones_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If (ConfiguracionGeneralDS.HasChanges()) Then
            Dim opc As Integer = 0
            opc = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            ' MsgBox returns 1 for OK, which lets the form close and drops the unsaved changes.
            ' Cancel keeps the form open.
            If (opc = 1) Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub frmProfesiones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ProfesionesTableAdapter.Fill(Me.ConfiguracionGeneralDS.Profesiones)
            Me.ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Permissions are applied even when the fill fails, so the empty grid is still
            ' restricted.
            Me.ValidaSeguridad()
        End Try
    End Sub

    Private Sub ProfesionesUltraGrid_BeforeExitEditMode(sender As System.Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles ProfesionesUltraGrid.BeforeExitEditMode
        Try
            Dim spoGl As UltraGrid = sender
            Dim spoUgrdCell As UltraGridCell = spoGl.ActiveCell
            ' Only string-typed columns are trimmed, for example "  Médico " becomes "Médico" as
            ' the cell leaves edit mode. Any error here is discarded, leaving the cell as typed.
            If (spoUgrdCell.Column.DataType Is GetType(System.String)) Then
                spoUgrdCell.EditorResolved.Value = spoUgrdCell.EditorResolved.Value.ToString.Trim
            End If

        Catch ex As Exception

        End Try
    End Sub

    ' Cancela borrado si responden NO
    Private Sub ProfesionesUltraGrid_BeforeRowsDeleted(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles ProfesionesUltraGrid.BeforeRowsDeleted
        Try
            ' The grid's own delete prompt is turned off so only this dialog appears, showing how
            ' many rows are selected, e.g. "Borrando 3 registro(s)".
            e.DisplayPromptMsg = False
            Dim result As System.Windows.Forms.DialogResult = MessageBox.Show("Borrando " + e.Rows.Length.ToString() + " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If (System.Windows.Forms.DialogResult.No = result) Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ProfesionesUltraGrid_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ProfesionesUltraGrid.InitializeLayout
        ' Columns are resized to fill the grid's width each time the layout initializes.
        ProfesionesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub ProfesionesBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ProfesionesBindingNavigator.ItemClicked
        ' Only First, Previous and Add New commit the current row explicitly. If the commit
        ' throws, the message is shown and the edit is rolled back, so navigation continues from
        ' the last committed values.
        If e.ClickedItem.Equals(ProfesionesBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(ProfesionesBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(ProfesionesBindingNavigator.AddNewItem) Then
            Try
                Me.ProfesionesBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.ProfesionesBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    Private Sub frmProfesiones_MaximizedBoundsChanged(sender As Object, e As System.EventArgs) Handles MyBase.MaximizedBoundsChanged

    End Sub
End Class
