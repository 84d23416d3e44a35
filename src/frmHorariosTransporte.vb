''' <summary>
''' Edits the Transporte_Horarios table of a typed dataset through an UltraGrid and a
''' BindingNavigator bound to one BindingSource. Load fills the table through its table adapter and
''' then applies profile permissions: g_valida_acceso runs first, and the g_Deja_* flags then switch
''' off delete, add and update on the form's grids and navigator buttons. Save commits the grid and
''' binding-source edits, then writes every pending change through the TableAdapterManager, but only
''' when the dataset reports changes. Closing with unsaved changes asks for confirmation, and the
''' grid handlers trim text cells and confirm deletions.
''' </summary>
Public Class frmHorariosTransporte


    Public Sub ValidaSeguridad() '    <-------------------------  SEGURIDAD
        Try
            ' The access check runs before any g_Deja_* flag is read below.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim bn As New BindingNavigator
            Dim ug As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only direct children of the form are visited, so a grid or navigator placed inside a
            ' panel or other container keeps its defaults.
            For Each c As Control In Me.Controls
                If TypeOf c Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    ug = c
                    If g_Deja_Eliminar = False Then
                        ' Only band 0, the root band, is restricted; any child band keeps its own
                        ' settings.
                        ug.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        ug.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If g_Deja_Modificar = False Then
                        ug.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If
                ' The navigator has no edit button, so only its delete and add buttons depend on
                ' the flags.
                If TypeOf c Is BindingNavigator Then
                    bn = c
                    If g_Deja_Eliminar = False Then
                        bn.DeleteItem.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        bn.AddNewItem.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Transporte_HorariosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Transporte_HorariosBindingNavigatorSaveItem.Click
        Try

            ' UpdateData pushes the cell still being edited into the binding source; without it,
            ' that value would be missed by the save.
            Me.Transporte_HorariosUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.Transporte_HorariosBindingSource.CancelEdit()
            Me.Validate()
            Me.Transporte_HorariosBindingSource.EndEdit()

            ' With nothing changed the method returns silently, with no database call and no
            ' confirmation message.
            If Not Me.TransporteAlumnosDS.HasChanges Then
                Exit Sub
            End If

            Me.TableAdapterManager.UpdateAll(Me.TransporteAlumnosDS)
            MsgBox("¡Datos Guardados!", vbInformation + vbOKOnly, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are classified by text: a message containing "duplicate" in any letter case
            ' gets the existing-record warning, one containing "reference" gets the restriction
            ' warning, and anything else is shown raw.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", vbExclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", vbCritical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub frmHorariosTransporte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim intResp As Integer
        ' HasChanges stays true after a failed save, so the prompt also appears then; OK lets the
        ' form close and drop the edits, Cancel keeps it open.
        If Me.TransporteAlumnosDS.HasChanges Then
            intResp = 0
            intResp = MsgBox("Desea salir sin grabar", vbOKCancel + vbQuestion, "Verifique")
            If intResp = MsgBoxResult.Ok Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmHorariosTransporte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If Fill throws, the catch still calls ValidaSeguridad, so permissions apply even to
            ' an empty grid.
            Me.Transporte_HorariosTableAdapter.Fill(Me.TransporteAlumnosDS.Transporte_Horarios)

            ValidaSeguridad()                                                               '   <--------- Seguridad
        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub Transporte_HorariosUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Transporte_HorariosUltraGrid.BeforeExitEditMode
        Try
            Dim ug As Infragistics.Win.UltraWinGrid.UltraGrid = sender
            Dim uca As Infragistics.Win.UltraWinGrid.UltraGridCell = ug.ActiveCell

            ' Only string columns are trimmed, for example "  Ruta 1 " becomes "Ruta 1"; any
            ' exception is swallowed so leaving edit mode is never blocked.
            If uca.Column.DataType Is GetType(String) Then
                uca.EditorResolved.Value = uca.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Transporte_HorariosUltraGrid_BeforeRowsDeleted(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Transporte_HorariosUltraGrid.BeforeRowsDeleted
        Try
            ' The grid's built-in prompt is suppressed so only this dialog appears; with three
            ' rows selected it reads "Borrando 3 registro(s)".
            e.DisplayPromptMsg = False
            Dim DR As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DialogResult.No = DR Then
                e.Cancel = True
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Transporte_HorariosUltraGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Transporte_HorariosUltraGrid.InitializeLayout
        ' Columns are stretched or shrunk to fill the grid width each time the layout is
        ' initialized.
        Me.Transporte_HorariosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Transporte_HorariosBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Transporte_HorariosBindingNavigator.ItemClicked
        ' para que cuando se le de click a los botones del bindingnavigator
        ' si hay algún error en necesario hacer un rollback
        ' en caso de que agregue un nuevo registro y se le de click a alguno de los botones de moverse
        ' el bindingsource se salta los errores
        ' para ello se fuerza al grid que termine de ejecutarse el endedit y se genera un error
        ' capturo el error, lo muestro y hago un cancel.
        If e.ClickedItem.Equals(Me.Transporte_HorariosBindingNavigator.MoveFirstItem) _
               Or e.ClickedItem.Equals(Me.Transporte_HorariosBindingNavigator.MovePreviousItem) _
         Or e.ClickedItem.Equals(Me.Transporte_HorariosBindingNavigator.AddNewItem) Then
            ' Only the first, previous and add-new buttons run this check; next and last do not.
            Try
                Me.Transporte_HorariosBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                ' After the error is shown, CancelEdit discards the pending row so the navigator
                ' does not move past invalid data.
                Me.Transporte_HorariosBindingSource.CancelEdit()
            End Try
        End If
    End Sub
End Class
