' A Windows Forms editor for the Enfermedades table of ConfiguracionGeneralDS, shown in an
' UltraGrid with a BindingNavigator. Load fills the table and then applies permissions, and it
' applies them even when the fill fails. Grid edits reach the dataset through the grid, the
' binding source and then the table adapter manager on Save. Closing the form asks for
' confirmation while the dataset still holds unsaved changes. Cell text is trimmed on leaving edit
' mode, and row deletion uses a custom prompt.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Public Class frmEnfermedades


    ''' <summary>
    ''' Call g_valida_acceso before reading the g_Deja_Eliminar, g_Deja_Agregar and g_Deja_Modificar
    ''' flags. Only controls placed directly on the form are scanned, so a grid or navigator inside
    ''' a panel is left unchanged. Only band 0 of each grid is restricted.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim navtool As New BindingNavigator
            Dim ugrdtool As New UltraGrid
            For Each tool In Me.Controls
                If TypeOf tool Is UltraGrid Then
                    ugrdtool = DirectCast(tool, UltraGrid)
                    If g_Deja_Eliminar = False Then
                        ugrdtool.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    End If

                    If g_Deja_Agregar = False Then
                        ugrdtool.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    End If

                    If g_Deja_Modificar = False Then
                        ugrdtool.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                    End If

                End If
                If TypeOf tool Is BindingNavigator Then
                    navtool = DirectCast(tool, BindingNavigator)
                    If g_Deja_Eliminar = False Then
                        navtool.DeleteItem.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        navtool.AddNewItem.Enabled = False
                    End If

                End If
            Next

        Catch ex As Exception
            ' Any failure, including one from g_valida_acceso, is only shown to the user, so the
            ' controls keep their designer permissions.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub EnfermedadesBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles EnfermedadesBindingNavigatorSaveItem.Click
        Try
            ' UpdateData pushes the active cell's pending edit into the binding source first, so
            ' it is part of the save.
            EnfermedadesUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            EnfermedadesBindingSource.CancelEdit()
            Me.Validate()
            EnfermedadesBindingSource.EndEdit()

            ' With nothing changed, the method returns without calling the database or showing the
            ' saved message.
            If ConfiguracionGeneralDS.HasChanges() = False Then
                Return
            End If

            Me.TableAdapterManager.UpdateAll(ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")

        Catch ex As Exception
            ' Errors are sorted by their message text. Text containing "DUPLICATE" or "REFERENCE"
            ' in any case gets a friendly message. Any other error shows the raw text.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") = True Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") = True Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If


        End Try
    End Sub

    Private Sub frmEnfermedades_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If ConfiguracionGeneralDS.HasChanges() Then
            Dim Salir As Integer = 0
            Salir = MsgBox("Desea salir sin grabar", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Verifique")
            ' Choosing OK lets the form close and drop the unsaved changes. Cancel keeps the form
            ' open.
            If Salir = MsgBoxResult.Ok Then
            Else
                e.Cancel = True
            End If

        End If
    End Sub

    Private Sub frmEnfermedades_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.EnfermedadesTableAdapter.Fill(Me.ConfiguracionGeneralDS.Enfermedades)
            ValidaSeguridad()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Permissions are still applied after a failed fill, so restrictions hold even on an
            ' empty grid.
            ValidaSeguridad()
        End Try

    End Sub

    Private Sub EnfermedadesUltraGrid_BeforeExitEditMode(sender As System.Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles EnfermedadesUltraGrid.BeforeExitEditMode
        Try
            Dim grid = DirectCast(sender, UltraGrid)
            Dim cell = grid.ActiveCell
            If cell.Column.DataType Is GetType(String) Then
                ' Only string columns are trimmed, so "  Gripe " is stored as "Gripe".
                cell.EditorResolved.Value = cell.EditorResolved.Value.ToString().Trim()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EnfermedadesUltraGrid_BeforeRowsDeleted(sender As System.Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles EnfermedadesUltraGrid.BeforeRowsDeleted
        Try
            ' This suppresses the grid's own prompt so that only this one, with the row count,
            ' appears. For example, three selected rows show "Borrando 3 registro(s)".
            e.DisplayPromptMsg = False
            Dim msg As DialogResult
            msg = MessageBox.Show("Borrando " & e.Rows.Length.ToString() & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DialogResult.No = msg Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub EnfermedadesUltraGrid_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles EnfermedadesUltraGrid.InitializeLayout
        ' Columns are resized to fill the grid width instead of keeping fixed widths.
        EnfermedadesUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub EnfermedadesBindingNavigator_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles EnfermedadesBindingNavigator.ItemClicked
        ' Only first, previous and add-new commit the current row here. If EndEdit fails,
        ' CancelEdit discards the row's pending edits after the message.
        If e.ClickedItem.Equals(EnfermedadesBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(EnfermedadesBindingNavigator.MovePreviousItem) _
        Or e.ClickedItem.Equals(EnfermedadesBindingNavigator.AddNewItem) Then
            Try
                EnfermedadesBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                EnfermedadesBindingSource.CancelEdit()
            End Try
        End If
    End Sub
End Class
