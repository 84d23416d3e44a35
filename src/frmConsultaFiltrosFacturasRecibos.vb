' Collects report filters for invoices and receipts in a modal dialog and hands them back through
' shared global variables. Loading resets those globals, clears the inputs and fills the list of
' valid documents. The student and family buttons open lookup dialogs and keep the chosen id in
' the text box's Tag. Changing the document, invoice number or receipt number clears the other
' filters, so usually only one is active. Accepting copies the control values into the globals,
' while exiting resets them to zero and Nothing; the form keeps one connection open only during
' each lookup.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports garsaza.moduloGlobal
Public Class frmConsultaFiltrosFacturasRecibos
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    Dim tSeleccionoAlgo As Boolean = False
    ''' <summary>
    ''' Set while a handler is clearing filters, so the ValueChanged events those assignments raise
    ''' return early instead of clearing again.
    ''' </summary>
    Dim tLimpiandoFiltros As Boolean = False

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Try
            ' Resets every global filter as Load does, so leaving without accepting publishes no
            ' filter.
            g_codigo_alumno_reporte = 0
            g_codigo_familia_reporte = 0
            g_documento_reporte = 0
            g_numero_factura = 0
            g_numero_recibo = 0
            g_Filtro_Fecha_Inicial = Nothing
            g_Filtro_Fecha_Final = Nothing
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnBuscarFamilia_Click(sender As Object, e As EventArgs) Handles btnBuscarFamilia.Click

        Try
            ' All filters are cleared before the lookup opens, so they stay cleared even if the
            ' dialog is cancelled.
            txtAlumno.Text = Nothing
            txtAlumno.Tag = Nothing
            txtCodFamilia.Text = Nothing
            txtCodFamilia.Tag = Nothing
            txtNoFactura.Value = Nothing
            txtNoRecibo.Value = Nothing
            txtFechaInicio.Value = Nothing
            txtFechaFin.Value = Nothing
            ListaDocumentos.Value = Nothing

            Dim ConsultaDeFamilias As New frmConsultaFamilias
            ConsultaDeFamilias.ShowDialog()
            ' A Nothing Tag means the family dialog closed without a selection, and the lookup
            ' stops here.
            If IsNothing(ConsultaDeFamilias.Tag) Then Exit Sub
            ' Tag keeps the selected familia_id, which btnGuardar publishes. Text only shows the
            ' codigo_alterno looked up for that id below.
            txtCodFamilia.Tag = ConsultaDeFamilias.Tag

            ' The connection is opened only if closed. The Finally block closes it again even when
            ' the query fails.
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            Dim sqlCommand1 As New SqlCommand
            Dim sqlQuery As String = Nothing

            sqlCommand1.CommandText = "SELECT codigo_alterno FROM Familias WHERE familia_id = @familia_id"
            sqlCommand1.Parameters.AddWithValue("@familia_id", txtCodFamilia.Tag)
            sqlCommand1.Connection = sqlConnection1
            sqlCommand1.CommandType = CommandType.Text
            txtCodFamilia.Text = IIf(IsDBNull(sqlCommand1.ExecuteScalar.ToString()), Nothing, sqlCommand1.ExecuteScalar.ToString())
            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

    Private Sub frmConsultaFiltrosFacturasRecibos_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The connection lives as a field for the whole form, so it is released only when the form
        ' closes.
        sqlConnection1.Dispose()
    End Sub

    Private Sub btnBuscarAlumno_Click(sender As Object, e As EventArgs) Handles btnBuscarAlumno.Click

        Try
            txtAlumno.Text = Nothing
            txtAlumno.Tag = Nothing
            txtCodFamilia.Text = Nothing
            txtCodFamilia.Tag = Nothing
            ListaDocumentos.Value = Nothing
            txtNoFactura.Value = Nothing
            txtNoRecibo.Value = Nothing
            txtFechaInicio.Value = Nothing
            txtFechaFin.Value = Nothing
            Dim ConsultaDeInscripciones As New frmConsultaInscripciones
            ConsultaDeInscripciones.ShowDialog()
            ' The inscriptions dialog reports its choice in Tag, and Nothing means no selection.
            If IsNothing(ConsultaDeInscripciones.Tag) Then Exit Sub


            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            Dim sqlCommand1 As New SqlCommand
            Dim sqlQuery As String = Nothing

            ' ISNULL turns each missing name part into an empty string, so a student with surname
            ' "Lopez" and no first name shows as "Lopez ".
            sqlCommand1.CommandText = "SELECT isnull(a.alumno_apellidos,'') + ' ' + isnull(a.alumno_nombres,'') FROM Alumnos a " &
                                      "INNER JOIN Alumnos_Inscripciones b on a.alumno_id = b.alumno_id " &
                                      "WHERE b.inscripcion_id = @inscripcion_id"
            sqlCommand1.Parameters.AddWithValue("@inscripcion_id", ConsultaDeInscripciones.Tag)
            sqlCommand1.Connection = sqlConnection1
            sqlCommand1.CommandType = CommandType.Text
            txtAlumno.Text = sqlCommand1.ExecuteScalar.ToString()
            ' The stored id is the inscripcion_id from the dialog, not the alumno_id. btnGuardar
            ' passes this value on as g_codigo_alumno_reporte.
            txtAlumno.Tag = ConsultaDeInscripciones.Tag
            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlConnection1.Close()
        End Try

    End Sub

    Private Sub frmConsultaFiltrosFacturasRecibos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' F4 and F5 both open the family lookup. Escape closes without publishing filters, and
            ' Enter is turned into Tab to move to the next control.
            If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()

            If e.KeyCode = Keys.F3 Then btnBuscarAlumno.PerformClick()

            If e.KeyCode = Keys.F4 Then btnBuscarFamilia.PerformClick()
            If e.KeyCode = Keys.F5 Then btnBuscarFamilia.PerformClick()
            If e.KeyCode = Keys.Escape Then Me.Close()
            If e.KeyCode = Keys.Enter Then SendKeys.SendWait("{TAB}")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmConsultaFiltrosFacturasRecibos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            g_codigo_alumno_reporte = 0
            g_codigo_familia_reporte = 0
            g_documento_reporte = 0
            g_numero_factura = 0
            g_numero_recibo = 0
            g_Filtro_Fecha_Inicial = Nothing
            g_Filtro_Fecha_Final = Nothing

            txtNoFactura.Value = Nothing
            txtNoRecibo.Value = Nothing
            ' Clearing the inputs raises their ValueChanged handlers. Those only clear fields that
            ' are already empty.
            txtFechaInicio.Value = Nothing
            txtFechaFin.Value = Nothing
            ' Loads the Documentos_Validos table of CobrosDS, from which ListaDocumentos picks a
            ' document.
            Me.Documentos_ValidosTableAdapter.Fill(Me.CobrosDS.Documentos_Validos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListaDocumentos_ValueChanged(sender As Object, e As EventArgs) Handles ListaDocumentos.ValueChanged
        ' For example, typing an invoice number sets ListaDocumentos.Value to Nothing inside
        ' txtNoFactura_ValueChanged. That raises this handler, which exits here instead of wiping
        ' the invoice number just entered.
        If tLimpiandoFiltros Then Exit Sub
        tLimpiandoFiltros = True
        txtAlumno.Text = Nothing
        txtAlumno.Tag = Nothing
        txtCodFamilia.Text = Nothing
        txtCodFamilia.Tag = Nothing
        txtNoFactura.Value = Nothing
        txtNoRecibo.Value = Nothing
        txtFechaInicio.Value = Nothing
        txtFechaFin.Value = Nothing
        tLimpiandoFiltros = False
    End Sub

    Private Sub txtNoFactura_ValueChanged(sender As Object, e As EventArgs) Handles txtNoFactura.ValueChanged
        ' Choosing an invoice number clears the student, family, document, receipt and dates,
        ' leaving the invoice as the only filter.
        If tLimpiandoFiltros Then Exit Sub
        tLimpiandoFiltros = True
        txtAlumno.Text = Nothing
        txtAlumno.Tag = Nothing
        txtCodFamilia.Text = Nothing
        txtCodFamilia.Tag = Nothing
        ListaDocumentos.Value = Nothing
        txtNoRecibo.Value = Nothing
        txtFechaInicio.Value = Nothing
        txtFechaFin.Value = Nothing
        tLimpiandoFiltros = False
    End Sub

    Private Sub txtNoRecibo_ValueChanged(sender As Object, e As EventArgs) Handles txtNoRecibo.ValueChanged
        ' Choosing a receipt number clears the other filters in the same way, keeping only the
        ' receipt.
        If tLimpiandoFiltros Then Exit Sub
        tLimpiandoFiltros = True
        txtAlumno.Text = Nothing
        txtAlumno.Tag = Nothing
        txtCodFamilia.Text = Nothing
        txtCodFamilia.Tag = Nothing
        ListaDocumentos.Value = Nothing
        txtNoFactura.Value = Nothing
        txtFechaInicio.Value = Nothing
        txtFechaFin.Value = Nothing
        tLimpiandoFiltros = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try

            ' Values are copied exactly as the controls hold them, including Nothing for empty
            ' ones. The form then closes with the globals describing the chosen filter.
            g_codigo_alumno_reporte = txtAlumno.Tag
            g_codigo_familia_reporte = txtCodFamilia.Tag
            g_documento_reporte = ListaDocumentos.Value
            g_numero_factura = txtNoFactura.Value
            g_numero_recibo = txtNoRecibo.Value
            g_Filtro_Fecha_Inicial = txtFechaInicio.Value
            g_Filtro_Fecha_Final = txtFechaFin.Value

            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Typing in the family field clears no other filter. Only the lookup button sets both its Text
    ''' and Tag.
    ''' </summary>
    Private Sub txtCodFamilia_ValueChanged(sender As Object, e As EventArgs) Handles txtCodFamilia.ValueChanged

    End Sub

    Private Sub txtFechaInicio_BeforeDropDown(sender As Object, e As CancelEventArgs) Handles txtFechaInicio.BeforeDropDown

    End Sub


End Class
