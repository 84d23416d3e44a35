' Shows the Materias table in a grid with a binding navigator, saves edits through a table adapter
' manager, and asks before closing with unsaved changes. On load the table is filled first. Then
' ValidaSeguridad calls g_valida_acceso with the form name and appUserPerfil, and reads the
' g_Deja_* flags to switch off adding, deleting and updating on the grid and navigator. Saving
' commits pending grid and binding-source edits before checking HasChanges, so text still being
' typed is counted.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Public Class frmMaterias

    Sub ValidaSeguridad()

        Try

            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim navegador As New BindingNavigator
            Dim grid As New UltraGrid

            ' Only controls placed directly on the form are visited; a grid or navigator inside a
            ' panel or other container is not reached.
            For Each ctl As Object In Me.Controls
                If TypeOf ctl Is UltraGrid Then
                    grid = CType(ctl, UltraGrid)
                    ' Only band 0 is restricted; a flag that is True leaves the designer's setting
                    ' unchanged.
                    If Not g_Deja_Eliminar Then grid.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    If Not g_Deja_Agregar Then grid.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    If Not g_Deja_Modificar Then grid.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                End If
                If TypeOf ctl Is BindingNavigator Then
                    navegador = CType(ctl, BindingNavigator)
                    ' The navigator has no edit button, so the update permission applies only to
                    ' the grid.
                    If Not g_Deja_Eliminar Then navegador.DeleteItem.Enabled = False
                    If Not g_Deja_Agregar Then navegador.AddNewItem.Enabled = False
                End If
            Next
        Catch ex As Exception
            ' Any exception, including one from g_valida_acceso, is shown, and controls not yet
            ' reached keep their designer settings.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub MateriasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MateriasBindingNavigatorSaveItem.Click
        Try
            ' HasChanges is checked after UpdateData commits the grid's pending cell edit, so
            ' edits still open in the grid count here. CancelEdit then drops only a row the
            ' navigator added that nobody typed into.
            Me.MateriasUltraGrid.UpdateData()
            Me.MateriasBindingSource.CancelEdit()

            Me.Validate()
            Me.MateriasBindingSource.EndEdit()
            ' Returns silently when nothing changed, so UpdateAll and the success message happen
            ' only when there are pending changes.
            If Not Me.ConfiguracionGeneralDS.HasChanges() Then Exit Sub
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Every failure shows this same message, whatever its cause.
            MsgBox("Esta tratando de ingresar un registro duplicado o ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
        End Try
    End Sub

    Private Sub frmMaterias_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.ConfiguracionGeneralDS.HasChanges Then
            Dim respuesta As Integer = 0
            ' 1 + 32 gives OK/Cancel buttons with a question icon; OK lets the form close and
            ' discards the changes, while Cancel or the dialog's close box keeps the form open.
            respuesta = MsgBox("Desea salir sin grabar", 1 + 32, "Verifique")
            If respuesta = MsgBoxResult.Ok Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmMaterias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.MateriasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Materias)

            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Security is applied even when Fill fails, so the permission limits still hold on the
            ' empty grid.
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub MateriasBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MateriasBindingNavigator.ItemClicked
        ' Commits the current row before moving back or adding; if the commit throws, the error
        ' is shown and that row's pending edit is cancelled.
        If (e.ClickedItem.Equals(Me.MateriasBindingNavigator.MoveFirstItem) _
            Or e.ClickedItem.Equals(Me.MateriasBindingNavigator.MovePreviousItem) _
            Or e.ClickedItem.Equals(Me.MateriasBindingNavigator.AddNewItem)) Then
            Try
                Me.MateriasBindingSource.EndEdit()

            Catch ex As Exception
                MsgBox(ex.Message)
                Me.MateriasBindingSource.CancelEdit()

            End Try
        End If
    End Sub

    Private Sub MateriasUltraGrid_BeforeRowsDeleted(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles MateriasUltraGrid.BeforeRowsDeleted
        ' Turns off the grid's own confirmation prompt; deleted rows reach the database only when
        ' Save is clicked.
        e.DisplayPromptMsg = False
    End Sub

    Private Sub MateriasUltraGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles MateriasUltraGrid.InitializeLayout
        ' Every column is resized so the columns together fill the grid's width.
        Me.MateriasUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
End Class
