' Edits the Medicamentos table of ConfiguracionGeneralDS through an UltraGrid and a
' BindingNavigator that share MedicamentosBindingSource. Load fills the table and then applies the
' permission flags through ValidaSeguridad. Save pushes grid edits into the dataset before
' TableAdapterManager writes every change. Closing, deleting rows and some navigator clicks each
' guard unfinished or unsaved edits with a prompt or an EndEdit call.
Imports Infragistics.Win.UltraWinGrid

Public Class frmMedicamentos

    Public Sub ValidaSeguridad()
        Try
            ' The g_Deja_* flags below are read after calling g_valida_acceso with the form name
            ' and appUserPerfil. Only a False flag changes a control, so a True flag leaves the
            ' designer settings in place.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)


            Dim mc As Control
            Dim apBind As BindingNavigator = New BindingNavigator
            Dim apGrid As Infragistics.Win.UltraWinGrid.UltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid


            ' Only direct children of the form are scanned, so a grid or navigator placed inside a
            ' panel or other container is not reached.
            For Each mc In Me.Controls

                If TypeOf mc Is Infragistics.Win.UltraWinGrid.UltraGrid Then

                    apGrid = mc

                    If g_Deja_Eliminar = False Then
                        ' Only band 0 of the grid is restricted.
                        apGrid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If

                    If g_Deja_Agregar = False Then
                        apGrid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If

                    If g_Deja_Modificar = False Then
                        apGrid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If


                End If

                If TypeOf mc Is BindingNavigator Then
                    apBind = mc
                    If g_Deja_Eliminar = False Then
                        ' The navigator has no update button here, so g_Deja_Modificar only
                        ' affects the grid.
                        apBind.DeleteItem.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        apBind.AddNewItem.Enabled = False
                    End If
                End If

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub MedicamentosBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles MedicamentosBindingNavigatorSaveItem.Click
        Try
            ' UpdateData moves a value still sitting in an open grid cell into the binding source,
            ' so HasChanges below can see it.
            Me.MedicamentosUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Me.MedicamentosBindingSource.CancelEdit()
            Me.Validate()
            Me.MedicamentosBindingSource.EndEdit()
            ' When nothing changed, the method returns without any message.
            If ConfiguracionGeneralDS.HasChanges = False Then
                Exit Sub
            End If
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", vbInformation + vbOKOnly, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are classified only by their text, uppercased first. For example, "Duplicate
            ' entry" becomes "DUPLICATE ENTRY" and gets the already-exists message.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") = True Then
                MsgBox("Esta ingresando un registro que ya existe", vbExclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") = True Then
                MsgBox("Ese registro tiene algúna restricción por referencia", vbCritical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try

    End Sub

    Private Sub frmMedicamentos_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' OK closes the form and drops the pending changes. Cancel keeps the form open.
        If ConfiguracionGeneralDS.HasChanges = True Then
            Dim resp As Integer = 0
            resp = MsgBox("Desea salir sin grabar", vbQuestion + vbOKCancel, "Verifique")

            If resp = vbOK Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub


    Private Sub frmMedicamentos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.MedicamentosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Medicamentos)
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' ValidaSeguridad also runs when Fill throws, so the restrictions apply even if the
            ' table failed to load.
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub MedicamentosUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles MedicamentosUltraGrid.BeforeExitEditMode
        Try
            Dim ugrid As UltraGrid = sender
            Dim celda As UltraGridCell = ugrid.ActiveCell

            ' Only String columns are trimmed, so "  Ibuprofeno " becomes "Ibuprofeno". Any
            ' exception, such as there being no active cell, is swallowed and the edit ends
            ' untrimmed.
            If celda.Column.DataType Is GetType(String) Then
                celda.EditorResolved.Value = celda.EditorResolved.Value.ToString.Trim
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub MedicamentosUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles MedicamentosUltraGrid.BeforeRowsDeleted
        Try
            ' This replaces the grid's own prompt with a count-based one. Selecting 3 rows shows
            ' "Borrando 3 registro(s)", and answering No cancels the whole deletion.
            e.DisplayPromptMsg = False
            Dim result As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If (DialogResult.No = result) Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MedicamentosUltraGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles MedicamentosUltraGrid.InitializeLayout
        ' ResizeAllColumns scales every column so the set fits the grid's width.
        MedicamentosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
    Private Sub MedicamentosBindingNavigator_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MedicamentosBindingNavigator.ItemClicked
        ' Before moving first, moving previous or adding a row, EndEdit commits the current row.
        ' If the commit fails, the error is shown and CancelEdit discards that row's pending
        ' edits.
        If e.ClickedItem.Equals(MedicamentosBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(MedicamentosBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(MedicamentosBindingNavigator.AddNewItem) Then
            Try
                MedicamentosBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                MedicamentosBindingSource.CancelEdit()
            End Try
        End If
    End Sub

End Class
