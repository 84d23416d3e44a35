' A Windows Forms editor for the Idiomas table of ConfiguracionGeneralDS, shown in an UltraGrid
' bound through IdiomasBindingSource and driven by a BindingNavigator. Load fills the table and
' then applies permission flags to the grids and navigators directly in the form's Controls.
' Saving commits the pending grid edit, ends the binding edit and sends all dataset changes
' through TableAdapterManager. Grid events trim string cells when editing ends and replace the
' built-in delete prompt, and closing asks for confirmation while the dataset still holds unsaved
' changes.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Public Class frmIdiomas
    ''' <summary>
    ''' Only controls directly in Me.Controls are visited, so a grid or navigator nested in a panel
    ''' keeps its designed settings. The flags only restrict: a True flag leaves a setting as it
    ''' was.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try

            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim btnNav As New BindingNavigator
            Dim grid As New UltraGrid

            For Each item In Me.Controls

                If TypeOf (item) Is UltraWinGrid.UltraGrid Then
                    grid = item
                    ' Only band 0 is changed, so child bands keep their own delete, add and update
                    ' settings.
                    If g_Deja_Eliminar = False Then grid.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    If g_Deja_Agregar = False Then grid.DisplayLayout.Bands(0).Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
                    If g_Deja_Modificar = False Then grid.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                End If

                If TypeOf (item) Is BindingNavigator Then
                    btnNav = item
                    ' The navigator has no edit button, so g_Deja_Modificar affects only the grid.
                    If g_Deja_Eliminar = False Then btnNav.DeleteItem.Enabled = False
                    If g_Deja_Agregar = False Then btnNav.AddNewItem.Enabled = False
                End If

            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#Region "GUARDAR"
    Private Sub IdiomasBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles IdiomasBindingNavigatorSaveItem.Click
        Try
            ' UpdateData writes the value still in the grid's editor into the data source, so it
            ' is in the dataset when HasChanges is checked.
            Me.IdiomasUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Me.IdiomasBindingSource.CancelEdit()
            ' Validate runs the focused control's validation before EndEdit commits the current
            ' row.
            Me.Validate()
            Me.IdiomasBindingSource.EndEdit()
            ' When nothing has changed, the save returns without a message.
            If Me.ConfiguracionGeneralDS.HasChanges = False Then Exit Sub
            TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Mensaje Sistema")
        Catch ex As Exception

            ' Errors are classified by message text in any case: DUPLICATE gives the duplicate
            ' warning, REFERENCE gives the restriction warning, and anything else is shown as it
            ' is.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") = True Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "VERIFIQUE")
            Else

                If ex.Message.ToString.ToUpper.Contains("REFERENCE") = True Then
                    MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error al Guardar, consulte soporte técnico")
                Else
                    MsgBox(ex.Message)
                End If

            End If

        End Try
    End Sub
#End Region
#Region "FORMCLOSING"
    Private Sub frmIdiomas_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim msg As Integer = 0
        ' Any answer other than OK cancels the close, so the form stays open with its changes.
        If Me.ConfiguracionGeneralDS.HasChanges = True Then
            msg = 0
            msg = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            If msg = MsgBoxResult.Ok Then
            Else
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub
#End Region
#Region "LOAD"
    Private Sub frmIdiomas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.IdiomasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Idiomas)
            ' ValidaSeguridad runs in both branches, so permissions are applied even when the fill
            ' fails.
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try
    End Sub
#End Region
#Region "BEFOREEXITEDITMODEL"
    Private Sub IdiomasUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles IdiomasUltraGrid.BeforeExitEditMode
        Try

            Dim grid As UltraWinGrid.UltraGrid
            Dim ugc As UltraWinGrid.UltraGridCell
            grid = CType(sender, UltraGrid)
            ugc = grid.ActiveCell

            ' Only string columns are trimmed. If the value or the active cell is Nothing, the
            ' code throws, and the empty Catch lets the edit finish untrimmed.
            If ugc.Column.DataType Is GetType(System.String) Then
                ugc.EditorResolved.Value = ugc.EditorResolved.Value.ToString().Trim()
            End If

        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "BEFOREROWSDELETED"
    Private Sub IdiomasUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles IdiomasUltraGrid.BeforeRowsDeleted
        Try
            ' This turns off the grid's own prompt so that only this Yes/No dialog appears. For
            ' example, deleting three selected rows shows "Borrando 3 registro(s). Continuar ?".
            e.DisplayPromptMsg = False
            Dim dr As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DialogResult.No = dr Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "INITIALIZELAYOUT"
    Private Sub IdiomasUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles IdiomasUltraGrid.InitializeLayout
        ' ResizeAllColumns stretches the columns to fill the grid's width.
        Me.IdiomasUltraGrid.DisplayLayout.AutoFitStyle = UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
#End Region

    Private Sub IdiomasBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles IdiomasBindingNavigator.ItemClicked
        ' Before moving to the first or previous row, or adding a row, the current row's edit is
        ' committed. If that fails, the message is shown and the edit is cancelled, which discards
        ' that row's pending values.
        If e.ClickedItem.Equals(Me.IdiomasBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Me.IdiomasBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Me.IdiomasBindingNavigator.AddNewItem) Then
            Try
                Me.IdiomasBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.IdiomasBindingSource.CancelEdit()
            End Try
        End If
    End Sub

End Class
