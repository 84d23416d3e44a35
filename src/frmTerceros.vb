' Maintains the Bancos_Terceros table of the GastosDS dataset through an UltraGrid and a
' BindingNavigator. On load, the form fills the table and then applies the user's access rights.
' These come from flags read after g_valida_acceso and disable delete, add and edit on the grid's
' first band and on the navigator's buttons. The grid trims text when a cell is left and asks
' before deleting rows. Saving commits pending edits and writes every change through
' TableAdapterManager, and closing with unsaved changes asks for confirmation.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Public Class frmTerceros

    ''' <summary>
    ''' Visits only controls placed directly on the form, so a grid or navigator inside a container
    ''' is left unrestricted. It only ever switches permissions off, so calling it again never
    ''' re-enables anything.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim _NAV As New BindingNavigator
            Dim _GRID As New UltraGrid
            For Each _Control In Me.Controls
                If TypeOf (_Control) Is UltraGrid Then
                    _GRID = _Control
                    If Not g_Deja_Eliminar Then
                        _GRID.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    End If
                    If Not g_Deja_Agregar Then
                        _GRID.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    End If
                    If Not g_Deja_Modificar Then
                        _GRID.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                    End If
                End If
                ' The navigator has no edit button, so g_Deja_Modificar is applied to the grid
                ' alone.
                If TypeOf (_Control) Is BindingNavigator Then
                    _NAV = _Control
                    If Not g_Deja_Eliminar Then
                        _NAV.DeleteItem.Enabled = False
                    End If
                    If Not g_Deja_Agregar Then
                        _NAV.AddNewItem.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Bancos_TercerosBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Bancos_TercerosBindingNavigatorSaveItem.Click

        Try
            'Cerrando Todo
            ' Pushes the grid's pending cell and row edits into the bound rows, so that UpdateAll
            ' sees them.
            Me.Bancos_TercerosUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.Bancos_TercerosBindingSource.CancelEdit()
            Me.Validate()
            Me.Bancos_TercerosBindingSource.EndEdit()
            ' With nothing changed, the save ends silently without the confirmation message.
            If Not GastosDS.HasChanges Then
                Return
            End If
            Me.TableAdapterManager.UpdateAll(Me.GastosDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are told apart by upper-cased substrings of the message. For example, a
            ' message containing "Duplicate entry" shows the already-exists warning, and one
            ' mentioning a foreign key reference shows the restriction warning.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If

        End Try

    End Sub

    Private Sub frmTerceros_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Ok lets the close go ahead and discards the changes. Cancel, or dismissing the dialog,
        ' sets e.Cancel and keeps the form open with its edits.
        If GastosDS.HasChanges Then
            Dim _resp As Integer = 0
            _resp = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            If _resp = MsgBoxResult.Ok Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmTerceros_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' A failed fill is reported, but the form still opens with whatever the table holds.
        Try
            '_________________________________________________________________
            Me.Bancos_TercerosTableAdapter.Fill(Me.GastosDS.Bancos_Terceros)
            '_________________________________________________________________
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            'Valida Seguridad
            ValidaSeguridad()
            '_________________________________________________________________
        End Try

    End Sub

    Private Sub Bancos_TercerosUltraGrid_BeforeExitEditMode(sender As Object, e As BeforeExitEditModeEventArgs) Handles Bancos_TercerosUltraGrid.BeforeExitEditMode
        Try
            '_________________________________________________________________
            Dim _Grid As UltraGrid = CType(sender, UltraGrid)
            ' ActiveCell or its value can be Nothing. The resulting exception is swallowed by the
            ' empty Catch, and the value is left as it was.
            Dim _Cell As UltraGridCell = _Grid.ActiveCell
            '_________________________________________________________________
            If _Cell.Column.DataType Is GetType(String) Then
                ' For example, "  Banco Uno " becomes "Banco Uno" before the edit is committed to
                ' the row.
                _Cell.EditorResolved.Value = _Cell.EditorResolved.Value.ToString.Trim
            End If
            '_________________________________________________________________
        Catch _Ex As Exception
        End Try
    End Sub

    Private Sub Bancos_TercerosUltraGrid_BeforeRowsDeleted(sender As Object, e As BeforeRowsDeletedEventArgs) Handles Bancos_TercerosUltraGrid.BeforeRowsDeleted

        Try
            ' Replaces the grid's built-in prompt with this one. With 3 selected rows it asks
            ' "Borrando 3 registro(s). Continuar ?", and No cancels the whole deletion.
            e.DisplayPromptMsg = False
            Dim result As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DialogResult.No = result Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Bancos_TercerosUltraGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles Bancos_TercerosUltraGrid.InitializeLayout
        ' Columns are resized so that together they fill the grid's visible width.
        Bancos_TercerosUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub


    Private Sub Bancos_TercerosBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles Bancos_TercerosBindingNavigator.ItemClicked
        ' Only first, previous and add force the commit here; next and last move without this
        ' handler committing the row.
        If e.ClickedItem.Equals(Me.Bancos_TercerosBindingNavigator.MoveFirstItem) Or
            e.ClickedItem.Equals(Me.Bancos_TercerosBindingNavigator.MovePreviousItem) Or
            e.ClickedItem.Equals(Me.Bancos_TercerosBindingNavigator.AddNewItem) Then
            Try
                ' Commits the current row before moving back or adding; if that fails, the error is
                ' shown and the edit is discarded so the move can go ahead.
                Me.Bancos_TercerosBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Bancos_TercerosBindingSource.CancelEdit()
            End Try
        End If
    End Sub
End Class
