' This form gathers report filters (period, cycle, one student enrollment and one group) and
' copies them into module-level variables before opening frmReportesShow. It can also render a
' grade report PDF for every enrollment in the chosen group and save each file through a stored
' procedure. Two more buttons run stored procedures that enable or remove grades in the web
' system. The student and group searches must run first, because they put the selected ids into
' the Tag of txtAlumno and txtGrupoId. The other handlers read those ids from there.
Imports FastReport
Imports System
Imports System.Data
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinListView
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinToolbars
Imports System.Threading.Thread
Imports Infragistics
Imports System.IO

Public Class frmConsultaFiltrosBoletas
    ''' <summary>
    ''' Connection for the lookup queries and for the enrollment reader in btnGenerarArchivos. Each
    ''' handler opens it only when it is closed and closes it when done.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.MySettings.Default.garsazaCS)
    ''' <summary>
    ''' Second connection on the same settings string. It runs the insert and web procedures, so
    ''' writes can happen while sqlConnection1 is still busy with an open data reader. An ADO.NET
    ''' connection cannot run another command while a reader is open on it.
    ''' </summary>
    Dim sqlConnection2 As New SqlConnection(My.MySettings.Default.garsazaCS)
    Dim tSeleccionoAlgo As Boolean = False
    ''' <summary>
    ''' Clears the filter variables and the form Tag before closing, so no stale selection carries
    ''' over to the next report.
    ''' </summary>
    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Try
            g_codigo_alumno_reporte = Nothing
            g_grupo_reporte = Nothing
            g_codigo_ciclo_reporte = Nothing
            g_periodo_reporte = Nothing
            Me.Tag = Nothing
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: F2 shows the report, F3 searches for a student, F5 searches for a group,
    ''' Escape closes the form and Enter moves on. Keys pressed inside child controls reach this
    ''' handler only when KeyPreview is set on the form.
    ''' </summary>
    Private Sub frmConsultaFiltrosBoletas_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                Me.btnGuardar.PerformClick()
            End If

            If e.KeyCode = Keys.F3 Then
                Me.btnBuscarAlumno.PerformClick()
            End If

            If e.KeyCode = Keys.F5 Then
                Me.btnBuscarGrupo.PerformClick()
            End If

            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

            If e.KeyCode = Keys.Enter Then
                ' Sends a Tab keystroke, so Enter moves focus to the next control in tab order.
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current filters into the module-level variables, looks up the group's report
    ''' type, then opens the report viewer modally.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            g_periodo_reporte = Me.ListaPeriodos.Value
            ' This Tag holds the inscripcion_id chosen in btnBuscarAlumno, not a student id. It
            ' stays Nothing if no student was searched.
            g_codigo_alumno_reporte = Me.txtAlumno.Tag
            g_codigo_grupo_reporte = Me.txtGrupoId.Tag
            g_codigo_ciclo_reporte = Me.ListaCiclos.Text
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim sqlCommand1 As New SqlCommand
            Dim tCifrasControl As String = Nothing
            ' The group's tipo_boleta column decides the template. If no Grupos row matches,
            ' ExecuteScalar returns Nothing and ToString throws, and the Catch shows the error.
            sqlCommand1.CommandText = "SELECT tipo_boleta FROM Grupos WHERE grupo_id = @grupo_id"
            sqlCommand1.Parameters.AddWithValue("@grupo_id", Me.txtGrupoId.Tag)
            sqlCommand1.Connection = sqlConnection1
            sqlCommand1.CommandType = CommandType.Text
            g_tipo_boleta = sqlCommand1.ExecuteScalar.ToString
            ' The connection is closed before the modal viewer opens, so it is not held for as
            ' long as the viewer stays on screen.
            sqlConnection1.Close()
            Dim frmReporte As New frmReportesShow
            frmReporte.Text = "REPORTE BOLETAS"
            ' ShowDialog blocks until the viewer closes, so the wait cursor stays on until then.
            frmReporte.ShowDialog()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the filter variables and fills the period and cycle tables in the typed datasets that
    ''' feed the filter lists.
    ''' </summary>
    Private Sub frmConsultaFiltrosBoletas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            g_codigo_alumno_reporte = Nothing
            g_grupo_reporte = Nothing
            g_periodo_reporte = Nothing
            g_codigo_ciclo_reporte = Nothing
            Me.Soporte_Periodos_AcademicosTableAdapter.Fill(Me.SoporteDS.Soporte_Periodos_Academicos)
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)

            Me.Tag = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the enrollment search modally. That form returns the chosen inscripcion id in its Tag,
    ''' and Nothing means the search was closed without a choice.
    ''' </summary>
    Private Sub btnBuscarAlumno_Click(sender As Object, e As EventArgs) Handles btnBuscarAlumno.Click
        Try
            Dim frmBuscar As New frmConsultaInscripciones
            frmBuscar.ShowDialog()

            If IsNothing(frmBuscar.Tag) Then
                Exit Sub
            End If

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim sqlCommand1 As New SqlCommand
            Dim tCifrasControl As String = Nothing
            ' Builds the display name as surnames, a space, then given names. ISNULL turns a
            ' missing part into an empty string, so one null part still gives a name rather than a
            ' null result.
            sqlCommand1.CommandText = "SELECT isnull(a.alumno_apellidos,'') + ' ' + isnull(a.alumno_nombres,'') FROM Alumnos a INNER JOIN Alumnos_Inscripciones b on a.alumno_id = b.alumno_id WHERE b.inscripcion_id = @inscripcion_id"
            sqlCommand1.Parameters.AddWithValue("@inscripcion_id", frmBuscar.Tag)
            sqlCommand1.Connection = sqlConnection1
            sqlCommand1.CommandType = CommandType.Text
            ' The text box shows the name, while its Tag keeps the inscripcion id that btnGuardar
            ' sends to the report.
            Me.txtAlumno.Text = sqlCommand1.ExecuteScalar.ToString
            Me.txtAlumno.Tag = frmBuscar.Tag
            sqlConnection1.Close()
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the student search: the group search returns grupo_id in its Tag, and
    ''' Nothing means cancelled.
    ''' </summary>
    Private Sub btnBuscarGrupo_Click(sender As Object, e As EventArgs) Handles btnBuscarGrupo.Click
        Try
            Dim frmBuscar As New frmConsultaGrupos
            frmBuscar.ShowDialog()

            If IsNothing(frmBuscar.Tag) Then
                Exit Sub
            End If

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim sqlCommand1 As New SqlCommand
            Dim tCifrasControl As String = Nothing
            sqlCommand1.CommandText = "SELECT grupo_dsc FROM Grupos WHERE grupo_id = @grupo_id"
            sqlCommand1.Parameters.AddWithValue("@grupo_id", frmBuscar.Tag)
            sqlCommand1.Connection = sqlConnection1
            sqlCommand1.CommandType = CommandType.Text

            ' Text gets the group description for display. Tag keeps grupo_id, which btnGuardar
            ' and btnGenerarArchivos use in their queries.
            Me.txtGrupoId.Text = sqlCommand1.ExecuteScalar.ToString
            Me.txtGrupoId.Tag = frmBuscar.Tag
            sqlConnection1.Close()
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For each enrollment in the selected group, fills the matching FastReport template, exports
    ''' it to PDF in memory and stores the bytes with sp_alumno_boletaarchivo_inserta.
    ''' </summary>
    Private Sub btnGenerarArchivos_Click(sender As Object, e As System.EventArgs) Handles btnGenerarArchivos.Click
        Try
            ' The check uses the Text the group search fills. The OK/Cancel answer is not read,
            ' and either button ends the handler.
            If Me.txtGrupoId.Text.Length = 0 Then
                MsgBox("Para ejecutar esta opción debe seleccionar un grupo", MsgBoxStyle.Information + MsgBoxStyle.OkCancel)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim sqlCommand1 As New SqlCommand
            Dim tCifrasControl As String = Nothing
            sqlCommand1.CommandText = "SELECT tipo_boleta FROM Grupos WHERE grupo_id = @grupo_id"
            sqlCommand1.Parameters.AddWithValue("@grupo_id", Me.txtGrupoId.Tag)
            sqlCommand1.Connection = sqlConnection1
            sqlCommand1.CommandType = CommandType.Text
            ' The report type is read once for the whole group, so every student in the run uses
            ' the same template.
            g_tipo_boleta = sqlCommand1.ExecuteScalar.ToString

            Dim cCarpetaReportes As String = Nothing
            ' Templates are loaded from a reportes folder under the current working directory,
            ' which is not always the executable's folder.
            cCarpetaReportes = My.Computer.FileSystem.CurrentDirectory.ToString + "\reportes\"

            g_periodo_reporte = Me.ListaPeriodos.Value
            g_codigo_grupo_reporte = Me.txtGrupoId.Tag
            g_codigo_ciclo_reporte = Me.ListaCiclos.Text
            Dim nInscripcion As Integer = 0
            Dim cCodigoAlterno As String = Nothing
            ' Lists each enrollment in the group together with the student's codigo_alterno, which
            ' becomes the stored file name.
            Dim sqlCommand3 As New SqlCommand("select a.inscripcion_id, b.codigo_alterno from Alumnos_Inscripciones a inner join Alumnos b on a.alumno_id = b.alumno_id where a.grupo_id = @grupo_id", sqlConnection1)
            sqlCommand3.Parameters.AddWithValue("@grupo_id", CInt(Me.txtGrupoId.Tag))
            ' This reader keeps sqlConnection1 busy until that connection is closed after the
            ' loop. That is why the inserts below use sqlConnection2.
            Dim sqlDataReader2 As SqlDataReader = sqlCommand3.ExecuteReader()
            Do While sqlDataReader2.Read = True
                ' A new Report is created for each student and disposed after export, so no state
                ' from one student's report carries into the next.
                Dim frReport As New FastReport.Report

                ' A null id becomes Nothing, which an Integer holds as 0.
                nInscripcion = IIf(IsDBNull(sqlDataReader2(0)), Nothing, sqlDataReader2(0))
                ' A null code gives Nothing, and the file name below then becomes just ".pdf".
                cCodigoAlterno = IIf(IsDBNull(sqlDataReader2(1)), Nothing, sqlDataReader2(1))
                ' Updating the shared variable for each row is what makes the pInscripcion
                ' parameter differ per student.
                g_codigo_alumno_reporte = nInscripcion

                ' The comparison is exact and case-sensitive. Any other value, including an empty
                ' string from a null column, takes the Else branch and its primary/secondary
                ' template.
                If g_tipo_boleta = "GRAFICA" Then
                    frReport.Load(cCarpetaReportes + "BoletaPrePrimariaWeb.frx")

                    frReport.SetParameterValue("pCiclo", g_codigo_ciclo_reporte)
                    frReport.SetParameterValue("pPeriodo", g_periodo_reporte)
                    frReport.SetParameterValue("pInscripcion", g_codigo_alumno_reporte)
                    frReport.SetParameterValue("pGrupo", g_codigo_grupo_reporte)

                    ' Points the template's first data connection at the application's database,
                    ' whatever connection string the .frx file carries.
                    frReport.Dictionary.Connections(0).ConnectionString = My.MySettings.Default.garsazaCS

                    ' Prepare runs the template's queries with the parameters above and builds the
                    ' pages before export.
                    frReport.Report.Prepare()
                    Dim pdfExport As New FastReport.Export.Pdf.PDFExport()

                    ' Turning off the progress window avoids one pop-up per student during the
                    ' batch.
                    pdfExport.ShowProgress = False
                    pdfExport.Subject = "Subject"
                    pdfExport.Title = "BOLETA DE CALIFICACIONES"
                    pdfExport.Compressed = True
                    pdfExport.AllowPrint = True
                    pdfExport.EmbeddingFonts = True
                    Dim streamPDF As New MemoryStream()
                    frReport.Report.Export(pdfExport, streamPDF)
                    frReport.Dispose()
                    pdfExport.Dispose()
                    streamPDF.Position = 0 'reset stream position back to the initial state
                    Dim br = New BinaryReader(streamPDF)
                    Dim imageBytes() As Byte
                    ' Reads the whole stream back as bytes. For example, a 48,000-byte PDF gives a
                    ' 48,000-element array.
                    imageBytes = br.ReadBytes(Convert.ToInt32(streamPDF.Length))
                    ' The insert connection is opened and closed once for each student.
                    If sqlConnection2.State = ConnectionState.Closed Then
                        sqlConnection2.Open()
                    End If
                    Dim sqlCommand2 As New SqlCommand

                    sqlCommand2.Connection = sqlConnection2
                    sqlCommand2.CommandText = "sp_alumno_boletaarchivo_inserta"
                    sqlCommand2.CommandType = CommandType.StoredProcedure
                    ' The file name parameter allows up to 50 characters. A code "A123" is sent as
                    ' "A123.pdf".
                    sqlCommand2.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                    sqlCommand2.Parameters.Add("@codigo_alterno", SqlDbType.VarChar, 50)
                    sqlCommand2.Parameters.Add("@archivo", SqlDbType.VarBinary)

                    sqlCommand2.Parameters("@inscripcion_id").Value = nInscripcion
                    sqlCommand2.Parameters("@codigo_alterno").Value = cCodigoAlterno + ".pdf"
                    sqlCommand2.Parameters("@archivo").Value = imageBytes
                    sqlCommand2.ExecuteNonQuery()
                    sqlConnection2.Close()
                Else

                    ' Same render, export and store pipeline as the GRAFICA branch, but with the
                    ' primary/secondary template.
                    frReport.Load(cCarpetaReportes + "BoletaPrimariaSecundariaWeb.frx")

                    frReport.SetParameterValue("pCiclo", g_codigo_ciclo_reporte)
                    frReport.SetParameterValue("pPeriodo", g_periodo_reporte)
                    frReport.SetParameterValue("pInscripcion", g_codigo_alumno_reporte)
                    frReport.SetParameterValue("pGrupo", g_codigo_grupo_reporte)

                    frReport.Dictionary.Connections(0).ConnectionString = My.MySettings.Default.garsazaCS

                    frReport.Report.Prepare()

                    Dim pdfExport As New FastReport.Export.Pdf.PDFExport()
                    pdfExport.ShowProgress = False
                    pdfExport.Subject = "Subject"
                    pdfExport.Title = "BOLETA DE CALIFICACIONES"
                    pdfExport.Compressed = True
                    pdfExport.AllowPrint = True
                    pdfExport.EmbeddingFonts = True

                    Dim streamPDF As New MemoryStream()
                    frReport.Report.Export(pdfExport, streamPDF)
                    frReport.Dispose()
                    pdfExport.Dispose()

                    streamPDF.Position = 0 'reset stream position back to the initial state
                    Dim br = New BinaryReader(streamPDF)
                    Dim imageBytes() As Byte
                    imageBytes = br.ReadBytes(Convert.ToInt32(streamPDF.Length))
                    If sqlConnection2.State = ConnectionState.Closed Then
                        sqlConnection2.Open()
                    End If
                    Dim sqlCommand2 As New SqlCommand
                    sqlCommand2.Connection = sqlConnection2
                    sqlCommand2.CommandText = "sp_alumno_boletaarchivo_inserta"
                    sqlCommand2.CommandType = CommandType.StoredProcedure
                    sqlCommand2.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                    sqlCommand2.Parameters.Add("@codigo_alterno", SqlDbType.VarChar, 50)
                    sqlCommand2.Parameters.Add("@archivo", SqlDbType.VarBinary)

                    sqlCommand2.Parameters("@inscripcion_id").Value = nInscripcion
                    sqlCommand2.Parameters("@codigo_alterno").Value = cCodigoAlterno + ".pdf"
                    sqlCommand2.Parameters("@archivo").Value = imageBytes
                    sqlCommand2.ExecuteNonQuery()
                    sqlConnection2.Close()


                End If
            Loop
            ' Closing the connection also ends the enrollment reader.
            sqlConnection1.Close()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Closing the connection also closes any data reader still open on it.
            sqlConnection1.Close()
            ' Restores the cursor even when one student's report fails. Students processed before
            ' the failure keep their stored files.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After a Yes answer, runs sp_alumno_genera_boletas_web. The command keeps the default
    ''' 30-second timeout.
    ''' </summary>
    Private Sub btnProcesarBoletas_Click(sender As Object, e As System.EventArgs) Handles btnProcesarBoletas.Click
        Try
            Dim nRespuesta As Integer = 0
            ' MsgBox returns a MsgBoxResult, which is stored as an Integer and compared with
            ' MsgBoxResult.Yes.
            nRespuesta = MsgBox("Confirma la habilitación de las notas en el sistema Web", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirme")
            If nRespuesta = MsgBoxResult.Yes Then
                If sqlConnection2.State = ConnectionState.Closed Then
                    sqlConnection2.Open()
                End If
                Dim sqlCommand2 As New SqlCommand
                sqlCommand2.Connection = sqlConnection2

                sqlCommand2.CommandText = "sp_alumno_genera_boletas_web"
                sqlCommand2.CommandType = CommandType.StoredProcedure
                sqlCommand2.ExecuteNonQuery()
                sqlConnection2.Close()
                MsgBox("Proceso Concluido con éxito", MsgBoxStyle.Information, "Verifique en el módulo Online")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After a Yes answer, runs sp_alumno_quita_boletas_web to remove grades from the web system.
    ''' </summary>
    Private Sub btnQuitarNotas_Click(sender As Object, e As System.EventArgs) Handles btnQuitarNotas.Click
        Try
            Dim nRespuesta As Integer = 0
            nRespuesta = MsgBox("Confirma la deshabilitación de las notas en el sistema Web", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ESTE PROCESO TARDARA")
            If nRespuesta = MsgBoxResult.Yes Then
                If sqlConnection2.State = ConnectionState.Closed Then
                    sqlConnection2.Open()
                End If
                Dim sqlCommand2 As New SqlCommand
                sqlCommand2.Connection = sqlConnection2
                ' A CommandTimeout of 0 removes the time limit, matching the prompt's warning that
                ' this process takes a long time.
                sqlCommand2.CommandTimeout = 0
                sqlCommand2.CommandText = "sp_alumno_quita_boletas_web"
                sqlCommand2.CommandType = CommandType.StoredProcedure
                sqlCommand2.ExecuteNonQuery()
                sqlConnection2.Close()
                MsgBox("Proceso Concluido con éxito", MsgBoxStyle.Information, "Verifique en el módulo Online")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
