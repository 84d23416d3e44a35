' Loads a task statistics view into a dataset table when the form opens, shows it in a grid whose
' columns are sized to fit, and lets the user export that grid to an Excel file.
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Public Class frmNotasTareasEstadistica

    Private Sub frmNotasTareasEstadistica_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Filling the dataset table at load is where the data comes from; any failure only
            ' shows its message, and the form stays open.
            Me.Vw_Consulta_Estadistica_TareasTableAdapter.Fill(ControlAcademicoDS.Vw_Consulta_Estadistica_Tareas)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim dialog As SaveFileDialog = New SaveFileDialog()
            dialog.Title = "Ingrese el nombre del archivo a generar"
            dialog.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            dialog.ShowDialog()
            ' The export runs only when the dialog returns a file name.
            If Not dialog.FileName = "" Then
                ' Writes the grid to that path in the Excel 2007 (.xlsx) workbook format.
                Me.UltraGridExcelExporter1.Export(Me.Vw_Consulta_Estadistica_TareasUltraGrid, dialog.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here as well, so the wait cursor does not stay after a failed
            ' export.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Estadistica_TareasUltraGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Estadistica_TareasUltraGrid.InitializeLayout
        ' Sizes every column so that together they fit the grid's width.
        Me.Vw_Consulta_Estadistica_TareasUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
End Class
