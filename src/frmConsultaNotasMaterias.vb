''' <summary>
''' Loads rows from a table adapter into the grid's dataset, filtered by the text of four labels,
''' and lets the user export the grid to an Excel 2007 workbook. The grid's columns are resized to
''' fill its width, and any error is shown in a message box.
''' </summary>
Public Class frmConsultaNotasMaterias
    Private Sub frmConsultaNotasMaterias_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The labels are read only once, at load, so their text must be set before the form is
            ' shown.
            Me.Vw_Consulta_Alumnos_Notas_MateriaTableAdapter.FillByVarios(Me.ConsultasDS.Vw_Consulta_Alumnos_Notas_Materia, Me.lblCiclo.Text, Me.lblSeccion.Text, Me.lblMateria.Text, Me.lblGrupo.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExportarExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnExportarExcel.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim _SFD As New SaveFileDialog()
            _SFD.Title = "Ingrese el nombre del archivo a generar"
            _SFD.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            _SFD.ShowDialog()
            ' If the dialog closes with no file name, the export is skipped.
            If _SFD.FileName <> "" Then
                Me.UltraGridExcelExporter1.Export(Vw_Consulta_Alumnos_Notas_MateriaUltraGrid, _SFD.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here too, because the reset in the Try block is skipped when the
            ' export throws.
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Alumnos_Notas_MateriaUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Alumnos_Notas_MateriaUltraGrid.InitializeLayout
        Vw_Consulta_Alumnos_Notas_MateriaUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub


End Class
