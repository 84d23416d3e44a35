' Loads the family email query into a typed dataset table when the form opens, then lets the user
' export the grid bound to it as an Excel 2007 workbook. Any error in either step is shown in a
' message box.
Imports Infragistics.Win.UltraWinGrid
Public Class frmFamiliasCorreos
    Private Sub frmFamiliasCorreos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            Me.Vw_Consulta_Familias_CorreosTableAdapter.Fill(Me.ControlAlumnosDS.Vw_Consulta_Familias_Correos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try

            Me.Cursor = Cursors.WaitCursor

            Dim objSave As New SaveFileDialog
            objSave.Title = "Ingrese el nombre del archivo a generar"
            objSave.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            objSave.ShowDialog()

            ' Cancelling the dialog leaves FileName empty, so no export is attempted.
            If Not objSave.FileName = "" Then
                UltraGridExcelExporter1.Export(Vw_Consulta_Familias_CorreosUltraGrid, objSave.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' Restored here too, so a failed export does not leave the wait cursor showing.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
