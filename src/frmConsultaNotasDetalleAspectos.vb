''' <summary>
''' Fills a grid with aspect-level grade details for one cycle, section, subject and group, and lets
''' the user export that grid to an Excel 2007 workbook. The four filter values are read from label
''' texts, so they must be set before the form loads. Failures in loading or exporting only show
''' their message.
''' </summary>
Public Class frmConsultaNotasDetalleAspectos

    Private Sub frmConsultaNotasDetalleAspectos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the query fails, the message box appears and the grid stays empty.
        Try
            'Se llena el DS de los detalles a nivel de aspectos
            Me.Vw_Consulta_Alumnos_Notas_AspectoTableAdapter.FillByVarios(Me.ConsultasDS.Vw_Consulta_Alumnos_Notas_Aspecto, Me.lblCiclo.Text, Me.lblSeccion.Text, Me.lblMateria.Text, Me.lblGrupo.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Alumnos_Notas_AspectoUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.InitializeLayout
        'Esta linea hace el ancho del grid automatico
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim dialog As New SaveFileDialog
            dialog.Title = "Ingrese el nombre del archivo a generar"
            dialog.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            dialog.ShowDialog()

            ' Cancelling the dialog leaves FileName empty, so nothing is exported.
            If dialog.FileName <> "" Then
                Me.UltraGridExcelExporter1.Export(Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid, dialog.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here as well, so a failed export does not leave the wait cursor
            ' showing.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
