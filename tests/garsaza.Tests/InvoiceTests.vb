Imports System.IO
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports garsaza.Tests.PaymentTests

''' <summary>
''' Invoices and receipts (frmFacturasRecibos and the cashier's frmFacturasRecibosAddShort) and credit
''' notes (frmNotasCredito), with the helpers of PaymentTests.
''' </summary>
Public Class InvoiceTests

    ' ------------------------------------------------------------------ invoices and receipts

    <Fact>
    Public Sub ReceiptIsIssuedForAStudentsChargesWithFourPayments()
        ' Each test builds its own rows around a fresh token from Unique, so serials, names and
        ' tax ids such as "RE" & u or "NIT" & u can be matched exactly against the shared
        ' database.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim empresa = NewCompany(u)
        Dim concepto = NewConcept("COLEGIATURA " & u, empresa, "RE")
        ' Four charges of the same concept fall due at -5, +5, 0 and +60 days. The grid is
        ' expected to load only the first three (300 + 200 + 100 = 600), so the 400 due in sixty
        ' days is left out of the payable list.
        Dim c1 = NewCharge(s.Inscripcion, concepto, 300, Date.Today.AddDays(-5))
        Dim c2 = NewCharge(s.Inscripcion, concepto, 200, Date.Today.AddDays(5))
        Dim c3 = NewCharge(s.Inscripcion, concepto, 100, Date.Today)
        Dim c4 = NewCharge(s.Inscripcion, concepto, 400, Date.Today.AddDays(60))
        ' Dialogs.Answer is called before the button that opens the modal form. The answers are
        ' given in the order the form asks for them: the form script, the student pick, then the
        ' message-box replies.
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Assert.IsType(Of garsaza.frmFacturasRecibos)(f)
        Dim saldos As New List(Of Decimal)
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarAlumno")
                                Dim g = GridOf(d, "gDatosCuentaPorCobrar")
                                Assert.Equal(3, g.Rows.Count)
                                Assert.Equal(600D, CDec(Find(Of UltraNumericEditor)(d, "txtTotalaPagar").Value))
                                ' Removing the charge of 100 due today leaves 300 + 200 = 500 to
                                ' pay. This is why c3 remains pending later while c1 and c2 are
                                ' paid.
                                SelectRows(g, "cuenta_por_cobrar_id", c3)
                                Press(d, "btnEliminarDetalle")
                                Assert.Equal(2, g.Rows.Count)
                                Assert.Equal(500D, CDec(Find(Of UltraNumericEditor)(d, "txtTotalaPagar").Value))
                                Pay(d, 1, "EFECTIVO", 100)
                                ' After the first cash payment the balance is 500 - 100 = 400.
                                ' After the remaining 150 + 200 + 50 it is 0, which gives the
                                ' expected sequence {400, 0}.
                                saldos.Add(CDec(Find(Of UltraNumericEditor)(d, "txtSaldo").Value))
                                ' Only the cheque carries a reference. It is checked later as the
                                ' second stored payment, because payments are read back in pago_id
                                ' order.
                                Pay(d, 2, "CHEQUE", 150, "CHEQUE " & u)
                                Pay(d, 3, "TARJETA DE CREDITO", 200)
                                Pay(d, 4, "DEPOSITO", 50)
                                saldos.Add(CDec(Find(Of UltraNumericEditor)(d, "txtSaldo").Value))
                                Assert.Equal(500D, CDec(Find(Of UltraNumericEditor)(d, "txtTotalPagado").Value))
                                Press(d, "btnGuardar")
                                Press(d, "btnSalir")
                            End Sub),
                       PickRow("AlumnosUltraGrid", "alumno_id", s.Alumno),
                       DialogResult.Yes, DialogResult.Yes, DialogResult.OK, DialogResult.No)
        Press(f, "btnAgregar")
        Said("Se ha realizado el proceso de actualización")
        ' The balances are collected inside the form script, where they are still on screen, and
        ' compared only after the modal form has closed.
        Assert.Equal({400D, 0D}, saldos)
        Dim doc = Table("SELECT * FROM Facturas_Recibos_Encabezado WHERE empresa_id = @p0", empresa)
        Assert.Equal(1, doc.Rows.Count)
        Dim h = doc.Rows(0)
        Assert.Equal("RE", h("tipo_doc_id"))
        ' The serie and the number come from the company's receipt resolution created by
        ' NewCompany. The first document of a new company gets number 1, and no_en_uso is then
        ' checked to have moved to 1.
        Assert.Equal("RE" & u, h("serie"))
        Assert.Equal(1D, CDec(h("no_documento")))
        Assert.Equal(500D, CDec(h("total")))
        Assert.Equal(s.Alumno, CInt(h("alumno_id")))
        Assert.Equal(s.Familia, CInt(h("familia_id")))
        ' The header takes the payer name and tax id from the family's billing data. That data
        ' carries the same token, so the receipt is issued in the family's name, not the
        ' student's.
        Assert.Equal("FACTURA " & u, h("documento_nombre"))
        Assert.Equal("NIT" & u, h("documento_nit"))
        Dim id = CInt(h("transaccion_id"))
        Dim pagos = Table("SELECT p.monto, f.forma_pago_dsc, p.referencia FROM Facturas_Recibos_Pagos p INNER JOIN Soporte_Formas_Pago f ON f.forma_pago_id = p.forma_pago_id WHERE p.transaccion_id = @p0 ORDER BY p.pago_id", id)
        Assert.Equal({100D, 150D, 200D, 50D}, pagos.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("monto"))).ToArray())
        Assert.Equal({"EFECTIVO", "CHEQUE", "TARJETA DE CREDITO", "DEPOSITO"}, pagos.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("forma_pago_dsc"))).ToArray())
        Assert.Equal("CHEQUE " & u, pagos.Rows(1)("referencia"))
        For Each c In {c1, c2}
            Assert.Equal("PA", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
            ' A paid charge points back to its document as serie, a dash and the number, and also
            ' holds the transaction id of the header.
            Assert.Equal("RE" & u & "-1", Scalar("SELECT documento_pago FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
            Assert.Equal(id, CInt(Scalar("SELECT transaccion_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c)))
        Next
        For Each c In {c3, c4}
            Assert.Equal("PP", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
        Next
        ' Only the two charges that stayed in the grid become detail lines. The removed charge and
        ' the later one get none.
        Assert.Equal(2, CInt(Scalar("SELECT count(*) FROM Facturas_Recibos_Detalle WHERE transaccion_id = @p0", id)))
        Assert.Equal(1D, CDec(Scalar("SELECT no_en_uso FROM Empresas_Resoluciones WHERE empresa_id = @p0 AND tipo_doc_id = 'RE'", empresa)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub FamilyIsInvoicedAndGivenAReceiptCertifiedAndPrinted()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        ' The sibling shares the first enrolment's family, so a search by family gathers the
        ' charges of both students.
        Dim sibling = NewEnrolment(u & "H", s.Familia)
        Dim empresa = NewCompany(u)
        ' COLEGIATURA is tied to document type FV and CARNET to RE. One save therefore splits the
        ' family's charges into an invoice of 250 + 150 = 400 and a receipt of 80.
        Dim colegiatura = NewConcept("COLEGIATURA " & u, empresa, "FV")
        Dim carnet = NewConcept("CARNET " & u, empresa, "RE")
        NewCharge(s.Inscripcion, colegiatura, 250, Date.Today)
        NewCharge(sibling.Inscripcion, colegiatura, 150, Date.Today)
        NewCharge(sibling.Inscripcion, carnet, 80, Date.Today)
        Dim spool = SpoolFolder(u)
        Dim shown As New List(Of String)
        ' The cashier's form prints the documents of its save by user and second: no other
        ' document of this second may be printed with them.
        Dim started = Date.Now
        ' This spins until the wall-clock second changes. The setup rows written above then belong
        ' to an earlier second than the save that follows.
        Do While Date.Now.Second = started.Second
            Threading.Thread.Sleep(20)
        Loop
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        ' The same report handler is queued twice, once for each document shown after saving. Each
        ' time it records the report text and closes the viewer so the flow can continue.
        Dim report = Fill(Sub(r As Form)
                              shown.Add(ReportText(r))
                              r.Close()
                          End Sub)
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarFamilia")
                                Assert.Equal(3, GridOf(d, "gDatosCuentaPorCobrar").Rows.Count)
                                Assert.Equal("FACTURA " & u, Find(Of UltraTextEditor)(d, "txtEncargadoCuenta").Text)
                                ' A single cash payment of 480 covers both documents exactly, so
                                ' the balance must reach zero before saving.
                                Pay(d, 1, "EFECTIVO", 480)
                                Assert.Equal(0D, CDec(Find(Of UltraNumericEditor)(d, "txtSaldo").Value))
                                Press(d, "btnGuardar")
                                Press(d, "btnSalir")
                            End Sub),
                       PickRow("Vw_Consulta_FamiliasUltraGrid", "familia_id", s.Familia),
                       DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.OK, report, DialogResult.OK, report)
        Press(f, "btnAgregar")
        Said("Se imprimira en:GARSAZA")
        ' Ordering by tipo_doc_id puts FV before RE. This is what lets docs(0) be treated as the
        ' invoice and docs(1) as the receipt below.
        Dim docs = Table("SELECT * FROM Facturas_Recibos_Encabezado WHERE empresa_id = @p0 ORDER BY tipo_doc_id", empresa).Rows.Cast(Of DataRow)().ToList()
        Assert.Equal({"FV", "RE"}, docs.Select(Function(r) CStr(r("tipo_doc_id"))).ToArray())
        Assert.Equal({400D, 80D}, docs.Select(Function(r) CDec(r("total"))).ToArray())
        Assert.All(docs, Sub(r) Assert.Equal(s.Familia, CInt(r("familia_id"))))
        ' Both documents get number 1 because each document type of the new company counts its own
        ' numbers.
        Assert.All(docs, Sub(r) Assert.Equal(1D, CDec(r("no_documento"))))
        ' The invoice is certified when it is issued; a receipt is not sent to the certifier.
        Assert.False(IsDBNull(docs(0)("Fel_Documento")))
        Assert.True(IsDBNull(docs(1)("Fel_Documento")))
        Assert.Equal(480D, CDec(Scalar("SELECT sum(p.monto) FROM Facturas_Recibos_Pagos p INNER JOIN Facturas_Recibos_Encabezado h ON h.transaccion_id = p.transaccion_id WHERE h.empresa_id = @p0", empresa)))

        ' The invoice goes to the printer (a spool file); the receipt is only shown.
        Assert.Equal(2, shown.Count)
        ' Only the invoice leaves a spool file. Its text holds the printer name and one line per
        ' field, and the amounts are written with two decimals.
        Dim printed = Directory.GetFiles(spool, "ReporteFactura-*.txt")
        Assert.Single(printed)
        Dim text = IO.File.ReadAllText(printed(0))
        Assert.Contains("Printer: GARSAZA", text)
        Assert.Contains("serie: FV" & u, text)
        Assert.Contains("documento_nit: NIT" & u, text)
        Assert.Contains("concepto_dsc: COLEGIATURA " & u, text)
        Assert.Contains("total_detalle: 250.00", text)
        Assert.Contains("total_detalle: 150.00", text)
        ' The printed invoice must name the sibling, whose names carry the suffix "H", showing
        ' that one invoice covers lines from both students.
        Assert.Contains("Nombre_Alumno: APELLIDO " & u & "H NOMBRE " & u & "H", text)
        Assert.Contains(shown, Function(t) t.Contains("RECIBO") AndAlso t.Contains("concepto_dsc: CARNET " & u) AndAlso t.Contains("total: 80.00"))
        Assert.Empty(Directory.GetFiles(spool, "ReporteRecibo-*.txt"))
        Finish(main)
    End Sub

    <Fact>
    Public Sub ThirdPartyIsGivenAReceipt()
        Dim u = Unique()
        Dim empresa = NewCompany(u)
        Dim concepto = NewConcept("CONSTANCIA " & u, empresa, "RE")
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dialogs.Answer(Fill(Sub(d As Form)
                                ' Charging a third party needs no student or family search. The
                                ' payer's name, tax id, address and email are typed directly, and
                                ' the concept is chosen from the list.
                                Find(Of UltraCheckEditor)(d, "checkCobrarTercero").Checked = True
                                Find(Of UltraComboEditor)(d, "ListaConceptos").Value = concepto
                                Find(Of UltraTextEditor)(d, "txtNit").Text = "CF"
                                Find(Of UltraTextEditor)(d, "txtEncargadoCuenta").Text = "TERCERO " & u
                                Find(Of UltraTextEditor)(d, "txtDireccion").Text = "ZONA 1"
                                Find(Of UltraTextEditor)(d, "txtEmail").Text = "tercero@correo.com"
                                ' The first load happens before any amount is entered. It is
                                ' refused with the "menor o igual a 0" message, and the grid stays
                                ' empty until 35 is set and the load is repeated.
                                Press(d, "btnCargarCuenta")
                                Assert.Equal(0, GridOf(d, "gDatosCuentaPorCobrar").Rows.Count)
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 35
                                Press(d, "btnCargarCuenta")
                                Assert.Equal(1, GridOf(d, "gDatosCuentaPorCobrar").Rows.Count)
                                Assert.Equal(35D, CDec(Find(Of UltraNumericEditor)(d, "txtTotalaPagar").Value))
                                Pay(d, 1, "EFECTIVO", 35)
                                Press(d, "btnGuardar")
                                Press(d, "btnSalir")
                            End Sub),
                       DialogResult.OK, DialogResult.Yes, DialogResult.OK, DialogResult.No)
        Press(f, "btnAgregar")
        Said("El monto no puede ser menor o igual a 0")
        Said("Se ha realizado el proceso de actualización")
        Dim h = Table("SELECT * FROM Facturas_Recibos_Encabezado WHERE empresa_id = @p0", empresa).Rows.Cast(Of DataRow)().Single()
        Assert.Equal("RE", h("tipo_doc_id"))
        Assert.Equal("TERCERO " & u, h("documento_nombre"))
        Assert.Equal("tercero@correo.com", h("documento_email"))
        Assert.Equal(35D, CDec(h("total")))
        ' With no student or family behind it, the header stores nulls in both columns and keeps
        ' the typed name and email.
        Assert.True(IsDBNull(h("familia_id")) AndAlso IsDBNull(h("alumno_id")))
        Assert.Equal(concepto, CInt(Scalar("SELECT concepto_id FROM Facturas_Recibos_Detalle WHERE transaccion_id = @p0", h("transaccion_id"))))
        Finish(main)
    End Sub

    <Fact>
    Public Sub DocumentNeedsAPayerAPaymentAndAFreeNumber()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim empresa = NewCompany(u)
        Dim concepto = NewConcept("COLEGIATURA " & u, empresa, "RE")
        Dim c1 = NewCharge(s.Inscripcion, concepto, 100, Date.Today.AddDays(-1))
        Dim c2 = NewCharge(s.Inscripcion, concepto, 50, Date.Today)
        ' Numbers 1 and 2 of the range 1 to 3 are already used.
        Scalar("UPDATE Empresas_Resoluciones SET no_en_uso = 2 WHERE empresa_id = @p0 AND tipo_doc_id = 'RE'", empresa)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dialogs.Answer(Fill(Sub(d As Form)
                                ' The first save, with no payer chosen, is refused. The second
                                ' save, after the search but with no payment, is refused for lack
                                ' of a payment.
                                Press(d, "btnGuardar")
                                Press(d, "btnBuscarAlumno")
                                Press(d, "btnGuardar")
                                SelectRows(GridOf(d, "gDatosCuentaPorCobrar"), "cuenta_por_cobrar_id", c2)
                                ' Removing the charge of 50 leaves only c1. The cash payment of
                                ' 100 pays it in full, so the first receipt issued covers c1
                                ' alone.
                                Press(d, "btnEliminarDetalle")
                                Pay(d, 1, "EFECTIVO", 100)
                                Press(d, "btnGuardar")
                                ' Searching again shows only c2, because c1 is already paid.
                                ' Saving its payment of 50 then finds no free number, so c2 stays
                                ' pending and no second header is written.
                                Press(d, "btnBuscarAlumno")
                                Assert.Equal(1, GridOf(d, "gDatosCuentaPorCobrar").Rows.Count)
                                Pay(d, 1, "EFECTIVO", 50)
                                Press(d, "btnGuardar")
                                Press(d, "btnSalir")
                            End Sub),
                       DialogResult.Yes, DialogResult.OK,
                       PickRow("AlumnosUltraGrid", "alumno_id", s.Alumno),
                       DialogResult.Yes, DialogResult.OK,
                       DialogResult.Yes,
                       DialogResult.Yes, DialogResult.OK, DialogResult.No,
                       PickRow("AlumnosUltraGrid", "alumno_id", s.Alumno),
                       DialogResult.Yes)
        Press(f, "btnAgregar")
        Said("Debe seleccionar un alumno o una familia")
        Said("Debe seleccionar un documento válido o ingresar al menos una forma de pago para emitir los documentos")
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("No hay una resolución activa con números disponibles"))
        ' The last number of the range went to the first receipt; the second one found none.
        Assert.Equal({3D}, Table("SELECT no_documento FROM Facturas_Recibos_Encabezado WHERE empresa_id = @p0", empresa).Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(0))).ToArray())
        Assert.Equal("PA", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c1))
        Assert.Equal("PP", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c2))
        Finish(main)
    End Sub

    <Fact>
    Public Sub PendingInvoiceIsCertifiedOnceItsTaxIdIsSet()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        ' The invoice is created with an empty tax id. The first certification is therefore
        ' rejected, the response stored starts with RECHAZADO, and no authorization is saved.
        Dim invoice = NewDocument(u, "FV", 125, s, NewCharge(s.Inscripcion, concepto, 125, Date.Today), nit:="")
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dim grid = GridOf(f, "Vw_Consulta_Facturas_RecibosUltraGrid")
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnCertificar")
        Assert.Null(Scalar("SELECT Fel_Documento FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice))
        Assert.StartsWith("RECHAZADO", CStr(Scalar("SELECT Fel_Response FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice)))
        SelectRows(grid, "transaccion_id", invoice)
        ' The second answer is the text typed into the prompt for the new tax id.
        Dialogs.Answer(DialogResult.Yes, "1234567-8")
        Press(f, "btnActualizarNit")
        Said("Se ha actualizado el documento")
        Assert.Equal("1234567-8", Scalar("SELECT documento_nit FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice))
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnCertificar")
        Dim autorizacion = Scalar("SELECT Fel_Documento FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice)
        Assert.NotNull(autorizacion)
        ' After the second certification the browsing grid shows the same authorization as the
        ' table, so the form must reload its rows after certifying.
        Assert.Equal(autorizacion, RowOf(grid, "transaccion_id", invoice).Cells("Fel_Documento").Value)
        Finish(main)
    End Sub

    <Fact>
    Public Sub AnnulledDocumentsFreeTheirChargesOnce()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim c1 = NewCharge(s.Inscripcion, concepto, 100, Date.Today)
        Dim c2 = NewCharge(s.Inscripcion, concepto, 200, Date.Today)
        Dim receipt = NewDocument(u, "RE", 100, s, c1)
        Dim invoice = NewDocument(u & "B", "FV", 200, s, c2)
        ' Only the invoice gets an authorization. Its cancellation text must then refer to it as
        ' "ANULADO AUT-" plus the token.
        Scalar("UPDATE Facturas_Recibos_Encabezado SET Fel_Documento = @p1 WHERE transaccion_id = @p0", invoice, "AUT-" & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dim grid = GridOf(f, "Vw_Consulta_Facturas_RecibosUltraGrid")
        ' Both documents are selected and cancelled with a single confirmation. A cancellation
        ' message is expected for each of them, receipt included.
        SelectRows(grid, "transaccion_id", receipt, invoice)
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnEliminar")
        Assert.Equal(2, Dialogs.Messages.Where(Function(m) m = "Se ha certificado la Anulación").Count())
        For Each id In {receipt, invoice}
            Assert.Equal("AN", Scalar("SELECT estatus_id FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", id))
        Next
        Assert.StartsWith("ANULADO AUT-" & u, CStr(Scalar("SELECT Fel_Anulacion FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice)))
        ' Cancelling a document returns its charge to pending status and clears the document
        ' reference, so the charge can be paid again.
        For Each c In {c1, c2}
            Assert.Equal("PP", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
            Assert.Null(Scalar("SELECT documento_pago FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
        Next
        ' A second cancellation of the receipt is refused with a message naming its transaction
        ' id. It does not free the charge a second time.
        SelectRows(grid, "transaccion_id", receipt)
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnEliminar")
        Said("El registro " & receipt & " ya esta anulado")
        Finish(main)
    End Sub

    <Fact>
    Public Sub DocumentsAreFilteredByFamilyAndExported()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        ' A second student with its own family and document provides a row that the family filter
        ' must hide.
        Dim other = NewEnrolment(u & "X")
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim mine = NewDocument(u, "RE", 100, s, NewCharge(s.Inscripcion, concepto, 100, Date.Today))
        NewDocument(u & "X", "RE", 100, other, NewCharge(other.Inscripcion, concepto, 100, Date.Today))
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dim grid = GridOf(f, "Vw_Consulta_Facturas_RecibosUltraGrid")
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarFamilia")
                                ' Saving the filter form applies the chosen family to the browsing
                                ' grid. After that only the document of the first family remains.
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_FamiliasUltraGrid", "familia_id", s.Familia))
        Press(f, "btnFiltros")
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal(mine, CInt(grid.Rows(0).Cells("transaccion_id").Value))
        Dim file = Path.Combine(Path.GetTempPath(), "documentos-" & u & ".xlsx")
        ' The answer is the path returned to the save dialog. The test only checks that a file
        ' with content was written there, then deletes it.
        Dialogs.Answer(file)
        Press(f, "btnExportarExcel")
        Assert.True(IO.File.Exists(file) AndAlso New FileInfo(file).Length > 0)
        IO.File.Delete(file)
        Finish(main)
    End Sub

    <Fact>
    Public Sub InvoiceNumberEnteredAfterAReceiptNumberFiltersTheDocuments()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim other = NewEnrolment(u & "X")
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim mine = NewDocument(u, "FV", 100, s, NewCharge(s.Inscripcion, concepto, 100, Date.Today))
        NewDocument(u & "X", "FV", 100, other, NewCharge(other.Inscripcion, concepto, 100, Date.Today))
        ' Adding 1000 to the largest number in the whole table gives an invoice number that no
        ' other document uses. The filter can then match only this row.
        Dim numero = CInt(Scalar("SELECT MAX(no_documento) + 1000 FROM Facturas_Recibos_Encabezado"))
        Scalar("UPDATE Facturas_Recibos_Encabezado SET no_documento = @p0 WHERE transaccion_id = @p1", numero, mine)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dim grid = GridOf(f, "Vw_Consulta_Facturas_RecibosUltraGrid")
        ' The clerk first types a receipt number, then the invoice number instead.
        Dialogs.Answer(Fill(Sub(d As Form)
                                ' A receipt number is typed first and then the invoice number. One
                                ' row is expected, so the later invoice number has to replace the
                                ' receipt filter rather than narrow it together with it.
                                Find(Of UltraNumericEditor)(d, "txtNoRecibo").Value = 7
                                Find(Of UltraNumericEditor)(d, "txtNoFactura").Value = numero
                                Press(d, "btnGuardar")
                            End Sub))
        Press(f, "btnFiltros")
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal(mine, CInt(grid.Rows(0).Cells("transaccion_id").Value))
        Finish(main)
    End Sub

    <Fact>
    Public Sub ReceiptIsShownAgainAndItsCopyCannotBeMailed()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim receipt = NewDocument(u, "RE", 175, s, NewCharge(s.Inscripcion, concepto, 175, Date.Today))
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dim grid = GridOf(f, "Vw_Consulta_Facturas_RecibosUltraGrid")
        SelectRows(grid, "transaccion_id", receipt)
        Dim text As String = Nothing
        ' OK dismisses the printer message. The form script then captures the receipt shown again
        ' and closes it.
        Dialogs.Answer(DialogResult.OK, Fill(Sub(r As Form)
                                                 text = ReportText(r)
                                                 r.Close()
                                             End Sub))
        Press(f, "btnImprimir")
        Said("Se imprimira en:GARSAZA")
        Assert.Contains("RECIBO", text)
        ' The reprinted receipt keeps the payer name stored in the header, which is the family's
        ' billing name from NewEnrolment.
        Assert.Contains("documento_nombre: FACTURA " & u, text)
        Assert.Contains("concepto_dsc: COLEGIATURA " & u, text)
        Assert.Contains("total: 175.00", text)

        SelectRows(grid, "transaccion_id", receipt)
        ' Yes confirms the mailing and the second answer is the address typed in. Sending is
        ' expected to fail with an error mentioning a license, so the success message must not
        ' appear.
        Dialogs.Answer(DialogResult.Yes, "familia@correo.com")
        Press(f, "btnSendEmail")
        Said("Ha fallado el envío del correo por lo siguiente:")
        Assert.Contains("license", Dialogs.Last)
        Assert.DoesNotContain("El email fue enviado de forma exitosa!", Dialogs.Messages)
        Finish(main)
    End Sub

    <Fact>
    Public Sub CashiersStatementOfAFamilyRunsFromTheBeginning()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        ' A charge dated in 2000 must still appear on the statement, next to yesterday's 90. The
        ' pending balance is then 210 + 90 = 300 rather than only the recent amount.
        NewCharge(s.Inscripcion, concepto, 210, #1/10/2000#)
        NewCharge(s.Inscripcion, concepto, 90, Date.Today.AddDays(-1))
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dim text As String = Nothing
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarFamilia")
                                ' The statement is opened from inside the cashier's form, after
                                ' the family search, through the report helper of StudentTests.
                                ' That helper returns the text of the report titled ESTADO DE
                                ' CUENTA.
                                text = StudentTests.Report(Sub() Press(d, "btnImprimirEC"), "ESTADO DE CUENTA")
                                Press(d, "btnSalir")
                            End Sub),
                       PickRow("Vw_Consulta_FamiliasUltraGrid", "familia_id", s.Familia))
        Press(f, "btnAgregar")
        Assert.Contains("ESTADO DE CUENTA POR FAMILIA", text)
        Assert.Contains("Monto: 210", text)
        Assert.Contains("Monto: 90", text)
        Assert.Contains("Saldo pendiente: 300", text)
        Finish(main)
    End Sub

    ' ------------------------------------------------------------------ credit notes

    <Fact>
    Public Sub CreditNoteIsAddedToAnInvoiceAndCertified()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim invoice = NewDocument(u, "FV", 400, s, NewCharge(s.Inscripcion, concepto, 400, Date.Today))
        ' The invoice needs an authorization so the credit note can refer to it. The certified
        ' note's message must contain "REFERENCIA AUT-" plus the token.
        Scalar("UPDATE Facturas_Recibos_Encabezado SET Fel_Documento = @p1 WHERE transaccion_id = @p0", invoice, "AUT-" & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpNotasdeCredito")
        Assert.IsType(Of garsaza.frmNotasCredito)(f)
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnFacturas")
                                ' Picking the invoice fills its serie and amount on the form. The
                                ' note of 150 is below the invoice's 400, so it is accepted.
                                Assert.Equal("FV" & u, Find(Of UltraTextEditor)(d, "txtSerieFactura").Text)
                                Assert.Equal(400D, CDec(Find(Of UltraNumericEditor)(d, "txtMontoFactura").Value))
                                Find(Of UltraNumericEditor)(d, "txtMontoNota").Value = 150
                                Find(Of UltraTextEditor)(d, "txtObservaciones").Text = "DESCUENTO " & u
                                Press(d, "btnAgregar")
                            End Sub),
                       PickRow("Vw_Consulta_Facturas_RecibosUltraGrid", "transaccion_id", invoice),
                       DialogResult.Yes, DialogResult.OK, DialogResult.OK)
        Press(f, "btnAgregar")
        Said("Se ha generado la Nota de Crédito")
        Said("Se ha certificado la Nota de Crédito")
        Dim n = Table("SELECT * FROM Facturas_Notas_Credito WHERE transaccion_id = @p0", invoice).Rows.Cast(Of DataRow)().Single()
        ' The note takes the serie "NC" plus the token and number 1 from the company's credit-note
        ' numbering.
        Assert.Equal("NC" & u, n("nota_serie"))
        Assert.Equal(1D, CDec(n("nota_numero")))
        Assert.Equal(150D, CDec(n("nota_monto")))
        Assert.Equal("DESCUENTO " & u, n("nota_observaciones"))
        Assert.False(IsDBNull(n("Fel_Documento")))
        Assert.Contains("REFERENCIA AUT-" & u, CStr(n("Fel_Message")))
        Dim grid = GridOf(f, "Vw_Consulta_Notas_CreditoUltraGrid")
        ' The credit-note grid of the main form shows the new note, so that grid is reloaded after
        ' the note is added.
        Assert.Equal(150D, CDec(RowOf(grid, "nota_id", n("nota_id")).Cells("nota_monto").Value))
        Finish(main)
    End Sub

    <Fact>
    Public Sub CreditNoteIsRefusedAboveTheInvoiceTwiceOrWithoutInvoice()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim invoice = NewDocument(u, "FV", 100, s, NewCharge(s.Inscripcion, concepto, 100, Date.Today))
        Dim empresa = CInt(Scalar("SELECT empresa_id FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice))
        ' A note of 10 is inserted directly for the invoice. Any further note for the same invoice
        ' must then be refused for that reason alone.
        Scalar("INSERT INTO Facturas_Notas_Credito (empresa_id, nota_fecha, nota_serie, nota_numero, nota_monto, no_factura, serie, transaccion_id) VALUES (@p0, @p1, @p2, 1, 10, 1, @p3, @p4)",
               empresa, Date.Now, "NC" & u, "FV" & u, invoice)
        Dim main = Begin()
        Dim f = Tool(main, "grpNotasdeCredito")
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnFacturas")
                                ' Three attempts are made in a row. 150 exceeds the invoice's 100,
                                ' 50 fits but the invoice already has a note, and invoice number
                                ' 999 does not exist in the company. Each is answered with Yes and
                                ' then OK.
                                Find(Of UltraNumericEditor)(d, "txtMontoNota").Value = 150
                                Press(d, "btnAgregar")
                                Find(Of UltraNumericEditor)(d, "txtMontoNota").Value = 50
                                Press(d, "btnAgregar")
                                Find(Of UltraTextEditor)(d, "txtNoFactura").Text = "999"
                                Press(d, "btnAgregar")
                                Press(d, "btnSalir")
                            End Sub),
                       PickRow("Vw_Consulta_Facturas_RecibosUltraGrid", "transaccion_id", invoice),
                       DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.OK)
        Press(f, "btnAgregar")
        Said("El monto de la nota de crédito no puede ser mayor al monto de la factura")
        Said("Esa factura ya tiene asociada una nota de credito")
        Said("Esa factura no existe en esa empresa")
        ' Only the note inserted by the setup remains, so none of the three refused attempts wrote
        ' a row.
        Assert.Equal(1, CInt(Scalar("SELECT count(*) FROM Facturas_Notas_Credito WHERE empresa_id = @p0", empresa)))
        Finish(main)
    End Sub
End Class
