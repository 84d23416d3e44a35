''' <summary>
''' Keeps the bank records of the GastosDS dataset in a grid that is bound through a binding source
''' and a navigator. Load fills the Bancos table and then, even if the fill fails, applies the
''' user's permissions to each grid and navigator placed directly on the form. Save commits the
''' grid's edits and ends the binding edit. It calls the table adapter manager only when the dataset
''' has pending changes. Closing with unsaved changes asks for confirmation first. Text cells are
''' trimmed as they leave edit mode, and deleting rows asks for confirmation with the row count.
''' </summary>
Public Class frmBancos

    ' Seguridad del Formulario
    Public Sub ValidaSeguridad()
        Try
            'Verificando Accesos
            Call g_valida_acceso(Me.Name.ToString, appUserPerfil)

            'Inhabilitando botones de navegación, grabar si el usuario no tiene acceso total
            Dim objControl As Object 'Declarando variable tipo Control
            Dim bnControl As New BindingNavigator
            Dim ugControl As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only controls held directly in Me.Controls are checked, so a grid or navigator
            ' inside a panel or other container keeps its settings.
            For Each objControl In Me.Controls
                If TypeOf objControl Is Infragistics.Win.UltraWinGrid.UltraGrid Then ' El control es un Grid
                    ugControl = objControl
                    ' Only band 0 of the grid is changed. A permission that is granted leaves the
                    ' grid's current setting as it was rather than turning it on.
                    If Not g_Deja_Eliminar Then ugControl.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    If Not g_Deja_Agregar Then ugControl.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    If Not g_Deja_Modificar Then ugControl.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                End If
                If TypeOf objControl Is BindingNavigator Then ' El control es un Navegador
                    bnControl = objControl
                    ' The navigator has no restriction for modifying, so only its delete and add
                    ' buttons depend on the flags.
                    If Not g_Deja_Eliminar Then bnControl.DeleteItem.Enabled = False
                    If Not g_Deja_Agregar Then bnControl.AddNewItem.Enabled = False
                End If
            Next objControl

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BancosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BancosBindingNavigatorSaveItem.Click
        Try
            ' Guarda los Datos
            ' The grid's UpdateMode is OnUpdate, so cell edits stay in the grid until UpdateData
            ' pushes them to the bound rows.
            BancosUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            BancosBindingSource.CancelEdit()
            Me.Validate()
            BancosBindingSource.EndEdit()
            ' When nothing has changed, the method returns without calling the adapter manager and
            ' without showing the saved message.
            If Not GastosDS.HasChanges() Then
                Exit Sub
            End If
            TableAdapterManager.UpdateAll(Me.GastosDS)
            MsgBox("¡Datos Guardados!", vbInformation, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are classified by their message text, upper-cased so case does not matter.
            ' Text containing DUPLICATE means a repeated record, and text containing REFERENCE
            ' means a referential restriction. Any other message is shown as it is.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", vbExclamation, "VERIFIQUE")
            Else
                If ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                    MsgBox("Ese registro tiene algúna restricción por referencia", vbCritical, "Error al Guardar, consulte soporte técnico")
                Else
                    MsgBox(ex.Message)
                End If

            End If
        End Try
    End Sub

    Private Sub frmBancos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Si hay cambios sin grabar, pide confirmación antes de salir
        If GastosDS.HasChanges Then
            Dim SaveResponse As Integer = 0
            SaveResponse = MsgBox("Desea salir sin grabar", vbQuestion + vbOKCancel, "Verifique")
            ' Ok leaves e.Cancel unset, so the form closes and the unsaved changes are lost.
            ' Cancel keeps the form open.
            If SaveResponse = MsgBoxResult.Ok Then

            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmBancos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.BancosTableAdapter.Fill(Me.GastosDS.Bancos)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' This call sits in Finally so the permission restrictions still apply when the fill
            ' throws and the grid stays empty.
            ValidaSeguridad()
        End Try

    End Sub

    Private Sub BancosUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles BancosUltraGrid.BeforeExitEditMode
        Try
            Dim ug = DirectCast(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            Dim ugc = ug.ActiveCell
            ' Only String columns are trimmed, so "  Banco " becomes "Banco" before it leaves the
            ' editor. If the value is Nothing, ToString throws; the empty Catch swallows that and
            ' edit mode still ends.
            If (ugc.Column.DataType Is GetType(String)) Then
                ugc.EditorResolved.Value = ugc.EditorResolved.Value.ToString().Trim()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BancosUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles BancosUltraGrid.BeforeRowsDeleted
        Try
            Dim result As DialogResult
            ' The grid's own prompt is turned off so only this message appears. Deleting 3 rows
            ' asks "Borrando 3 registro(s). Continuar ?", and answering No cancels the whole
            ' deletion.
            e.DisplayPromptMsg = False
            result = MessageBox.Show("Borrando " + e.Rows.Length.ToString + " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BancosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles BancosUltraGrid.InitializeLayout
        ' ResizeAllColumns fits all columns to the grid width each time the layout is initialized.
        BancosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub BancosBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles BancosBindingNavigator.ItemClicked
        ' Before moving back or adding a row, the current row is committed; if that fails, the
        ' error is shown and its pending edit is discarded.
        If e.ClickedItem.Equals(BancosBindingNavigator.MoveFirstItem) Or _
                                   e.ClickedItem.Equals(BancosBindingNavigator.MovePreviousItem) Or _
                                   e.ClickedItem.Equals(BancosBindingNavigator.AddNewItem) Then
            Try
                BancosBindingSource.EndEdit()
            Catch Exception As Exception
                MsgBox(Exception.Message)
                BancosBindingSource.CancelEdit()
            End Try
        End If
    End Sub

End Class
