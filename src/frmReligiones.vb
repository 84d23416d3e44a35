' A Windows Forms editor for the Religiones table. On load, the table adapter fills the dataset
' and the user's access flags lock parts of the grid and navigator. Edits go from the grid into
' the binding source and are saved by the navigator's save button through the table adapter
' manager. Grid events trim string cells, replace the delete prompt, and the closing handler asks
' before unsaved dataset changes are lost.
Imports System
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid


Public Class frmReligiones

    ''' <summary>
    ''' The g_Deja_* flags are read after g_valida_acceso runs with the form name and profile. Each
    ''' flag that is False turns off the matching operation on band 0 of every UltraGrid, and the
    ''' delete or add button of every BindingNavigator. Modification has no navigator button to
    ''' disable.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Name.ToString, appUserPerfil)
            Dim tBind As New BindingNavigator()
            Dim tGrid As New UltraGrid()
            ' Only direct children of the form are scanned, so a grid or navigator nested inside
            ' another container keeps its permissions.
            For Each c As Object In Controls
                If TypeOf c Is UltraGrid Then
                    tGrid = c
                    If g_Deja_Eliminar = False Then
                        tGrid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        tGrid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If g_Deja_Modificar = False Then
                        tGrid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If
                If TypeOf c Is BindingNavigator Then
                    tBind = c
                    If g_Deja_Eliminar = False Then tBind.DeleteItem.Enabled = False
                    If g_Deja_Agregar = False Then tBind.AddNewItem.Enabled = False
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The grid's pending cell edits are committed, then the binding source's; it returns early
    ''' when nothing changed, otherwise UpdateAll writes them to the database.
    ''' </summary>
    Private Sub ReligionesBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles ReligionesBindingNavigatorSaveItem.Click
        Try
            Me.ReligionesUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Me.ReligionesBindingSource.CancelEdit()
            ' Validate runs the active control's validation before EndEdit commits the current row
            ' into the DataTable, so HasChanges can see it.
            Me.Validate()
            Me.ReligionesBindingSource.EndEdit()
            If Me.ConfiguracionGeneralDS.HasChanges = False Then
                Exit Sub
            End If
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' The message shown is chosen by a substring of the uppercased error text. A message
            ' containing "duplicate" gets the duplicate warning, one containing "reference" gets
            ' the restriction warning, and any other shows the raw text.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub
    Private Sub frmReligiones_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.ConfiguracionGeneralDS.HasChanges = True Then
            Dim sMsg As Integer
            sMsg = 0
            sMsg = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Verifique")
            ' OK lets the form close and discards the pending changes. Cancel sets e.Cancel, which
            ' keeps the form open.
            If sMsg = MsgBoxResult.Ok Then

            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub frmReligiones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ReligionesTableAdapter.Fill(Me.ConfiguracionGeneralDS.Religiones)
            ' ValidaSeguridad is called on both paths, so the permission locks apply even when the
            ' fill fails.
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try
    End Sub
    Private Sub ReligionesUltraGrid_BeforeExitEditMode(sender As System.Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles ReligionesUltraGrid.BeforeExitEditMode
        Try
            Dim dg As UltraGrid
            dg = CType(sender, UltraGrid)
            Dim c As UltraGridCell
            c = dg.ActiveCell
            ' Only string columns are trimmed, so "  Católica " becomes "Católica" before the
            ' value leaves the editor. Any exception, such as having no active cell, is swallowed
            ' so that leaving edit mode is never blocked.
            If c.Column.DataType Is GetType(String) Then
                c.EditorResolved.Value = c.EditorResolved.Value.ToString().Trim()
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub ReligionesUltraGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles ReligionesUltraGrid.BeforeRowsDeleted
        Try
            ' The grid's own prompt is suppressed so that only this count-based question appears.
            ' For example, selecting 3 rows asks "Borrando 3 registro(s)", and answering No
            ' cancels the whole deletion.
            e.DisplayPromptMsg = False
            Dim result As System.Windows.Forms.DialogResult = System.Windows.Forms.MessageBox.Show("Borrando " + e.Rows.Length.ToString() + " registro(s). Continuar ?", "Borrando Registros?", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
            If System.Windows.Forms.DialogResult.No = result Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ReligionesUltraGrid_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ReligionesUltraGrid.InitializeLayout
        ' ResizeAllColumns stretches or shrinks every column to fill the grid width.
        Me.ReligionesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
    Private Sub ReligionesBindingNavigator_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ReligionesBindingNavigator.ItemClicked
        ' Only first, previous and add-new clicks commit the current row first. If that commit
        ' throws, the pending edit is cancelled so the bad values are not left in the row.
        If e.ClickedItem.Equals(Me.ReligionesBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Me.ReligionesBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Me.ReligionesBindingNavigator.AddNewItem) Then
            Try
                Me.ReligionesBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.ReligionesBindingSource.CancelEdit()
            End Try
        End If
    End Sub
End Class
