''' <summary>
''' Form for editing the Grupos table through an UltraGrid and a BindingNavigator bound to
''' ConfiguracionGeneralDS. Load fills the Colegios, Ciclos and Grupos tables and a query view, then
''' ValidaSeguridad turns off grid and navigator actions according to the g_Deja_* flags. Edits flow
''' from the grid into GruposBindingSource and reach the database only through the save button's
''' UpdateAll. Closing with unsaved changes asks first. Grid events trim text cells, confirm deletes
''' and reject a row whose grupo_id equals grupo_siguiente_id.
''' </summary>
Public Class frmGrupos

    Public Sub ValidaSeguridad()

        Try

            ' The g_Deja_Eliminar, g_Deja_Agregar and g_Deja_Modificar flags are read only after
            ' this call, which gets the form's name and the user profile.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim BindingNavigator1 As New BindingNavigator
            Dim gridLista As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only the form's direct child controls are scanned, so a grid or navigator placed
            ' inside a container is not matched.
            For Each ctrl In Me.Controls
                If TypeOf ctrl Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    gridLista = ctrl
                    If Not g_Deja_Eliminar Then
                        ' Only band 0 is restricted; any child bands keep their own settings.
                        gridLista.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If Not g_Deja_Agregar Then
                        gridLista.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If Not g_Deja_Modificar Then
                        gridLista.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If

                If TypeOf ctrl Is BindingNavigator Then
                    BindingNavigator1 = ctrl
                    If Not g_Deja_Eliminar Then
                        BindingNavigator1.DeleteItem.Enabled = False
                        ' Disabling alone is not enough. Clearing DeleteItem also unhooks the
                        ' navigator's built-in delete from the button, so re-enabling the button
                        ' would not restore deleting.
                        BindingNavigator1.DeleteItem = Nothing
                    End If
                    If Not g_Deja_Agregar Then
                        BindingNavigator1.AddNewItem.Enabled = False
                        BindingNavigator1.AddNewItem = Nothing
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub GruposBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles GruposBindingNavigatorSaveItem.Click
        Try
            ' Pushes pending cell and row edits from the grid into the binding source, so the
            ' dataset sees them before HasChanges is checked.
            GruposUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.GruposBindingSource.CancelEdit()
            Me.Validate()
            Me.GruposBindingSource.EndEdit()
            ' With nothing changed, no database call is made and no message is shown.
            If Not Me.ConfiguracionGeneralDS.HasChanges() Then
                Exit Sub
            End If
            ' One call writes the pending inserts, updates and deletes of every table the manager
            ' holds.
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception

            ' Errors are sorted by message text in upper case, so a message containing "duplicate"
            ' in any case gets the friendly duplicate warning.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            Else
                If ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                    MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
                Else
                    MsgBox(ex.Message)
                End If
            End If
        End Try
    End Sub

    Private Sub frmGrupos_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim resp As Integer = 0
        If Me.ConfiguracionGeneralDS.HasChanges() Then
            resp = 0
            resp = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            ' Ok lets the form close and the unsaved changes are lost. Any other answer cancels
            ' the close.
            If resp = MsgBoxResult.Ok Then

            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmGrupos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        Try
            Me.ColegiosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Colegios)
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)
            Me.GruposTableAdapter.Fill(Me.ConfiguracionGeneralDS.Grupos)
            Me.Vw_Consulta_GruposTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos)

            ValidaSeguridad()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Permissions are still applied when a fill fails, so the grid stays restricted even
            ' with partial data.
            ValidaSeguridad()
        End Try

    End Sub

    Private Sub GruposBindingNavigator_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles GruposBindingNavigator.ItemClicked
        ' Only these three buttons commit the current edit first. If the commit fails, the error is
        ' shown and the edit is dropped.
        If e.ClickedItem.Equals(GruposBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(GruposBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(GruposBindingNavigator.AddNewItem) Then
            'Validacion para los botones del BindingNavigator
            Try
                ' If the commit fails, for example on a constraint, the message is shown and the
                ' pending row edit is discarded.
                Me.GruposBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.GruposBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    Private Sub GruposUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles GruposUltraGrid.BeforeExitEditMode
        Try
            Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid = CType(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            Dim ugc As Infragistics.Win.UltraWinGrid.UltraGridCell = grid.ActiveCell
            ' Only String columns are trimmed. A null ActiveCell or a null value throws, and the
            ' empty catch lets the edit exit unchanged.
            If ugc.Column.DataType Is GetType(String) Then
                ugc.EditorResolved.Value = ugc.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GruposUltraGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles GruposUltraGrid.BeforeRowsDeleted
        Try
            ' CancelEventArgs.Cancel = true prevents the rows from being deleted. 
            ' To mimic the built-in dialog boxes, you'll want to first set 
            ' DisplayPromptMsg to false. 
            e.DisplayPromptMsg = False
            ' With three rows selected the prompt reads "Borrando 3 registro(s). Continuar ?".
            ' Only No cancels the delete.
            Dim result As Windows.Forms.DialogResult = MessageBox.Show("Borrando " + e.Rows.Length.ToString + " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If System.Windows.Forms.DialogResult.No = result Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GruposUltraGrid_BeforeRowUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.CancelableRowEventArgs) Handles GruposUltraGrid.BeforeRowUpdate
        Try
            ' When a group names itself as its next group, the row update is cancelled. If the
            ' comparison throws, the empty catch leaves Cancel false and the update goes through.
            If e.Row.Cells("grupo_id").Value = e.Row.Cells("grupo_siguiente_id").Value Then
                MsgBox("El grupo origen y el siguiente no puede ser el mismo", MsgBoxStyle.Information, "Verifique")
                e.Cancel = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GruposUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles GruposUltraGrid.InitializeLayout
        ' Columns are resized together so they fill the grid's width.
        GruposUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

End Class
