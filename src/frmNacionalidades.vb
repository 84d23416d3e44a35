' Edits the nationalities table of a typed dataset through an Infragistics grid and a binding
' navigator that share one binding source. On load the table adapter fills the table, then
' ValidaSeguridad turns grid and navigator features off according to the g_Deja_Eliminar,
' g_Deja_Agregar and g_Deja_Modificar flags read after g_valida_acceso is called. Saving commits
' the grid edit, the binding source and then the dataset through the TableAdapterManager. Closing
' asks for confirmation while the dataset still holds unsaved changes.
Imports Infragistics.Win

Public Class frmNacionalidades
    ''' <summary>
    ''' Only direct children of the form are scanned, so a grid or navigator placed inside another
    ''' container keeps its defaults. On the grid only band 0 is restricted.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim binding As New BindingNavigator
            Dim ug As New UltraWinGrid.UltraGrid
            For Each obj In Me.Controls
                If TypeOf (obj) Is UltraWinGrid.UltraGrid Then
                    ug = obj
                    If Not g_Deja_Eliminar Then
                        ug.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If Not g_Deja_Agregar Then
                        ug.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If Not g_Deja_Modificar Then
                        ug.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If
                ' The navigator has no edit button to lock, so the modify flag only affects the
                ' grid.
                If TypeOf (obj) Is BindingNavigator Then
                    binding = obj
                    If Not g_Deja_Eliminar Then
                        binding.DeleteItem.Enabled = False
                    End If
                    If Not g_Deja_Agregar Then
                        binding.AddNewItem.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub NacionalidadesBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles NacionalidadesBindingNavigatorSaveItem.Click
        Try
            ' Pushes the value of a cell still in edit mode into the binding source; without it
            ' the last typed value would be left out of the save.
            Me.NacionalidadesUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Me.NacionalidadesBindingSource.CancelEdit()
            Me.Validate()
            Me.NacionalidadesBindingSource.EndEdit()
            ' With nothing pending the method returns silently, and no confirmation message is
            ' shown.
            If Not Me.ConfiguracionGeneralDS.HasChanges() Then
                Exit Sub
            End If
            ' Writes every changed table of ConfiguracionGeneralDS, not only Nacionalidades.
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception

            ' Errors are sorted by text alone: a message containing "Duplicate entry", for
            ' example, uppercases to "DUPLICATE ENTRY" and gets the duplicate-record warning.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try

    End Sub

    Private Sub frmNacionalidades_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim MsgResult As Integer
        If Me.ConfiguracionGeneralDS.HasChanges Then
            MsgResult = 0
            ' 33 is OK/Cancel (1) plus the question icon (32); only OK lets the form close.
            MsgResult = MsgBox("Desea salir sin grabar", 33, "Verifique")
            If MsgResult = vbOK Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub frmNacionalidades_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' ValidaSeguridad is also called from the Catch, so the restrictions still apply when
            ' the fill fails.
            Me.NacionalidadesTableAdapter.Fill(Me.ConfiguracionGeneralDS.Nacionalidades)
            Call ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            Call ValidaSeguridad()
        End Try
    End Sub

    Private Sub NacionalidadesUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles NacionalidadesUltraGrid.BeforeExitEditMode

        Try
            Dim ugr = CType(sender, UltraWinGrid.UltraGrid)
            Dim cell As UltraWinGrid.UltraGridCell
            cell = ugr.ActiveCell

            ' Leading and trailing blanks are stripped from text cells before the value is
            ' committed. Any exception here, such as a missing active cell or value, is ignored
            ' and the edit goes on unchanged.
            If cell.Column.DataType = GetType(System.String) Then
                cell.EditorResolved.Value = cell.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub NacionalidadesUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles NacionalidadesUltraGrid.BeforeRowsDeleted
        Try
            ' The grid's built-in prompt is turned off and replaced by this Yes/No box; with 3
            ' rows selected it reads "Borrando 3 registro(s). Continuar ?".
            e.DisplayPromptMsg = False
            Dim result As DialogResult = MessageBox.Show("Borrando " + e.Rows.Length.ToString + " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DialogResult.No = result Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub NacionalidadesUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles NacionalidadesUltraGrid.InitializeLayout
        ' Columns are stretched or shrunk to fill the grid's width each time its layout
        ' initializes.
        Me.NacionalidadesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub NacionalidadesBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles NacionalidadesBindingNavigator.ItemClicked

        ' Before moving to the first or previous row, or adding a row, the current row's edit is
        ' committed. If EndEdit throws, the error is shown and the pending edit is discarded.
        If e.ClickedItem.Equals(NacionalidadesBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(NacionalidadesBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(NacionalidadesBindingNavigator.AddNewItem) Then
            Try
                NacionalidadesBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                NacionalidadesBindingSource.CancelEdit()
            End Try
        End If
    End Sub
End Class
