' Lists family records in a grid and lets the user add, edit, delete, print and export them. On
' load, the table adapter fills the typed dataset's Familias table. ValidaSeguridad then disables
' grid and button actions according to the g_Deja_* permission globals. Adding and editing open
' frmFamilasAddShort modally: lblAccion tells it the mode, lblId carries the key, and the grid is
' refilled after it closes. Deletes run a direct SQL command over the form's own SqlConnection
' rather than through the adapter, followed by a refill. Reports open frmReportesShow, which is
' told the report by its Text and, where one applies, the family key in Tag.
Imports System.Data.SqlClient

Public Class frmFamilias
    ''' <summary>
    ''' Created with the form from the garsazaCS setting. Only the delete handler uses it, opening
    ''' and closing it around each DELETE.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    'Validamos la seguridad del form
    Public Sub ValidaSeguridad()
        Try
            ' Called before the loop, so the g_Deja_* flags below are read only after the access
            ' check has run for this form name and the user's profile.
            g_valida_acceso(Me.Name.ToString(), appUserPerfil)

            Dim obj As Object
            Dim toolStrip As New BindingNavigator
            Dim grid As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only direct children of the form are visited, so a grid or navigator placed inside a
            ' panel or other container is not reached by this loop.
            For Each obj In Me.Controls
                ' UltraGrid
                If TypeOf obj Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    grid = obj

                    ' Eliminar
                    If g_Deja_Eliminar = False Then
                        ' The override is applied to band 0, the grid's root band.
                        grid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If

                    ' Agregar
                    If g_Deja_Agregar = False Then
                        grid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                End If
                ' Toolstrip
                If TypeOf obj Is BindingNavigator Then
                    toolStrip = obj

                    ' Eliminar
                    If g_Deja_Eliminar = False Then
                        Me.btnEliminar.Enabled = False
                    End If

                    ' Agregar
                    If g_Deja_Agregar = False Then
                        Me.btnAgregar.Enabled = False
                    End If
                End If
            Next obj

        Catch ex As Exception
            ' If anything in the check fails, add and delete are both disabled regardless of the
            ' flags, so an error does not leave them enabled.
            Me.btnEliminar.Enabled = False
            Me.btnAgregar.Enabled = False
            MsgBox(ex.Message)
        End Try
    End Sub
    'Cargamos registros
    Private Sub frmFamilias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The fill runs first. The catch still calls ValidaSeguridad, so permissions are
            ' applied even when loading the data fails.
            Me.FamiliasTableAdapter.Fill(Me.ControlAlumnosDSxsd.Familias)
            'Validamos la seguridad del form
            ValidaSeguridad()


        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try
    End Sub
    'agrega un registro
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Try
            Cursor = Cursors.WaitCursor

            Dim frmAdd As New frmFamilasAddShort
            frmAdd.lblAccion.Text = "AGREGAR"
            ' ShowDialog blocks until the child form closes, so the refill below picks up whatever
            ' it saved; the refill also runs if the user closed it without saving.
            frmAdd.ShowDialog()
            Me.FamiliasTableAdapter.Fill(Me.ControlAlumnosDSxsd.Familias)
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    'elimina un registro
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim sRespuesta As String = Nothing
            Dim iRespuesta As Integer = 0

            ' The confirmation is asked before the selection is checked. Anything other than Ok
            ' skips the whole delete and only resets the cursor.
            iRespuesta = MsgBox("Confirma eliminación del registro", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ELIMINACIÓN DE REGISTROS")

            If iRespuesta = MsgBoxResult.Ok Then
                If Me.FamiliasUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                    Cursor = Cursors.Default
                    Exit Sub
                End If

                ' Only the first selected row is deleted, even when several are selected. The cell
                ' value is converted to String and sent as a string-typed parameter.
                sRespuesta = Me.FamiliasUltraGrid.Selected.Rows(0).Cells("familia_id").Value

                ' The open only happens when the connection is closed. The Close below runs even
                ' when the delete throws, and opening an already open SqlConnection throws.
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()

                End If

                Try
                    Using newdataset As New SqlCommand
                        newdataset.Connection = sqlConnection1
                        newdataset.CommandText = "DELETE FROM Familias WHERE familia_id = @familia_id"
                        newdataset.Parameters.AddWithValue("@familia_id", sRespuesta)
                        newdataset.CommandType = CommandType.Text
                        newdataset.ExecuteNonQuery()
                    End Using
                Finally
                    sqlConnection1.Close()
                End Try

                MsgBox("Se ha eliminado el registro", MsgBoxStyle.Information, "Verifique")

                ' Refilling after the delete makes the grid drop the removed row.
                Me.FamiliasTableAdapter.Fill(Me.ControlAlumnosDSxsd.Familias)


            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            ' Errors are classified by a substring of the uppercased message. For example, SQL
            ' Server reports a delete blocked by a foreign key as a conflict with a REFERENCE
            ' constraint, which lands in the second branch. Any other message is shown unchanged.
            If ex.Message.ToString().ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString().ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub FamiliasUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles FamiliasUltraGrid.DoubleClickRow
        Try
            'Permiso Para Modificar
            If g_Deja_Modificar = False Then : Exit Sub : End If

            Cursor = Cursors.WaitCursor

            Dim frmUpd As New frmFamilasAddShort
            frmUpd.lblAccion.Text = "MODIFICAR"
            ' The key is passed to the edit form as the label's text.
            frmUpd.lblId.Text = e.Row.Cells("familia_id").Value
            frmUpd.ShowDialog()
            ' Refilled after the modal edit closes, so changes saved there appear in the grid.
            Me.FamiliasTableAdapter.Fill(Me.ControlAlumnosDSxsd.Familias)
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FamiliasUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles FamiliasUltraGrid.InitializeLayout
        ' ResizeAllColumns fits every column into the visible grid width instead of letting it
        ' scroll horizontally.
        FamiliasUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim sRespuesta As String = Nothing
            Dim iRespuesta As Integer = 0

            If Me.FamiliasUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                Cursor = Cursors.Default
                Exit Sub
            End If

            sRespuesta = Me.FamiliasUltraGrid.ActiveRow.Cells("familia_id").Value
            ' Yes opens the filled sheet ("LLENA") and No the blank one ("VACIA"). Both receive
            ' the family key through Tag.
            iRespuesta = MsgBox("Desea imprimir la ficha con datos", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "FICHA DE FAMILIAS")

            If iRespuesta = MsgBoxResult.Yes Then
                Dim frmAdd As New frmReportesShow
                frmAdd.Tag = sRespuesta
                frmAdd.Text = "FICHA DE FAMILIAS LLENA"
                frmAdd.Show()
            ElseIf iRespuesta = MsgBoxResult.No Then
                Dim frmAdd As New frmReportesShow
                frmAdd.Tag = sRespuesta
                frmAdd.Text = "FICHA DE FAMILIAS VACIA"
                frmAdd.Show()
            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ImprimirEstadodeCuenta_Click(sender As Object, e As EventArgs) Handles ImprimirEstadodeCuenta.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim sRespuesta As String = Nothing
            Dim iRespuesta As Integer = 0

            If Me.FamiliasUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                Cursor = Cursors.Default
                Exit Sub
            End If

            sRespuesta = Me.FamiliasUltraGrid.ActiveRow.Cells("familia_id").Value
            iRespuesta = MsgBox("Desea imprimir el estado de cuenta a la fecha", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ESTADO DE CUENTA FAMILIAS")

            If iRespuesta = MsgBoxResult.Yes Then
                Dim frmAdd As New frmReportesShow
                frmAdd.Tag = sRespuesta
                frmAdd.Text = "ESTADO DE CUENTA FAMILIA"

                ' The report date is a global assigned the current moment just before Show, so
                ' each print uses the time of the click.
                g_fecha_vencimiento_reporte = Date.Now

                frmAdd.Show()

            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnImprimirTodas_Click(sender As Object, e As EventArgs) Handles btnImprimirTodas.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim sRespuesta As String = Nothing
            Dim iRespuesta As Integer = 0

            iRespuesta = MsgBox("Desea imprimir todas las fichas del ciclo activo", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "FICHA DE FAMILIAS")

            If iRespuesta = MsgBoxResult.Yes Then
                Dim frmAdd As New frmReportesShow
                ' sRespuesta is still Nothing here, so Tag carries no key, and the report is
                ' chosen by Text alone.
                frmAdd.Tag = sRespuesta
                frmAdd.Text = "FICHA DE FAMILIAS TODAS"
                frmAdd.Show()
            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ImprimirEstadodeCuentaTodos_Click(sender As Object, e As EventArgs) Handles ImprimirEstadodeCuentaTodos.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim sRespuesta As String = Nothing
            Dim iRespuesta As Integer = 0

            iRespuesta = MsgBox("Desea imprimir todos los estado de cuenta a la fecha", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ESTADO DE CUENTA FAMILIAS")

            If iRespuesta = MsgBoxResult.Yes Then
                ' Unlike the single-family statement, Tag is left unset here.
                Dim frmAdd As New frmReportesShow
                frmAdd.Text = "ESTADO DE CUENTA TODOS"
                ' Assigned before Show, as in the single-family statement.
                g_fecha_vencimiento_reporte = Date.Now
                frmAdd.Show()
            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExportarCorreos_Click(sender As Object, e As EventArgs) Handles btnExportarCorreos.Click
        Try
            Dim frmprincipal As New frmFamiliasCorreos
            ' Opened modally; the family grid is not refilled afterwards.
            frmprincipal.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Cursor = Cursors.WaitCursor

            Dim dialog As New SaveFileDialog()
            dialog.Title = "Ingrese el nombre del archivo a generar"
            dialog.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            dialog.ShowDialog()
            ' Cancelling the dialog leaves FileName empty, so nothing is exported. The ShowDialog
            ' result itself is not checked.
            If Not dialog.FileName = "" Then
                ' Writes the grid's rows and columns as displayed to the chosen path in the xlsx
                ' workbook format.
                UltraGridExcelExporter1.Export(FamiliasUltraGrid, dialog.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
