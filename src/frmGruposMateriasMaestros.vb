''' <summary>
''' Loads the teacher, group and subject query view into the form's dataset when the form opens,
''' fits the grid's columns to its width, and exports the grid to an Excel file that the user names.
''' Errors from loading or exporting are shown in a message box.
''' </summary>
Public Class frmGruposMateriasMaestros


    Private Sub frmGruposMateriasMaestros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A load error leaves the form open with the table empty.
            Me.Vw_Consulta_Grupos_Materias_MaestrosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Maestros)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_MaestrosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.InitializeLayout
        With Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout
            .AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        End With
    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim Filtro As New SaveFileDialog
            Filtro.Title = "Ingrese el nombre del archivo a generar"
            Filtro.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog result is ignored; a cancelled new dialog leaves FileName empty, which
            ' the next check uses to skip export.
            Filtro.ShowDialog()
            If Filtro.FileName <> "" Then
                ' Excel2007 format writes .xlsx, matching the dialog's first filter.
                Me.UltraGridExcelExporter1.Export(Vw_Consulta_Grupos_Materias_MaestrosUltraGrid, Filtro.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Cursor = Cursors.Default
        Catch ex As Exception

            ' An exception skips the normal cursor reset, so it is repeated here.
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
