' Lists user records (the Maestros table) in a grid and lets the operator add, edit, delete and
' open assignment dialogs for the selected row. On load the form fills the dataset and then
' applies the g_Deja_* permission flags to the grid and buttons. Add and edit open
' frmUsuariosAddShort and refill the table after it closes. Delete and both assignment buttons run
' ad-hoc SQL through the single sqlConnection1 field, which each handler opens before a command,
' closes after it, and closes again in Finally so an exception cannot leave it open.
Imports Infragistics.Win.UltraWinGrid

Public Class frmUsuarios
    ''' <summary>
    ''' This one connection is shared by every handler that runs its own SQL; it is never held open
    ''' between events.
    ''' </summary>
    Private sqlConnection1 As New SqlClient.SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' The g_Deja_* flags are read only after g_valida_acceso has run for this form's name and the
    ''' current profile, so that call must stay first.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Name.ToString, appUserPerfil)

            Dim nav As New BindingNavigator
            Dim GridAux As New UltraGrid

            ' Only direct children of the form are visited, so a grid or navigator nested inside a
            ' panel would keep its defaults, and only band 0 of each grid is restricted.
            For Each c As Control In Me.Controls
                If TypeOf c Is UltraGrid Then
                    GridAux = CType(c, UltraGrid)
                    'si no tiene permiso para eliminar o agregar
                    If g_Deja_Eliminar = False Then
                        GridAux.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
                    End If
                    If g_Deja_Agregar = False Then
                        GridAux.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    End If

                End If

                ' Meeting any BindingNavigator is enough to disable btnEliminar and btnAgregar;
                ' without one on the form those buttons stay enabled.
                If TypeOf c Is BindingNavigator Then
                    nav = CType(c, BindingNavigator)
                    If g_Deja_Eliminar = False Then
                        btnEliminar.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        btnAgregar.Enabled = False
                    End If

                End If

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' CancelEdit drops the binding source's pending edit, and UpdateData then pushes uncommitted
    ''' grid cell values before EndEdit and UpdateAll write the dataset; every exception is reported
    ''' as a duplicate or reference error, whatever its cause.
    ''' </summary>
    Private Sub MaestrosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.MaestrosBindingSource.CancelEdit()
            Me.MaestrosUltraGrid.UpdateData()
            Me.Validate()
            Me.MaestrosBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SeguridadDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            MsgBox("Esta tratando de ingresar un registro duplicado o ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
        End Try
    End Sub

    Private Sub frmUsuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Security is applied in both branches, so the permission restrictions still hold when
            ' the fill throws.
            Me.MaestrosTableAdapter.Fill(Me.SeguridadDS.Maestros)

            Call ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            Call ValidaSeguridad()
        End Try
    End Sub

    Private Sub MaestrosBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MaestrosBindingNavigator.ItemClicked
        ' Moving to the first or previous row, or adding one, commits the current edit first; if
        ' EndEdit rejects it, the edit is discarded rather than left pending.
        If e.ClickedItem.Equals(MaestrosBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(MaestrosBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(MaestrosBindingNavigator.AddNewItem) Then
            Try
                MaestrosBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                MaestrosBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    Private Sub MaestrosUltraGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles MaestrosUltraGrid.BeforeRowsDeleted
        ' This turns off the grid's own delete confirmation.
        e.DisplayPromptMsg = False
    End Sub

    Private Sub MaestrosUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles MaestrosUltraGrid.InitializeLayout
        ' Columns are stretched or shrunk to fill the grid's width.
        MaestrosUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub

    ''' <summary>
    ''' String cells are trimmed as editing ends, so "  Ana " is stored as "Ana"; cells of other
    ''' data types are left untouched.
    ''' </summary>
    Private Sub MaestrosUltraGrid_BeforeExitEditMode(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles MaestrosUltraGrid.BeforeExitEditMode
        Dim ultragrid As UltraGrid = CType(sender, UltraGrid)
        Dim activeCell As Infragistics.Win.UltraWinGrid.UltraGridCell = ultragrid.ActiveCell
        Dim columna As Infragistics.Win.UltraWinGrid.UltraGridColumn = activeCell.Column
        If columna.DataType = GetType(String) Then
            activeCell.EditorResolved.Value = CType(activeCell.EditorResolved.Value, Object).ToString().Trim()
        End If
    End Sub

    Private Sub btnAsignarMaterias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsignarMaterias.Click
        Try
            Dim maestro_id As String = Nothing
            Dim perfil_id As Int16
            ' The check counts selected rows, but the id and name are read from the active row.
            If (MaestrosUltraGrid.Selected.Rows.Count = 0) Then
                MsgBox("Debe seleccionar un usuario", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            maestro_id = MaestrosUltraGrid.ActiveRow.Cells("maestro_id").Value

            Dim perfil_nombre As String = Nothing

            Dim comm As New SqlClient.SqlCommand
            comm.CommandText = "SELECT perfil_id FROM Maestros WHERE maestro_id = @maestro_id"
            comm.Parameters.AddWithValue("@maestro_id", maestro_id)
            comm.Connection = sqlConnection1
            comm.Connection.Open()
            comm.CommandType = CommandType.Text
            ' If no Maestros row matches, ExecuteScalar returns Nothing and Convert.ToInt32 yields
            ' 0; the result is then narrowed into an Int16.
            perfil_id = Convert.ToInt32(comm.ExecuteScalar)
            comm.Connection.Close()

            comm.CommandText = "SELECT perfil_dsc FROM Seguridad_Perfiles WHERE perfil_id = @perfil_id"
            comm.Parameters.Clear()
            comm.Parameters.AddWithValue("@perfil_id", CInt(perfil_id))
            comm.Connection = sqlConnection1
            comm.Connection.Open()
            comm.CommandType = CommandType.Text
            ' If the profile id has no Seguridad_Perfiles row, perfil_nombre is Nothing, which VB
            ' compares as "", so the test below fails and the message is shown.
            perfil_nombre = comm.ExecuteScalar
            comm.Connection.Close()

            ' Only an exact text match of MAESTRO opens the subject-assignment dialog.
            If (perfil_nombre <> "MAESTRO") Then
                MsgBox("El perfil del usuario al que le quiere asignar materias debe ser Maestro", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If

            ' A non-numeric id ends the handler without any message; the child form receives the
            ' id through Tag and shows the user's name in its title.
            If (IsNumeric(maestro_id)) Then
                Dim frm As New frmUsuariosMaterias
                frm.Tag = maestro_id
                frm.Text = frm.Text + "-" + MaestrosUltraGrid.ActiveRow.Cells("maestro_nombre").Value
                frm.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here also covers an exception thrown between an Open and its Close above.
            sqlConnection1.Close()
        End Try
    End Sub

    Private Sub MaestrosUltraGrid_DoubleClickRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles MaestrosUltraGrid.DoubleClickRow
        Try
            ' Without modify permission, the double-click does nothing.
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            Dim frm As New frmUsuariosAddShort
            frm.lblAccion.Text = "MODIFICAR"
            ' The dialog receives the record's id through lblId and its mode through lblAccion;
            ' the refill afterwards makes its changes visible in the grid.
            frm.lblId.Text = e.Row.Cells("maestro_id").Value
            frm.ShowDialog()
            Call MaestrosTableAdapter.Fill(Me.SeguridadDS.Maestros)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAsignarMaestros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsignarMaestros.Click
        Try
            ' Unlike btnAsignarMaterias, this button first requires modify permission and exits
            ' silently without it.
            If (g_Deja_Modificar = False) Then Exit Sub

            Dim maestro_id As String = Nothing
            Dim perfil_id As Int16
            If (MaestrosUltraGrid.Selected.Rows.Count = 0) Then
                MsgBox("Debe seleccionar un usuario", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            maestro_id = MaestrosUltraGrid.ActiveRow.Cells("maestro_id").Value

            Dim perfil_nombre As String = Nothing

            Dim comm As New SqlClient.SqlCommand
            comm.CommandText = "SELECT perfil_id FROM Maestros WHERE maestro_id = @maestro_id"
            comm.Parameters.AddWithValue("@maestro_id", maestro_id)
            comm.Connection = sqlConnection1
            comm.Connection.Open()
            comm.CommandType = CommandType.Text
            perfil_id = Convert.ToInt32(comm.ExecuteScalar)
            comm.Connection.Close()

            comm.CommandText = "SELECT perfil_dsc FROM Seguridad_Perfiles WHERE perfil_id = @perfil_id"
            comm.Parameters.Clear()
            comm.Parameters.AddWithValue("@perfil_id", CInt(perfil_id))
            comm.Connection = sqlConnection1
            comm.Connection.Open()
            comm.CommandType = CommandType.Text
            perfil_nombre = comm.ExecuteScalar
            comm.Connection.Close()

            ' Only users whose profile text is exactly COORDINADOR can have teachers assigned to
            ' them.
            If (perfil_nombre <> "COORDINADOR") Then
                MsgBox("El perfil del usuario al que le quiere asignar maestros debe ser Coordinador", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If

            If (IsNumeric(maestro_id)) Then
                Dim frm As New frmCoordinadoresMaestros
                frm.Tag = maestro_id
                frm.Text = frm.Text + "-" + MaestrosUltraGrid.ActiveRow.Cells("maestro_nombre").Value
                frm.ShowDialog()
            End If
            ' The table is refilled even when the id was not numeric and no dialog opened.
            Call MaestrosTableAdapter.Fill(Me.SeguridadDS.Maestros)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' There is no permission check here; the button is disabled by ValidaSeguridad instead.
    ''' </summary>
    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        Try
            Dim frm As New frmUsuariosAddShort
            frm.lblAccion.Text = "AGREGAR"
            frm.ShowDialog()
            Call MaestrosTableAdapter.Fill(Me.SeguridadDS.Maestros)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Try
            Dim maestro_id As String = Nothing
            If (MaestrosUltraGrid.Selected.Rows.Count = 0) Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            Dim resp As Integer = 0
            resp = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")

            If resp = vbYes Then
                ' Only the active row is deleted, even though the prompt speaks of record(s).
                maestro_id = MaestrosUltraGrid.ActiveRow.Cells("maestro_id").Value
                If IsNumeric(maestro_id) Then

                    ' The shared connection is opened only when closed.
                    If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

                    Dim comm As New SqlClient.SqlCommand
                    comm.Connection = sqlConnection1
                    comm.CommandText = "DELETE FROM Maestros WHERE maestro_id = @maestro_id"
                    comm.Parameters.AddWithValue("@maestro_id", maestro_id)
                    comm.CommandType = CommandType.Text
                    ' The row is removed directly in the database rather than through the dataset,
                    ' so the refill below is what drops it from the grid.
                    comm.ExecuteNonQuery()
                    sqlConnection1.Close()

                    MaestrosTableAdapter.Fill(Me.SeguridadDS.Maestros)
                Else
                    MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
                End If

            End If
        Catch ex As Exception
            ' Errors are classified by message text: one containing REFERENCE, such as SQL
            ' Server's report of a REFERENCE constraint conflict when other rows still point at
            ' this user, gets the reference message; anything unmatched is shown raw.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        Finally
            sqlConnection1.Close()
        End Try
    End Sub
End Class
