Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinSchedule

''' <summary>
''' Payment plans of the groups and the receivables of the enrolments (Pagos y cobros), through
''' frmGruposPlanesPago and frmCuentaPorCobrar and the dialogs they open.
''' </summary>
Public Class PaymentTests

    ' ------------------------------------------------------------------ payment plans

    <Fact>
    Public Sub PlanIsAddedToAGroupAndModified()
        Dim u = Unique()
        Dim grupo = NewGroup("PLAN " & u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosPlanesdePago")
        Assert.IsType(Of garsaza.frmGruposPlanesPago)(f)

        Dialogs.Answer(Fill(Sub(d As Form)
                                 SelectRows(GridOf(d, "Vw_Consulta_GruposUltraGrid"), "grupo_id", grupo)
                                 Find(Of UltraTextEditor)(d, "txtDescripcion").Text = "MENSUALIDAD " & u
                                 Find(Of UltraComboEditor)(d, "ListaConceptos").Value = concepto
                                 Find(Of UltraNumericEditor)(d, "txtMonto").Value = 450.5D
                                 Find(Of UltraCalendarCombo)(d, "txtFechaInicio").Value = #2/1/2030#
                                 Find(Of UltraCalendarCombo)(d, "txtFechaFin").Value = #2/10/2030#
                                 Press(d, "btnGuardar")
                             End Sub))
        Press(f, "btnAgregar")
        Said("Se ha realizado el proceso de asignación")
        Dim plan = Scalar("SELECT plan_pago_id FROM Grupos_Planes_Pago WHERE grupo_id = @p0", grupo)
        Assert.Equal(450.5D, CDec(Scalar("SELECT monto FROM Grupos_Planes_Pago WHERE plan_pago_id = @p0", plan)))
        Assert.Equal(concepto, CInt(Scalar("SELECT concepto_id FROM Grupos_Planes_Pago WHERE plan_pago_id = @p0", plan)))

        ' The list shows the chosen group's plans; a double click opens the plan to modify it.
        Dialogs.Answer(PickRow("Vw_Consulta_GruposUltraGrid", "grupo_id", grupo))
        Press(f, "btnSeleccionarFiltro")
        Dim grid = GridOf(f, "Grupos_Planes_PagoUltraGrid")
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal("MENSUALIDAD " & u, grid.Rows(0).Cells("plan_pago_dsc").Value)
        Dialogs.Answer(Fill(Sub(d As Form)
                                 Assert.Equal("MENSUALIDAD " & u, Find(Of UltraTextEditor)(d, "txtDescripcion").Text)
                                 Assert.Equal(grupo, CInt(Find(Of UltraComboEditor)(d, "ListaGrupos").Value))
                                 Find(Of UltraNumericEditor)(d, "txtMonto").Value = 500
                                 Press(d, "btnGuardar")
                             End Sub))
        DoubleClick(grid, grid.Rows(0))
        Assert.Equal(500D, CDec(Scalar("SELECT monto FROM Grupos_Planes_Pago WHERE plan_pago_id = @p0", plan)))
        Assert.Equal(#2/10/2030#, CDate(Scalar("SELECT fecha_vencimiento FROM Grupos_Planes_Pago WHERE plan_pago_id = @p0", plan)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub PlanNeedsAGroupAndAnAmount()
        Dim u = Unique()
        Dim grupo = NewGroup("PLAN " & u)
        Dim concepto = NewConcept("INSCRIPCION " & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosPlanesdePago")
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraTextEditor)(d, "txtDescripcion").Text = "INSCRIPCION " & u
                                Find(Of UltraComboEditor)(d, "ListaConceptos").Value = concepto
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 100
                                Press(d, "btnGuardar")
                                SelectRows(GridOf(d, "Vw_Consulta_GruposUltraGrid"), "grupo_id", grupo)
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 0
                                Press(d, "btnGuardar")
                                Press(d, "btnSalir")
                            End Sub))
        Press(f, "btnAgregar")
        Said("Debe seleccionar un grupo")
        Said("El monto no puede ser 0")
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Grupos_Planes_Pago WHERE grupo_id = @p0", grupo)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub PlansAreExportedAndDeleted()
        Dim u = Unique()
        Dim grupo = NewGroup("PLAN " & u)
        Dim concepto = NewConcept("BUS " & u)
        Dim plan = Insert("INSERT INTO Grupos_Planes_Pago (plan_pago_dsc, grupo_id, concepto_id, monto, fecha_inicio, fecha_vencimiento) VALUES (@p0, @p1, @p2, 75, @p3, @p3)",
                          "BUS " & u, grupo, concepto, #3/1/2030#)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosPlanesdePago")
        Dialogs.Answer(PickRow("Vw_Consulta_GruposUltraGrid", "grupo_id", grupo))
        Press(f, "btnSeleccionarFiltro")
        Dim file = Path.Combine(Path.GetTempPath(), "planes-" & u & ".xlsx")
        Dialogs.Answer(file)
        Press(f, "btnExportar")
        Assert.True(IO.File.Exists(file) AndAlso New FileInfo(file).Length > 0)
        IO.File.Delete(file)

        SelectRows(GridOf(f, "Grupos_Planes_PagoUltraGrid"), "plan_pago_id", plan)
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnEliminar")
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Grupos_Planes_Pago WHERE plan_pago_id = @p0", plan)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub StatementsOfAllFamiliesAreShownFromThePlans()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("CUOTA " & u)
        NewCharge(s.Inscripcion, concepto, 210, Date.Today.AddDays(-3))
        Dim futuro = NewConcept("FUTURO " & u)
        NewCharge(s.Inscripcion, futuro, 90, Date.Today.AddDays(30))
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosPlanesdePago")
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnGeneraEstadosCuenta")
        Dim shown = Application.OpenForms.OfType(Of garsaza.frmReportesShow)().Single()
        Assert.Equal("ESTADO DE CUENTA TODOS", shown.Text)
        Dim text = ReportText(shown)
        Assert.Contains("Familia " & s.Familia & " APELLIDO " & u & " NOMBRE " & u & "  GRUPO " & u, text)
        Assert.Contains("CUOTA " & u, text)
        Assert.DoesNotContain("FUTURO " & u, text)
        shown.Close()
        Finish(main)
    End Sub

    <Fact>
    Public Sub ChargesAreGeneratedFromTheGroupsPlansOnce()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim inscripcion = NewConcept("INSCRIPCION " & u)
        Dim colegiatura = NewConcept("COLEGIATURA " & u)
        For Each p In {New With {.c = inscripcion, .m = 500D, .d = #1/5/2031#}, New With {.c = colegiatura, .m = 650D, .d = #2/5/2031#}}
            Insert("INSERT INTO Grupos_Planes_Pago (plan_pago_dsc, grupo_id, concepto_id, monto, fecha_inicio, fecha_vencimiento) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                   "PLAN " & u, s.Grupo, p.c, p.m, p.d, p.d.AddDays(10))
        Next
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        For run = 1 To 2
            Dialogs.Answer(Fill(Sub(d As Form)
                                    SelectRows(GridOf(d, "Vw_Consulta_InscripcionesUltraGrid"), "inscripcion_id", s.Inscripcion)
                                    Press(d, "btnGenerarCuentasPorCobrar")
                                End Sub),
                           DialogResult.OK)
            Press(f, "btnGenerarCuentaPorCobrar")
            Said("Se ha generado la cuenta por cobrar")
        Next
        Dim made = Charges(s.Inscripcion)
        Assert.Equal({inscripcion, colegiatura}, made.Select(Function(r) CInt(r("concepto_id"))).ToArray())
        Assert.Equal({500D, 650D}, made.Select(Function(r) CDec(r("monto"))).ToArray())
        Assert.Equal({#1/15/2031#, #2/15/2031#}, made.Select(Function(r) CDate(r("fecha_vencimiento"))).ToArray())
        Assert.All(made, Sub(r) Assert.False(IsDBNull(r("plan_pago_id"))))
        Finish(main)
    End Sub

    ' ------------------------------------------------------------------ receivables

    <Fact>
    Public Sub ChargeIsAddedInInstalmentsThenModifiedAndCancelled()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        Assert.IsType(Of garsaza.frmCuentaPorCobrar)(f)
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarAlumno")
                                Assert.Equal(s.Inscripcion, CInt(Find(Of UltraComboEditor)(d, "ListaAlumnos").Value))
                                Find(Of UltraComboEditor)(d, "ListaConceptos").Value = concepto
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 300
                                Find(Of UltraCalendarCombo)(d, "txtFechaInicio").Value = #3/1/2030#
                                Find(Of UltraCalendarCombo)(d, "txtFechaFin").Value = #3/15/2030#
                                Find(Of UltraNumericEditor)(d, "txtCantidadCuotas").Value = 3
                                Find(Of UltraTextEditor)(d, "txtObservaciones").Text = "CUOTAS " & u
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_InscripcionesUltraGrid", "inscripcion_id", s.Inscripcion))
        Press(f, "btnAgregar")
        Said("Se ha realizado el proceso de actualización")
        Dim due = Charges(s.Inscripcion).Select(Function(r) CDate(r("fecha_vencimiento"))).ToArray()
        Assert.Equal({#3/15/2030#, #4/15/2030#, #5/15/2030#}, due)
        Assert.All(Charges(s.Inscripcion), Sub(r)
                                               Assert.Equal(300D, CDec(r("monto")))
                                               Assert.Equal("PP", r("estatus_id"))
                                           End Sub)

        ' The student's filter lists the three instalments; a double click opens one to change it.
        FilterByStudent(f, s.Inscripcion)
        Dim grid = GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid")
        Assert.Equal(3, grid.Rows.Count)
        Dim first = CInt(Charges(s.Inscripcion)(0)("cuenta_por_cobrar_id"))
        Dialogs.Answer(Fill(Sub(d As Form)
                                Assert.Equal(300D, CDec(Find(Of UltraNumericEditor)(d, "txtMonto").Value))
                                Assert.False(Find(Of UltraComboEditor)(d, "ListaConceptos").Enabled)
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 275
                                Press(d, "btnGuardar")
                            End Sub))
        DoubleClick(grid, RowOf(grid, "cuenta_por_cobrar_id", first))
        Assert.Equal(275D, CDec(Scalar("SELECT monto FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", first)))
        Assert.Equal(3, grid.Rows.Count)

        ' Cancelling a charge is a change of its status.
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraComboEditor)(d, "ListaEstatus").Value = "AN"
                                Press(d, "btnGuardar")
                            End Sub))
        DoubleClick(grid, RowOf(grid, "cuenta_por_cobrar_id", first))
        Assert.Equal("AN", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", first))
        Assert.Equal(275D, CDec(Scalar("SELECT monto FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", first)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub ChargeNeedsATargetAndAnAmount()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("LIBROS " & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraComboEditor)(d, "ListaAlumnos").Value = Nothing
                                Find(Of UltraComboEditor)(d, "ListaConceptos").Value = concepto
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 80
                                Press(d, "btnGuardar")
                                Find(Of UltraComboEditor)(d, "ListaAlumnos").Value = s.Inscripcion
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 0
                                Press(d, "btnGuardar")
                                Press(d, "btnSalir")
                            End Sub))
        Press(f, "btnAgregar")
        Said("Debe seleccionar a quien le cargara el concepto")
        Said("El monto no puede ser 0")
        Assert.Empty(Charges(s.Inscripcion))
        Finish(main)
    End Sub

    <Fact>
    Public Sub ChargesAreFilteredByFamilyAndByConcept()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim sibling = NewEnrolment(u & "H", s.Familia)
        Dim cuota = NewConcept("CUOTA " & u)
        Dim bus = NewConcept("BUS " & u)
        NewCharge(s.Inscripcion, cuota, 100, #1/5/2031#)
        NewCharge(sibling.Inscripcion, cuota, 100, #1/5/2031#)
        NewCharge(sibling.Inscripcion, bus, 40, #1/5/2031#)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        Dim grid = GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid")
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarFamilia")
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_FamiliasUltraGrid", "familia_id", s.Familia))
        Press(f, "btnFiltros")
        Assert.Equal(3, grid.Rows.Count)
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraComboEditor)(d, "ListaConceptos").Value = bus
                                Press(d, "btnGuardar")
                            End Sub))
        Press(f, "btnFiltros")
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal(40D, CDec(grid.Rows(0).Cells("monto").Value))
        Finish(main)
    End Sub

    <Fact>
    Public Sub ChargeIsDeleted()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("UNIFORME " & u)
        Dim keep = NewCharge(s.Inscripcion, concepto, 60, #2/1/2031#)
        Dim gone = NewCharge(s.Inscripcion, concepto, 70, #3/1/2031#)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        FilterByStudent(f, s.Inscripcion)
        Dim grid = GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid")
        SelectRows(grid, "cuenta_por_cobrar_id", gone)
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnEliminar")
        Assert.Equal({keep}, Charges(s.Inscripcion).Select(Function(r) CInt(r("cuenta_por_cobrar_id"))).ToArray())
        Assert.Equal(1, grid.Rows.Count)
        Finish(main)
    End Sub

    ''' <summary>
    ''' The "Pagar Cargo" button settles the selected charges with the date and document given in
    ''' frmCuentaPorCobrarCancelaCargo. The designer keeps the button hidden, so it is pressed here
    ''' as the form's own code would once it is shown.
    ''' </summary>
    <Fact>
    Public Sub ChargesArePaidByHand()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("EXCURSION " & u)
        Dim a = NewCharge(s.Inscripcion, concepto, 90, #4/1/2031#)
        Dim b = NewCharge(s.Inscripcion, concepto, 90, #5/1/2031#)
        Dim c = NewCharge(s.Inscripcion, concepto, 90, #6/1/2031#)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        FilterByStudent(f, s.Inscripcion)
        SelectRows(GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid"), "cuenta_por_cobrar_id", a, b)
        Dialogs.Answer(DialogResult.Yes, Fill(Sub(d As Form)
                                                  Find(Of UltraCalendarCombo)(d, "txtFechaPago").Value = #4/2/2031#
                                                  Find(Of UltraTextEditor)(d, "txtDocumentoPago").Text = "BOLETA " & u
                                                  Press(d, "btnGuardar")
                                              End Sub))
        Press(f, "btnPagar")
        For Each id In {a, b}
            Assert.Equal("PA", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", id))
            Assert.Equal("BOLETA " & u, Scalar("SELECT documento_pago FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", id))
            Assert.Equal(#4/2/2031#, CDate(Scalar("SELECT fecha_pago FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", id)).Date)
        Next
        Assert.Equal("PP", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
        Finish(main)
    End Sub

    <Fact>
    Public Sub LateFeesChargeEachOverduePendingChargeOnce()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim cuota = NewConcept("CUOTA MORA " & u, mora:=True)
        Dim libros = NewConcept("LIBROS " & u)
        Dim mora = NewConcept("MORA " & u)
        Dim overdue = NewCharge(s.Inscripcion, cuota, 250, #1/10/2020#)
        NewCharge(s.Inscripcion, cuota, 250, #2/10/2020#, "PA")
        NewCharge(s.Inscripcion, cuota, 250, #2/10/2099#)
        NewCharge(s.Inscripcion, libros, 250, #1/10/2020#)
        Dim before = Scalar("SELECT pct_mora FROM Colegios WHERE colegio_id = (SELECT colegio_id FROM Grupos WHERE grupo_id = @p0)", s.Grupo)
        Scalar("UPDATE Colegios SET pct_mora = 10 WHERE colegio_id = (SELECT colegio_id FROM Grupos WHERE grupo_id = @p0)", s.Grupo)
        Try
            Dim main = Begin()
            Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
            For run = 1 To 2
                Dialogs.Answer(DialogResult.Yes, Fill(Sub(d As Form)
                                                          Find(Of UltraComboEditor)(d, "ListaConceptos").Value = mora
                                                          Find(Of UltraTextEditor)(d, "txtObservaciones").Text = "MORA " & u
                                                          Press(d, "btnGuardar")
                                                      End Sub))
                Press(f, "btnMoras")
                Said("Se ha realizado el proceso de generación de moras")
            Next
            Dim fees = Charges(s.Inscripcion).Where(Function(r) CInt(r("concepto_id")) = mora).ToList()
            Assert.Single(fees)
            Assert.Equal(overdue, CInt(fees(0)("cuenta_mora_id")))
            Assert.Equal(25D, CDec(fees(0)("monto")))
            Assert.Equal("PP", fees(0)("estatus_id"))
            Finish(main)
        Finally
            Scalar("UPDATE Colegios SET pct_mora = @p1 WHERE colegio_id = (SELECT colegio_id FROM Grupos WHERE grupo_id = @p0)", s.Grupo, before)
        End Try
    End Sub

    <Fact>
    Public Sub BankFileListsThePendingChargesFallingDueInTheRange()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("CUOTA " & u)
        Dim due = NewCharge(s.Inscripcion, concepto, 150.5D, #1/10/2031#)
        NewCharge(s.Inscripcion, concepto, 150.5D, #1/20/2031#, "PA")
        NewCharge(s.Inscripcion, concepto, 150.5D, #3/10/2031#)
        Dim other = NewEnrolment(u & "X")
        NewCharge(other.Inscripcion, concepto, 99, #1/10/2031#)
        Dim file = Path.Combine(Path.GetTempPath(), "banco-" & u & ".txt")
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        Dim counted As String = Nothing
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraCalendarCombo)(d, "txtFechaInicio").Value = #1/1/2031#
                                Find(Of UltraCalendarCombo)(d, "txtFechaFin").Value = #1/31/2031#
                                Press(d, "btnBuscarAlumno")
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_AlumnosUltraGrid", "alumno_id", s.Alumno),
                       Fill(Sub(d As Form)
                                counted = AllControls(d).Where(Function(c) c.Name = "lblRegistros").Single().Text
                                Press(d, "btnGuardar")
                            End Sub),
                       file)
        Press(f, "btnArchivoBanco")
        Said("Se ha generado el archivo del banco con 1 registros")
        Assert.StartsWith("Registros: 1 ", counted)
        Assert.Equal({"F" & u & "|A" & u & "|APELLIDO " & u & " NOMBRE " & u & "|CUOTA " & u & "|20310110|150.50|" & due}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
        Finish(main)
    End Sub

    <Fact>
    Public Sub StatementOfAStudentIsShown()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        NewCharge(s.Inscripcion, concepto, 320, #2/10/2031#)
        NewCharge(s.Inscripcion, concepto, 180, #3/10/2031#, "PA")
        NewCharge(s.Inscripcion, concepto, 500, #9/10/2031#)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraCalendarCombo)(d, "txtFechaInicio").Value = #1/1/2031#
                                Find(Of UltraCalendarCombo)(d, "txtFechaFin").Value = #6/30/2031#
                                Press(d, "btnBuscarAlumno")
                                Find(Of UltraOptionSet)(d, "opAgrupado").CheckedIndex = 1
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_AlumnosUltraGrid", "alumno_id", s.Alumno))
        Press(f, "btnImprimirEstadosDeCuenta")
        Dim shown = Application.OpenForms.OfType(Of garsaza.frmReportesShow)().Single()
        Dim text = ReportText(shown)
        Assert.Contains("ESTADO DE CUENTA POR ALUMNO", text)
        Assert.Contains("COLEGIATURA " & u, text)
        Assert.Contains("Monto: 320", text)
        Assert.Contains("Monto: 180", text)
        Assert.DoesNotContain("Monto: 500", text)
        Assert.Contains("Saldo pendiente: 320", text)
        shown.Close()
        Finish(main)
    End Sub

    <Fact>
    Public Sub ValidDocumentIsSetOnTheReceiptThatPaidACharge()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("CUOTA " & u)
        Dim charge = NewCharge(s.Inscripcion, concepto, 100, #1/10/2031#)
        Dim receipt = NewDocument(u, "RE", 100, s, charge)
        Dim active = Insert("INSERT INTO Documentos_Validos (numero_documento, fecha_documento, monto, estatus_id) VALUES (@p0, @p1, 100, 'AC')", "DV" & u, Date.Today)
        Insert("INSERT INTO Documentos_Validos (numero_documento, fecha_documento, monto, estatus_id) VALUES (@p0, @p1, 100, 'IN')", "DI" & u, Date.Today)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        FilterByStudent(f, s.Inscripcion)
        SelectRows(GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid"), "cuenta_por_cobrar_id", charge)
        Dialogs.Answer(DialogResult.Yes, "DI" & u)
        Press(f, "btnActualizaDocumentoValido")
        Said("El documento no esta activo")
        Assert.Null(Scalar("SELECT documento_id FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", receipt))
        SelectRows(GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid"), "cuenta_por_cobrar_id", charge)
        Dialogs.Answer(DialogResult.Yes, "DV" & u)
        Press(f, "btnActualizaDocumentoValido")
        Said("Ha terminado el proceso de actualización")
        Assert.Equal(active, CInt(Scalar("SELECT documento_id FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", receipt)))
        Assert.Equal("DV" & u, GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid").Rows(0).Cells("numero_documento").Value)
        Finish(main)
    End Sub

    ' ------------------------------------------------------------------ invoices and receipts

    <Fact>
    Public Sub ReceiptIsIssuedForAStudentsChargesWithFourPayments()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim empresa = NewCompany(u)
        Dim concepto = NewConcept("COLEGIATURA " & u, empresa, "RE")
        Dim c1 = NewCharge(s.Inscripcion, concepto, 300, Date.Today.AddDays(-5))
        Dim c2 = NewCharge(s.Inscripcion, concepto, 200, Date.Today.AddDays(5))
        Dim c3 = NewCharge(s.Inscripcion, concepto, 100, Date.Today)
        Dim c4 = NewCharge(s.Inscripcion, concepto, 400, Date.Today.AddDays(60))
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Assert.IsType(Of garsaza.frmFacturasRecibos)(f)
        Dim saldos As New List(Of Decimal)
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarAlumno")
                                Dim g = GridOf(d, "gDatosCuentaPorCobrar")
                                Assert.Equal(3, g.Rows.Count)
                                Assert.Equal(600D, CDec(Find(Of UltraNumericEditor)(d, "txtTotalaPagar").Value))
                                SelectRows(g, "cuenta_por_cobrar_id", c3)
                                Press(d, "btnEliminarDetalle")
                                Assert.Equal(2, g.Rows.Count)
                                Assert.Equal(500D, CDec(Find(Of UltraNumericEditor)(d, "txtTotalaPagar").Value))
                                Pay(d, 1, "EFECTIVO", 100)
                                saldos.Add(CDec(Find(Of UltraNumericEditor)(d, "txtSaldo").Value))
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
        Assert.Equal({400D, 0D}, saldos)
        Dim doc = Table("SELECT * FROM Facturas_Recibos_Encabezado WHERE empresa_id = @p0", empresa)
        Assert.Equal(1, doc.Rows.Count)
        Dim h = doc.Rows(0)
        Assert.Equal("RE", h("tipo_doc_id"))
        Assert.Equal("RE" & u, h("serie"))
        Assert.Equal(1D, CDec(h("no_documento")))
        Assert.Equal(500D, CDec(h("total")))
        Assert.Equal(s.Alumno, CInt(h("alumno_id")))
        Assert.Equal(s.Familia, CInt(h("familia_id")))
        Assert.Equal("FACTURA " & u, h("documento_nombre"))
        Assert.Equal("NIT" & u, h("documento_nit"))
        Dim id = CInt(h("transaccion_id"))
        Dim pagos = Table("SELECT p.monto, f.forma_pago_dsc, p.referencia FROM Facturas_Recibos_Pagos p INNER JOIN Soporte_Formas_Pago f ON f.forma_pago_id = p.forma_pago_id WHERE p.transaccion_id = @p0 ORDER BY p.pago_id", id)
        Assert.Equal({100D, 150D, 200D, 50D}, pagos.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("monto"))).ToArray())
        Assert.Equal({"EFECTIVO", "CHEQUE", "TARJETA DE CREDITO", "DEPOSITO"}, pagos.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("forma_pago_dsc"))).ToArray())
        Assert.Equal("CHEQUE " & u, pagos.Rows(1)("referencia"))
        For Each c In {c1, c2}
            Assert.Equal("PA", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
            Assert.Equal("RE" & u & "-1", Scalar("SELECT documento_pago FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
            Assert.Equal(id, CInt(Scalar("SELECT transaccion_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c)))
        Next
        For Each c In {c3, c4}
            Assert.Equal("PP", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
        Next
        Assert.Equal(2, CInt(Scalar("SELECT count(*) FROM Facturas_Recibos_Detalle WHERE transaccion_id = @p0", id)))
        Assert.Equal(1D, CDec(Scalar("SELECT no_en_uso FROM Empresas_Resoluciones WHERE empresa_id = @p0 AND tipo_doc_id = 'RE'", empresa)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub FamilyIsInvoicedAndGivenAReceiptCertifiedAndPrinted()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim sibling = NewEnrolment(u & "H", s.Familia)
        Dim empresa = NewCompany(u)
        Dim colegiatura = NewConcept("COLEGIATURA " & u, empresa, "FV")
        Dim carnet = NewConcept("CARNET " & u, empresa, "RE")
        NewCharge(s.Inscripcion, colegiatura, 250, Date.Today)
        NewCharge(sibling.Inscripcion, colegiatura, 150, Date.Today)
        NewCharge(sibling.Inscripcion, carnet, 80, Date.Today)
        Dim spool = SpoolFolder(u)
        Dim shown As New List(Of String)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dim report = Fill(Sub(r As Form)
                              shown.Add(ReportText(r))
                              r.Close()
                          End Sub)
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarFamilia")
                                Assert.Equal(3, GridOf(d, "gDatosCuentaPorCobrar").Rows.Count)
                                Assert.Equal("FACTURA " & u, Find(Of UltraTextEditor)(d, "txtEncargadoCuenta").Text)
                                Pay(d, 1, "EFECTIVO", 480)
                                Assert.Equal(0D, CDec(Find(Of UltraNumericEditor)(d, "txtSaldo").Value))
                                Press(d, "btnGuardar")
                                Press(d, "btnSalir")
                            End Sub),
                       PickRow("Vw_Consulta_FamiliasUltraGrid", "familia_id", s.Familia),
                       DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.OK, report, DialogResult.OK, report)
        Press(f, "btnAgregar")
        Said("Se imprimira en:GARSAZA")
        Dim docs = Table("SELECT * FROM Facturas_Recibos_Encabezado WHERE empresa_id = @p0 ORDER BY tipo_doc_id", empresa).Rows.Cast(Of DataRow)().ToList()
        Assert.Equal({"FV", "RE"}, docs.Select(Function(r) CStr(r("tipo_doc_id"))).ToArray())
        Assert.Equal({400D, 80D}, docs.Select(Function(r) CDec(r("total"))).ToArray())
        Assert.All(docs, Sub(r) Assert.Equal(s.Familia, CInt(r("familia_id"))))
        Assert.All(docs, Sub(r) Assert.Equal(1D, CDec(r("no_documento"))))
        ' The invoice is certified when it is issued; a receipt is not sent to the certifier.
        Assert.False(IsDBNull(docs(0)("Fel_Documento")))
        Assert.True(IsDBNull(docs(1)("Fel_Documento")))
        Assert.Equal(480D, CDec(Scalar("SELECT sum(p.monto) FROM Facturas_Recibos_Pagos p INNER JOIN Facturas_Recibos_Encabezado h ON h.transaccion_id = p.transaccion_id WHERE h.empresa_id = @p0", empresa)))

        ' The invoice goes to the printer (a spool file); the receipt is only shown.
        Assert.Equal(2, shown.Count)
        Dim printed = Directory.GetFiles(spool, "ReporteFactura-*.txt")
        Assert.Single(printed)
        Dim text = IO.File.ReadAllText(printed(0))
        Assert.Contains("Printer: GARSAZA", text)
        Assert.Contains("serie: FV" & u, text)
        Assert.Contains("documento_nit: NIT" & u, text)
        Assert.Contains("concepto_dsc: COLEGIATURA " & u, text)
        Assert.Contains("total_detalle: 250.00", text)
        Assert.Contains("total_detalle: 150.00", text)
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
                                Find(Of UltraCheckEditor)(d, "checkCobrarTercero").Checked = True
                                Find(Of UltraComboEditor)(d, "ListaConceptos").Value = concepto
                                Find(Of UltraTextEditor)(d, "txtNit").Text = "CF"
                                Find(Of UltraTextEditor)(d, "txtEncargadoCuenta").Text = "TERCERO " & u
                                Find(Of UltraTextEditor)(d, "txtDireccion").Text = "ZONA 1"
                                Find(Of UltraTextEditor)(d, "txtEmail").Text = "tercero@correo.com"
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
                                Press(d, "btnGuardar")
                                Press(d, "btnBuscarAlumno")
                                Press(d, "btnGuardar")
                                SelectRows(GridOf(d, "gDatosCuentaPorCobrar"), "cuenta_por_cobrar_id", c2)
                                Press(d, "btnEliminarDetalle")
                                Pay(d, 1, "EFECTIVO", 100)
                                Press(d, "btnGuardar")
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
        Dim invoice = NewDocument(u, "FV", 125, s, NewCharge(s.Inscripcion, concepto, 125, Date.Today), nit:="")
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dim grid = GridOf(f, "Vw_Consulta_Facturas_RecibosUltraGrid")
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnCertificar")
        Assert.Null(Scalar("SELECT Fel_Documento FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice))
        Assert.StartsWith("RECHAZADO", CStr(Scalar("SELECT Fel_Response FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice)))
        SelectRows(grid, "transaccion_id", invoice)
        Dialogs.Answer(DialogResult.Yes, "1234567-8")
        Press(f, "btnActualizarNit")
        Said("Se ha actualizado el documento")
        Assert.Equal("1234567-8", Scalar("SELECT documento_nit FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice))
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnCertificar")
        Dim autorizacion = Scalar("SELECT Fel_Documento FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice)
        Assert.NotNull(autorizacion)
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
        Scalar("UPDATE Facturas_Recibos_Encabezado SET Fel_Documento = @p1 WHERE transaccion_id = @p0", invoice, "AUT-" & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dim grid = GridOf(f, "Vw_Consulta_Facturas_RecibosUltraGrid")
        SelectRows(grid, "transaccion_id", receipt, invoice)
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnEliminar")
        Assert.Equal(2, Dialogs.Messages.Where(Function(m) m = "Se ha certificado la Anulación").Count())
        For Each id In {receipt, invoice}
            Assert.Equal("AN", Scalar("SELECT estatus_id FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", id))
        Next
        Assert.StartsWith("ANULADO AUT-" & u, CStr(Scalar("SELECT Fel_Anulacion FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", invoice)))
        For Each c In {c1, c2}
            Assert.Equal("PP", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
            Assert.Null(Scalar("SELECT documento_pago FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
        Next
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
        Dim other = NewEnrolment(u & "X")
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim mine = NewDocument(u, "RE", 100, s, NewCharge(s.Inscripcion, concepto, 100, Date.Today))
        NewDocument(u & "X", "RE", 100, other, NewCharge(other.Inscripcion, concepto, 100, Date.Today))
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        Dim grid = GridOf(f, "Vw_Consulta_Facturas_RecibosUltraGrid")
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarFamilia")
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_FamiliasUltraGrid", "familia_id", s.Familia))
        Press(f, "btnFiltros")
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal(mine, CInt(grid.Rows(0).Cells("transaccion_id").Value))
        Dim file = Path.Combine(Path.GetTempPath(), "documentos-" & u & ".xlsx")
        Dialogs.Answer(file)
        Press(f, "btnExportarExcel")
        Assert.True(IO.File.Exists(file) AndAlso New FileInfo(file).Length > 0)
        IO.File.Delete(file)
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
        Dialogs.Answer(DialogResult.OK, Fill(Sub(r As Form)
                                                 text = ReportText(r)
                                                 r.Close()
                                             End Sub))
        Press(f, "btnImprimir")
        Said("Se imprimira en:GARSAZA")
        Assert.Contains("RECIBO", text)
        Assert.Contains("documento_nombre: FACTURA " & u, text)
        Assert.Contains("concepto_dsc: COLEGIATURA " & u, text)
        Assert.Contains("total: 175.00", text)

        SelectRows(grid, "transaccion_id", receipt)
        Dialogs.Answer(DialogResult.Yes, "familia@correo.com")
        Press(f, "btnSendEmail")
        Said("Ha fallado el envío del correo por lo siguiente:")
        Assert.Contains("license", Dialogs.Last)
        Assert.DoesNotContain("El email fue enviado de forma exitosa!", Dialogs.Messages)
        Finish(main)
    End Sub

    ' ------------------------------------------------------------------ credit notes

    <Fact>
    Public Sub CreditNoteIsAddedToAnInvoiceAndCertified()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim invoice = NewDocument(u, "FV", 400, s, NewCharge(s.Inscripcion, concepto, 400, Date.Today))
        Scalar("UPDATE Facturas_Recibos_Encabezado SET Fel_Documento = @p1 WHERE transaccion_id = @p0", invoice, "AUT-" & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpNotasdeCredito")
        Assert.IsType(Of garsaza.frmNotasCredito)(f)
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnFacturas")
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
        Assert.Equal("NC" & u, n("nota_serie"))
        Assert.Equal(1D, CDec(n("nota_numero")))
        Assert.Equal(150D, CDec(n("nota_monto")))
        Assert.Equal("DESCUENTO " & u, n("nota_observaciones"))
        Assert.False(IsDBNull(n("Fel_Documento")))
        Assert.Contains("REFERENCIA AUT-" & u, CStr(n("Fel_Message")))
        Dim grid = GridOf(f, "Vw_Consulta_Notas_CreditoUltraGrid")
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
        Scalar("INSERT INTO Facturas_Notas_Credito (empresa_id, nota_fecha, nota_serie, nota_numero, nota_monto, no_factura, serie, transaccion_id) VALUES (@p0, @p1, @p2, 1, 10, 1, @p3, @p4)",
               empresa, Date.Now, "NC" & u, "FV" & u, invoice)
        Dim main = Begin()
        Dim f = Tool(main, "grpNotasdeCredito")
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnFacturas")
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
        Assert.Equal(1, CInt(Scalar("SELECT count(*) FROM Facturas_Notas_Credito WHERE empresa_id = @p0", empresa)))
        Finish(main)
    End Sub

    ' ------------------------------------------------------------------ bank movements and cheques

    <Fact>
    Public Sub ChequeIsWrittenWithBalancedAccountingLinesAndPrinted()
        Dim u = Unique()
        Dim b = NewBankAccount(u)
        Dim spool = SpoolFolder(u)
        Dim main = Begin()
        Dim f = Tool(main, "grpGastosCheques")
        Assert.IsType(Of garsaza.frmBancosMovimientos)(f)
        Dim proposed As Object = Nothing
        Dim shown As String = Nothing
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraComboEditor)(d, "ListaBeneficiarios").Value = b.Tercero
                                Choose(Find(Of UltraComboEditor)(d, "ListaCuentasBancarias"), b.Cuenta)
                                proposed = Find(Of UltraNumericEditor)(d, "txtNoDocumento").Value
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 750
                                Find(Of UltraTextEditor)(d, "txtObservaciones").Text = "PAGO " & u
                                Press(d, "btnCargarCuenta")
                                Dim g = GridOf(d, "gDatosCuentasContables")
                                Assert.Equal(1, g.Rows.Count)
                                Assert.Equal("B" & u, g.Rows(0).Cells("cuenta_contable_id").Value)
                                Assert.Equal(750D, CDec(g.Rows(0).Cells("HABER").Value))
                                Assert.Equal(750D, CDec(Find(Of UltraNumericEditor)(d, "txtSaldo").Value))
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
        Dim lines = Table("SELECT cuenta_contable_id, DEBE, HABER FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @p0 ORDER BY cuenta_contable_id", m("banco_movimiento_id"))
        Assert.Equal({"B" & u & " 0.00 750.00", "G" & u & " 750.00 0.00"},
                     lines.Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & CDec(r(1)).ToString("0.00", Globalization.CultureInfo.InvariantCulture) & " " & CDec(r(2)).ToString("0.00", Globalization.CultureInfo.InvariantCulture)).ToArray())
        Assert.Equal(101D, CDec(Scalar("SELECT correlativo FROM Bancos_Cuentas WHERE cuenta_id = @p0", b.Cuenta)))
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Det_Temp WHERE transaccion = @p0", m("transaccion"))))
        Dim printed = Directory.GetFiles(spool, "FormatoVoucherBravaVio-*.txt")
        Assert.Single(printed)
        Dim text = IO.File.ReadAllText(printed(0))
        Assert.Contains("NombreProveedor: TERCERO " & u, text)
        Assert.Contains("Monto: 750.00", text)
        Assert.Contains("DEBE: 750.00", text)
        Assert.Contains("letras: SETECIENTOS CINCUENTA CON 00/100", text)
        Assert.Contains("NombreProveedor: TERCERO " & u, shown)
        Dim grid = GridOf(f, "Vw_Consulta_Movimientos_BancosUltraGrid")
        Assert.Equal("TERCERO " & u, RowOf(grid, "banco_movimiento_id", m("banco_movimiento_id")).Cells("tercero_dsc").Value)
        Finish(main)
    End Sub

    <Fact>
    Public Sub ChequeNeedsABeneficiaryAnAccountAnAmountAndLines()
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
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Enc WHERE cuenta_id = @p0", b.Cuenta)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub MovementIsCopiedAndTheCopyReprintedAndDeleted()
        Dim u = Unique()
        Dim b = NewBankAccount(u)
        Dim original = NewMovement(b, 120, 320)
        Dim spool = SpoolFolder(u)
        Dim main = Begin()
        Dim f = Tool(main, "grpGastosCheques")
        Dim grid = GridOf(f, "Vw_Consulta_Movimientos_BancosUltraGrid")
        SelectRows(grid, "banco_movimiento_id", original)
        Dialogs.Answer(DialogResult.OK, "205")
        Press(f, "btnCopiar")
        Said("Se ha copiado el registro")
        Dim copy = CInt(Scalar("SELECT banco_movimiento_id FROM Bancos_Movimientos_Enc WHERE cuenta_id = @p0 AND no_documento = 205", b.Cuenta))
        Assert.Equal(320D, CDec(Scalar("SELECT monto FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @p0", copy)))
        Assert.Equal("AC", Scalar("SELECT estatus_id FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @p0", copy))
        Assert.Equal(2, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @p0", copy)))

        SelectRows(grid, "banco_movimiento_id", copy)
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
        Assert.Equal(2, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @p0", original)))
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
        Dim lines = 0
        Dialogs.Answer(Fill(Sub(d As Form)
                                lines = GridOf(d, "gDatosCuentasContables").Rows.Count
                                Assert.Equal(45.5D, CDec(Find(Of UltraNumericEditor)(d, "txtMonto").Value))
                                Assert.Equal(0D, CDec(Find(Of UltraNumericEditor)(d, "txtSaldo").Value))
                                Assert.False(Find(Of Control)(d, "btnGuardar").Enabled)
                                Press(d, "btnSalir")
                            End Sub))
        DoubleClick(grid, RowOf(grid, "banco_movimiento_id", movement))
        Assert.Equal(2, lines)

        SelectRows(grid, "banco_movimiento_id", movement)
        Dialogs.Answer(DialogResult.OK)
        Press(f, "btnAnularDocumento")
        Said("Se ha anulado el registro")
        Assert.Equal("AN", Scalar("SELECT estatus_id FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @p0", movement))
        Assert.Equal("ANULADO", RowOf(grid, "banco_movimiento_id", movement).Cells("estatus_dsc").Value)
        Assert.Equal(2, CInt(Scalar("SELECT count(*) FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @p0", movement)))

        Dim file = Path.Combine(Path.GetTempPath(), "cheques-" & u & ".xlsx")
        Dialogs.Answer(file)
        Press(f, "btnExportar")
        Assert.True(IO.File.Exists(file) AndAlso New FileInfo(file).Length > 0)
        IO.File.Delete(file)
        Finish(main)
    End Sub

    ' ------------------------------------------------------------------ helpers

    Private Shared ReadOnly Property ConnectionString As String
        Get
            Return ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString
        End Get
    End Property

    ''' <summary>Runs one statement with @p0, @p1, ... bound to the values and returns its first value.</summary>
    Friend Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using cn As New SqlConnection(ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
                Next
                Dim v = cmd.ExecuteScalar()
                Return If(TypeOf v Is DBNull, Nothing, v)
            End Using
        End Using
    End Function

    ''' <summary>Inserts a row and returns its identity.</summary>
    Friend Shared Function Insert(sql As String, ParamArray values As Object()) As Integer
        Return CInt(Scalar(sql & "; SELECT SCOPE_IDENTITY()", values))
    End Function

    Friend Shared Function Unique() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8).ToUpperInvariant()
    End Function

    Friend Shared Function NewGroup(name As String) As Integer
        Return Insert("INSERT INTO Grupos (grupo_dsc, ciclo_id, colegio_id) VALUES (@p0, (SELECT min(ciclo_id) FROM Ciclos WHERE estatus_id = 'AC'), (SELECT min(colegio_id) FROM Colegios))", name)
    End Function

    ''' <summary>A family, one of its students and the student's active enrolment in a new group.</summary>
    Friend Class Enrolment
        Public Familia As Integer
        Public Alumno As Integer
        Public Grupo As Integer
        Public Inscripcion As Integer
    End Class

    ''' <summary>
    ''' A student (code A+u, named APELLIDO u NOMBRE u) enrolled in a new group of the active cycle,
    ''' in a new family (code F+u, invoiced to FACTURA u, tax id NIT+u) unless one is given.
    ''' </summary>
    Friend Shared Function NewEnrolment(u As String, Optional familia As Integer = 0) As Enrolment
        Dim e As New Enrolment
        e.Familia = If(familia <> 0, familia, Insert("INSERT INTO Familias (codigo_alterno, padre_nombres, madre_nombres, factura_nombre, factura_nit, factura_direccion) VALUES (@p0, @p1, @p2, @p3, @p4, 'CIUDAD')",
                                                     "F" & u, "PADRE " & u, "MADRE " & u, "FACTURA " & u, "NIT" & u))
        e.Alumno = Insert("INSERT INTO Alumnos (familia_id, codigo_alterno, alumno_nombres, alumno_apellidos) VALUES (@p0, @p1, @p2, @p3)",
                          e.Familia, "A" & u, "NOMBRE " & u, "APELLIDO " & u)
        e.Grupo = NewGroup("GRUPO " & u)
        e.Inscripcion = Insert("INSERT INTO Alumnos_Inscripciones (alumno_id, grupo_id, seccion, estatus_id) VALUES (@p0, @p1, 'A', 'AC')", e.Alumno, e.Grupo)
        Return e
    End Function

    ''' <summary>A charge of the enrolment due on that day (starting 10 days before).</summary>
    Friend Shared Function NewCharge(inscripcion As Integer, concepto As Integer, monto As Decimal, vence As Date, Optional estatus As String = "PP") As Integer
        Return Insert("INSERT INTO Alumnos_Plan_Pagos (inscripcion_id, concepto_id, monto, fecha_inicio, fecha_vencimiento, estatus_id) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                      inscripcion, concepto, monto, vence.AddDays(-10), vence, estatus)
    End Function

    ''' <summary>The charges of an enrolment in the order they fall due.</summary>
    Friend Shared Function Charges(inscripcion As Integer) As List(Of DataRow)
        Return Table("SELECT * FROM Alumnos_Plan_Pagos WHERE inscripcion_id = @p0 ORDER BY fecha_vencimiento, cuenta_por_cobrar_id", inscripcion).Rows.Cast(Of DataRow)().ToList()
    End Function

    Friend Shared Function Table(sql As String, ParamArray values As Object()) As DataTable
        Using cn As New SqlConnection(ConnectionString)
            Using cmd As New SqlCommand(sql, cn)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
                Next
                Dim t As New DataTable
                Using a As New SqlDataAdapter(cmd)
                    a.Fill(t)
                End Using
                Return t
            End Using
        End Using
    End Function

    ''' <summary>A company (EMPRESA u, tax id E+u) with a numbering range 1 to 3 of each document type (series FVu, REu, NCu).</summary>
    Friend Shared Function NewCompany(u As String) As Integer
        Dim empresa = Insert("INSERT INTO Empresas (empresa_dsc, empresa_nit, empresa_direccion) VALUES (@p0, @p1, 'CIUDAD')", "EMPRESA " & u, "E" & u)
        For Each tipo In {"FV", "RE", "NC"}
            Insert("INSERT INTO Empresas_Resoluciones (empresa_id, resolucion_dsc, fecha_autorizacion, serie, no_inicial, no_final, tipo_doc_id, estatus_id, impresora, nombre_papel) VALUES (@p0, @p1, @p2, @p3, 1, 3, @p4, 'AC', @p5, 'Carta')",
                   empresa, "RESOLUCION " & tipo & " " & u, #1/1/2025#, tipo & u, tipo, "GARSAZA")
        Next
        Return empresa
    End Function

    ''' <summary>
    ''' An invoice or receipt of today (number 1 of a new company's range) that paid the charge, as
    ''' the cashier's form leaves it.
    ''' </summary>
    Friend Shared Function NewDocument(u As String, tipo As String, total As Decimal, e As Enrolment, charge As Integer, Optional nit As String = "CF") As Integer
        Dim empresa = NewCompany(u)
        Dim resolucion = CInt(Scalar("SELECT resolucion_id FROM Empresas_Resoluciones WHERE empresa_id = @p0 AND tipo_doc_id = @p1", empresa, tipo))
        Scalar("UPDATE Empresas_Resoluciones SET no_en_uso = 1 WHERE resolucion_id = @p0", resolucion)
        Dim concepto = CInt(Scalar("SELECT concepto_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", charge))
        Dim id = Insert("INSERT INTO Facturas_Recibos_Encabezado (fecha, familia_id, alumno_id, resolucion_id, empresa_id, tipo_doc_id, serie, no_documento, documento_nombre, documento_nit, usuario_id, estatus_id, total, transaccion) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 1, @p7, @p8, 1, 'AC', @p9, @p10)",
                        Date.Now, e.Familia, e.Alumno, resolucion, empresa, tipo, tipo & u, "FACTURA " & u, nit, total, "T" & u)
        Scalar("INSERT INTO Facturas_Recibos_Detalle (transaccion_id, cuenta_por_cobrar_id, inscripcion_id, alumno_id, concepto_id, monto) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
               id, charge, e.Inscripcion, e.Alumno, concepto, total)
        Scalar("UPDATE Alumnos_Plan_Pagos SET estatus_id = 'PA', fecha_pago = @p1, documento_pago = @p2, transaccion_id = @p3 WHERE cuenta_por_cobrar_id = @p0",
               charge, Date.Now, tipo & u & "-1", id)
        Return id
    End Function

    ''' <summary>Filters frmCuentaPorCobrar on one enrolment through frmConsultaFiltros.</summary>
    Friend Shared Sub FilterByStudent(f As Form, inscripcion As Integer)
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarAlumno")
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_InscripcionesUltraGrid", "inscripcion_id", inscripcion))
        Press(f, "btnFiltros")
    End Sub

    ''' <summary>The text a report window shows.</summary>
    Friend Shared Function ReportText(f As Form) As String
        Return String.Join(vbLf, AllControls(f).OfType(Of TextBox)().Select(Function(t) t.Text))
    End Function

    ''' <summary>Fills payment n (1 to 4) of frmFacturasRecibosAddShort.</summary>
    Friend Shared Sub Pay(d As Form, n As Integer, forma As String, monto As Decimal, Optional referencia As String = "")
        Find(Of UltraComboEditor)(d, "ListaFormaPago" & n).Value = CInt(Scalar("SELECT forma_pago_id FROM Soporte_Formas_Pago WHERE forma_pago_dsc = @p0", forma))
        Find(Of UltraNumericEditor)(d, "txtMontoPago" & n).Value = monto
        Find(Of UltraTextEditor)(d, "txtReferencia" & n).Text = referencia
    End Sub

    ''' <summary>A new folder for the report stand-in's printer spool files.</summary>
    Friend Shared Function SpoolFolder(u As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "spool-" & u)
        Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("REPORT_SPOOL_FOLDER", folder)
        Return folder
    End Function

    ''' <summary>A bank account with its accounting account, an expense account and a beneficiary.</summary>
    Friend Class BankAccount
        Public Cuenta As Integer
        Public Tercero As Integer
        Public Banco As String
        Public Gasto As String
    End Class

    ''' <summary>
    ''' Bank BANCO u, account CUENTA u (number u, accounting account B+u, next cheque 100, printed on
    ''' GARSAZA), expense account G+u (GASTO u) and beneficiary TERCERO u.
    ''' </summary>
    Friend Shared Function NewBankAccount(u As String) As BankAccount
        Dim b As New BankAccount With {.Banco = "B" & u, .Gasto = "G" & u}
        Scalar("INSERT INTO Cuentas_Contables (cuenta_contable_id, cuenta_contable_dsc, tipo) VALUES (@p0, @p1, 'Detalle')", b.Banco, "BANCO " & u)
        Scalar("INSERT INTO Cuentas_Contables (cuenta_contable_id, cuenta_contable_dsc, tipo) VALUES (@p0, @p1, 'Detalle')", b.Gasto, "GASTO " & u)
        Dim banco = Insert("INSERT INTO Bancos (banco_dsc) VALUES (@p0)", "BANCO " & u)
        b.Cuenta = Insert("INSERT INTO Bancos_Cuentas (cuenta_dsc, cuenta_no, banco_id, cuenta_contable_id, impresora, correlativo) VALUES (@p0, @p1, @p2, @p3, 'GARSAZA', 100)",
                          "CUENTA " & u, u, banco, b.Banco)
        b.Tercero = Insert("INSERT INTO Bancos_Terceros (tercero_dsc) VALUES (@p0)", "TERCERO " & u)
        Return b
    End Function

    ''' <summary>A cheque of the account with its two balanced accounting lines, as frmBancosMovimientosAddShort leaves it.</summary>
    Friend Shared Function NewMovement(b As BankAccount, numero As Integer, monto As Decimal) As Integer
        Dim id = Insert("INSERT INTO Bancos_Movimientos_Enc (fecha, tercero_id, monto, observaciones, cuenta_id, no_documento, transaccion, estatus_id) VALUES (@p0, @p1, @p2, 'PAGO', @p3, @p4, @p5, 'AC')",
                        Date.Now, b.Tercero, monto, b.Cuenta, numero, "T" & b.Banco)
        Scalar("INSERT INTO Bancos_Movimientos_Det (banco_movimiento_id, cuenta_contable_id, DEBE, HABER) VALUES (@p0, @p1, 0, @p2)", id, b.Banco, monto)
        Scalar("INSERT INTO Bancos_Movimientos_Det (banco_movimiento_id, cuenta_contable_id, DEBE, HABER) VALUES (@p0, @p1, @p2, 0)", id, b.Gasto, monto)
        Return id
    End Function

    ''' <summary>Picks a value in a combo as a person does (the combo reports the choice as committed).</summary>
    Friend Shared Sub Choose(combo As UltraComboEditor, value As Object)
        combo.Value = value
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(combo, New Object() {EventArgs.Empty})
        Pump()
    End Sub

    ''' <summary>
    ''' Types "column, text" pairs into the grid's add row (a drop-down cell takes the item shown
    ''' with that text) and leaves the row, as a person does.
    ''' </summary>
    Friend Shared Sub TypeNewRow(grid As UltraGrid, ParamArray cells As String())
        Dim view As DataGridView = grid
        Assert.True(view.NewRowIndex >= 0, "the grid offers no add row")
        Dim index = view.NewRowIndex
        For i = 0 To cells.Length - 1 Step 2
            view.CurrentCell = view.Rows(index).Cells(cells(i))
            Assert.True(view.BeginEdit(True), "cell " & cells(i) & " does not take input")
            Dim box = TryCast(view.EditingControl, ComboBox)
            If box IsNot Nothing Then
                box.SelectedIndex = box.FindStringExact(cells(i + 1))
                Assert.True(box.SelectedIndex >= 0, "no " & cells(i + 1) & " in the list of " & cells(i))
            Else
                view.EditingControl.Text = cells(i + 1)
            End If
            view.NotifyCurrentCellDirty(True)
            view.EndEdit()
            Pump()
        Next
        view.CurrentCell = view.Rows(view.NewRowIndex).Cells(view.CurrentCell.ColumnIndex)
        Pump()
    End Sub

    Friend Shared Function NewConcept(name As String, Optional empresa As Object = Nothing, Optional tipoDoc As Object = Nothing, Optional mora As Boolean = False) As Integer
        Return Insert("INSERT INTO Conceptos (concepto_dsc, concepto_caja, sujeto_mora, emite_documento, empresa_id, tipo_doc_id) VALUES (@p0, @p0, @p1, @p2, @p3, @p4)",
                      name, mora, empresa IsNot Nothing, empresa, tipoDoc)
    End Function

    ''' <summary>Clicks a button or a tool strip button of the form by its name.</summary>
    Friend Shared Sub Press(form As Control, name As String)
        Dim found = form.Controls.Find(name, True)
        If found.Length > 0 Then
            CType(found(0), Object).PerformClick()
        Else
            Dim item = AllControls(form).OfType(Of ToolStrip)().SelectMany(Function(s) s.Items.Find(name, True)).FirstOrDefault()
            Assert.True(item IsNot Nothing, "no button " & name & " on " & form.Name)
            item.PerformClick()
        End If
        Pump()
    End Sub

    Friend Shared Function AllControls(parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each c As Control In parent.Controls
            all.Add(c)
            all.AddRange(AllControls(c))
        Next
        Return all
    End Function

    Friend Shared Function GridOf(form As Control, name As String) As UltraGrid
        Return Find(Of UltraGrid)(form, name)
    End Function

    Friend Shared Function RowOf(grid As UltraGrid, key As String, value As Object) As UltraGridRow
        For i = 0 To grid.Rows.Count - 1
            If Equals(Convert.ToString(grid.Rows(i).Cells(key).Value), Convert.ToString(value)) Then Return grid.Rows(i)
        Next
        Assert.True(False, "no row with " & key & " = " & Convert.ToString(value) & " in " & grid.Name & " (" & grid.Rows.Count & " rows: " &
                    String.Join(",", Enumerable.Range(0, Math.Min(grid.Rows.Count, 20)).Select(Function(i) Convert.ToString(grid.Rows(i).Cells(key).Value))) & ")" & 
                    If(TypeOf grid.DataSource Is BindingSource, " source " & CType(grid.DataSource, BindingSource).Count, "") & " dgv " & CType(grid, DataGridView).Rows.Count)
        Return Nothing
    End Function

    ''' <summary>Selects the rows whose cell key holds one of the values, as a click on the row header does.</summary>
    Friend Shared Sub SelectRows(grid As UltraGrid, key As String, ParamArray values As Object())
        Dim view As DataGridView = grid
        view.ClearSelection()
        For Each v In values
            Dim r = RowOf(grid, key, v)
            view.Rows(r.Index).Selected = True
            view.CurrentCell = view.Rows(r.Index).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
            view.Rows(r.Index).Selected = True
        Next
        For Each v In values
            view.Rows(RowOf(grid, key, v).Index).Selected = True
        Next
    End Sub

    ''' <summary>Double clicks a row of the grid.</summary>
    Friend Shared Sub DoubleClick(grid As UltraGrid, row As UltraGridRow)
        Dim view As DataGridView = grid
        Dim column = view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(grid, New Object() {New DataGridViewCellEventArgs(column, row.Index)})
        Pump()
    End Sub

    ''' <summary>
    ''' An answer for one of the program's modal forms. A failure inside it is kept (and the form
    ''' closed) so that the test reports it instead of leaving the form open.
    ''' </summary>
    Friend Shared Function Fill(action As Action(Of Form)) As Action(Of Form)
        Return Sub(d As Form)
                   Try
                       action(d)
                   Catch ex As Exception
                       Failures.Add(d.Name & ": " & ex.Message)
                       d.Close()
                   End Try
               End Sub
    End Function

    Friend Shared ReadOnly Failures As New List(Of String)

    ''' <summary>Logs in as the administrator with no failure kept from an earlier test.</summary>
    Friend Shared Function Begin() As garsaza.frmMain
        Failures.Clear()
        Return Login()
    End Function

    ''' <summary>Checks the program showed this message (and tells what it showed instead).</summary>
    Friend Shared Sub Said(text As String)
        Assert.True(Dialogs.Messages.Contains(text), "expected """ & text & """; shown: " & String.Join(" | ", Dialogs.Messages) & "; failures: " & String.Join(" | ", Failures))
    End Sub

    ''' <summary>Closes the program and reports any failure inside its modal forms.</summary>
    Friend Shared Sub Finish(main As Form)
        main.Close()
        Pump()
        Assert.Empty(Failures)
    End Sub

    ''' <summary>An answer for a look-up form: double clicks the row whose cell key holds value.</summary>
    Friend Shared Function PickRow(gridName As String, key As String, value As Object) As Action(Of Form)
        Return Fill(Sub(d As Form)
                        Dim g = GridOf(d, gridName)
                        DoubleClick(g, RowOf(g, key, value))
                    End Sub)
    End Function
End Class
