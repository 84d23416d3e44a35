' Lists invoice and receipt headers from the Vw_Consulta_Facturas_Recibos view in a grid, and lets
' the user filter, export, print, annul, certify, change the tax ID and email them. Every grid
' load goes through a Fill method of the table adapter into CobrosDS, and most actions end by
' reloading today's rows with FillByFecha. Two form-level connections are shared: sqlConnection1
' carries updates, stored procedures and lookups, and sqlConnection2 reads document details inside
' the annulment loop. ValidaSeguridad runs after loading and applies the g_Deja_* permission flags
' to grids and buttons. The filter dialog passes its criteria back through global g_ variables.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win
Imports Infragistics.Documents
Imports Infragistics.Documents.Excel
Imports System.Data.SqlClient
Imports EASendMail

Public Class frmFacturasRecibos
    ''' <summary>
    ''' Shared by most handlers. Each handler opens it only when its State is Closed and usually
    ''' closes it after its loop. RestauraEstatus expects it to be open already.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Used only by btnEliminar_Click for the per-row document lookup. It is opened and closed once
    ''' for each annulled row.
    ''' </summary>
    Dim sqlConnection2 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Calls g_valida_acceso with the form name and user profile, then reads the g_Deja_* flags.
    ''' Only the form's direct Controls are examined, so a grid or navigator inside a container is
    ''' not changed.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim oToolStrip As New BindingNavigator
            Dim oControl As New Infragistics.Win.UltraWinGrid.UltraGrid
            Dim oObj As Object
            For Each oObj In Controls
                If TypeOf oObj Is UltraGrid Then
                    oControl = DirectCast(oObj, UltraGrid)
                    ' Only band 0 is restricted. Child bands keep their own overrides.
                    If g_Deja_Eliminar = False Then
                        oControl.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        oControl.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No
                    End If
                    If g_Deja_Modificar = False Then
                        oControl.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                        ' This sits inside the grid branch, so the NIT button is disabled only
                        ' when a top-level UltraGrid is found.
                        btnActualizarNit.Enabled = False
                    End If
                End If
                If TypeOf oObj Is BindingNavigator Then
                    oToolStrip = DirectCast(oObj, BindingNavigator)
                    If g_Deja_Eliminar = False Then
                        btnEliminar.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        btnAgregar.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            ' A failure is shown and swallowed. Controls not yet handled keep their current
            ' settings.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the rows dated today, passing the date as an eight-digit yyyyMMdd string.
    ''' ValidaSeguridad in the Finally runs even if the fill throws.
    ''' </summary>
    Private Sub frmConsultaFacturasRecibos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFecha(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, Strings.Format(Date.Now, "yyyyMMdd"))

            ' Summary Row "add"
            Dim totalCol As UltraGridColumn = Vw_Consulta_Facturas_RecibosUltraGrid.DisplayLayout.Bands(0).Columns("Total")
            ' Sums the Total column of band 0 and places the result under that column.
            Dim total As SummarySettings = Vw_Consulta_Facturas_RecibosUltraGrid.DisplayLayout.Bands(0).Summaries.Add("TOTAL:", Infragistics.Win.UltraWinGrid.SummaryType.Sum, totalCol, Infragistics.Win.UltraWinGrid.SummaryPosition.UseSummaryPositionColumn)

            ' {0:c} formats the sum with the current culture's currency format.
            total.DisplayFormat = "{0:c}"
            total.Appearance.TextHAlign = HAlign.Right

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs after the fill, whether or not it succeeded.
            ValidaSeguridad()
        End Try
    End Sub

    ''' <summary>
    ''' Without modify permission the handler returns at once. Otherwise it reloads today's rows.
    ''' </summary>
    Private Sub Vw_Consulta_Facturas_RecibosUltraGrid_DoubleClickRow(sender As Object, e As DoubleClickRowEventArgs) Handles Vw_Consulta_Facturas_RecibosUltraGrid.DoubleClickRow
        Try
            If g_Deja_Modificar = False Then Return

            Dim frmDocumentos As New frmCuentaPorCobrarAddShort

            Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFecha(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, Strings.Format(Date.Now, "yyyyMMdd"))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
     
    End Sub

    Private Sub Vw_Consulta_Facturas_RecibosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Facturas_RecibosUltraGrid.InitializeLayout
    End Sub

    ''' <summary>
    ''' The wait cursor is reset on both the normal path and the error path.
    ''' </summary>
    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim objSaveFile As New SaveFileDialog
            objSaveFile.Title = "Ingrese el nombre del archivo a generar"
            objSaveFile.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            objSaveFile.ShowDialog()
            ' Cancelling the dialog leaves FileName empty, so nothing is exported.
            If Not (objSaveFile.FileName = "") Then
                ' The file is written in the xlsx (Excel 2007) format whichever filter the user
                ' picked.
                UltraGridExcelExporter1.Export(Vw_Consulta_Facturas_RecibosUltraGrid, objSaveFile.FileName, Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the filter dialog modally, then reads the globals it set in a fixed priority: family,
    ''' enrolment, document, invoice number, receipt number, date range, and otherwise the current
    ''' month. The first nonzero value wins. For example, with family 12 and invoice 500 both set,
    ''' only FillByFamilia(12) runs.
    ''' </summary>
    Private Sub btnFiltros_Click(sender As Object, e As EventArgs) Handles btnFiltros.Click
        Try
            Dim objFiltros As New frmConsultaFiltrosFacturasRecibos
            objFiltros.ShowDialog()

            Me.Cursor = Cursors.WaitCursor
            If g_codigo_familia_reporte.ToString.Length <> 0 And g_codigo_familia_reporte <> 0 Then
                Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFamilia(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, g_codigo_familia_reporte)
            ElseIf g_codigo_alumno_reporte.ToString.Length <> 0 And g_codigo_alumno_reporte <> 0 Then
                ' The enrolment code is translated into the student's family, so the grid then
                ' shows every document of that family.
                Dim lngFamilia As Integer = 0
                Dim cmdSQLFamilia As SqlCommand

                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                cmdSQLFamilia = New SqlCommand
                ' g_codigo_alumno_reporte is matched against inscripcion_id, not alumno_id.
                cmdSQLFamilia.CommandText = "SELECT a.familia_id FROM Alumnos a INNER JOIN Alumnos_Inscripciones b on a.alumno_id = b.alumno_id WHERE b.inscripcion_id = @inscripcion_id"
                cmdSQLFamilia.Parameters.AddWithValue("@inscripcion_id", g_codigo_alumno_reporte)
                cmdSQLFamilia.Connection = sqlConnection1
                cmdSQLFamilia.CommandType = CommandType.Text
                ' A missing row or a null familia_id both leave lngFamilia at 0, because Nothing
                ' converts to 0 for an Integer.
                lngFamilia = IIf(IsDBNull(cmdSQLFamilia.ExecuteScalar), Nothing, cmdSQLFamilia.ExecuteScalar)
                Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFamilia(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, lngFamilia)
            ElseIf g_documento_reporte.ToString.Length <> 0 And g_documento_reporte <> 0 Then
                Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByDocumentoValido(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, g_documento_reporte)
            ElseIf g_numero_factura.ToString.Length <> 0 And g_numero_factura <> 0 Then
                Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFactura(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, g_numero_factura)
            ElseIf g_numero_recibo.ToString.Length <> 0 And g_numero_recibo <> 0 Then
                Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByRecibo(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, g_numero_recibo)
            ElseIf g_Filtro_Fecha_Inicial.ToString.Length <> 0 And g_Filtro_Fecha_Final.ToString.Length <> 0 Then
                ' Both ends of the range are formatted as yyyyMMdd strings, the same form
                ' FillByFecha receives.
                Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFechas(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, Strings.Format(g_Filtro_Fecha_Inicial, "yyyyMMdd"), Strings.Format(g_Filtro_Fecha_Final, "yyyyMMdd"))
            Else
                ' The fallback shows the current month. The month is passed before the year.
                Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByAnioMes(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, DateAndTime.Month(Date.Now), DateAndTime.Year(Date.Now))
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Annuls each selected row in selection order. Rows already marked AN are only reported. For
    ''' the others, the status is set to AN, the document number, series, company and type are read,
    ''' and SP_FEL_ANREQUEST is called with them. The grid is reloaded once after the loop.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Try
            If Me.Vw_Consulta_Facturas_RecibosUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Return
            End If
            Dim intResultado As Integer = 0
            intResultado = MsgBox("Confirma la ANULACIÓN de registro(s)", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If intResultado = MsgBoxResult.Yes Then
                ' The connection stays open for the whole loop, so RestauraEstatus can use it.
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                For Each row As UltraGridRow In Vw_Consulta_Facturas_RecibosUltraGrid.Selected.Rows
                    ' The cell still holds the status loaded before this click, because the grid
                    ' is not refilled inside the loop.
                    If row.Cells("estatus_id").Value = "AN" Then
                        MsgBox("El registro " & row.Cells("transaccion_id").Value.ToString & " ya esta anulado", MsgBoxStyle.Information, "Verifique")
                    Else
                        Dim cmdSQL1 As New SqlCommand
                        cmdSQL1.Connection = sqlConnection1
                        ' The row is marked AN before SP_FEL_ANREQUEST runs. If the procedure
                        ' throws, the row's status is restored and the outer Catch ends the loop
                        ' with the later rows untouched.
                        cmdSQL1.CommandText = "UPDATE Facturas_Recibos_Encabezado SET estatus_id = 'AN' WHERE transaccion_id = @transaccion_id"
                        cmdSQL1.Parameters.AddWithValue("@transaccion_id", row.Cells("transaccion_id").Value)
                        cmdSQL1.CommandType = CommandType.Text
                        cmdSQL1.ExecuteNonQuery()

                        If sqlConnection2.State = ConnectionState.Closed Then sqlConnection2.Open()

                        ' The join to Empresas_Resoluciones supplies the company. A document whose
                        ' resolution has no match returns no row, so its status is restored and
                        ' the procedure is not called.
                        Dim oSQLCmd As New SqlCommand("select a.no_documento,a.serie, b.empresa_id, a.tipo_doc_id from Facturas_Recibos_Encabezado a inner join Empresas_Resoluciones b on a.resolucion_id = b.resolucion_id  where a.transaccion_id = @transaccion_id", sqlConnection2)
                        oSQLCmd.Parameters.AddWithValue("@transaccion_id", row.Cells("transaccion_id").Value)
                        ' The reader runs on sqlConnection2, leaving sqlConnection1 free for the
                        ' update before it and the procedure after it.
                        Dim regRecibos As SqlDataReader = oSQLCmd.ExecuteReader()
                        Dim xInt_Empresa As Integer = 0
                        ' The document number is read into a Double but passed later to the Int
                        ' parameter @No_Doc.
                        Dim xDbl_NoDocumento As Double = 0
                        Dim xStr_Serie As String = Nothing
                        Dim xStr_Tipo_Documento As String = Nothing
                        Dim blnResolucion As Boolean = False

                        ' If the join returned several rows, the values from the last row are
                        ' kept.
                        Do While regRecibos.Read
                            blnResolucion = True
                            xDbl_NoDocumento = IIf(IsDBNull(regRecibos(0)), Nothing, regRecibos(0))
                            xStr_Serie = IIf(IsDBNull(regRecibos(1)), Nothing, regRecibos(1))
                            xInt_Empresa = IIf(IsDBNull(regRecibos(2)), Nothing, regRecibos(2))
                            xStr_Tipo_Documento = IIf(IsDBNull(regRecibos(3)), Nothing, regRecibos(3))
                        Loop

                        ' Closing the connection also closes the open reader.
                        sqlConnection2.Close()

                        ' blnResolucion is set only when the reader returned at least one row.
                        If Not blnResolucion Then
                            RestauraEstatus(row)
                            MsgBox("No se encontró la resolución del registro " & row.Cells("transaccion_id").Value.ToString, MsgBoxStyle.Information, "Verifique")
                            Continue For
                        End If

                        Dim sqlCommand2 As New SqlCommand
                        sqlCommand2.Connection = sqlConnection1
                        sqlCommand2.CommandText = "SP_FEL_ANREQUEST"
                        sqlCommand2.CommandType = CommandType.StoredProcedure
                        ' The sizes limit the series to 20 characters and the type to 2.
                        sqlCommand2.Parameters.Add("@Empresa_Id", SqlDbType.Int)
                        sqlCommand2.Parameters.Add("@Serie_Doc", SqlDbType.NVarChar, 20)
                        sqlCommand2.Parameters.Add("@No_Doc", SqlDbType.Int)
                        sqlCommand2.Parameters.Add("@Tipo_Doc", SqlDbType.NVarChar, 2)
                        sqlCommand2.Parameters("@Empresa_Id").Value = xInt_Empresa
                        sqlCommand2.Parameters("@Serie_Doc").Value = xStr_Serie
                        sqlCommand2.Parameters("@No_Doc").Value = xDbl_NoDocumento
                        sqlCommand2.Parameters("@Tipo_Doc").Value = xStr_Tipo_Documento
                        ' A timeout of 0 makes the call wait with no time limit.
                        sqlCommand2.CommandTimeout = 0
                        Try
                            sqlCommand2.ExecuteNonQuery()
                        Catch
                            RestauraEstatus(row)
                            ' The bare Throw rethrows the same exception to the outer Catch, which
                            ' shows its message and skips the reload.
                            Throw
                        End Try
                        ' One confirmation message appears for each row that is annulled.
                        MsgBox("Se ha certificado la Anulación", MsgBoxStyle.Information, "Notas de Crédito")
                    End If
                Next
                sqlConnection1.Close()
                ' The grid returns to today's rows, not the filter the user applied.
                Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFecha(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, Strings.Format(Date.Now, "yyyyMMdd"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the grid cell's estatus_id back to the header row. Because the grid is refilled only
    ''' after the loop, that value is the status from before the AN update. The caller must have
    ''' sqlConnection1 open.
    ''' </summary>
    Private Sub RestauraEstatus(ByVal row As UltraGridRow)
        Dim cmdSQLRestaura As New SqlCommand("UPDATE Facturas_Recibos_Encabezado SET estatus_id = @estatus_id WHERE transaccion_id = @transaccion_id", sqlConnection1)
        cmdSQLRestaura.Parameters.AddWithValue("@estatus_id", row.Cells("estatus_id").Value)
        cmdSQLRestaura.Parameters.AddWithValue("@transaccion_id", row.Cells("transaccion_id").Value)
        cmdSQLRestaura.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Opens the add form modally with its action label set to AGREGAR. The form is disposed after
    ''' it closes, then today's rows are reloaded to show any new document.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim objParametros As New frmFacturasRecibosAddShort
            objParametros.lblAccion.Text = "AGREGAR"
          
            objParametros.ShowDialog()
            objParametros.Dispose()

            Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFecha(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, Strings.Format(Date.Now, "yyyyMMdd"))
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens one modal report window per selected row, one after another in selection order. The
    ''' transaction id goes in the window's Tag.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            For Each UltraGridRow As UltraGridRow In Me.Vw_Consulta_Facturas_RecibosUltraGrid.Selected.Rows
                ' Only type FV gets the FV report. Any other document type, including a null, uses
                ' the RE report.
                If UltraGridRow.Cells("tipo_doc_id").Value = "FV" Then
                    Using frmReportes As New frmReportesCR
                        frmReportes.Tag = UltraGridRow.Cells("transaccion_id").Value
                        frmReportes.lblReporte.Text = "FV"
                        frmReportes.ShowDialog()
                    End Using
                Else
                    Using frmReportes As New frmReportesCR
                        frmReportes.Tag = UltraGridRow.Cells("transaccion_id").Value
                        frmReportes.lblReporte.Text = "RE"
                        frmReportes.ShowDialog()
                    End Using
                End If
            Next
            sqlConnection1.Close()
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, runs SP_FEL_REQUEST with no parameters and no timeout. The request
    ''' covers whatever documents that procedure selects, not the grid selection.
    ''' </summary>
    Private Sub btnCertificar_Click(sender As Object, e As EventArgs) Handles btnCertificar.Click
        Try
            Dim intResultado As Integer = 0
            intResultado = MsgBox("Confirma la CERTIFICACIÓN DE DOCUMENTOS", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If intResultado = MsgBoxResult.Yes Then
                Me.Cursor = Cursors.WaitCursor

                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

                Dim sqlCommand3 As New SqlCommand
                sqlCommand3.Connection = sqlConnection1
                sqlCommand3.CommandTimeout = 0
                sqlCommand3.CommandText = "EXEC [dbo].[SP_FEL_REQUEST] "
                sqlCommand3.ExecuteNonQuery()
                sqlConnection1.Close()

            End If

            ' This reload runs whether the user answered Yes or No.
            Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFecha(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, Strings.Format(Date.Now, "yyyyMMdd"))
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Applies one NIT, typed once, to every selected row that is not already annulled, with one
    ''' message for each row updated.
    ''' </summary>
    Private Sub btnActualizarNit_Click(sender As Object, e As EventArgs) Handles btnActualizarNit.Click
        Try
            If Me.Vw_Consulta_Facturas_RecibosUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Return
            End If
            Dim intResultado As Integer = 0
            intResultado = MsgBox("Confirma la actualización del NIT", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If intResultado = MsgBoxResult.Yes Then
                Dim xStrNit As String = Nothing
                xStrNit = InputBox("Ingrese el número de Nit", "Actualización de Nit", "")
                ' InputBox returns an empty string on Cancel, so cancelling and leaving the box
                ' empty both end the handler before any update.
                If xStrNit = "" Then Return
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                For Each row As UltraGridRow In Me.Vw_Consulta_Facturas_RecibosUltraGrid.Selected.Rows
                    ' Annulled rows are skipped and reported, but the rest of the selection is
                    ' still updated.
                    If row.Cells("estatus_id").Value = "AN" Then
                        MsgBox("El registro " & row.Cells("transaccion_id").Value.ToString & " ya esta anulado", MsgBoxStyle.Information, "Verifique")
                    Else
                        Dim cmdSQL2 As New SqlCommand
                        cmdSQL2.Connection = sqlConnection1
                        cmdSQL2.CommandText = "UPDATE Facturas_Recibos_Encabezado SET documento_nit = @documento_nit WHERE transaccion_id = @transaccion_id"
                        cmdSQL2.Parameters.AddWithValue("@documento_nit", xStrNit)
                        cmdSQL2.Parameters.AddWithValue("@transaccion_id", row.Cells("transaccion_id").Value)
                        cmdSQL2.CommandType = CommandType.Text
                        cmdSQL2.ExecuteNonQuery()
                        MsgBox("Se ha actualizado el documento", MsgBoxStyle.Information, "Ingresos")
                    End If
                Next
                sqlConnection1.Close()
                Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFecha(Me.CobrosDS.Vw_Consulta_Facturas_Recibos, Strings.Format(Date.Now, "yyyyMMdd"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for one destination address, then sends a separate message for each selected row. Each
    ''' message uses the sender, subject, body, server and password stored in Parametros_Mail.
    ''' </summary>
    Private Sub btnSendEmail_Click(sender As Object, e As EventArgs) Handles btnSendEmail.Click
        Try
            If Me.Vw_Consulta_Facturas_RecibosUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Return
            End If
            Dim intResultado As Integer = 0
            intResultado = MsgBox("Confirma el envío del correo", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If intResultado = MsgBoxResult.Yes Then
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                Dim xStrMail As String = Nothing
                ' The same address is used for every selected row.
                xStrMail = InputBox("INGRESE EL EMAIL DESTINO", "ENVÍO DE COPIAS DE DOCUMENTOS FEL", "")

                For Each row As UltraGridRow In Me.Vw_Consulta_Facturas_RecibosUltraGrid.Selected.Rows
                    ' The connection is closed at the end of each pass, so it is reopened here for
                    ' the next row's settings query.
                    If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                    Dim oSQLCmd As New SqlCommand("select oMailFrom, oMailSubject, oMailTextBody, oMailServer, oMailPass from Parametros_Mail", sqlConnection1)
                    Dim regMailP As SqlDataReader = oSQLCmd.ExecuteReader()

                    Dim xStrMailFrom As String = Nothing
                    Dim xStrMailSubject As String = Nothing
                    Dim xStrMailTextBody As String = Nothing
                    Dim xStrMailServer As String = Nothing
                    Dim xStrMailPass As String = Nothing

                    Dim xStrAttachment As String = Nothing
                    ' A null FEL_DESCARGA becomes an empty string, so the body then ends with a
                    ' single space.
                    If IsDBNull(row.Cells("FEL_DESCARGA").Value) Then
                        xStrAttachment = ""
                    Else
                        xStrAttachment = row.Cells("FEL_DESCARGA").Value.ToString
                    End If

                    ' If Parametros_Mail has several rows, the last one read supplies the
                    ' settings.
                    Do While regMailP.Read
                        xStrMailFrom = IIf(IsDBNull(regMailP(0)), Nothing, regMailP(0))
                        xStrMailSubject = IIf(IsDBNull(regMailP(1)), Nothing, regMailP(1))
                        xStrMailTextBody = IIf(IsDBNull(regMailP(2)), Nothing, regMailP(2))
                        xStrMailServer = IIf(IsDBNull(regMailP(3)), Nothing, regMailP(3))
                        xStrMailPass = IIf(IsDBNull(regMailP(4)), Nothing, regMailP(4))
                    Loop
                    sqlConnection1.Close()

                    Dim xStrStatus As String = Nothing
                    Dim oMail As New SmtpMail("EASENDMAIL-LICENSE-KEY")
                    Dim oSmtp As New SmtpClient
                    oMail.From = xStrMailFrom
                    oMail.To = xStrMail
                    oMail.Subject = xStrMailSubject
                    ' The FEL_DESCARGA value goes into the message body as text, not as a file
                    ' attachment.
                    oMail.TextBody = xStrMailTextBody + " " + xStrAttachment
                    Dim oServer As New SmtpServer(xStrMailServer)
                    ' The message is sent on port 465 using ConnectSSLAuto, logging in with the
                    ' sender address as the user name and the stored password.
                    oServer.Port = 465
                    oServer.ConnectType = SmtpConnectType.ConnectSSLAuto
                    oServer.User = xStrMailFrom
                    oServer.Password = xStrMailPass
                    oServer.UseDefaultCredentials = False

                    ' Each row has its own Try, so a failed send is reported and the loop goes on
                    ' to the next row.
                    Try
                        MsgBox("Inicio de envío de mensaje por SSL ...")
                        Me.Cursor = Cursors.WaitCursor
                        oSmtp.SendMail(oServer, oMail)
                        MsgBox("El email fue enviado de forma exitosa!")
                        xStrStatus = "ME" 'Mail enviado
                        Me.Cursor = Cursors.Default
                    Catch ex As Exception
                        MsgBox("Ha fallado el envío del correo por lo siguiente:")
                        MsgBox(ex.Message)
                        xStrStatus = "MN" 'Mail No enviado
                        Me.Cursor = Cursors.Default
                    End Try
                Next
            End If

        Catch ex As Exception
            ' Errors outside the send, such as a failed settings query, end the whole loop.
            MsgBox(ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
