''' <summary>
''' Maintains the Ciclos table of a typed dataset through an UltraGrid and a BindingNavigator, with
''' Estatus filled alongside it. Load fills both tables and then applies the current profile's
''' permissions to the grids and navigators placed directly on the form. Save commits the grid's
''' edits and pushes every dataset change through the table adapter manager. Closing asks for
''' confirmation while unsaved changes remain, grid deletions ask before removing rows, and string
''' cells are trimmed when editing ends.
''' </summary>
Public Class frmCiclos

    Public Sub ValidaSeguridad()
        Try
            ' The g_Deja_ flags below are read only after this call has run for this form's name
            ' and profile.
            g_valida_acceso(Me.Name.ToString(), appUserPerfil)
            Dim chilControl As Object
            Dim chilControlB As New System.Windows.Forms.BindingNavigator
            Dim chilControlU As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only direct children of the form are visited, so a grid or navigator inside a panel
            ' keeps its defaults.
            For Each chilControl In Me.Controls
                If TypeOf chilControl Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    chilControlU = chilControl
                    ' Only band 0 is restricted. The modify flag has no navigator counterpart, so
                    ' it acts only on the grid.
                    If Not g_Deja_Eliminar Then chilControlU.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    If Not g_Deja_Agregar Then chilControlU.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    If Not g_Deja_Modificar Then chilControlU.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                End If
                If TypeOf chilControl Is System.Windows.Forms.BindingNavigator Then
                    chilControlB = chilControl
                    ' The items are also taken from the navigator, which would otherwise enable
                    ' them again whenever the position or the list changes.
                    If Not g_Deja_Eliminar Then
                        chilControlB.DeleteItem.Enabled = False
                        chilControlB.DeleteItem = Nothing
                    End If
                    If Not g_Deja_Agregar Then
                        chilControlB.AddNewItem.Enabled = False
                        chilControlB.AddNewItem = Nothing
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CiclosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiclosBindingNavigatorSaveItem.Click
        Try
            CiclosUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            CiclosBindingSource.CancelEdit()
            Validate()
            CiclosBindingSource.EndEdit()
            ' With nothing pending, the method leaves silently, with no database call and no
            ' message.
            If ConfiguracionGeneralDS.HasChanges = False Then Exit Sub
            TableAdapterManager.UpdateAll(ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are told apart only by text in the upper-cased message, so any message
            ' containing DUPLICATE gets this reply, whatever its cause.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", vbOKOnly + vbExclamation, "VERIFIQUE")
            Else
                If ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                    MsgBox("Ese registro tiene algúna restricción por referencia", vbCritical, "Error al Guardar, consulte soporte técnico")
                Else
                    MsgBox(ex.Message)
                End If
            End If
        End Try
    End Sub

    Private Sub frmCiclos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Changes left after a failed save also count. OK lets the form close, and Cancel keeps it
        ' open.
        If ConfiguracionGeneralDS.HasChanges Then
            Dim opcion As Integer = 0
            opcion = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            If opcion = MsgBoxResult.Ok Then
            Else
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub frmCiclos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Estatus is filled before Ciclos.
            EstatusTableAdapter.Fill(ConfiguracionGeneralDS.Estatus)
            CiclosTableAdapter.Fill(ConfiguracionGeneralDS.Ciclos)
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Permissions are applied even when a fill fails, so the grid never stays fully
            ' editable after an error.
            ValidaSeguridad()
        End Try

    End Sub

    Private Sub CiclosUltraGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles CiclosUltraGrid.BeforeExitEditMode
        Try
            Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid = DirectCast(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            ' With no active cell, or a null value, the exception is swallowed and the value is
            ' left as it is.
            Dim mact As Infragistics.Win.UltraWinGrid.UltraGridCell = grid.ActiveCell
            If mact.Column.DataType = GetType(String) Then
                ' Only string columns are trimmed, so " A1 " is stored as "A1" and other types are
                ' untouched.
                mact.EditorResolved.Value = mact.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub CiclosUltraGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles CiclosUltraGrid.BeforeRowsDeleted
        Try
            ' The grid's built-in prompt is turned off so only this one appears. With 3 rows
            ' selected it reads "Borrando 3 registro(s)". If showing it throws, the deletion is
            ' not cancelled.
            e.DisplayPromptMsg = False
            Dim r As System.Windows.Forms.DialogResult
            r = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Windows.Forms.DialogResult.No = r Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CiclosUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles CiclosUltraGrid.InitializeLayout
        ' Columns are resized to fill the grid's width rather than scrolling sideways.
        CiclosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub CiclosBindingNavigator_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CiclosBindingNavigator.ItemClicked
        ' Commits the current row before moving back or adding a new one. If the commit throws,
        ' for example on a constraint, the error is shown and the row's pending edit is discarded.
        If e.ClickedItem.Equals(CiclosBindingNavigator.MoveFirstItem) = True Or e.ClickedItem.Equals(CiclosBindingNavigator.MovePreviousItem) = True Or e.ClickedItem.Equals(CiclosBindingNavigator.AddNewItem) = True Then
            Try
                CiclosBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                CiclosBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
    End Sub

End Class
