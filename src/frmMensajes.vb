' Lets the user view and edit the Mensajes table of ConfiguracionGeneralDS through an UltraGrid
' bound via MensajesBindingSource and a BindingNavigator. Load fills the table and then calls
' ValidaSeguridad, which turns off grid and navigator actions according to the g_Deja_* flags read
' after g_valida_acceso runs. Grid edits stay in the DataSet until the save button pushes them
' through TableAdapterManager.UpdateAll. Closing with unsaved changes asks for confirmation, and
' grid events trim text cells and confirm deletions.
Imports VB = Microsoft.VisualBasic
Public Class frmMensajes

    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString(), appUserPerfil)

            'traversing  thru all the controls in the form
            Dim c As Object
            Dim BindingNavigator1 As New BindingNavigator
            Dim UltraGrid1 As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only controls placed directly on the form are examined, so a grid or navigator
            ' inside a panel or other container is not visited.
            For Each c In Me.Controls
                If TypeOf c Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    UltraGrid1 = CType(c, Infragistics.Win.UltraWinGrid.UltraGrid)
                    ' Only the root band (Bands(0)) is restricted, and a permission flag that is
                    ' True leaves the matching setting as it was.
                    If g_Deja_Eliminar = False Then UltraGrid1.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    If g_Deja_Agregar = False Then UltraGrid1.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    If g_Deja_Modificar = False Then UltraGrid1.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

                End If

                If TypeOf c Is BindingNavigator Then
                    BindingNavigator1 = CType(c, BindingNavigator)
                    If g_Deja_Eliminar = False Then BindingNavigator1.DeleteItem.Enabled = False
                    If g_Deja_Agregar = False Then BindingNavigator1.AddNewItem.Enabled = False
                End If

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MensajesBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MensajesBindingNavigatorSaveItem.Click
        Try

            ' HasChanges only sees values already pushed into the DataSet, so it is checked after
            ' UpdateData and EndEdit push the grid's pending edits.
            Me.MensajesUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Me.MensajesBindingSource.CancelEdit()
            ' Validate runs validation for the focused control so that its value is committed
            ' before EndEdit.
            Me.Validate()
            Me.MensajesBindingSource.EndEdit()
            ' With nothing changed, the method leaves quietly, so neither the database call nor
            ' the success message happens.
            If ConfiguracionGeneralDS.HasChanges = False Then Exit Sub
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")

        Catch ex As Exception
            ' Errors are classed by case-insensitive text in the message: "DUPLICATE" gets the
            ' existing-record warning, "REFERENCE" gets the reference-restriction warning, and
            ' anything else shows the raw message.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")

            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")

            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub


    Private Sub frmMensajes_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Any pending DataSet change asks the user; OK lets the form close and discard the
        ' changes, and Cancel sets e.Cancel so the form stays open.
        If ConfiguracionGeneralDS.HasChanges() Then
            Dim valor As Integer = 0
            valor = MsgBox("Desea salir sin grabar", vbOKCancel + vbQuestion, "Verifique")
            If valor = vbOK Then

            Else
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub frmMensajes_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            Me.MensajesTableAdapter.Fill(Me.ConfiguracionGeneralDS.Mensajes)

            'aqui llamo a la subrutina
            Me.ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' ValidaSeguridad also runs after a failed Fill, so the permission limits still apply
            ' to the grid.
            Me.ValidaSeguridad()
        End Try

    End Sub


    Private Sub MensajesUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles MensajesUltraGrid.BeforeExitEditMode
        Try
            Dim _Grid As Infragistics.Win.UltraWinGrid.UltraGrid = sender
            Dim _Celda As Infragistics.Win.UltraWinGrid.UltraGridCell
            _Celda = _Grid.ActiveCell
            ' Text cells are trimmed before the edit is committed, so a typed "  abc " is stored
            ' as "abc". Any exception here, such as one from a Nothing value, is caught and
            ' ignored, so leaving edit mode goes ahead.
            If _Celda.Column.DataType Is GetType(String) Then
                _Celda.EditorResolved.Value = _Celda.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MensajesUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles MensajesUltraGrid.BeforeRowsDeleted
        Try
            ' The grid's own prompt is replaced by a single prompt that shows the count; for
            ' example, three selected rows give "Borrando 3 registro(s). Continuar ?", and
            ' answering No cancels the whole deletion.
            e.DisplayPromptMsg = False
            Dim msgResult As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", _
                                    "Borrando Registros?", _
                                    MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Question)
            If DialogResult.No = msgResult Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub MensajesUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles MensajesUltraGrid.InitializeLayout
        ' ResizeAllColumns resizes the columns so together they fill the grid's width.
        Me.MensajesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

    End Sub

    Private Sub MensajesBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MensajesBindingNavigator.ItemClicked
        If e.ClickedItem.Equals(Me.MensajesBindingNavigator.MoveFirstItem) _
            Or e.ClickedItem.Equals(Me.MensajesBindingNavigator.MovePreviousItem) _
            Or e.ClickedItem.Equals(Me.MensajesBindingNavigator.AddNewItem) Then
            Try
                ' For MoveFirst, MovePrevious and AddNew, the current row's edit is committed
                ' first. If EndEdit throws, the error is shown and CancelEdit discards that
                ' pending edit.
                Me.MensajesBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.MensajesBindingSource.CancelEdit()
            End Try
        End If
    End Sub
End Class
