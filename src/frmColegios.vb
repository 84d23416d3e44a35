' Lists, edits and deletes school records in a grid bound to the Colegios table of a typed
' dataset, and applies the current user's permissions to the grid and buttons. Loading fills the
' table and then runs the permission check. Adding and editing go through a modal short form,
' after which the table is refilled from the database. Deleting runs its own parameterized SQL
' command on a shared connection and then refills. Closing warns when the dataset still holds
' unsaved changes.
Imports System.Data.SqlClient

Public Class frmColegios

    ''' <summary>
    ''' Shared connection built from the application settings, used only by the delete handler,
    ''' which opens it when closed and closes it after each delete or failure.
    ''' </summary>
    Private sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Calls the access check for this form's name and the user profile before reading the
    ''' permission flags. Each denied permission turns off the matching grid band option or button.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            Call g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim bn As System.Windows.Forms.BindingNavigator = New System.Windows.Forms.BindingNavigator
            Dim dg As Infragistics.Win.UltraWinGrid.UltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only direct children of the form are inspected, so a grid or navigator inside a
            ' panel or other container is not reached.
            For Each c As Object In Me.Controls
                If TypeOf (c) Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    dg = DirectCast(c, Infragistics.Win.UltraWinGrid.UltraGrid)
                    If g_Deja_Eliminar = False Then
                        dg.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        dg.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If g_Deja_Modificar = False Then
                        dg.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                        ' Denying modification also disables the periods button, not just grid
                        ' updates.
                        Me.btnPeriodos.Enabled = False
                    End If
                End If

                ' The add and delete buttons are disabled only when a BindingNavigator sits
                ' directly on the form.
                If TypeOf (c) Is System.Windows.Forms.BindingNavigator Then
                    bn = DirectCast(c, System.Windows.Forms.BindingNavigator)
                    If g_Deja_Eliminar = False Then
                        Me.btnEliminar.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        Me.btnAgregar.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns at once when the dataset has no pending changes; otherwise it commits the grid and
    ''' binding edits and writes all tables through the adapter manager.
    ''' </summary>
    Private Sub ColegiosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Not Me.ConfiguracionGeneralDS.HasChanges() Then
                Return
            End If
            Me.ColegiosBindingSource.CancelEdit()
            Me.ColegiosUltraGrid.UpdateData()  'Agregue esta linea para validar la 
            'edicion del grid antes de guradar los datos
            Me.Validate()
            Me.ColegiosBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' The error text is upper-cased and checked for "DUPLICATE" before "REFERENCE", so a
            ' message holding both words shows the duplicate warning.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") = True Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") = True Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub frmColegios_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.ConfiguracionGeneralDS.HasChanges Then
            Dim resp As Integer = 0
            ' OK lets the form close and discards the changes; Cancel sets e.Cancel and keeps the
            ' form open.
            resp = MsgBox("Desea salir sin grabar", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Verifique")
            If resp = vbOK Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmColegios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The table is filled before the permission check so the grid's bands exist when their
            ' options are set.
            Me.ColegiosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Colegios)
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The permission check still runs when the fill fails, so restrictions apply even to
            ' an empty grid.
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub ColegiosBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ColegiosBindingNavigator.ItemClicked
        ' Pending edits are committed only when moving to the first or previous row or adding a
        ' new one; the other navigator buttons skip this step.
        If e.ClickedItem.Equals(ColegiosBindingNavigator.MoveFirstItem) Or _
            e.ClickedItem.Equals(ColegiosBindingNavigator.MovePreviousItem) Or _
            e.ClickedItem.Equals(ColegiosBindingNavigator.AddNewItem) Then

            Try
                ' If the pending row edit cannot be committed, the error is shown and the edit is
                ' discarded rather than blocking navigation.
                Me.ColegiosBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.ColegiosBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    Private Sub ColegiosUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles ColegiosUltraGrid.BeforeExitEditMode
        Try
            Dim grd As Infragistics.Win.UltraWinGrid.UltraGrid
            Dim col As Infragistics.Win.UltraWinGrid.UltraGridCell
            grd = DirectCast(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            col = grd.ActiveCell

            ' String cells are trimmed before leaving edit mode, so "  Norte " is stored as
            ' "Norte".
            If col.Column.DataType = GetType(String) Then
                col.EditorResolved.Value = col.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ColegiosUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles ColegiosUltraGrid.BeforeRowsDeleted
        Dim resp As DialogResult
        Try
            ' The grid's built-in prompt is suppressed in favour of this one; choosing Yes for 3
            ' selected rows after "Borrando 3 registro(s). Continuar ?" lets the grid delete them.
            e.DisplayPromptMsg = False
            resp = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If (System.Windows.Forms.DialogResult.No = resp) Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ColegiosUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles ColegiosUltraGrid.DoubleClickRow
        Try
            Dim f_ As New frmColegiosAddShort
            f_.lblAccion.Text = "ACTUALIZAR"
            ' The row's key reaches the edit form through a label's text, and the form opens in
            ' update mode.
            f_.lblId.Text = e.Row.Cells("colegio_id").Value
            f_.ShowDialog()
            ' After the modal form closes, the table is reloaded so changes saved by that form
            ' appear, whatever the dialog result.
            Me.ColegiosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Colegios)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ColegiosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ColegiosUltraGrid.InitializeLayout
        ' Columns are resized to fill the grid width whenever its layout is initialized.
        Me.ColegiosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Try
            Dim f_ As New frmColegiosAddShort
            ' Add mode passes no id; the grid is refilled once the dialog closes.
            f_.lblAccion.Text = "AGREGAR"
            f_.ShowDialog()
            Me.ColegiosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Colegios)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Try
            Dim resp As Integer = 0
            Dim id As String = Nothing
            ' Confirmation comes before checking that the grid has rows.
            resp = MsgBox("Confirma la eliminación del registro", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Verifique")
            If resp = vbOK Then
                id = Nothing
                If Me.ColegiosUltraGrid.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' The key comes from the active row, not from the selected rows.
                id = Me.ColegiosUltraGrid.ActiveRow.Cells("colegio_id").Value
                ' Only a numeric key runs the delete: "12" deletes that record, while "abc" shows
                ' the invalid-value message.
                If IsNumeric(id) Then
                    ' Checking the state avoids opening a connection that is already open.
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If
                    Dim sql_cmd As New SqlCommand
                    With sql_cmd
                        .Connection = sqlConnection1
                        .CommandText = "DELETE FROM Colegios WHERE colegio_id = @colegio_id"
                        .Parameters.AddWithValue("@colegio_id", id)
                        .CommandType = CommandType.Text
                        .ExecuteNonQuery()
                    End With
                    sqlConnection1.Close()
                    ' Refilling after the SQL delete keeps the grid in step with the database,
                    ' since the dataset itself is not changed.
                    Me.ColegiosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Colegios)
                Else
                    MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            ' Any failure closes the connection and is reported as a likely reference restriction,
            ' whatever the real cause.
            sqlConnection1.Close()
            MsgBox("Existe un problema para eliminar ese registro es probable que algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Eliminar, consulte soporte técnico")
        End Try
    End Sub

    Private Sub btnPeriodos_Click(sender As Object, e As EventArgs) Handles btnPeriodos.Click
        Try
            ' The periods form opens modally, and nothing is refilled afterwards.
            Dim f_ As New frmColegiosPeriodos
            f_.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
