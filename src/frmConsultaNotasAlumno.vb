' Loads rows from a database view into a grid, filtered by the integer held in the form's Tag, and
' lets the user export that grid to an .xlsx workbook. The Load handler fills the dataset the grid
' shows, and the export button writes out whatever the grid currently displays.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Documents.Excel

Public Class frmConsultaNotasAlumno

    Private Sub frmConsultaNotasAlumno_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Tag must hold an integer-convertible value before the form loads; otherwise CInt
            ' throws, the message is shown and the grid stays empty.
            Me.Vw_Consulta_Alumnos_Notas_AspectoTableAdapter.FillByInscripcion(Me.ConsultasDS.Vw_Consulta_Alumnos_Notas_Aspecto, CInt(Me.Tag))

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Vw_Consulta_Alumnos_Notas_AspectoUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.InitializeLayout
        ' Columns are stretched or shrunk to fill the grid's width.
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim fileSaveDialog As New SaveFileDialog()
            fileSaveDialog.Title = "Ingrese el nombre del archivo a generar"
            fileSaveDialog.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            fileSaveDialog.ShowDialog()
            ' The dialog result is not checked; a cancelled new dialog leaves FileName empty, so
            ' nothing is exported.
            If fileSaveDialog.FileName <> "" Then
                UltraGridExcelExporter1.Export(Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid, fileSaveDialog.FileName, WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here too so a failed export does not leave the wait cursor
            ' showing.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
