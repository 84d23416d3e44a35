' Shows the bus table of the transport dataset in a grid, bound through a binding source and a
' navigator, and lets the user edit and save it. On load the table is filled, and then the
' permission flags g_Deja_Eliminar, g_Deja_Agregar and g_Deja_Modificar are read, right after
' g_valida_acceso runs, to turn off delete, add and update on the grids and navigators. Saving
' commits the open edits, then sends every pending change in one call. Error text decides which
' message the user sees. Closing with unsaved changes asks first, string cells are trimmed on
' leaving edit mode, and deletions need a yes.
Imports Infragistics.Excel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.ExcelExport


Public Class frmBusesTransporte

    ''' <summary>
    ''' Only controls placed directly on the form are visited, so a grid or navigator inside a
    ''' container keeps its settings. Any exception is shown and ends the loop, leaving the rest of
    ''' the controls as they were.
    ''' </summary>
    Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim bin As New BindingNavigator
            Dim g As New UltraGrid

            For Each c As Object In Me.Controls

                If TypeOf c Is UltraGrid Then


                    g = CType(c, UltraGrid)
                    ' Only band 0 is restricted, so a child band keeps its own defaults.
                    If Not g_Deja_Eliminar Then g.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    If Not g_Deja_Agregar Then g.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    If Not g_Deja_Modificar Then g.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                End If

                If TypeOf c Is BindingNavigator Then
                    bin = CType(c, BindingNavigator)
                    If Not g_Deja_Eliminar Then bin.DeleteItem.Enabled = False
                    If Not g_Deja_Agregar Then bin.AddNewItem.Enabled = False
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' HasChanges is checked after the grid and binding source commit, so an edit still open in a
    ''' cell counts. With no changes nothing is sent, and no message appears.
    ''' </summary>
    Private Sub Transporte_BusesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Transporte_BusesBindingNavigatorSaveItem.Click

        Try
            Me.Transporte_BusesUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.Transporte_BusesBindingSource.CancelEdit()

            Me.Validate()
            Me.Transporte_BusesBindingSource.EndEdit()
            If Not Me.TransporteAlumnosDS.HasChanges() Then Exit Sub
            ' Sends the dataset's inserts, updates and deletes through the adapters held by the
            ' manager.
            Me.TableAdapterManager.UpdateAll(Me.TransporteAlumnosDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")

        Catch ex As Exception
            ' Matched on the upper-cased message text. A text holding both words gets the
            ' duplicate message, because that test comes first.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
      
    End Sub


    Private Sub frmBusesTransporte_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.TransporteAlumnosDS.HasChanges Then
            Dim msg As Integer = 0
            ' OK lets the form close and drops the pending changes. Cancel sets e.Cancel, so the
            ' form stays open with its data.
            msg = MsgBox("Desea salir sin grabar", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Verifique")
            If msg = MsgBoxResult.Ok Then

            Else
                e.Cancel = True
            End If
        End If


    End Sub

    Private Sub frmBusesTransporte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If Fill throws, the error is shown and ValidaSeguridad still runs in the Catch, so
            ' the grid keeps the permission limits even when empty.
            Me.Transporte_BusesTableAdapter.Fill(Me.TransporteAlumnosDS.Transporte_Buses)
            ValidaSeguridad()

        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try

    End Sub

    Private Sub Transporte_BusesUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Transporte_BusesUltraGrid.BeforeExitEditMode
        Try
            Dim c As UltraGridCell
            Dim grd As UltraGrid
            grd = CType(sender, UltraGrid)
            c = grd.ActiveCell
            ' Only string columns are trimmed, e.g. " BUS 12 " is stored as "BUS 12". Any
            ' exception, such as no active cell, is swallowed so leaving edit mode goes on.
            If c.Column.DataType Is GetType(String) Then
                c.EditorResolved.Value = c.EditorResolved.Value.ToString.Trim 'elimina espacios en blanco al principio y al final
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Transporte_BusesUltraGrid_BeforeRowsDeleted(sender As Object, e As BeforeRowsDeletedEventArgs) Handles Transporte_BusesUltraGrid.BeforeRowsDeleted
        Try
            ' Turns off the grid's own prompt so only this dialog appears. Its count comes from
            ' e.Rows.Length, e.g. three selected rows give "Borrando 3 registro(s)".
            e.DisplayPromptMsg = False
            Dim msg As Windows.Forms.DialogResult = MessageBox.Show("Borrando " + e.Rows.Length.ToString + " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Windows.Forms.DialogResult.No = msg Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Transporte_BusesUltraGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles Transporte_BusesUltraGrid.InitializeLayout
        'ajustar automaticamente tamanos de columnas
        Transporte_BusesUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub
    Private Sub Transporte_BusesBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles Transporte_BusesBindingNavigator.ItemClicked
        ' Commits the open row before moving back or adding a new one. If the commit throws, the
        ' error is shown and the edit is discarded so the move still happens.
        If e.ClickedItem.Equals(Transporte_BusesBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Transporte_BusesBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Transporte_BusesBindingNavigator.AddNewItem) Then
            Try
                Me.Transporte_BusesBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Transporte_BusesBindingSource.CancelEdit()
            End Try
        End If
    End Sub

End Class
