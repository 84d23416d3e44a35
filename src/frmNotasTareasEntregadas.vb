' Loads students' delivered assignments into a grid, shows the ten grade columns for the selected
' period, and exports the grid to a workbook. Load fills the dataset through the table adapter and
' then unhides the period's columns, so the export button writes the grid with those columns
' visible. Both handlers reset the cursor and show the exception message on failure.
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Documents.Excel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors


Public Class frmNotasTareasEntregadas
    Private Sub frmNotasTareasEntregadas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim nombre_tabla As String = Nothing
            Me.Cursor = Cursors.WaitCursor
            ' Val turns an empty or non-numeric Tag into 0, so the query still runs with that
            ' value.
            Me.Vw_Consulta_Alumnos_Tareas_EntregadasTableAdapter.FillByAspectoMatId(Me.TareasAlumnosDS.Vw_Consulta_Alumnos_Tareas_Entregadas, Val(Me.Tag), g_seccion, g_grupo_dsc)
            For i As Integer = 1 To 10
                ' With g_periodo_seleccionado = 2 this yields P2_N1 through P2_N10; a name the
                ' band lacks throws, ending the loop in Catch.
                nombre_tabla = "P" & g_periodo_seleccionado & "_N" & i
                Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.Rows.Band.Columns(nombre_tabla).Hidden = False
            Next
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.InitializeLayout
        ' Columns are resized to share the grid's width.
        Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid_InitializeRow(sender As Object, e As InitializeRowEventArgs) Handles Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.InitializeRow
        Try

        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim fileSaveDialog1 = New SaveFileDialog()
            fileSaveDialog1.Title = "Ingrese el nombre del archivo a generar"
            fileSaveDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            fileSaveDialog1.ShowDialog()
            ' Cancelling leaves FileName empty, so nothing is written.
            If fileSaveDialog1.FileName <> "" Then
                ' The .xlsx format is used whichever filter the user picked.
                UltraGridExcelExporter1.Export(Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid, fileSaveDialog1.FileName, WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
