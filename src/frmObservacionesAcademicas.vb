' Loads the Soporte_Observaciones_Academicas table into SoporteDS and shows it in an UltraGrid
' with a BindingNavigator. Editing is then limited by the user's permission flags. The save button
' commits grid edits and then the binding source. Any dataset changes go to the database through
' TableAdapterManager, and duplicate and reference errors are turned into friendly messages. Load
' fills the table before calling ValidaSeguridad, and it calls ValidaSeguridad again after a
' failed fill, so the limits still apply. Closing with unsaved dataset changes asks for
' confirmation.
Imports Infragistics.Win.UltraWinGrid

Public Class frmObservacionesAcademicas

    ''' <summary>
    ''' Calls g_valida_acceso with the form name and profile, then reads g_Deja_Eliminar,
    ''' g_Deja_Agregar and g_Deja_Modificar; each false flag turns off the matching action. Only
    ''' controls placed directly on the form are scanned, not those inside containers.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try

            '__Control de Usuarios
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            ' ''As long as the grid allows updating, the delete and insert buttons on the navigation toolstrip will be enabled.
            Dim bnd As New BindingNavigator()
            Dim grid As New UltraGrid()

            For Each ctrl As Object In Me.Controls
                If TypeOf ctrl Is UltraGrid Then
                    grid = DirectCast(ctrl, UltraGrid)
                    ' IF SE DEJA ELIMINAR ES CUANDOR USUARIO TIENE PERMISOS
                    If Not g_Deja_Eliminar Then
                        ' Only band 0 is restricted, so any child bands keep their own override
                        ' settings.
                        grid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If Not g_Deja_Agregar Then
                        grid.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    End If
                    If Not g_Deja_Modificar Then
                        grid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If

                ' The navigator has no modify restriction; only its delete and add buttons are
                ' disabled.
                If TypeOf ctrl Is BindingNavigator Then
                    bnd = DirectCast(ctrl, BindingNavigator)
                    ' IF SE DEJA ELIMINAR ES CUANDOR USUARIO TIENE PERMISOS
                    If Not g_Deja_Eliminar Then
                        bnd.DeleteItem.Enabled = False
                    End If
                    If Not g_Deja_Agregar Then
                        bnd.AddNewItem.Enabled = False
                    End If

                End If

            Next

        Catch ex As Exception
            ' An exception stops the loop, so controls after the failing one keep their default
            ' permissions.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Soporte_Observaciones_AcademicasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soporte_Observaciones_AcademicasBindingNavigatorSaveItem.Click
        Try
            ' UpdateData moves pending cell edits from the grid into the binding source, so the
            ' later EndEdit and HasChanges see them.
            Me.Soporte_Observaciones_AcademicasUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.Soporte_Observaciones_AcademicasBindingSource.CancelEdit()
            Me.Validate()
            Me.Soporte_Observaciones_AcademicasBindingSource.EndEdit()
            ' Returns early when nothing changed, so UpdateAll runs only with real changes.
            If Not Me.SoporteDS.HasChanges Then
                Exit Sub
            End If
            Me.TableAdapterManager.UpdateAll(Me.SoporteDS)
        Catch ex As Exception
            ' The error type is chosen from the uppercased message text: "DUPLICATE" means the
            ' record already exists, "REFERENCE" means a constraint blocked it, and any other
            ' message is shown as is. Changes stay in the dataset, so the user can correct them
            ' and save again.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try

    End Sub

    Private Sub frmObservacionesAcademicas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.SoporteDS.HasChanges Then
            Dim exitAction As Integer = 0
            ' OK lets the form close and drops the unsaved changes; Cancel sets e.Cancel and keeps
            ' the form open.
            exitAction = MsgBox("Desea salir sin grabar", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Verifique")
            If exitAction = MsgBoxResult.Ok Then
            Else
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub frmObservacionesAcademicas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Soporte_Observaciones_AcademicasTableAdapter.Fill(Me.SoporteDS.Soporte_Observaciones_Academicas)
            'Validacion de seguridad
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub Soporte_Observaciones_AcademicasBindingNavigator_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Soporte_Observaciones_AcademicasBindingNavigator.ItemClicked
        ' Only MoveFirst, MovePrevious and AddNew commit the current row first. If the commit
        ' fails, the error is shown and CancelEdit rolls the row back.
        If e.ClickedItem.Equals(Soporte_Observaciones_AcademicasBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Soporte_Observaciones_AcademicasBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Soporte_Observaciones_AcademicasBindingNavigator.AddNewItem) Then

            Try
                Soporte_Observaciones_AcademicasBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Soporte_Observaciones_AcademicasBindingSource.CancelEdit()

            End Try

        End If
    End Sub

    Private Sub Soporte_Observaciones_AcademicasUltraGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Soporte_Observaciones_AcademicasUltraGrid.BeforeRowsDeleted
        'Mostrar mensaje antes de borrar.  El default es 'true'.
        e.DisplayPromptMsg = False

        ' ''BORRA EL REGISTRO 
        Dim result As DialogResult = MessageBox.Show("Borrando " + e.Rows.Length.ToString() + " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' No cancels the whole deletion, not just some of the rows.
        If DialogResult.No = result Then
            'cancela el borrado
            e.Cancel = True
        End If
    End Sub


    Private Sub Soporte_Observaciones_AcademicasUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Soporte_Observaciones_AcademicasUltraGrid.InitializeLayout
        ' Runs whenever the grid builds its layout, stretching or shrinking all columns to fill
        ' the grid's width.
        Soporte_Observaciones_AcademicasUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub
End Class
