Imports System.IO
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports garsaza.Tests.PaymentTests

''' <summary>Bank movements and cheques (frmBancosMovimientos), with the helpers of PaymentTests.</summary>
Public Class BankTests

    ' ------------------------------------------------------------------ bank movements and cheques

    <Fact>
    Public Sub ChequeIsWrittenWithBalancedAccountingLinesAndPrinted()
        ' The answers are used in the order the program asks for them: first the cheque form, then
        ' three Yes/OK pairs for the prompts of the two saves and the printing, and last the
        ' report form, whose text is kept in shown. The spool folder receives the printed voucher
        ' that is read at the end.
        Dim u = Unique()
        Dim b = NewBankAccount(u)
        Dim spool = SpoolFolder(u)
        Dim main = Begin()
        Dim f = Tool(main, "grpGastosCheques")
        Assert.IsType(Of garsaza.frmBancosMovimientos)(f)
        ' The document number is read before anything is typed. The test asserts it is 100 and
        ' that the account's correlativo is 101 after the save.
        Dim proposed As Object = Nothing
        Dim shown As String = Nothing
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraComboEditor)(d, "ListaBeneficiarios").Value = b.Tercero
                                Choose(Find(Of UltraComboEditor)(d, "ListaCuentasBancarias"), b.Cuenta)
                                proposed = Find(Of UltraNumericEditor)(d, "txtNoDocumento").Value
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 750
                                Find(Of UltraTextEditor)(d, "txtObservaciones").Text = "PAGO " & u
                                ' Loading the account adds a single HABER line of 750 on the
                                ' bank's accounting account. That leaves txtSaldo at 750, so the
                                ' entry is not yet balanced.
                                Press(d, "btnCargarCuenta")
                                Dim g = GridOf(d, "gDatosCuentasContables")
                                Assert.Equal(1, g.Rows.Count)
                                Assert.Equal("B" & u, g.Rows(0).Cells("cuenta_contable_id").Value)
                                Assert.Equal(750D, CDec(g.Rows(0).Cells("HABER").Value))
                                Assert.Equal(750D, CDec(Find(Of UltraNumericEditor)(d, "txtSaldo").Value))
                                ' This first save runs with a saldo of 750 and is refused with "La
                                ' partida debe estar cuadrada". The DEBE line of 750 typed next
                                ' brings the saldo to 0, so the second save goes through.
                                Press(d, "btnGuardar")
                                TypeNewRow(g, "cuenta_contable_id", "GASTO " & u, "DEBE", "750")
                                Assert.Equal(2, g.Rows.Count)
                                Assert.Equal(750D, CDec(Find(Of UltraNumericEditor)(d, "txtTotalDEBE").Value))
                                Assert.Equal(0D, CDec(Find(Of UltraNumericEditor)(d, "txtSaldo").Value))
                                Press(d, "btnGuardar")
                            End Sub),
                       DialogResult.Yes, DialogResult.OK,
                       DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.OK,
                       Fill(Sub(r As Form)
                                shown = ReportText(r)
                                r.Close()
                            End Sub))
        ' btnAgregar opens the cheque form, and the first queued action runs inside it.
        Press(f, "btnAgregar")
        Said("La partida debe estar cuadrada")
        Said("Se ha realizado el proceso de actualización")
        Said("Se imprimira en:GARSAZA")
        Assert.Equal(100, CInt(proposed))
        Dim m = Table("SELECT * FROM Bancos_Movimientos_Enc WHERE cuenta_id = @p0", b.Cuenta).Rows.Cast(Of DataRow)().Single()
        Assert.Equal(100D, CDec(m("no_documento")))
        Assert.Equal(750D, CDec(m("monto")))
        Assert.Equal(b.Tercero, CInt(m("tercero_id")))
        Assert.Equal("AC", m("estatus_id"))
        ' Ordering by account id puts the "B" line before the "G" line, so the array compares in a
        ' fixed order. The amounts are formatted with the invariant culture, so "0.00" does not
        ' depend on the machine's decimal separator.
        Dim lines = Table("SELECT cuenta_contable_id, DEBE, HABER FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @p0 ORDER BY cuenta_contable_id", m("banco_movimiento_id"))
        Assert.Equal({"B" & u & " 0.00 750.00", "G" & u & " 750.00 0.00"},
                     lines.Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & CDec(r(1)).ToString("0.00", Globalization.CultureInfo.InvariantCulture) & " " & CDec(r(2)).ToString("0.00", Globalization.CultureInfo.InvariantCulture)).ToArray())
        Assert.Equal(101D, CDec(Scalar("SELECT correlativo FROM Bancos_Cuentas WHERE cuenta_id = @p0", b.Cuenta)))
        ' After the save, no line staged for this transaction is left in
        ' Bancos_Movimientos_Det_Temp.
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Det_Temp WHERE transaccion = @p0", m("transaccion"))))
        ' Exactly one voucher text file is expected in the spool folder. Its fields are checked as
        ' text, including the amount written in words.
        Dim printed = Directory.GetFiles(spool, "FormatoVoucherBravaVio-*.txt")
        Assert.Single(printed)
        Dim text = IO.File.ReadAllText(printed(0))
        Assert.Contains("NombreProveedor: TERCERO " & u, text)
        Assert.Contains("Monto: 750.00", text)
        Assert.Contains("DEBE: 750.00", text)
        Assert.Contains("letras: SETECIENTOS CINCUENTA CON 00/100", text)
        ' shown holds the text of the report form that the last queued answer read before closing
        ' it.
        Assert.Contains("NombreProveedor: TERCERO " & u, shown)
        Dim grid = GridOf(f, "Vw_Consulta_Movimientos_BancosUltraGrid")
        Assert.Equal("TERCERO " & u, RowOf(grid, "banco_movimiento_id", m("banco_movimiento_id")).Cells("tercero_dsc").Value)
        Finish(main)
    End Sub

    <Fact>
    Public Sub ChequeNeedsABeneficiaryAnAccountAnAmountAndLines()
        ' The presses meet one missing input at a time: no beneficiary, then no bank account, then
        ' an amount of 0. With an amount of 10 but no accounting lines, btnGuardar is refused, and
        ' btnSalir leaves. The three OKs close the three refusals of btnCargarCuenta, and the
        ' remaining answers serve the save attempt and the exit.
        Dim u = Unique()
        Dim b = NewBankAccount(u)
        Dim main = Begin()
        Dim f = Tool(main, "grpGastosCheques")
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnCargarCuenta")
                                Find(Of UltraComboEditor)(d, "ListaBeneficiarios").Value = b.Tercero
                                Press(d, "btnCargarCuenta")
                                Choose(Find(Of UltraComboEditor)(d, "ListaCuentasBancarias"), b.Cuenta)
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 0
                                Press(d, "btnCargarCuenta")
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 10
                                Press(d, "btnGuardar")
                                Press(d, "btnSalir")
                            End Sub),
                       DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.Yes, DialogResult.OK)
        Press(f, "btnAgregar")
        Said("Debe seleccionar un tercero/beneficiario")
        Said("Debe seleccionar una cuenta bancaria")
        Said("El monto del cheque debe ser mayor a 0")
        Said("Debe asignar las cuentas contables")
        ' None of the refusals wrote a header row for the account.
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Enc WHERE cuenta_id = @p0", b.Cuenta)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub MovementIsCopiedAndTheCopyReprintedAndDeleted()
        Dim u = Unique()
        Dim b = NewBankAccount(u)
        ' The original has document number 120 and an amount of 320. The copy must bring along its
        ' two detail lines.
        Dim original = NewMovement(b, 120, 320)
        Dim spool = SpoolFolder(u)
        Dim main = Begin()
        Dim f = Tool(main, "grpGastosCheques")
        Dim grid = GridOf(f, "Vw_Consulta_Movimientos_BancosUltraGrid")
        SelectRows(grid, "banco_movimiento_id", original)
        ' The copy asks for a new document number, and "205" answers it. The copy is then found by
        ' that number on the same account.
        Dialogs.Answer(DialogResult.OK, "205")
        Press(f, "btnCopiar")
        Said("Se ha copiado el registro")
        Dim copy = CInt(Scalar("SELECT banco_movimiento_id FROM Bancos_Movimientos_Enc WHERE cuenta_id = @p0 AND no_documento = 205", b.Cuenta))
        Assert.Equal(320D, CDec(Scalar("SELECT monto FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @p0", copy)))
        Assert.Equal("AC", Scalar("SELECT estatus_id FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @p0", copy))
        ' The copy carries the original's two accounting lines and is active.
        Assert.Equal(2, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @p0", copy)))

        SelectRows(grid, "banco_movimiento_id", copy)
        ' The reprint is answered with Yes and OK, and its report form is closed at once. The
        ' voucher file alone carries the checked number and amount.
        Dialogs.Answer(DialogResult.Yes, DialogResult.OK, Fill(Sub(r As Form) r.Close()))
        Press(f, "btnReImprimir")
        Dim text = IO.File.ReadAllText(Directory.GetFiles(spool, "FormatoVoucherBravaVio-*.txt").Single())
        Assert.Contains("no_documento: 205", text)
        Assert.Contains("Monto: 320.00", text)

        SelectRows(grid, "banco_movimiento_id", copy)
        Dialogs.Answer(DialogResult.OK)
        Press(f, "btnEliminar")
        Said("Se ha eliminado el registro")
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @p0", copy)))
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @p0", copy)))
        ' Deleting the copy removes only its own lines; the original still has both of its lines.
        Assert.Equal(2, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @p0", original)))
        Finish(main)
    End Sub

    ''' <summary>Delete removes the selected movement, also when another row is the active one.</summary>
    <Fact>
    Public Sub DeleteRemovesTheSelectedMovementNotTheActiveOne()
        ' Two movements on one account let the active row and the selected row be different
        ' records.
        Dim u = Unique()
        Dim b = NewBankAccount(u)
        Dim active = NewMovement(b, 140, 10)
        Dim chosen = NewMovement(b, 141, 20)
        Dim main = Begin()
        Dim f = Tool(main, "grpGastosCheques")
        Dim grid = GridOf(f, "Vw_Consulta_Movimientos_BancosUltraGrid")
        SelectRows(grid, "banco_movimiento_id", active)
        ' The grid is handled as a DataGridView to clear the selection and select only chosen,
        ' while active stays the current row.
        Dim view As DataGridView = grid
        view.ClearSelection()
        view.Rows(RowOf(grid, "banco_movimiento_id", chosen).Index).Selected = True
        Dialogs.Answer(DialogResult.OK)
        Press(f, "btnEliminar")
        Said("Se ha eliminado el registro")
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @p0", chosen)))
        ' The movement that was only active must survive the delete.
        Assert.Equal(1, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @p0", active)))
        Finish(main)
    End Sub

    ''' <summary>Saving a cheque keeps the accounting lines another cheque entry has staged.</summary>
    <Fact>
    Public Sub SavingAChequeKeepsLinesStagedByAnotherEntry()
        Dim u = Unique()
        Dim b = NewBankAccount(u)
        ' A line staged under another transaction name stands for an entry that is still being
        ' written elsewhere. The test deletes it itself at the end.
        Scalar("INSERT INTO Bancos_Movimientos_Det_Temp (cuenta_contable_id, DEBE, HABER, transaccion) VALUES (@p0, 5, 0, @p1)", b.Gasto, "OTRO " & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpGastosCheques")
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraComboEditor)(d, "ListaBeneficiarios").Value = b.Tercero
                                Choose(Find(Of UltraComboEditor)(d, "ListaCuentasBancarias"), b.Cuenta)
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 60
                                Press(d, "btnCargarCuenta")
                                TypeNewRow(GridOf(d, "gDatosCuentasContables"), "cuenta_contable_id", "GASTO " & u, "DEBE", "60")
                                Press(d, "btnGuardar")
                            End Sub),
                       DialogResult.Yes, DialogResult.OK, DialogResult.No)
        Press(f, "btnAgregar")
        Said("Se ha realizado el proceso de actualización")
        Assert.Equal(1, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Enc WHERE cuenta_id = @p0", b.Cuenta)))
        ' The save empties only its own staged lines, so the other entry's line remains.
        Assert.Equal(1, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Det_Temp WHERE transaccion = @p0", "OTRO " & u)))
        Scalar("DELETE FROM Bancos_Movimientos_Det_Temp WHERE transaccion = @p0", "OTRO " & u)
        Finish(main)
    End Sub

    <Fact>
    Public Sub MovementIsShownAnnulledAndExported()
        Dim u = Unique()
        Dim b = NewBankAccount(u)
        Dim movement = NewMovement(b, 130, 45.5D)
        Dim main = Begin()
        Dim f = Tool(main, "grpGastosCheques")
        Dim grid = GridOf(f, "Vw_Consulta_Movimientos_BancosUltraGrid")
        ' The row count is taken inside the dialog action and asserted after the double-click
        ' returns.
        Dim lines = 0
        Dialogs.Answer(Fill(Sub(d As Form)
                                lines = GridOf(d, "gDatosCuentasContables").Rows.Count
                                Assert.Equal(45.5D, CDec(Find(Of UltraNumericEditor)(d, "txtMonto").Value))
                                Assert.Equal(0D, CDec(Find(Of UltraNumericEditor)(d, "txtSaldo").Value))
                                ' An existing movement opens with a saldo of 0 and with btnGuardar
                                ' disabled.
                                Assert.False(Find(Of Control)(d, "btnGuardar").Enabled)
                                Press(d, "btnSalir")
                            End Sub))
        DoubleClick(grid, RowOf(grid, "banco_movimiento_id", movement))
        Assert.Equal(2, lines)

        SelectRows(grid, "banco_movimiento_id", movement)
        Dialogs.Answer(DialogResult.OK)
        ' Annulling sets estatus_id to AN and the grid shows ANULADO, but the detail lines stay.
        Press(f, "btnAnularDocumento")
        Said("Se ha anulado el registro")
        Assert.Equal("AN", Scalar("SELECT estatus_id FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @p0", movement))
        Assert.Equal("ANULADO", RowOf(grid, "banco_movimiento_id", movement).Cells("estatus_dsc").Value)
        Assert.Equal(2, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @p0", movement)))

        ' The export's save dialog is answered with this path, and the file is deleted after the
        ' check.
        Dim file = Path.Combine(Path.GetTempPath(), "cheques-" & u & ".xlsx")
        Dialogs.Answer(file)
        Press(f, "btnExportar")
        Assert.True(IO.File.Exists(file) AndAlso New FileInfo(file).Length > 0)
        IO.File.Delete(file)
        Finish(main)
    End Sub

    ''' <summary>Accounts typed DETALLE, detalle and Detalle are all offered by Cuentas Bancarias and by the cheque's accounting lines.</summary>
    <Fact>
    Public Sub DetailAccountsAreOfferedWhateverTheCaseOfTheirType()
        Dim u = Unique()
        Dim ids = {"1" & u, "2" & u, "3" & u}
        ' The three accounts are inserted directly with the type spelled three ways. The prefixes
        ' 1, 2 and 3 keep their ids distinct.
        Scalar("INSERT INTO Cuentas_Contables (cuenta_contable_id, cuenta_contable_dsc, tipo) VALUES (@p0, 'A', 'DETALLE'), (@p1, 'B', 'detalle'), (@p2, 'C', 'Detalle')", ids(0), ids(1), ids(2))
        Dim main = Begin()
        Dim listed = Offered(GridOf(Tool(main, "grpGastosCuentasBancarias"), "Bancos_CuentasUltraGrid"))
        Assert.All(ids, Sub(id) Assert.Contains(id, listed))
        ' Clearing listed makes the second check read only what the cheque form's grid offers.
        listed = Nothing
        Dialogs.Answer(Fill(Sub(d As Form)
                                listed = Offered(GridOf(d, "gDatosCuentasContables"))
                                Press(d, "btnSalir")
                            End Sub))
        Press(Tool(main, "grpGastosCheques"), "btnAgregar")
        Assert.All(ids, Sub(id) Assert.Contains(id, listed))
        Finish(main)
    End Sub

    ''' <summary>The accounts the grid's cuenta_contable_id drop-down offers.</summary>
    Private Shared Function Offered(grid As UltraGrid) As String()
        ' The drop-down's choices come from the combo column's DataSource. Each item is read
        ' late-bound by its cuenta_contable_id field, so the items need only an indexer that takes
        ' that name.
        Dim column = CType(CType(grid, DataGridView).Columns("cuenta_contable_id"), DataGridViewComboBoxColumn)
        Return CType(column.DataSource, Collections.IList).Cast(Of Object)().Select(Function(r) CStr(r("cuenta_contable_id"))).ToArray()
    End Function
End Class
