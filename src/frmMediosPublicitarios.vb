' Form for editing the Medios_Publicitarios table of ConfiguracionGeneralDS through an UltraGrid
' and a BindingNavigator. On load, the table adapter fills the table. ValidaSeguridad then calls
' g_valida_acceso and removes grid and navigator abilities according to the g_Deja_Eliminar,
' g_Deja_Agregar and g_Deja_Modificar flags. Saving pushes grid edits into the DataSet, checks for
' changes and writes them through TableAdapterManager. Closing with unsaved changes asks for
' confirmation, and the grid events trim text cells and confirm deletions.
Imports Infragistics.Win.UltraWinGrid

Public Class frmMediosPublicitarios
    ''' <summary>
    ''' Only the form's direct Controls are scanned, so a grid or navigator nested inside a panel or
    ''' other container is not restricted. Abilities are only switched off here, never back on, so
    ''' running it again leaves the same state.
    ''' </summary>
    Sub ValidaSeguridad()
        Try
            ' verifica permisos
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            ' se definen grilla y botonera
            Dim botonera As New BindingNavigator
            Dim grilla As New UltraGrid
            ' ciclo que busca el tipo de control
            For Each c In Me.Controls
                ' la grilla
                If TypeOf c Is UltraGrid Then
                    grilla = c
                    ' si no puede eliminar no puede borrar con el DEL
                    If Not g_Deja_Eliminar Then
                        ' Only band 0 is restricted, so any child bands keep their own delete, add
                        ' and update settings.
                        grilla.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    ' si no pueda agregar no puede tampoco usar la ultima fila para insertar
                    If Not g_Deja_Agregar Then
                        grilla.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    End If
                    ' si no puede modificar entonces no puede editar las celdas
                    If Not g_Deja_Modificar Then
                        grilla.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If
                ' la botonera asociada (se supone que sólo hay una)
                If TypeOf c Is BindingNavigator Then
                    botonera = c
                    ' si no puede eliminar deshabilita elemento de borrar
                    If Not g_Deja_Eliminar Then
                        ' Editing has no navigator counterpart, so g_Deja_Modificar only affects
                        ' the grid cells.
                        botonera.DeleteItem.Enabled = False
                    End If
                    ' si no puede agregar deshabilita elemento de agregar
                    If Not g_Deja_Agregar Then
                        botonera.AddNewItem.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Medios_PublicitariosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Medios_PublicitariosBindingNavigatorSaveItem.Click
        Try
            ' With UpdateMode OnUpdate, grid edits reach the DataSet only when UpdateData runs, so
            ' HasChanges is checked after it.
            Me.Medios_PublicitariosUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Me.Medios_PublicitariosBindingSource.CancelEdit()
            ' Validate runs validation on the focused control, and EndEdit then commits the
            ' current row. Both must come before HasChanges so the last edit is counted.
            Me.Validate()
            Me.Medios_PublicitariosBindingSource.EndEdit()
            ' With nothing changed, the method leaves without touching the database and shows no
            ' message.
            If Not Me.ConfiguracionGeneralDS.HasChanges() Then Exit Sub
            ' If UpdateAll throws, the DataSet keeps its pending changes, so the user can correct
            ' them and save again.
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are classified by text in the provider message, case-insensitively. For
            ' example, a message containing "Duplicate" takes the first branch, and one containing
            ' "reference" takes the second.
            If (ex.Message.ToString.ToUpper.Contains("DUPLICATE")) Then
                MsgBox("Esta ingresando un registro que ya existe", vbExclamation, "VERIFIQUE")
            Else
                If (ex.Message.ToString.ToUpper.Contains("REFERENCE")) Then
                    MsgBox("Ese registro tiene algúna restricción por referencia", vbCritical, "Error al Guardar, consulte soporte técnico")
                Else
                    MsgBox(ex.Message)
                End If
            End If
        End Try
    End Sub

    Private Sub frmMediosPublicitarios_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' si hay cambios
        If Me.ConfiguracionGeneralDS.HasChanges() Then
            Dim res As Integer = 0
            res = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            ' Ok lets the close continue and the unsaved rows are discarded. Any other answer
            ' cancels the close.
            If res = MsgBoxResult.Ok Then

            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmMediosPublicitarios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Medios_PublicitariosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Medios_Publicitarios)
            Me.ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' ValidaSeguridad also runs when Fill fails, so the restrictions still apply to the
            ' empty grid.
            Me.ValidaSeguridad()
        End Try
    End Sub

    Private Sub Medios_PublicitariosUltraGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Medios_PublicitariosUltraGrid.BeforeExitEditMode
        Try
            Dim gridView As Infragistics.Win.UltraWinGrid.UltraGrid = _
               DirectCast(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            Dim activeCell As Infragistics.Win.UltraWinGrid.UltraGridCell = gridView.ActiveCell
            ' An empty catch covers a missing active cell or a failed assignment, and edit mode
            ' then ends with the value unchanged. For example, "  Radio " is stored as "Radio",
            ' and a DBNull value becomes an empty string.
            If activeCell.Column.DataType Is GetType(System.String) Then
                activeCell.EditorResolved.Value = activeCell.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Medios_PublicitariosUltraGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Medios_PublicitariosUltraGrid.BeforeRowsDeleted
        Dim response As DialogResult
        Try
            ' This hides the grid's built-in prompt so only this dialog appears. With three rows
            ' selected it shows "Borrando 3 registro(s)", and No cancels the whole deletion.
            e.DisplayPromptMsg = False
            response = MessageBox.Show("Borrando " + e.Rows.Length.ToString + " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If (DialogResult.No = response) Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Medios_PublicitariosUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Medios_PublicitariosUltraGrid.InitializeLayout
        ' Columns are resized to fill the grid width.
        Me.Medios_PublicitariosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Medios_PublicitariosBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles Medios_PublicitariosBindingNavigator.ItemClicked
        ' mover , anteriores o nuevo
        If e.ClickedItem.Equals(Me.Medios_PublicitariosBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Me.Medios_PublicitariosBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Me.Medios_PublicitariosBindingNavigator.AddNewItem) Then
            ' intenta guarda este dato
            Try
                ' Only First, Previous and Add New commit the current row here, not Next or Last.
                Me.Medios_PublicitariosBindingSource.EndEdit()
            Catch ex As Exception
                ' si no puede entonces lo cancela
                MsgBox(ex.Message)
                ' If EndEdit is rejected, for example by a table constraint, the row's pending
                ' changes are discarded after the message.
                Me.Medios_PublicitariosBindingSource.CancelEdit()
            End Try
        End If
    End Sub
End Class
