' Lets users list, edit, add, delete, authorize and export teachers' material requests, shown in
' one grid bound through a binding source to the Maestros_Solicitudes_Material table of
' MaterialesDS. Load fills the lookup tables and then the request table. The ADMINISTRADOR and
' DIRECTOR ACADEMICO profiles get every row, while other users get only their own rows. Permission
' limits are applied after that. Grid edits reach the database in one batch through the table
' adapter manager. Delete and authorize instead run direct SQL on the form's shared connection and
' then reload the table. The estaAgregando flag ties together the add-new button, the row-update
' handler that stamps new rows, and a successful save.
Imports System.Data.SqlClient
Public Class frmMaterialesSolicitudes

    ''' <summary>
    ''' Used only by the delete and authorize commands, which open it when closed and close it after
    ''' their loop or in their Catch; loading and saving the grid go through the table adapters
    ''' instead.
    ''' </summary>
    Dim sqlConnection1 As New System.Data.SqlClient.SqlConnection(My.Settings.garsazaCS) 'Creando un objeto de conexión a la base de datos y pasándole el connectionstring de setings
    ''' <summary>
    ''' Set by the add-new button and cleared only after a successful save. While it is set,
    ''' BeforeRowUpdate stamps the new rows as they are committed.
    ''' </summary>
    Dim estaAgregando As Boolean = False


    ''' <summary>
    ''' Calls g_valida_acceso for this form and profile, then reads g_Deja_Eliminar, g_Deja_Agregar
    ''' and g_Deja_Modificar. Those flags turn off delete, add and update on band 0 of each grid,
    ''' and the delete and add buttons of each navigator, among the form's direct child controls
    ''' only; controls nested in containers are not reached. Authorization is tied to the update
    ''' permission by hiding btnAutorizar. Errors are only shown, so an exception part way leaves
    ''' the remaining limits unapplied.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            'valida acceso
            g_valida_acceso(Me.Name.ToString, appUserPerfil)


            Dim sourceCtl As New BindingNavigator
            Dim masterCtl As New Infragistics.Win.UltraWinGrid.UltraGrid

            'obtiene controles del formulario
            For Each ctl As Object In Me.Controls
                If TypeOf ctl Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    masterCtl = ctl
                    If Not g_Deja_Eliminar Then
                        masterCtl.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If Not g_Deja_Agregar Then
                        masterCtl.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If Not g_Deja_Modificar Then
                        masterCtl.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If
                If TypeOf ctl Is BindingNavigator Then
                    sourceCtl = ctl
                    If Not g_Deja_Eliminar Then
                        sourceCtl.DeleteItem.Enabled = False
                    End If
                    If Not g_Deja_Agregar Then
                        sourceCtl.AddNewItem.Enabled = False
                    End If
                End If
            Next
            If Not g_Deja_Modificar Then
                btnAutorizar.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Maestros_Solicitudes_MaterialBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Maestros_Solicitudes_MaterialBindingNavigatorSaveItem.Click
        Try
            'Asegura que toda la informacion este validada
            Me.Maestros_Solicitudes_MaterialUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.Maestros_Solicitudes_MaterialBindingSource.CancelEdit()
            ' The order matters: the grid pushes its cell values first, then form validation runs,
            ' and only then does the binding source commit the current item.
            Me.Validate()

            'salva toda la data 
            Me.Maestros_Solicitudes_MaterialBindingSource.EndEdit()

            ' With nothing pending it returns quietly, without the saved message and with
            ' estaAgregando left as it was.
            If Not Me.MaterialesDS.HasChanges Then Exit Sub

            'grabando todo lo del data set.
            Me.TableAdapterManager.UpdateAll(Me.MaterialesDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
            ' Cleared only after UpdateAll returned without error, so after a failed save rows
            ' added before the next successful save are still stamped.
            estaAgregando = False
        Catch ex As Exception
            ' Errors are sorted by message text in any case: one containing DUPLICATE gets the
            ' duplicate-record notice, one containing REFERENCE gets the reference-restriction
            ' notice, and anything else is shown as is.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Only pending changes in MaterialesDS raise the question; Ok lets the form close, and Cancel
    ''' sets e.Cancel to keep it open.
    ''' </summary>
    Private Sub frmMaterialesSolicitudes_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim strmensaje As Integer = 0
        If Me.MaterialesDS.HasChanges Then
            strmensaje = 0
            strmensaje = MsgBox("Desea salir sin grabar", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Verifique")
            If strmensaje = MsgBoxResult.Ok Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmMaterialesSolicitudes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.MaterialesTableAdapter.Fill(Me.MaterialesDS.Materiales)
            Me.MaestrosTableAdapter.Fill(Me.SeguridadDS.Maestros)
            Me.EstatusTableAdapter.Fill(Me.SoporteDS.Estatus)

            ' Profile names are compared exactly, so any other spelling or case falls into the
            ' per-teacher branch and loads only rows for appUserCod.
            If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                Me.Maestros_Solicitudes_MaterialTableAdapter.Fill(Me.MaterialesDS.Maestros_Solicitudes_Material)
            Else
                Me.Maestros_Solicitudes_MaterialTableAdapter.FillByMaestro(Me.MaterialesDS.Maestros_Solicitudes_Material, appUserCod)
            End If

            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Limits are applied even when a fill throws, so a partly loaded form still gets its
            ' permission restrictions.
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub Maestros_Solicitudes_MaterialBindingNavigator_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Maestros_Solicitudes_MaterialBindingNavigator.ItemClicked
        ' Commits the current item before moving first, moving back or adding; if the commit
        ' throws, the message is shown and CancelEdit discards that item's pending edits.
        If e.ClickedItem.Equals(Maestros_Solicitudes_MaterialBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Maestros_Solicitudes_MaterialBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Maestros_Solicitudes_MaterialBindingNavigator.AddNewItem) Then
            Try
                Me.Maestros_Solicitudes_MaterialBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Maestros_Solicitudes_MaterialBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    Private Sub Maestros_Solicitudes_MaterialUltraGrid_AfterRowInsert(sender As Object, e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles Maestros_Solicitudes_MaterialUltraGrid.AfterRowInsert

    End Sub

    Private Sub Maestros_Solicitudes_MaterialUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Maestros_Solicitudes_MaterialUltraGrid.BeforeExitEditMode
        Try
            'agregado ans 2667 23072015
            Dim masterCtl As Infragistics.Win.UltraWinGrid.UltraGrid
            masterCtl = CType(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            Dim ac As Infragistics.Win.UltraWinGrid.UltraGridCell
            ac = masterCtl.ActiveCell

            ' Only String columns are trimmed, so " ABC " becomes "ABC" as editing ends; with no
            ' active cell or a null value the call throws and the empty Catch leaves the value
            ' untouched.
            If ac.Column.DataType Is GetType(String) Then
                ac.EditorResolved.Value = ac.EditorResolved.Value.ToString.Trim
            End If
            'fin agregado ans 2667 23072015
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Maestros_Solicitudes_MaterialUltraGrid_BeforeRowInsert(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowInsertEventArgs) Handles Maestros_Solicitudes_MaterialUltraGrid.BeforeRowInsert
        Try
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Maestros_Solicitudes_MaterialUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Maestros_Solicitudes_MaterialUltraGrid.BeforeRowsDeleted
        Try
            ' The grid's own prompt is turned off so this single Yes/No box replaces it; deleting
            ' 3 selected rows shows "Borrando 3 registro(s). Continuar ?".
            e.DisplayPromptMsg = False

            Dim Message As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString() & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If DialogResult.No = Message Then
                ' User chose not to delete one or more rows in the collection. Setting the e.cancel parameter to true will disgard the delete
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Maestros_Solicitudes_MaterialUltraGrid_BeforeRowUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.CancelableRowEventArgs) Handles Maestros_Solicitudes_MaterialUltraGrid.BeforeRowUpdate
        Try
            Dim drv As DataRowView = TryCast(e.Row.ListObject, DataRowView)
            ' A row counts as new while its DataRowView is pending (IsNew) or once added to the
            ' table (Added), and only while estaAgregando is set, so rows loaded from the database
            ' are not stamped when edited.
            If estaAgregando AndAlso drv IsNot Nothing AndAlso (drv.IsNew OrElse drv.Row.RowState = DataRowState.Added) Then
                ' Both branches set fecha to the current time and estatus_id to SO. Only non-admin
                ' profiles also get maestro_id forced to appUserCod, so they cannot file under
                ' another teacher, while admins keep the maestro_id entered. Any error, such as a
                ' missing column, is swallowed and the update goes ahead unstamped.
                If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                    e.Row.Cells.Item("fecha").Value = DateAndTime.Now
                    e.Row.Cells.Item("estatus_id").Value = "SO"
                Else
                    e.Row.Cells.Item("maestro_id").Value = appUserCod
                    e.Row.Cells.Item("fecha").Value = DateAndTime.Now
                    e.Row.Cells.Item("estatus_id").Value = "SO"
                End If

            End If

        Catch ex As Exception
        End Try


    End Sub

    Private Sub Maestros_Solicitudes_MaterialUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Maestros_Solicitudes_MaterialUltraGrid.InitializeLayout

        ' Fits all columns into the grid's width.
        Me.Maestros_Solicitudes_MaterialUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

        If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
            ' The default date is the moment the layout was initialized, not when a row is added;
            ' BeforeRowUpdate overwrites it with the current time for new rows while estaAgregando
            ' is set.
            e.Layout.Bands(0).Columns.Item("fecha").DefaultCellValue = DateAndTime.Now
            e.Layout.Bands(0).Columns.Item("estatus_id").DefaultCellValue = "SO"
        Else
            ' Non-admin users cannot edit status, date or teacher, so those values come only from
            ' the defaults and BeforeRowUpdate.
            e.Layout.Bands(0).Columns.Item("estatus_id").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            e.Layout.Bands(0).Columns.Item("fecha").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            e.Layout.Bands(0).Columns.Item("maestro_id").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            e.Layout.Bands(0).Columns.Item("fecha").DefaultCellValue = DateAndTime.Now
            e.Layout.Bands(0).Columns.Item("estatus_id").DefaultCellValue = "SO"
        End If
    End Sub

    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click
        Try
            Dim opt As Integer
            ' Works on the grid's selected rows, not the active one, so a row that is only focused
            ' is not deleted.
            If Me.Maestros_Solicitudes_MaterialUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            opt = 0
            opt = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")

            If opt = MsgBoxResult.Yes Then
                ' If a command throws, the Catch closes the connection. The state check opens it
                ' only when it is closed.
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                ' Each selected row gets its own parameterized DELETE by solicitud_id. The two
                ' admin profiles can delete any row, while other users silently skip rows whose
                ' estatus_id is AU. For example, selecting three rows of which one is authorized
                ' deletes two.
                For Each oRow As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.Maestros_Solicitudes_MaterialUltraGrid.Selected.Rows
                    If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                        Dim sqlCommand1 As New SqlCommand
                        sqlCommand1.Connection = sqlConnection1
                        sqlCommand1.CommandText = "DELETE FROM Maestros_Solicitudes_Material WHERE solicitud_id = @solicitud_id"
                        sqlCommand1.Parameters.AddWithValue("@solicitud_id", oRow.Cells("solicitud_id").Value)
                        sqlCommand1.CommandType = CommandType.Text
                        sqlCommand1.ExecuteNonQuery()
                    Else
                        If oRow.Cells("estatus_id").Value <> "AU" Then
                            Dim sqlCommand1 As New SqlCommand
                            sqlCommand1.Connection = sqlConnection1
                            sqlCommand1.CommandText = "DELETE FROM Maestros_Solicitudes_Material WHERE solicitud_id = @solicitud_id"
                            sqlCommand1.Parameters.AddWithValue("@solicitud_id", oRow.Cells("solicitud_id").Value)
                            sqlCommand1.CommandType = CommandType.Text
                            sqlCommand1.ExecuteNonQuery()
                        End If
                    End If
                Next
                sqlConnection1.Close()

                'Fill data set
                If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                    ' The deletes bypassed the dataset, so the table is reloaded with the same
                    ' profile rule as at load.
                    Me.Maestros_Solicitudes_MaterialTableAdapter.Fill(Me.MaterialesDS.Maestros_Solicitudes_Material)
                Else
                    Me.Maestros_Solicitudes_MaterialTableAdapter.FillByMaestro(Me.MaterialesDS.Maestros_Solicitudes_Material, appUserCod)
                End If
            End If

        Catch ex As Exception
            ' Commands that ran before the failure stay in effect, and the table is not reloaded
            ' on this path.
            sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAutorizar_Click(sender As System.Object, e As System.EventArgs) Handles btnAutorizar.Click
        Try
            Dim opt As Integer
            ' Checked here as well because ValidaSeguridad shows or hides the button by
            ' g_Deja_Modificar, not by profile.
            If Not appUserPerfil = "ADMINISTRADOR" And Not appUserPerfil = "DIRECTOR ACADEMICO" Then
                MsgBox("Su perfil no puede autorizar", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If
            If Me.Maestros_Solicitudes_MaterialUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            opt = 0
            opt = MsgBox("Confirma la autorización de registro(s)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")
            If opt = MsgBoxResult.Yes Then
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                ' Every selected row is set to AU whatever its current status, including rows
                ' already AU.
                For Each oRow As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.Maestros_Solicitudes_MaterialUltraGrid.Selected.Rows
                    Dim sqlCommand1 As New SqlCommand
                    sqlCommand1.Connection = sqlConnection1
                    sqlCommand1.CommandText = "UPDATE Maestros_Solicitudes_Material SET estatus_id = 'AU' WHERE solicitud_id = @solicitud_id"
                    sqlCommand1.Parameters.AddWithValue("@solicitud_id", oRow.Cells("solicitud_id").Value)
                    sqlCommand1.CommandType = CommandType.Text
                    sqlCommand1.ExecuteNonQuery()
                Next
                sqlConnection1.Close()
                'Fill data set
                If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                    Me.Maestros_Solicitudes_MaterialTableAdapter.Fill(Me.MaterialesDS.Maestros_Solicitudes_Material)
                Else
                    Me.Maestros_Solicitudes_MaterialTableAdapter.FillByMaestro(Me.MaterialesDS.Maestros_Solicitudes_Material, appUserCod)
                End If
            End If

        Catch ex As Exception
            sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExportar_Click(sender As System.Object, e As System.EventArgs) Handles btnExportar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim saveFile As New SaveFileDialog
            saveFile.Title = "Ingrese el nombre del archivo a generar"

            saveFile.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog's result is not read; cancelling leaves FileName empty, which skips the
            ' export.
            saveFile.ShowDialog()

            If saveFile.FileName <> "" Then
                ' Writes the grid's rows to a workbook in the Excel 2007 (.xlsx) format at the
                ' chosen path.
                UltraGridExcelExporter1.Export(Me.Maestros_Solicitudes_MaterialUltraGrid, saveFile.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Only sets the flag, which stays set until a save succeeds, so rows added in between get
        ' stamped by BeforeRowUpdate.
        estaAgregando = True
    End Sub
End Class
