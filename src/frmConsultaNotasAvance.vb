' Shows each group's grade-entry progress in a grid and can export it to Excel. On load, the
' grid's dataset is filled according to the signed-in user's profile, and the grid layout then
' draws the four period percentage columns as progress bars. The export button writes whatever the
' grid holds to a workbook file.
Imports System.Data.SqlClient

Public Class frmConsultaNotasAvance

    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    Private Sub frmConsultaNotasAvance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Any other profile leaves the dataset unfilled, so the grid stays empty.
            If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                Me.Vw_Grupos_Notas_AvanceTableAdapter.Fill(Me.ConsultasDS.Vw_Grupos_Notas_Avance)
            ElseIf appUserPerfil = "COORDINADOR" Then
                ' Coordinators see only the rows matching their own user code.
                Me.Vw_Grupos_Notas_AvanceTableAdapter.FillByCoordinador(Me.ConsultasDS.Vw_Grupos_Notas_Avance, appUserCod)
            End If

        Catch ex As Exception
            ' A failed fill only shows the message, and the form stays open.
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub Vw_Grupos_Notas_AvanceUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Grupos_Notas_AvanceUltraGrid.InitializeLayout

        Vw_Grupos_Notas_AvanceUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        'Set the progress bar minimum & maximum
        UltraProgressBar1.Minimum = 0
        ' With a 0–100 range, a stored value of 45 draws a bar that is 45% full.
        UltraProgressBar1.Maximum = 100

        'Set the percentage column to be a progress bar
        e.Layout.Bands(0).Columns("PctAvanceP1").EditorComponent = UltraProgressBar1
        e.Layout.Bands(0).Columns("PctAvanceP2").EditorComponent = UltraProgressBar1
        e.Layout.Bands(0).Columns("PctAvanceP3").EditorComponent = UltraProgressBar1
        e.Layout.Bands(0).Columns("PctAvanceP4").EditorComponent = UltraProgressBar1


    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim saveFileDialog As New System.Windows.Forms.SaveFileDialog
            'mostrando un titulo para la ventana
            saveFileDialog.Title = "Ingrese el nombre del archivo a generar"
            'seteando el filtro, dejando solo archivos de excel, y luego todos los archivos en la siguiente linea
            saveFileDialog.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' If the dialog is cancelled, FileName stays empty and nothing is exported.
            saveFileDialog.ShowDialog()
            'exportando el excel
            If saveFileDialog.FileName <> "" Then
                ' The Excel2007 format matches the .xlsx filter offered in the dialog.
                Me.UltraGridExcelExporter1.Export(Me.Vw_Grupos_Notas_AvanceUltraGrid, saveFileDialog.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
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
