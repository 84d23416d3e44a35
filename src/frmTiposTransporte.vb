' A maintenance form for the Tipo_Transporte table of ConfiguracionGeneralDS, shown in an
' UltraGrid with a BindingNavigator. Load fills the table and then calls ValidaSeguridad, which
' turns off grid and navigator actions according to the g_Deja_* flags. Edits flow from the grid
' through Tipo_TransporteBindingSource into the dataset, and the save button pushes them to the
' database through TableAdapterManager. Dataset HasChanges is the shared state that decides
' whether saving does anything and whether closing asks for confirmation.
Imports Infragistics.Win

Public Class frmTiposTransporte
    'VALIDACION DE SEGURIDAD
    Public Sub ValidaSeguridad()
        Try
            ' The g_Deja_* flags are read only after this call, for the profile in appUserPerfil.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim tspBar As New BindingNavigator
            Dim gridBar As New UltraWinGrid.UltraGrid
            ' Me.Controls holds only the form's direct children, so a grid or navigator placed
            ' inside a panel or other container is not reached.
            For Each tlBar As Object In Me.Controls
                If TypeOf tlBar Is UltraWinGrid.UltraGrid Then
                    gridBar = CType(tlBar, UltraWinGrid.UltraGrid)
                    If Not g_Deja_Eliminar Then
                        ' Only band 0 is restricted; any child bands keep their own settings.
                        gridBar.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    End If
                    If Not g_Deja_Agregar Then
                        gridBar.DisplayLayout.Bands(0).Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
                    End If
                    If Not g_Deja_Modificar Then
                        gridBar.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                    End If
                End If
                ' The navigator has no edit button, so only delete and add are disabled here;
                ' updates are blocked through the grid alone.
                If TypeOf tlBar Is Windows.Forms.BindingNavigator Then
                    tspBar = CType(tlBar, Windows.Forms.BindingNavigator)
                    If Not g_Deja_Eliminar Then
                        tspBar.DeleteItem.Enabled = False
                    End If
                    If Not g_Deja_Agregar Then
                        tspBar.AddNewItem.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Tipo_TransporteBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tipo_TransporteBindingNavigatorSaveItem.Click
        Try
            Me.Tipo_TransporteUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.Tipo_TransporteBindingSource.CancelEdit()
            Me.Validate()
            Me.Tipo_TransporteBindingSource.EndEdit()
            ' With nothing pending, the method returns without a message and without calling the
            ' database.
            If Not Me.ConfiguracionGeneralDS.HasChanges Then Return
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are classified by upper-cased message text, so a message containing
            ' "Duplicate" or "duplicate" takes this branch; one containing both words is treated
            ' as a duplicate.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "VERIFIQUE")
            Else
                If ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                    MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
                Else
                    MsgBox(ex.Message)
                End If
            End If
        End Try
    End Sub

    Private Sub frmTiposTransporte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.ConfiguracionGeneralDS.HasChanges Then
            Dim vResultado As Integer = 0
            ' OK lets the form close and the unsaved changes are lost; Cancel keeps it open.
            vResultado = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            If vResultado = MsgBoxResult.Ok Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmTiposTransporte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A failed Fill leaves the table empty or partly loaded, with only the message shown.
            Me.Tipo_TransporteTableAdapter.Fill(Me.ConfiguracionGeneralDS.Tipo_Transporte)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Permissions are applied whether or not Fill succeeds.
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub Tipo_TransporteUltraGrid_BeforeExitEditMode(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Tipo_TransporteUltraGrid.BeforeExitEditMode
        Try
            Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid = CType(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            Dim cellactive As Infragistics.Win.UltraWinGrid.UltraGridCell = CType(grid.ActiveCell, Infragistics.Win.UltraWinGrid.UltraGridCell)
            ' String cells lose leading and trailing spaces, so " Aéreo " is stored as "Aéreo".
            If cellactive.Column.DataType Is GetType(String) Then
                cellactive.EditorResolved.Value = cellactive.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Tipo_TransporteUltraGrid_BeforeRowsDeleted(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Tipo_TransporteUltraGrid.BeforeRowsDeleted
        Try
            ' The grid's built-in prompt is suppressed so only this one appears; deleting 3 rows
            ' shows "Borrando 3 registro(s). Continuar ?".
            e.DisplayPromptMsg = False
            Dim dsMsg As DialogResult = MessageBox.Show("Borrando " + e.Rows.Length.ToString() + " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DialogResult.No = dsMsg Then
                ' With e.Cancel set, the grid keeps every selected row; answering Yes deletes them
                ' all.
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Tipo_TransporteUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Tipo_TransporteUltraGrid.InitializeLayout
        ' Columns are stretched or shrunk to fill the grid's width.
        Me.Tipo_TransporteUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Tipo_TransporteBindingNavigator_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Tipo_TransporteBindingNavigator.ItemClicked
        ' The current row is committed before moving back or adding a row. If EndEdit fails, the
        ' error is shown and the row's pending edit is dropped.
        If e.ClickedItem.Equals(Me.Tipo_TransporteBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Me.Tipo_TransporteBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Me.Tipo_TransporteBindingNavigator.AddNewItem) Then
            ' Moving next, moving last, deleting and saving do not go through this commit.
            Try
                Me.Tipo_TransporteBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Tipo_TransporteBindingSource.CancelEdit()
            End Try
        End If
    End Sub
End Class
