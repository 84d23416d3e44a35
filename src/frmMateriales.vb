' A Windows Forms editor for the Materiales table: on load it fills MaterialesDS through
' MaterialesTableAdapter and the bound UltraGrid and BindingNavigator show and edit the rows.
' After loading, it calls g_valida_acceso and reads the g_Deja_* flags to switch off delete, add
' and update. Saving commits the grid, then the binding source, then sends the dataset through
' TableAdapterManager. Deleting rows and closing with unsaved changes both ask for confirmation.
Imports Infragistics.Win.UltraWinGrid
Public Class frmMateriales

    ''' <summary>
    ''' Only controls directly in Me.Controls are examined, and only band 0 of a grid is restricted.
    ''' The flags only ever switch permissions off; nothing here switches them back on.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try

            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim bindingNavigator As New BindingNavigator
            Dim grid As New UltraGrid
            For Each item In Me.Controls
                If TypeOf item Is UltraGrid Then
                    grid = item
                    If Not g_Deja_Eliminar Then grid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    If Not g_Deja_Agregar Then grid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    If Not g_Deja_Modificar Then grid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                End If
                If TypeOf item Is BindingNavigator Then
                    bindingNavigator = item
                    ' The navigator has no update switch, so with g_Deja_Modificar false, edits
                    ' are blocked in the grid alone.
                    If Not g_Deja_Eliminar Then bindingNavigator.DeleteItem.Enabled = False
                    If Not g_Deja_Agregar Then bindingNavigator.AddNewItem.Enabled = False
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The order matters: UpdateData moves pending cell edits into the binding source, Validate
    ''' runs the focused control's validation, and EndEdit commits the current row to the dataset.
    ''' Only then can HasChanges see the edits.
    ''' </summary>
    Private Sub MaterialesBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles MaterialesBindingNavigatorSaveItem.Click
        Try
            MaterialesUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            MaterialesBindingSource.CancelEdit()
            Me.Validate()
            MaterialesBindingSource.EndEdit()
            ' With no changes, the method returns before any database call and shows no success
            ' message.
            If Not MaterialesDS.HasChanges Then Exit Sub
            TableAdapterManager.UpdateAll(MaterialesDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are sorted by a case-insensitive substring of the message. A message
            ' containing both words gets the duplicate warning, because that test runs first.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub frmMateriales_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' OK lets the form close and discards the dataset changes; Cancel sets e.Cancel and keeps
        ' the form open.
        If MaterialesDS.HasChanges Then
            Dim resp As Integer = 0
            resp = MsgBox("Desea salir sin grabar", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Verifique")
            If resp = MsgBoxResult.Ok Then
            Else
                e.Cancel = True
            End If
        End If

    End Sub


    Private Sub frmMateriales_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            Me.MaterialesTableAdapter.Fill(Me.MaterialesDS.Materiales)
            ' If Fill throws, the Catch applies the permissions after the message.
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub MaterialesBindingNavigator_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MaterialesBindingNavigator.ItemClicked
        ' Only first, previous and add-new are handled here. The current row is committed before
        ' the navigator acts. If EndEdit throws, CancelEdit reverts that row so the move starts
        ' from its original values.
        If e.ClickedItem.Equals(MaterialesBindingNavigator.MoveFirstItem) Or _
          e.ClickedItem.Equals(MaterialesBindingNavigator.MovePreviousItem) Or _
          e.ClickedItem.Equals(MaterialesBindingNavigator.AddNewItem) Then
            Try
                MaterialesBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                MaterialesBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Trims text cells as editing ends, so "  tornillo " is stored as "tornillo". Any exception,
    ''' such as one from a missing active cell, is ignored and the value is left as typed.
    ''' </summary>
    Private Sub MaterialesUltraGrid_BeforeExitEditMode(sender As System.Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles MaterialesUltraGrid.BeforeExitEditMode
        Try
            Dim grid As UltraGrid = sender
            Dim celdaActiva As UltraGridCell = grid.ActiveCell

            If celdaActiva.Column.DataType Is GetType(String) Then
                celdaActiva.EditorResolved.Value = celdaActiva.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MaterialesUltraGrid_BeforeRowsDeleted(sender As System.Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles MaterialesUltraGrid.BeforeRowsDeleted
        Try
            ' Turning off the grid's own prompt means only this dialog appears. For example, three
            ' selected rows produce "Borrando 3 registro(s). Continuar ?".
            e.DisplayPromptMsg = False
            'Muestra un mensaje de confirmacion siempre que se borre una fila de registro
            Dim mensaje As DialogResult

            mensaje = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", _
                                      "Borrando Registros?", _
                                      MessageBoxButtons.YesNo, _
                                      MessageBoxIcon.Question)

            ' Si el usuario presiona No en el cuadro de mensaje entonces se cancela el eliminar
            If System.Windows.Forms.DialogResult.No = mensaje Then
                ' Si se cancela el mensaje, establezca la propiedad Cancel de
                ' objeto event args true. Esto cancelará la eliminación.
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MaterialesUltraGrid_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles MaterialesUltraGrid.InitializeLayout
        ' Columns are resized together so they fill the grid's width without a horizontal
        ' scrollbar.
        MaterialesUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns

    End Sub
End Class
