' Lists student admissions from the Vw_Consulta_Alumnos_Admisiones view in a grid and lets the
' user add, edit, delete and export them. On load, the table adapter fills the dataset behind the
' grid, and ValidaSeguridad then turns off adding and deleting according to global permission
' flags. Adding and editing go through a modal frmAdmisionesAddShort dialog, which is told what to
' do through its lblAccion and lblId labels. Deleting runs a parameterized SQL DELETE on the
' form's own connection. Every change path refills the dataset afterwards so the grid shows the
' database state.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter

Public Class frmAdmisiones

    ''' <summary>
    ''' There is one connection per form instance, built from the garsazaCS setting. Only the delete
    ''' handler uses it; it opens the connection on demand and closes it after the command.
    ''' </summary>
    Dim sqlConnection1 As New SqlClient.SqlConnection(My.Settings.garsazaCS)


    ''' <summary>
    ''' Calls g_valida_acceso for this form's name and appUserPerfil, then reads g_Deja_Eliminar and
    ''' g_Deja_Agregar and applies them to the grid's top band and to the add and delete buttons.
    ''' Only direct children of the form are walked, so a grid or navigator inside a container is
    ''' not visited.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            'Validar que solo agregue los que deja agregar
            Dim bApply1 As New System.Windows.Forms.BindingNavigator
            Dim UltraGrid1 As New Infragistics.Win.UltraWinGrid.UltraGrid
            For Each ctrl As Object In Me.Controls
                If TypeOf ctrl Is UltraGrid Then
                    UltraGrid1 = ctrl
                    If g_Deja_Eliminar = False Then
                        UltraGrid1.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        UltraGrid1.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                End If
                ' The buttons are switched off as soon as any BindingNavigator is found; bApply1
                ' itself is left unchanged.
                If TypeOf ctrl Is BindingNavigator Then
                    bApply1 = ctrl
                    If g_Deja_Eliminar = False Then
                        btnEliminar.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        btnAgregar.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            ' If the check throws, adding and deleting are both disabled before the message is
            ' shown, so an error does not leave them enabled.
            btnEliminar.Enabled = False
            btnAgregar.Enabled = False
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmAdmisiones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Vw_Consulta_Alumnos_AdmisionesTableAdapter.Fill(Me.ControlAlumnosDS.Vw_Consulta_Alumnos_Admisiones)
            ValidaSeguridad()
        Catch ex As Exception
            ' Security is still applied after a failed fill, so the grid and buttons follow the
            ' user's permissions either way.
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub Vw_Consulta_Alumnos_AdmisionesUltraGrid_DoubleClickRow(sender As Object, e As DoubleClickRowEventArgs) Handles Vw_Consulta_Alumnos_AdmisionesUltraGrid.DoubleClickRow
        Try


            ' Without modify permission a double-click is ignored, and no message is shown.
            If g_Deja_Modificar = False Then
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor
            Dim frmAdmisionesAddShort As New frmAdmisionesAddShort

            frmAdmisionesAddShort.lblAccion.Text = "MODIFICAR"
            ' The child dialog learns both the action and the admision_id only from these label
            ' texts.
            frmAdmisionesAddShort.lblId.Text = e.Row.Cells("admision_id").Value
            frmAdmisionesAddShort.ShowDialog()

            ' ShowDialog blocks until the dialog closes, so this refill picks up whatever the
            ' dialog saved.
            Me.Vw_Consulta_Alumnos_AdmisionesTableAdapter.Fill(Me.ControlAlumnosDS.Vw_Consulta_Alumnos_Admisiones)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Alumnos_AdmisionesUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Alumnos_AdmisionesUltraGrid.InitializeLayout
        'activar autofit
        Vw_Consulta_Alumnos_AdmisionesUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns

       
    End Sub

    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim response As MsgBoxResult
            Dim strEliminar As String = Nothing
            response = 0
            ' Confirmation comes before the selection check, so with no row selected the user
            ' confirms first and is then asked to select one.
            response = MsgBox("Confirma eliminación del registro", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ELIMINACIÓN DE REGISTROS")
            If response = MsgBoxResult.Ok Then
                If Vw_Consulta_Alumnos_AdmisionesUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' The id comes from the first selected row; the check above requires that at least
                ' one row is selected.
                strEliminar = Vw_Consulta_Alumnos_AdmisionesUltraGrid.Selected.Rows(0).Cells("admision_id").Value
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                Dim command As SqlClient.SqlCommand
                command = New SqlClient.SqlCommand
                command.Connection = sqlConnection1
                command.CommandText = "DELETE FROM Alumnos_Admisiones WHERE admision_id = @admision_id"
                ' AddWithValue infers the parameter type from the String value, so the id is sent
                ' as text.
                command.Parameters.AddWithValue("@admision_id", strEliminar)
                command.CommandType = CommandType.Text
                command.ExecuteNonQuery()
                sqlConnection1.Close()
                MsgBox("Se ha eliminado el registro", MsgBoxStyle.Information, "Verifique")
                Me.Vw_Consulta_Alumnos_AdmisionesTableAdapter.Fill(Me.ControlAlumnosDS.Vw_Consulta_Alumnos_Admisiones)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Errors are sorted by words in the exception message. A SQL Server foreign-key
            ' conflict message contains REFERENCE, for example when other rows still point at this
            ' admission.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim frmAdmisionesAddShort As New frmAdmisionesAddShort
            frmAdmisionesAddShort.lblAccion.Text = "AGREGAR"

            frmAdmisionesAddShort.ShowDialog()
            Me.Vw_Consulta_Alumnos_AdmisionesTableAdapter.Fill(Me.ControlAlumnosDS.Vw_Consulta_Alumnos_Admisiones)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExportarExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim dialog As New SaveFileDialog
            dialog.Title = "Ingrese el nombre del archivo a generar"
            dialog.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"

            ' The dialog result is not checked; a cancelled dialog leaves FileName empty, and the
            ' test below then skips the export.
            dialog.ShowDialog()

            If dialog.FileName <> "" Then
                ' Excel2007 writes the .xlsx workbook format that the filter offers.
                UltraGridExcelExporter1.Export(Vw_Consulta_Alumnos_AdmisionesUltraGrid, dialog.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
