' Registers a credit note against an existing sales invoice and then runs a second stored
' procedure that requests its certification. The invoice comes either from a lookup dialog, which
' passes its choice back through shared global values, or from the fields filled in by hand. On
' confirmation, the add handler checks the amount and the invoice number. It then verifies that
' the invoice exists for the chosen company and has no credit note yet, and runs the insert and
' certification procedures in that order. Two connections are kept as fields: the first can stay
' open across clicks until the form closes, while the second is opened and closed around each
' step.
Imports System.Data.SqlClient
Public Class frmNotasCreditoAddShort
    ''' <summary>
    ''' Used for the invoice-existence query and the certification call; after a successful add it
    ''' stays open until FormClosed.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Used for the duplicate-note check and the insert; the add handler closes it itself.
    ''' </summary>
    Dim sqlConnection2 As New SqlConnection(My.Settings.garsazaCS)
    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub frmNotasCreditoAddShort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtFechaNota.Value = Date.Now
            ' If loading the companies fails, the message is shown and the form stays open with
            ' today's date already set.
            EmpresasTableAdapter.Fill(ConfiguracionGeneralDS.Empresas)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim Respuesta2 As Integer = 0
            ' Answering No skips every step below and falls through to close the form without
            ' saving.
            Respuesta2 = MsgBox("Confirma la creación de la nota de crédito", vbQuestion + vbYesNo, "NOTAS DE CRÉDITO")
            If Respuesta2 = MsgBoxResult.Yes Then
                ' Equal amounts pass: with an invoice of 100, a note of 100 is accepted and a note
                ' of 100.01 is refused.
                If txtMontoFactura.Value < txtMontoNota.Value Then
                    MsgBox("El monto de la nota de crédito no puede ser mayor al monto de la factura", vbInformation, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                If txtNoFactura.Value.ToString.Length = 0 Then
                    MsgBox("Debe asociar el número de factura", vbInformation, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                ' Closing first resets a connection left open by an earlier click that stopped
                ' before the end.
                If sqlConnection1.State = ConnectionState.Open Then
                    sqlConnection1.Close()
                End If
                sqlConnection1.Open()

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                ' Only documents of type 'FV' that match the company, number and series count as
                ' an existing invoice.
                Dim sqlCommand2 As New SqlCommand("select count(1) from Vw_Consulta_Facturas_Recibos where Empresa_id = @Empresa_id AND no_documento = @no_documento AND serie = @serie and tipo_doc_id = 'FV'", sqlConnection1)
                sqlCommand2.Parameters.AddWithValue("@Empresa_id", CInt(cmbEmpresas.Value))
                sqlCommand2.Parameters.AddWithValue("@no_documento", txtNoFactura.Value)
                sqlCommand2.Parameters.AddWithValue("@serie", txtSerieFactura.Text)
                Dim readerSC2 As SqlDataReader
                readerSC2 = sqlCommand2.ExecuteReader
                Dim ExisteFactura As Integer = 0
                ' count(1) always returns exactly one row, so this loop runs once and leaves 0
                ' when nothing matched.
                While readerSC2.Read
                    ExisteFactura = readerSC2(0)
                End While
                readerSC2.Close()
                ' This exit and the ones after it leave sqlConnection1 open, which is why the
                ' open-then-close reset above is needed on the next click.
                If ExisteFactura = 0 Then
                    MsgBox("Esa factura no existe en esa empresa", vbInformation, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                If sqlConnection2.State = ConnectionState.Closed Then
                    sqlConnection2.Open()
                End If

                Dim sqlCommand As New SqlCommand("select count(1) from Facturas_Notas_Credito where Empresa_id = @Empresa_id AND no_factura = @no_factura AND serie = @serie", sqlConnection2)
                sqlCommand.Parameters.AddWithValue("@Empresa_id", CInt(cmbEmpresas.Value))
                sqlCommand.Parameters.AddWithValue("@no_factura", txtNoFactura.Value)
                sqlCommand.Parameters.AddWithValue("@serie", txtSerieFactura.Text)

                Dim readerSC As SqlDataReader
                readerSC = sqlCommand.ExecuteReader
                Dim ExistFacturaNota As Integer = 0
                While readerSC.Read
                    ExistFacturaNota = readerSC(0)
                End While

                ' Closing the connection also ends the reader that is still open on it, so the
                ' insert below can reopen and reuse it.
                sqlConnection2.Close()

                ' Any earlier note for the same company, invoice number and series blocks a new
                ' one, so an invoice carries at most one credit note.
                If ExistFacturaNota <> 0 Then
                    MsgBox("Esa factura ya tiene asociada una nota de credito", vbInformation, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                If sqlConnection2.State = ConnectionState.Closed Then
                    sqlConnection2.Open()
                End If

                Dim SC As New SqlCommand
                SC.Connection = sqlConnection2
                SC.CommandText = "SP_INSERT_NC"
                SC.CommandType = CommandType.StoredProcedure

                ' The company and invoice number go out as Decimal here but as Int in the
                ' certification call below.
                SC.Parameters.Add("@Empresa_Id", SqlDbType.Decimal)
                SC.Parameters.Add("@Monto", SqlDbType.Decimal)
                SC.Parameters.Add("@Observaciones", SqlDbType.NVarChar, 250)
                SC.Parameters.Add("@Fecha_Registro", SqlDbType.DateTime)
                SC.Parameters.Add("@No_Doc_Factura", SqlDbType.Decimal)
                SC.Parameters.Add("@No_Serie_Factura", SqlDbType.NVarChar, 10)

                SC.Parameters("@Empresa_Id").Value = cmbEmpresas.Value
                SC.Parameters("@Monto").Value = txtMontoNota.Value
                SC.Parameters("@Observaciones").Value = txtObservaciones.Text
                SC.Parameters("@Fecha_Registro").Value = txtFechaNota.Value
                SC.Parameters("@No_Doc_Factura").Value = txtNoFactura.Value
                SC.Parameters("@No_Serie_Factura").Value = txtSerieFactura.Text

                'Aumentamos el tiempo de respuesta del Command - pasamos de 30 (por defecto) a 0 (ilimitado)
                'para hacerlo infinito(se podria indicar un tiempo especifico)
                SC.CommandTimeout = 0
                ' The note is committed by this call before certification runs, so if
                ' certification throws, the note stays inserted and a retry is stopped by the
                ' duplicate check.
                SC.ExecuteNonQuery()
                MsgBox("Se ha generado la Nota de Crédito", vbInformation, "Notas de Crédito")

                Dim scc As New SqlCommand
                ' Reuses the first connection, which is still open from the existence check.
                scc.Connection = sqlConnection1
                scc.CommandText = "SP_FEL_NCREQUEST"
                scc.CommandType = CommandType.StoredProcedure

                scc.Parameters.Add("@Empresa_Id", SqlDbType.Int)
                scc.Parameters.Add("@Serie_Fac", SqlDbType.NVarChar, 20)
                scc.Parameters.Add("@No_Factura", SqlDbType.Int)

                scc.Parameters("@Empresa_Id").Value = cmbEmpresas.Value
                scc.Parameters("@Serie_Fac").Value = txtSerieFactura.Text
                scc.Parameters("@No_Factura").Value = txtNoFactura.Value

                'Aumentamos el tiempo de respuesta del Command - pasamos de 30 (por defecto) a 0 (ilimitado)
                'para hacerlo infinito(se podria indicar un tiempo especifico)
                scc.CommandTimeout = 0
                scc.ExecuteNonQuery()

                MsgBox("Se ha certificado la Nota de Crédito", vbInformation, "Notas de Crédito")

                sqlConnection2.Close()
            End If
            ' Also reached when the user answers No, so the form closes either way.
            Me.Cursor = Cursors.Default
            Me.Close()
        Catch ex As Exception
            ' Any database or conversion error ends up here; the cursor is restored and the form
            ' stays open for correction.
            MsgBox(ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnFacturas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFacturas.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim frm As New frmConsultaFacturas
            ' The lookup dialog returns its selection through the g_ globals rather than through
            ' properties of frm.
            frm.ShowDialog()
            ' A Nothing document number means the dialog closed without a selection, so the
            ' current fields are left untouched.
            If IsNothing(g_Numero_Documento) Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            txtSerieFactura.Text = g_Serie_Documento
            txtNoFactura.Value = g_Numero_Documento
            txtMontoFactura.Value = g_Monto_Documento
            ' The company is taken from the selected invoice so that the later existence check
            ' searches the right company.
            cmbEmpresas.Value = g_Empresa_Id
            Me.Cursor = Cursors.Default
            txtFechaNota.Focus()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frmNotasCreditoAddShort_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Only the first connection is closed here, because the add handler closes the second one
        ' on its own paths.
        sqlConnection1.Close()
    End Sub
End Class
