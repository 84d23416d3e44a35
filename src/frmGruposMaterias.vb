' Shows group-to-subject assignment rows from a database view in an Infragistics grid, and offers
' add, modify, delete, teacher assignment, percentage assignment and Excel export. On load the
' dataset is filled first and the permission flags are applied afterward. Every action that
' changes data either opens a modal dialog or runs SQL against the database, then refills the same
' dataset so the grid shows the stored state. The global g_Deja_* flags gate the actions, and the
' global g_pct1..g_pct4 values carry percentages back from a dialog. The deletion and percentage
' operations share the form's one SqlConnection.
Imports System.Data.SqlClient
Public Class frmGruposMaterias
    ''' <summary>
    ''' The deletion and percentage operations share this connection. Each opens it only when it is
    ''' closed and closes it in a Finally, so it is not left open between clicks.
    ''' </summary>
    Dim sqlConnection1 As New Data.SqlClient.SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Calls g_valida_acceso with the form name and user profile, then reads the g_Deja_Eliminar
    ''' and g_Deja_Agregar flags. It turns off delete and add-new on band 0 of each grid and
    ''' disables the delete and add buttons.
    ''' </summary>
    Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim menu As New BindingNavigator
            Dim grid As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only the form's direct children are visited, so a grid or navigator placed inside a
            ' panel or other container is not restricted here.
            For Each Ctr In Me.Controls
                If TypeOf (Ctr) Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    grid = Ctr
                    If g_Deja_Eliminar = False Then
                        grid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        grid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                End If
                ' The two buttons are disabled only when a BindingNavigator is found among the
                ' direct children. Without one, they stay enabled whatever the flags say.
                If TypeOf (Ctr) Is BindingNavigator Then
                    menu = Ctr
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
    ''' The security pass runs in both branches, so restrictions are still applied when the fill
    ''' fails and the grid stays empty.
    ''' </summary>
    Private Sub frmGruposMaterias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Vw_Consulta_Grupos_MateriasTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias)
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try
    End Sub

    ''' <summary>
    ''' Trims string cells as the editor exits, so "  Algebra " is stored as "Algebra". Cells of
    ''' other data types are left as typed.
    ''' </summary>
    Private Sub Vw_Consulta_Grupos_MateriasUltraGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Vw_Consulta_Grupos_MateriasUltraGrid.BeforeExitEditMode
        Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid
        Dim active_column As Infragistics.Win.UltraWinGrid.UltraGridCell
        grid = sender
        active_column = grid.ActiveCell
        If active_column.Column.DataType = GetType(String) Then active_column.EditorResolved.Value = active_column.EditorResolved.Value.ToString.Trim
    End Sub

    ''' <summary>
    ''' When modification is not allowed, double-clicking does nothing. The row's asignacion_id
    ''' reaches the dialog through its label text.
    ''' </summary>
    Private Sub Vw_Consulta_Grupos_MateriasUltraGrid_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Grupos_MateriasUltraGrid.DoubleClickRow
        Try
            If g_Deja_Modificar = False Then Exit Sub
            Dim f As New frmGruposMateriasUpdShort
            f.lblAccion.Text = "MODIFICAR"
            f.lblId.Text = e.Row.Cells("asignacion_id").Value
            f.ShowDialog()
            ' ShowDialog blocks until the dialog closes, so this refill picks up whatever the
            ' dialog saved.
            Me.Vw_Consulta_Grupos_MateriasTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Grupos_MateriasUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Grupos_MateriasUltraGrid.InitializeLayout
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    ''' <summary>
    ''' No permission flag is checked here. Adding is blocked only by the Enabled state that
    ''' ValidaSeguridad sets on the button.
    ''' </summary>
    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        Try
            Dim f As New frmGruposMateriasAddShort
            f.lblAccion.Text = "AGREGAR"
            f.ShowDialog()
            Me.Vw_Consulta_Grupos_MateriasTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every selected row after a Yes/No confirmation. With no selection, it shows a
    ''' message and stops before asking.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim Strval As String
        Dim opcion As Integer
        Try
            Strval = Nothing
            If Vw_Consulta_Grupos_MateriasUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                opcion = 0
                opcion = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
                If opcion = MsgBoxResult.Yes Then
                    ' Every selected row is deleted, one command each.
                    For Each fila As Infragistics.Win.UltraWinGrid.UltraGridRow In Vw_Consulta_Grupos_MateriasUltraGrid.Selected.Rows
                    ' The id is read as a string and filtered with IsNumeric. For example, "15"
                    ' passes and is converted to Int by the typed parameter, while a non-numeric
                    ' value shows a message and that row is skipped.
                    Strval = fila.Cells("asignacion_id").Value
                    If IsNumeric(Strval) = True Then
                        Try
                        ' The connection is opened and closed once per row, so each DELETE runs on
                        ' its own. The Try here has no Catch, so an error on one row ends the
                        ' loop. Rows deleted before that stay deleted, and the refill below is
                        ' skipped.
                        If sqlConnection1.State = ConnectionState.Closed Then
                            sqlConnection1.Open()
                        End If
                        Dim command As SqlCommand
                        command = New SqlCommand
                        command.Connection = sqlConnection1
                        command.CommandText = "DELETE FROM Grupos_Materias WHERE asignacion_id = @asignacion_id"
                        command.CommandType = CommandType.Text
                        command.Parameters.Add("@asignacion_id", SqlDbType.Int).Value = Strval
                        command.ExecuteNonQuery()
                        Finally
                        sqlConnection1.Close()
                        End Try
                    Else
                        MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information, Nothing)
                    End If
                    Next
                    ' Refills once, after all selected rows are processed.
                    Me.Vw_Consulta_Grupos_MateriasTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses only the first selected row, even when several are selected, and passes its id to the
    ''' teacher-assignment form through Tag.
    ''' </summary>
    Private Sub btnAsignarMaestros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsignarMaestros.Click
        Dim Strval As String
        Try
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            Strval = Nothing
            If Vw_Consulta_Grupos_MateriasUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Strval = Vw_Consulta_Grupos_MateriasUltraGrid.Selected.Rows(0).Cells("asignacion_id").Value
                If IsNumeric(Strval) = True Then
                    Dim f As New frmConsultaUsuariosMaterias
                    f.Tag = Strval
                    f.ShowDialog()
                    Me.Vw_Consulta_Grupos_MateriasTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias)
                Else
                    MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information, Nothing)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, opens the percentage dialog and then reads g_pct1 through g_pct4. If any
    ''' of them is Nothing, the method returns without touching the database.
    ''' </summary>
    Private Sub btnAsignarPeriodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsignarPeriodos.Click
        Try
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            Dim respuesta As MsgBoxResult
            respuesta = MsgBox("Desea asignar los porcentajes a los registros seleccionados", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirme asignación")
            If respuesta = MsgBoxResult.Yes Then
                Dim f As New frmGruposMateriasAddShortPct
                f.ShowDialog()
                If IsNothing(g_pct1) Then
                    Exit Sub
                End If
                If IsNothing(g_pct2) Then
                    Exit Sub
                End If
                If IsNothing(g_pct3) Then
                    Exit Sub
                End If
                If IsNothing(g_pct4) Then
                    Exit Sub
                End If
                Try
                ' Unlike deletion, the connection is opened once for the whole loop and closed
                ' once in the Finally. Every selected row receives the same four values.
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                Dim datarow As Infragistics.Win.UltraWinGrid.UltraGridRow
                For Each datarow In Vw_Consulta_Grupos_MateriasUltraGrid.Selected.Rows
                    ' A new command is created for each row inside Using, so parameters never pile
                    ' up across iterations and each command is disposed.
                    Using command As New SqlCommand
                    command.Connection = sqlConnection1
                    command.CommandText = "sp_grupo_materia_actualiza"
                    command.CommandType = CommandType.StoredProcedure
                    command.Parameters.Add("@asignacion_id", SqlDbType.Int)
                    command.Parameters.Add("@p1", SqlDbType.Decimal)
                    command.Parameters.Add("@p2", SqlDbType.Decimal)
                    command.Parameters.Add("@p3", SqlDbType.Decimal)
                    command.Parameters.Add("@p4", SqlDbType.Decimal)

                    ' The cell value is assigned directly, with no IsNumeric check as in the
                    ' delete path, so the Int parameter's conversion decides whether a value is
                    ' accepted.
                    command.Parameters("@asignacion_id").Value = datarow.Cells("asignacion_id").Value
                    command.Parameters("@p1").Value = g_pct1
                    command.Parameters("@p2").Value = g_pct2
                    command.Parameters("@p3").Value = g_pct3
                    command.Parameters("@p4").Value = g_pct4
                    command.ExecuteNonQuery()
                    End Using
                Next
                Finally
                sqlConnection1.Close()
                End Try
                ' The message appears even when no rows were selected, because the loop then
                ' simply runs zero times.
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Vw_Consulta_Grupos_MateriasTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the grid as shown, including its current layout, to an .xlsx workbook in Excel 2007
    ''' format.
    ''' </summary>
    Private Sub btnExportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim dialog As New System.Windows.Forms.SaveFileDialog
            dialog.Title = "Ingrese el nombre del archivo a generar"
            dialog.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            dialog.ShowDialog()
            ' A cancelled dialog leaves FileName empty, so the export is skipped while the cursor
            ' is still reset below.
            If dialog.FileName <> "" Then
                UltraGridExcelExporter1.Export(Me.Vw_Consulta_Grupos_MateriasUltraGrid, dialog.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Resets the cursor on the error path as well, so a failed export does not leave the
            ' wait cursor showing.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
