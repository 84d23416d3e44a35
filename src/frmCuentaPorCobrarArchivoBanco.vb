Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO

''' <summary>
''' Writes the bank file of receivables: one line per pending charge (estatus PP) that falls due in
''' the date range frmConsultaRangoFechas leaves in g_fecha_inicio_reporte and
''' g_fecha_vencimiento_reporte, narrowed to the cycle, family or student chosen there (0 = all).
''' Each line holds family code|student code|student name|concept|due date (yyyyMMdd)|amount|
''' charge id.
''' </summary>
Public Class frmCuentaPorCobrarArchivoBanco

    ''' <summary>
    ''' Fill opens this connection when it finds it closed and closes it again afterwards, so the
    ''' connection stays closed between calls.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>The pending charges of the chosen range and filters.</summary>
    Private Function CargosPendientes() As DataTable
        Dim tabla As New DataTable
        ' Each optional filter is written as "@x = 0 OR column = @x", so 0 switches it off. For
        ' example, familia 0 with alumno 12 returns only student 12's charges from any family. The
        ' ORDER BY also sets the order of the lines in the file.
        Dim comando As New SqlCommand("SELECT cod_fam, cod_alumno, Alumno_Nombre, concepto_dsc, fecha_vencimiento, monto, cuenta_por_cobrar_id " & _
                                      "FROM Vw_Consulta_Cuenta_Por_Cobrar WHERE estatus_id = 'PP' " & _
                                      "AND fecha_vencimiento >= @fecha_inicial AND fecha_vencimiento < @fecha_final " & _
                                      "AND (@ciclo_id = 0 OR ciclo_id = @ciclo_id) " & _
                                      "AND (@familia_id = 0 OR familia_id = @familia_id) " & _
                                      "AND (@alumno_id = 0 OR alumno_id = @alumno_id) " & _
                                      "ORDER BY cod_fam, cod_alumno, fecha_vencimiento", sqlConnection1)
        ' An empty start date comes as Date's minimum, below what a DateTime parameter takes.
        comando.Parameters.Add("@fecha_inicial", SqlDbType.DateTime).Value = If(g_fecha_inicio_reporte < SqlTypes.SqlDateTime.MinValue.Value, SqlTypes.SqlDateTime.MinValue.Value, g_fecha_inicio_reporte.Date)
        ' The whole last day is included.
        comando.Parameters.Add("@fecha_final", SqlDbType.DateTime).Value = g_fecha_vencimiento_reporte.Date.AddDays(1)
        ' CInt converts the cycle code. A value that cannot convert throws, and the caller's Catch
        ' shows the message.
        comando.Parameters.Add("@ciclo_id", SqlDbType.Int).Value = CInt(g_codigo_ciclo_reporte)
        comando.Parameters.Add("@familia_id", SqlDbType.Int).Value = g_codigo_familia_reporte
        comando.Parameters.Add("@alumno_id", SqlDbType.Int).Value = g_codigo_alumno_reporte
        Dim adaptador As New SqlDataAdapter(comando)
        ' Every call queries again, so the load and the save each read the data as it stands at
        ' that moment.
        adaptador.Fill(tabla)
        Return tabla
    End Function

    Private Sub frmCuentaPorCobrarArchivoBanco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblRango.Text = "Cargos pendientes con vencimiento del " & Format(g_fecha_inicio_reporte, "dd/MM/yyyy") & " al " & Format(g_fecha_vencimiento_reporte, "dd/MM/yyyy")
            Dim tabla As DataTable = CargosPendientes()
            ' A null amount adds nothing to the total but is still counted as a record. For
            ' example, amounts 100.00, null and 50.50 show "Registros: 3    Total: 150.50".
            Dim total As Decimal = 0
            For Each fila As DataRow In tabla.Rows
                If Not IsDBNull(fila("monto")) Then total += CDec(fila("monto"))
            Next
            lblRegistros.Text = "Registros: " & tabla.Rows.Count & "    Total: " & Format(total, "#,##0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmCuentaPorCobrarArchivoBanco_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            ' The rows are read again instead of reusing the table from the load, so the file can
            ' hold a different count from the one the label showed.
            Dim tabla As DataTable = CargosPendientes()
            If tabla.Rows.Count = 0 Then
                MsgBox("No hay cargos pendientes en el rango de fechas", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If

            Dim dialog As New SaveFileDialog
            dialog.Title = "Ingrese el nombre del archivo a generar"
            dialog.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
            ' FileName stays empty when the dialog is cancelled, so nothing is written.
            If dialog.ShowDialog() <> DialogResult.OK OrElse dialog.FileName = "" Then Exit Sub

            ' Both the success path and the Catch restore the default cursor.
            Me.Cursor = Cursors.WaitCursor
            Dim lineas As New List(Of String)
            For Each fila As DataRow In tabla.Rows
                ' DBNull.ToString gives an empty string, so a null text column leaves an empty
                ' field between its separators. The amount uses the invariant culture and two
                ' decimals with no thousands separator, so 1234.5 is written as "1234.50" on any
                ' machine locale.
                lineas.Add(String.Join("|", New String() { _
                    fila("cod_fam").ToString().Trim(), _
                    fila("cod_alumno").ToString().Trim(), _
                    fila("Alumno_Nombre").ToString().Trim(), _
                    fila("concepto_dsc").ToString().Trim(), _
                    If(IsDBNull(fila("fecha_vencimiento")), "", CDate(fila("fecha_vencimiento")).ToString("yyyyMMdd")), _
                    If(IsDBNull(fila("monto")), "0.00", CDec(fila("monto")).ToString("0.00", CultureInfo.InvariantCulture)), _
                    fila("cuenta_por_cobrar_id").ToString()}))
            Next
            ' WriteAllLines replaces any existing file of that name and writes UTF-8 with no byte
            ' order mark, ending every line, including the last, with a newline.
            File.WriteAllLines(dialog.FileName, lineas)
            Me.Cursor = Cursors.Default

            MsgBox("Se ha generado el archivo del banco con " & tabla.Rows.Count & " registros", MsgBoxStyle.Information, "ARCHIVO BANCO")
            ' The form closes only after the file is written and the message is dismissed.
            Me.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
