' Loads a student-transport view into a grid and wraps it with actions: edit one row or add
' assignments for selected rows through a modal dialog, delete selected assignments with direct
' SQL, and export the grid to Excel. On load the dataset is filled first and the permission flags
' are applied afterwards to the grid and buttons. Every action that changes data refills the same
' view table once it finishes, so the grid shows the database state. The dialog is told its mode
' by label text and its key by a label or its Tag.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Public Class frmAlumnosTransporte
    ''' <summary>
    ''' Opened only by the delete handler, which closes it on both its success and error paths.
    ''' </summary>
    Dim sqlConnection1 As New SqlClient.SqlConnection(My.Settings.garsazaCS)


    ''' <summary>
    ''' Calls g_valida_acceso with the form name and user profile, then reads the global g_Deja_*
    ''' flags to restrict band 0 of each grid and the add and delete buttons.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            Call g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim x2 As New BindingNavigator
            Dim x1 As New UltraWinGrid.UltraGrid
            ' Only direct children of the form are scanned, so a grid or navigator placed inside a
            ' panel or other container is not reached.
            For Each x As Object In Me.Controls
                If TypeOf x Is UltraWinGrid.UltraGrid Then
                    x1 = x
                    If g_Deja_Eliminar = False Then
                        x1.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        x1.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    End If
                    If g_Deja_Modificar = False Then
                        x1.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If
                ' The buttons are disabled only when a BindingNavigator is among the form's direct
                ' controls. The navigator itself is left unchanged.
                If TypeOf x Is BindingNavigator Then
                    x2 = x
                    If g_Deja_Eliminar = False Then
                        btnEliminar.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        btnAgregar.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            ' Any failure in the permission check leaves add and delete disabled.
            btnEliminar.Enabled = False
            btnAgregar.Enabled = False
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmAlumnosTransporte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Vw_Consulta_Alumnos_TransporteTableAdapter.Fill(Me.TransporteAlumnosDS.Vw_Consulta_Alumnos_Transporte)
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Called on the error path too, so permissions are applied even when the fill fails.
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub Vw_Consulta_Alumnos_TransporteUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Alumnos_TransporteUltraGrid.DoubleClickRow
        Try
            ' Without modify permission a double-click silently does nothing.
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            Dim x As New frmAlumnosTransporteAddShort
            x.lblAccion.Text = "MODIFICAR"
            ' ShowDialog blocks, so the refill below runs only after the dialog closes.
            x.lblId.Text = e.Row.Cells("asignacion_bus_id").Value
            x.ShowDialog()
            Me.Vw_Consulta_Alumnos_TransporteTableAdapter.Fill(Me.TransporteAlumnosDS.Vw_Consulta_Alumnos_Transporte)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Alumnos_TransporteUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Alumnos_TransporteUltraGrid.InitializeLayout
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnAgregarAsignacion_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Try
            ' Both add and delete act on the selected rows, not the active row, so nothing
            ' selected means nothing to do.
            If Me.Vw_Consulta_Alumnos_TransporteUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            Dim DeseaEliminar As Integer = 0
            ' The answer is compared with MsgBoxResult.Yes; any other answer skips both the
            ' dialogs and the refill.
            DeseaEliminar = MsgBox("Confirma la asignación del registro(s)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")
            If DeseaEliminar = MsgBoxResult.Yes Then
                Dim xRow1 As UltraWinGrid.UltraGridRow
                Dim x As frmAlumnosTransporteAddShort
                ' Opens one modal dialog per selected row, passing inscripcion_id through Tag and
                ' concepto_id through lblConceptoId. For example, three selected rows give three
                ' dialogs in turn, followed by a single refill.
                For Each xRow1 In Me.Vw_Consulta_Alumnos_TransporteUltraGrid.Selected.Rows
                    x = New frmAlumnosTransporteAddShort
                    x.lblAccion.Text = "AGREGAR"
                    x.Tag = xRow1.Cells("inscripcion_id").Value
                    x.lblConceptoId.Text = xRow1.Cells("concepto_id").Value
                    x.ShowDialog()
                Next
                Me.Vw_Consulta_Alumnos_TransporteTableAdapter.Fill(Me.TransporteAlumnosDS.Vw_Consulta_Alumnos_Transporte)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Try
            If Me.Vw_Consulta_Alumnos_TransporteUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            Dim DeseaEliminar As Integer = 0
            DeseaEliminar = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")
            If DeseaEliminar = MsgBoxResult.Yes Then
                ' Opening only when Closed avoids an exception if the connection was left in
                ' another state.
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                Dim xRow1 As UltraWinGrid.UltraGridRow
                Dim sqlCommand1 As SqlClient.SqlCommand
                ' Each selected row's asignacion_bus_id is removed with its own parameterized
                ' command, without a transaction. On an error the deletes already run remain, and
                ' the catch skips the refill.
                For Each xRow1 In Me.Vw_Consulta_Alumnos_TransporteUltraGrid.Selected.Rows
                    sqlCommand1 = New SqlClient.SqlCommand()
                    sqlCommand1.Connection = sqlConnection1

                    sqlCommand1.CommandText = "DELETE FROM Transporte_Asignaciones WHERE asignacion_bus_id = @asignacion_bus_id"
                    sqlCommand1.Parameters.AddWithValue("@asignacion_bus_id", xRow1.Cells("asignacion_bus_id").Value)

                    sqlCommand1.CommandType = CommandType.Text
                    sqlCommand1.ExecuteNonQuery()
                Next
                sqlConnection1.Close()
                Me.Vw_Consulta_Alumnos_TransporteTableAdapter.Fill(Me.TransporteAlumnosDS.Vw_Consulta_Alumnos_Transporte)
            End If
        Catch ex As Exception
            ' Closes the shared connection so the next delete can reopen it.
            sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim ofile1 As New SaveFileDialog
            ofile1.Title = "Ingrese el nombre del archivo a generar"
            ofile1.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog result is not checked. A cancel leaves FileName empty, and the test below
            ' then skips the export.
            ofile1.ShowDialog()
            If ofile1.FileName <> "" Then
                ' Writes the grid as currently displayed to an .xlsx workbook at the chosen path.
                UltraGridExcelExporter1.Export(Vw_Consulta_Alumnos_TransporteUltraGrid, ofile1.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
