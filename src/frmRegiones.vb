''' <summary>
''' Loads the Regiones table into a dataset, shows it in an UltraGrid with a BindingNavigator, and
''' writes changes back through the TableAdapterManager. On load the table is filled and then
''' ValidaSeguridad applies the user's permissions. Grid events trim edited text and ask before
''' deleting, and some navigator clicks commit the pending edit. Saving pushes grid edits into the
''' dataset first, and closing asks for confirmation while the dataset holds unsaved changes.
''' </summary>
Public Class frmRegiones

    Public Sub ValidaSeguridad()
        Try
            Dim vControl As Object
            Dim vTxt As System.Windows.Forms.BindingNavigator
            Dim vGrid As Infragistics.Win.UltraWinGrid.UltraGrid

            ' The loop below reads g_Deja_Eliminar, g_Deja_Agregar and g_Deja_Modificar after this
            ' call, so it must run first. A flag that is True leaves the designer setting as it
            ' is, and a flag never turns a permission back on.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            vTxt = New System.Windows.Forms.BindingNavigator
            vGrid = New Infragistics.Win.UltraWinGrid.UltraGrid

            ' Only direct children of the form are scanned, so controls inside panels are not
            ' reached. Only band 0 of a grid is restricted. A navigator has no update switch, only
            ' delete and add.
            For Each vControl In Me.Controls
                If TypeOf vControl Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    vGrid = vControl
                    If Not g_Deja_Eliminar Then vGrid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    If Not g_Deja_Agregar Then vGrid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    If Not g_Deja_Modificar Then vGrid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                End If

                If TypeOf vControl Is System.Windows.Forms.BindingNavigator Then
                    vTxt = vControl
                    If Not g_Deja_Eliminar Then vTxt.DeleteItem.Enabled = False
                    If Not g_Deja_Agregar Then vTxt.AddNewItem.Enabled = False
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RegionesBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles RegionesBindingNavigatorSaveItem.Click
        Try
            ' Pushes the cell being edited into the binding source, so Validate and EndEdit can
            ' commit it before HasChanges is checked. Without this, a half-typed cell would not be
            ' saved.
            Me.RegionesUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Me.RegionesBindingSource.CancelEdit()

            Me.Validate()

            Me.RegionesBindingSource.EndEdit()

            ' Nothing changed, so there is no database call and no success message.
            If Not Me.ConfiguracionGeneralDS.HasChanges Then
                Exit Sub
            End If

            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)

            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are sorted by their upper-cased message text. "DUPLICATE" gives the
            ' existing-record warning, "REFERENCE" gives the referential-restriction error, and
            ' anything else shows the raw message.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub frmRegiones_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim respuesta As Integer = 0

        ' Ok closes and loses the pending changes. Cancel sets e.Cancel, so the form stays open.
        If Me.ConfiguracionGeneralDS.HasChanges Then
            respuesta = 0
            respuesta = MsgBox("Desea salir sin grabar", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Verifique")
            If respuesta = MsgBoxResult.Ok Then
                'Acepto salir
            Else
                'Cancelo la salida
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmRegiones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' ValidaSeguridad also runs in the Catch, so the permissions are applied even when
            ' Fill fails.
            Me.RegionesTableAdapter.Fill(Me.ConfiguracionGeneralDS.Regiones)
            ValidaSeguridad()

        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub RegionesUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles RegionesUltraGrid.BeforeExitEditMode
        Try
            Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid = CType(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            Dim cell As Infragistics.Win.UltraWinGrid.UltraGridCell = grid.ActiveCell

            ' Only string columns are trimmed, so " Norte " is stored as "Norte". Any exception,
            ' such as a missing active cell or a null value, is ignored without a message.
            If (cell.Column.DataType = GetType(System.String)) Then
                cell.EditorResolved.Value = cell.EditorResolved.Value.ToString.Trim()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RegionesUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles RegionesUltraGrid.BeforeRowsDeleted
        Try
            Dim respuesta As System.Windows.Forms.DialogResult
            ' Replaces the grid's own prompt with this Yes/No box. For example, three selected
            ' rows give "Borrando 3 registro(s). Continuar ?", and No cancels the deletion.
            e.DisplayPromptMsg = False
            respuesta = MessageBox.Show("Borrando " + e.Rows.Length.ToString + " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
            If System.Windows.Forms.DialogResult.No = respuesta Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RegionesUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles RegionesUltraGrid.InitializeLayout
        RegionesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub RegionesBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles RegionesBindingNavigator.ItemClicked
        ' Only MoveFirst, MovePrevious and AddNew commit the current row's edit here. If EndEdit
        ' fails, the message is shown and CancelEdit discards that edit.
        If e.ClickedItem.Equals(Me.RegionesBindingNavigator.MoveFirstItem) _
            Or e.ClickedItem.Equals(Me.RegionesBindingNavigator.MovePreviousItem) _
            Or e.ClickedItem.Equals(Me.RegionesBindingNavigator.AddNewItem) Then
            Try
                Me.RegionesBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.RegionesBindingSource.CancelEdit()
            End Try
        End If
    End Sub

End Class
