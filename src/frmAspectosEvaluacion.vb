' Loads the Aspectos_Evaluacion table into ConfiguracionGeneralDS, shows it in an Infragistics
' grid with a binding navigator, and writes edits back through TableAdapterManager. On load the
' table is filled first, then ValidaSeguridad applies the g_Deja_ permission flags to the grid and
' navigator. Saving commits pending grid and binding-source edits and writes only when the dataset
' reports changes. Closing with unsaved changes asks for confirmation.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Public Class frmAspectosEvaluacion

    ''' <summary>
    ''' Calls g_valida_acceso with the form name and profile, then reads the g_Deja_ flags. It scans
    ''' only the form's direct children, so a grid or navigator placed inside a panel or other
    ''' container is not restricted.
    ''' </summary>
    Sub ValidaSeguridad()

        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim ctl As Control
            Dim bnd As New BindingNavigator
            Dim grd As New UltraGrid

            For Each ctl In Me.Controls
                If TypeOf (ctl) Is UltraGrid Then
                    grd = ctl

                    If (Not g_Deja_Eliminar) Then
                        ' Only band 0 is changed, so any child band keeps its own delete, add and
                        ' update settings.
                        grd.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    End If

                    If (Not g_Deja_Agregar) Then
                        grd.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    End If

                    If (Not g_Deja_Modificar) Then
                        grd.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                    End If
                End If

                If TypeOf (ctl) Is BindingNavigator Then
                    bnd = ctl

                    ' The navigator has no update button, so g_Deja_Modificar is enforced only on
                    ' the grid.
                    If (Not g_Deja_Eliminar) Then bnd.DeleteItem.Enabled = False
                    If (Not g_Deja_Agregar) Then bnd.AddNewItem.Enabled = False

                End If
            Next


        Catch ex As Exception
            ' Restrictions applied before the exception stay in effect, but controls not yet
            ' reached keep their defaults.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Aspectos_EvaluacionBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Aspectos_EvaluacionBindingNavigatorSaveItem.Click

        Try
            Me.Aspectos_EvaluacionUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.Aspectos_EvaluacionBindingSource.CancelEdit()
            ' Validate and EndEdit push the current row into the dataset before HasChanges is
            ' checked. Without them, an edit still open in the binding source would not count as a
            ' change and the save would exit early.
            Me.Validate()
            Me.Aspectos_EvaluacionBindingSource.EndEdit()
            If Me.ConfiguracionGeneralDS.HasChanges() = False Then 'validamos si hay cambios en el DS
                Exit Sub
            End If
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
            ' si llego hasta aquí todo Ok.!!!!!!   

        Catch ex As Exception
            ' Errors are sorted by substrings of the upper-cased message. After a failure the
            ' dataset keeps its changes, so closing the form still prompts.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try

    End Sub

    Private Sub frmAspectosEvaluacion_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.ConfiguracionGeneralDS.HasChanges() = True Then
            Dim opcion As Integer = 0
            ' Ok closes and discards unsaved changes, while Cancel keeps the form open.
            opcion = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            If opcion = MsgBoxResult.Ok Then
                'PUEDE SALIR
            Else
                e.Cancel = True
                'si no sale
            End If
        End If
    End Sub

    Private Sub frmAspectosEvaluacion_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.Aspectos_EvaluacionTableAdapter.Fill(Me.ConfiguracionGeneralDS.Aspectos_Evaluacion)
            ' ValidaSeguridad runs on both the success and the failure path, so permissions apply
            ' even when Fill throws.
            Call ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            Call ValidaSeguridad()
        End Try
    End Sub

    Private Sub Aspectos_EvaluacionBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles Aspectos_EvaluacionBindingNavigator.ItemClicked
        ' Before moving to the first or previous row, or adding a row, the current edit is
        ' committed. If that commit fails, CancelEdit reverts the row.
        If e.ClickedItem.Equals(Me.Aspectos_EvaluacionBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Me.Aspectos_EvaluacionBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Me.Aspectos_EvaluacionBindingNavigator.AddNewItem) Then
            Try
                Me.Aspectos_EvaluacionBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Aspectos_EvaluacionBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    Private Sub Aspectos_EvaluacionUltraGrid_BeforeRowsDeleted(sender As Object, e As BeforeRowsDeletedEventArgs) Handles Aspectos_EvaluacionUltraGrid.BeforeRowsDeleted
        ' The grid's own prompt is suppressed and replaced by one showing the row count. For
        ' example, selecting 3 rows asks "Borrando 3 registro(s)", and answering No cancels the
        ' deletion.
        e.DisplayPromptMsg = False
        Dim Response As System.Windows.Forms.DialogResult

        Response = MessageBox.Show("Borrando " + e.Rows.Length.ToString + " registro(s). Continuar ?", _
                         "Borrando Registros?", _
                         MessageBoxButtons.YesNo, _
                         MessageBoxIcon.Question)

        If Response = Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub Aspectos_EvaluacionUltraGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles Aspectos_EvaluacionUltraGrid.InitializeLayout
        ' Columns are resized to fill the grid's width.
        Me.Aspectos_EvaluacionUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

    End Sub

End Class
