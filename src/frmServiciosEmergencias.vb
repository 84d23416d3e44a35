''' <summary>
''' Edits the Servicios_Emergencias table of ConfiguracionGeneralDS through a bound UltraGrid and
''' BindingNavigator. On load it fills the table, then runs an access check and disables delete, add
''' and update on the grid and navigator according to the g_Deja_* flags. Saving first commits
''' pending grid and BindingSource edits, then writes every dataset change through the
''' TableAdapterManager and turns duplicate and reference errors into short messages. Closing with
''' unsaved changes asks for confirmation, and grid events trim text cells, confirm deletions and
''' fit the columns.
''' </summary>
Public Class frmServiciosEmergencias

    Public Sub ValidaSeguridad()
        Try
            ' Runs before the loop, so the g_Deja_* flags are read only after the access check for
            ' this form name and profile.
            Call g_valida_acceso(Me.Name.ToString, appUserPerfil)

            ' These new instances are never placed on the form. Each one is only a holder that
            ' gets replaced by the matching control found in the loop.
            Dim toolStripLocal As New BindingNavigator
            Dim toolGridLocal As New Infragistics.Win.UltraWinGrid.UltraGrid

            ' Me.Controls lists only top-level controls, so a grid or navigator nested inside a
            ' panel or other container is not reached.
            For Each control In Me.Controls


                If TypeOf control Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    toolGridLocal = control
                    If g_Deja_Eliminar = False Then
                        ' Only band 0 is restricted. Child bands keep their own settings.
                        toolGridLocal.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        toolGridLocal.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If g_Deja_Modificar = False Then
                        toolGridLocal.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If

                ' The navigator has no edit button, so only delete and add are disabled here.
                If TypeOf control Is BindingNavigator Then
                    toolStripLocal = control
                    If g_Deja_Eliminar = False Then
                        toolStripLocal.DeleteItem.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        toolStripLocal.AddNewItem.Enabled = False
                    End If
                End If

            Next

        Catch ex As Exception
            ' A failure stops the loop, so controls not yet visited keep full permissions.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Servicios_EmergenciasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Servicios_EmergenciasBindingNavigatorSaveItem.Click
        Try
            ' UpdateData pushes the grid's pending cell changes, which UpdateMode.OnUpdate holds
            ' back until this call. If there are then no changes, nothing is saved and no message
            ' is shown.
            Me.Servicios_EmergenciasUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Me.Servicios_EmergenciasBindingSource.CancelEdit()
            ' Validate runs validation of the focused control. EndEdit then commits the current
            ' row into the DataTable so that HasChanges can see it.
            Me.Validate()
            Me.Servicios_EmergenciasBindingSource.EndEdit()

            If Not ConfiguracionGeneralDS.HasChanges Then
                Exit Sub
            End If

            ' Sends the inserts, updates and deletes of the dataset to the database. A database
            ' error goes to the Catch below.
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)

            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")

        Catch ex As Exception
            ' Matches on the upper-cased message text. For example, a message containing
            ' "Duplicate entry" becomes the duplicate warning, while a message with neither word
            ' is shown as it is.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
                Exit Sub
            End If

            If ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
                Exit Sub
            End If

            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frmServiciosEmergencias_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A row still being edited and not yet committed by EndEdit is not counted, so it can be
        ' lost without this prompt.
        If ConfiguracionGeneralDS.HasChanges Then
            Dim resultado As Integer = 0
            resultado = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            ' OK lets the form close and drops the changes. Cancel keeps the form open.
            If resultado = vbOK Then
            Else
                e.Cancel = True

            End If
        End If
    End Sub

    Private Sub frmServiciosEmergencias_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.Servicios_EmergenciasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Servicios_Emergencias)
            Call ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Also runs when Fill fails, so the restrictions still apply to the empty grid.
            Call ValidaSeguridad()
        End Try


    End Sub

    Private Sub Servicios_EmergenciasUltraGrid_BeforeExitEditMode(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Servicios_EmergenciasUltraGrid.BeforeExitEditMode
        Try
            Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid = CType(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            Dim cell As Infragistics.Win.UltraWinGrid.UltraGridCell = grid.ActiveCell
            ' Only String columns are trimmed, so "  Bomberos " becomes "Bomberos". A missing
            ' active cell or a null value raises an error that is ignored, and the edit then exits
            ' unchanged.
            If cell.Column.DataType Is GetType(String) Then
                cell.EditorResolved.Value = cell.EditorResolved.Value.ToString.Trim()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Servicios_EmergenciasUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Servicios_EmergenciasUltraGrid.BeforeRowsDeleted
        Try
            ' Hides the grid's built-in prompt so that only this dialog appears.
            e.DisplayPromptMsg = False
            Dim res As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If DialogResult.No = res Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Servicios_EmergenciasUltraGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Servicios_EmergenciasUltraGrid.InitializeLayout
        ' Stretches or shrinks all columns to fill the grid's width.
        Servicios_EmergenciasUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Servicios_EmergenciasBindingNavigator_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Servicios_EmergenciasBindingNavigator.ItemClicked
        ' Only these three items commit the current edit first. If EndEdit fails, for example on a
        ' constraint, the message is shown and CancelEdit discards the row's pending values.
        If e.ClickedItem.Equals(Servicios_EmergenciasBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Servicios_EmergenciasBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Servicios_EmergenciasBindingNavigator.AddNewItem) Then
            Try
                Servicios_EmergenciasBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Servicios_EmergenciasBindingSource.CancelEdit()
            End Try
        End If
    End Sub

End Class
