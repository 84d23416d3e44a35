' A form for browsing grades: on load it fills the period, cycle, group and section lookup lists
' and preselects the globally active period. Generating a report runs one of two stored procedures
' with the four selections and binds the returned table to the grid. Exporting saves the grid's
' current contents as an xlsx workbook. Both report branches share the single connection field,
' which is held open only while a command runs.
Imports System.Data
Imports System.Data.SqlClient
Imports garsaza.moduloglobal
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc

Public Class frmConsultaNotas
    ''' <summary>
    ''' One connection, built from the application's connection string, is reused by every report
    ''' request and stays closed between them.
    ''' </summary>
    Dim sqlConnection1 As New System.Data.SqlClient.SqlConnection(My.Settings.garsazaCS)

    Private Sub frmConsultaNotas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The lookup tables are filled before the active period is assigned, so the period
            ' list already holds its rows when its value is set.
            Me.Soporte_Periodos_AcademicosTableAdapter.Fill(Me.SoporteDS.Soporte_Periodos_Academicos)
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)
            Me.GruposTableAdapter.Fill(Me.ConfiguracionGeneralDS.Grupos)
            Me.Soporte_SeccionesTableAdapter.Fill(Me.SoporteDS.Soporte_Secciones)

            ListaPeriodos.Value = g_periodo_activo

        Catch ex As Exception
            ' If any fill fails, the message is shown and the form stays open with whatever lists
            ' loaded before the error.
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub gdatos_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles gdatos.InitializeLayout
        With Me.gdatos.DisplayLayout
            ' Columns are shrunk or stretched to fit the grid width, and this runs each time a new
            ' data source is bound.
            .AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        End With
    End Sub

    Private Sub btnGenerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerar.Click
        Try
            ' The checkbox only chooses the procedure (annual average or per period); both
            ' branches send the same four parameters from the same controls.
            If checkPromedioAnual.Checked = True Then
                Dim da As SqlDataAdapter
                Dim cmd As New SqlCommand
                cmd.Connection = sqlConnection1
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "sp_reporte_notas_anual"

                cmd.Parameters.Add("@p_ciclo_id", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@p_grupo_dsc", SqlDbType.NVarChar, 150)
                cmd.Parameters.Add("@p_seccion", SqlDbType.Char, 1)
                cmd.Parameters.Add("@p_periodo", SqlDbType.NVarChar, 50)

                ' Cycle, group and section are sent as the combos' displayed text, while the
                ' period is sent as the list's selected value.
                cmd.Parameters("@p_ciclo_id").Value = Me.ListaCiclos.Text
                cmd.Parameters("@p_grupo_dsc").Value = Me.ListaGrupos.Text
                cmd.Parameters("@p_seccion").Value = Me.ListaSecciones.Text
                cmd.Parameters("@p_periodo").Value = Me.ListaPeriodos.Value

                cmd.Connection.Open()
                Try
                    cmd.ExecuteReader()
                Finally
                    cmd.Connection.Close()
                End Try

                ' The adapter wraps the same command; Fill opens the closed connection itself and
                ' closes it again afterwards.
                da = New SqlDataAdapter(cmd)

                Dim dt As New DataTable
                da.Fill(dt)

                ' Each click binds a fresh table, replacing the previous results entirely.
                Me.gdatos.DataSource = dt
            Else


                Dim da As SqlDataAdapter
                Dim cmd As New SqlCommand
                cmd.Connection = sqlConnection1
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "sp_reporte_notas"

                cmd.Parameters.Add("@p_ciclo_id", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@p_grupo_dsc", SqlDbType.NVarChar, 150)
                cmd.Parameters.Add("@p_seccion", SqlDbType.Char, 1)
                cmd.Parameters.Add("@p_periodo", SqlDbType.NVarChar, 50)

                cmd.Parameters("@p_ciclo_id").Value = Me.ListaCiclos.Text
                cmd.Parameters("@p_grupo_dsc").Value = Me.ListaGrupos.Text
                cmd.Parameters("@p_seccion").Value = Me.ListaSecciones.Text
                cmd.Parameters("@p_periodo").Value = Me.ListaPeriodos.Value

                cmd.Connection.Open()
                Try
                    cmd.ExecuteReader()
                Finally
                    cmd.Connection.Close()
                End Try

                da = New SqlDataAdapter(cmd)

                Dim dt As New DataTable
                da.Fill(dt)

                Me.gdatos.DataSource = dt
            End If
        Catch ex As Exception
            ' On any failure the grid keeps its previous data and only the message is shown.
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub btnExportar_Click(sender As Object, e As EventArgs) Handles btnExportar.Click
        Try
            Cursor = Cursors.WaitCursor


            Dim saveFileDialog1 As New SaveFileDialog


            saveFileDialog1.Title = "Ingrese el nombre del archivo a generar"
            saveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog's result is not checked; a cancel leaves FileName empty, so nothing is
            ' exported.
            saveFileDialog1.ShowDialog()
            If saveFileDialog1.FileName <> "" Then
                ' Excel2007 writes the xlsx format that the filter suggests, exporting the grid as
                ' currently displayed.
                UltraGridExcelExporter1.Export(gdatos, saveFileDialog1.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            ' The cursor is reset here as well, because an exception skips the reset after the
            ' export.
            Cursor = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

End Class
