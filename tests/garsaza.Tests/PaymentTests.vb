Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinSchedule

''' <summary>
''' Payment plans of the groups and the receivables of the enrolments (Pagos y cobros), through
''' frmGruposPlanesPago and frmCuentaPorCobrar and the dialogs they open; the helpers that make the
''' data of these tests, InvoiceTests and BankTests and answer the program's forms.
''' </summary>
Public Class PaymentTests

    ' ------------------------------------------------------------------ payment plans

    <Fact>
    Public Sub PlanIsAddedToAGroupAndModified()
        ' The eight-character suffix makes every name, code and description in this test its own,
        ' so rows left by earlier runs or other tests never match its queries or its grid
        ' look-ups.
        Dim u = Unique()
        Dim grupo = NewGroup("PLAN " & u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosPlanesdePago")
        Assert.IsType(Of garsaza.frmGruposPlanesPago)(f)

        ' Answers are queued before the press because btnAgregar opens the plan dialog modally,
        ' and the press does not return until that dialog is closed. This answer picks the new
        ' group in the dialog's grid, fills the plan and saves it.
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
        ' The exact text of the program's confirmation is checked against the messages it showed.
        Said("Se ha realizado el proceso de asignación")
        ' The group was created above, so its only plan is the one just saved, and this finds its
        ' identity.
        Dim plan = Scalar("SELECT plan_pago_id FROM Grupos_Planes_Pago WHERE grupo_id = @p0", grupo)
        ' The amount keeps its two decimals: 450.5 is stored as 450.50.
        Assert.Equal(450.5D, CDec(Scalar("SELECT monto FROM Grupos_Planes_Pago WHERE plan_pago_id = @p0", plan)))
        Assert.Equal(concepto, CInt(Scalar("SELECT concepto_id FROM Grupos_Planes_Pago WHERE plan_pago_id = @p0", plan)))

        ' The list shows the chosen group's plans; a double click opens the plan to modify it.
        Dialogs.Answer(PickRow("Vw_Consulta_GruposUltraGrid", "grupo_id", grupo))
        ' The filter opens a look-up of groups; PickRow double clicks the new group's row there,
        ' and the plan grid then lists that group's plans.
        Press(f, "btnSeleccionarFiltro")
        Dim grid = GridOf(f, "Grupos_Planes_PagoUltraGrid")
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal("MENSUALIDAD " & u, grid.Rows(0).Cells("plan_pago_dsc").Value)
        ' The modify dialog must open with the stored description and group. Only the amount is
        ' changed, from 450.5 to 500.
        Dialogs.Answer(Fill(Sub(d As Form)
                                 Assert.Equal("MENSUALIDAD " & u, Find(Of UltraTextEditor)(d, "txtDescripcion").Text)
                                 Assert.Equal(grupo, CInt(Find(Of UltraComboEditor)(d, "ListaGrupos").Value))
                                 Find(Of UltraNumericEditor)(d, "txtMonto").Value = 500
                                 Press(d, "btnGuardar")
                             End Sub))
        ' The double click on the plan's row opens the dialog answered above.
        DoubleClick(grid, grid.Rows(0))
        Assert.Equal(500D, CDec(Scalar("SELECT monto FROM Grupos_Planes_Pago WHERE plan_pago_id = @p0", plan)))
        ' The list row shows 500 after the save, so the grid is refreshed with the stored value.
        Assert.Equal(500D, CDec(grid.Rows(0).Cells("monto").Value))
        ' The due date stays the end date given when the plan was added (2/10/2030), because only
        ' the amount was changed.
        Assert.Equal(#2/10/2030#, CDate(Scalar("SELECT fecha_vencimiento FROM Grupos_Planes_Pago WHERE plan_pago_id = @p0", plan)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub PlanNeedsAGroupAndAnAmount()
        ' A suffix of its own keeps this test's group and concept apart from every other test's
        ' data.
        Dim u = Unique()
        Dim grupo = NewGroup("PLAN " & u)
        Dim concepto = NewConcept("INSCRIPCION " & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosPlanesdePago")
        ' One dialog meets both checks in turn. The first save has no group chosen. The second has
        ' the group but an amount of 0. Salir then closes the dialog, so neither save stores a
        ' row.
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
        ' Both messages must appear, in the same run of the dialog, before the table is checked
        ' for plans.
        Said("Debe seleccionar un grupo")
        Said("El monto no puede ser 0")
        ' No plan exists for the new group, so neither refused save wrote anything.
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Grupos_Planes_Pago WHERE grupo_id = @p0", grupo)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub PlansAreExportedAndDeleted()
        Dim u = Unique()
        Dim grupo = NewGroup("PLAN " & u)
        Dim concepto = NewConcept("BUS " & u)
        ' The plan is inserted directly so that export and delete have a known row, with its start
        ' and due dates both 3/1/2030.
        Dim plan = Insert("INSERT INTO Grupos_Planes_Pago (plan_pago_dsc, grupo_id, concepto_id, monto, fecha_inicio, fecha_vencimiento) VALUES (@p0, @p1, @p2, 75, @p3, @p3)",
                          "BUS " & u, grupo, concepto, #3/1/2030#)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosPlanesdePago")
        ' Filtering on the new group leaves only its plans in the grid.
        Dialogs.Answer(PickRow("Vw_Consulta_GruposUltraGrid", "grupo_id", grupo))
        Press(f, "btnSeleccionarFiltro")
        Dim file = Path.Combine(Path.GetTempPath(), "planes-" & u & ".xlsx")
        ' The file name is the answer for the save dialog that btnExportar opens. It lies in the
        ' temporary folder and is deleted once checked.
        Dialogs.Answer(file)
        Press(f, "btnExportar")
        ' The export is judged only by a non-empty file at the chosen path, not by its contents.
        Assert.True(IO.File.Exists(file) AndAlso New FileInfo(file).Length > 0)
        IO.File.Delete(file)

        SelectRows(GridOf(f, "Grupos_Planes_PagoUltraGrid"), "plan_pago_id", plan)
        ' Yes answers the confirmation that btnEliminar asks before deleting the selected plan.
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnEliminar")
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Grupos_Planes_Pago WHERE plan_pago_id = @p0", plan)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub StatementsOfAllFamiliesAreShownFromThePlans()
        ' The family, student, group and enrolment all carry this suffix, which the statement
        ' lines are matched on.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("CUOTA " & u)
        ' This charge fell due three days ago and is still pending, so it belongs in the
        ' statement. The charge due in thirty days below must be left out.
        NewCharge(s.Inscripcion, concepto, 210, Date.Today.AddDays(-3))
        Dim futuro = NewConcept("FUTURO " & u)
        NewCharge(s.Inscripcion, futuro, 90, Date.Today.AddDays(30))
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosPlanesdePago")
        ' Yes answers the question btnGeneraEstadosCuenta asks before generating the statements.
        Dialogs.Answer(DialogResult.Yes)
        Dim text = StudentTests.Report(Sub() Press(f, "btnGeneraEstadosCuenta"), "ESTADO DE CUENTA TODOS")
        ' The header line is matched exactly, including the two spaces before GRUPO.
        Assert.Contains("Familia " & s.Familia & " APELLIDO " & u & " NOMBRE " & u & "  GRUPO " & u, text)
        Assert.Contains("CUOTA " & u, text)
        ' A charge not yet due is absent from the statement, even though it is pending.
        Assert.DoesNotContain("FUTURO " & u, text)
        Finish(main)
    End Sub

    <Fact>
    Public Sub ChargesAreGeneratedFromTheGroupsPlansOnce()
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim inscripcion = NewConcept("INSCRIPCION " & u)
        Dim colegiatura = NewConcept("COLEGIATURA " & u)
        ' Two plans are made for the student's group. Each plan's due date is ten days after its
        ' start, so the charges must fall due on 1/15/2031 and 2/15/2031.
        For Each p In {New With {.c = inscripcion, .m = 500D, .d = #1/5/2031#}, New With {.c = colegiatura, .m = 650D, .d = #2/5/2031#}}
            Insert("INSERT INTO Grupos_Planes_Pago (plan_pago_dsc, grupo_id, concepto_id, monto, fecha_inicio, fecha_vencimiento) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                   "PLAN " & u, s.Grupo, p.c, p.m, p.d, p.d.AddDays(10))
        Next
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        ' The generation is run twice. The checks below expect still only two charges, so a plan
        ' already turned into a charge for the enrolment is not charged again.
        For run = 1 To 2
            ' The selection form lists the enrolments; the new one is selected and the generation
            ' is started. The second answer, OK, answers the next dialog the generation shows.
            Dialogs.Answer(Fill(Sub(d As Form)
                                    SelectRows(GridOf(d, "Vw_Consulta_InscripcionesUltraGrid"), "inscripcion_id", s.Inscripcion)
                                    Press(d, "btnGenerarCuentasPorCobrar")
                                End Sub),
                           DialogResult.OK)
            Press(f, "btnGenerarCuentaPorCobrar")
            Said("Se ha generado la cuenta por cobrar")
        Next
        ' Charges returns the rows by due date, so the concepts, amounts and dates compare in plan
        ' order.
        Dim made = Charges(s.Inscripcion)
        Assert.Equal({inscripcion, colegiatura}, made.Select(Function(r) CInt(r("concepto_id"))).ToArray())
        Assert.Equal({500D, 650D}, made.Select(Function(r) CDec(r("monto"))).ToArray())
        Assert.Equal({#1/15/2031#, #2/15/2031#}, made.Select(Function(r) CDate(r("fecha_vencimiento"))).ToArray())
        ' Each generated charge keeps the plan it came from in plan_pago_id.
        Assert.All(made, Sub(r) Assert.False(IsDBNull(r("plan_pago_id"))))
        Finish(main)
    End Sub

    ' ------------------------------------------------------------------ receivables

    <Fact>
    Public Sub ChargeIsAddedInInstalmentsThenModifiedAndCancelled()
        ' A suffix of its own keeps this test's enrolment and concept apart from every other
        ' test's data.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        Assert.IsType(Of garsaza.frmCuentaPorCobrar)(f)
        ' The add dialog is answered first and the student look-up its btnBuscarAlumno opens
        ' second, the order in which the forms appear. The look-up double clicks the enrolment,
        ' which must then be the value of ListaAlumnos.
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarAlumno")
                                Assert.Equal(s.Inscripcion, CInt(Find(Of UltraComboEditor)(d, "ListaAlumnos").Value))
                                Find(Of UltraComboEditor)(d, "ListaConceptos").Value = concepto
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 300
                                Find(Of UltraCalendarCombo)(d, "txtFechaInicio").Value = #3/1/2030#
                                Find(Of UltraCalendarCombo)(d, "txtFechaFin").Value = #3/15/2030#
                                ' Three instalments of 300 between 3/1/2030 and 3/15/2030 are
                                ' asked for.
                                Find(Of UltraNumericEditor)(d, "txtCantidadCuotas").Value = 3
                                Find(Of UltraTextEditor)(d, "txtObservaciones").Text = "CUOTAS " & u
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_InscripcionesUltraGrid", "inscripcion_id", s.Inscripcion))
        Press(f, "btnAgregar")
        Said("Se ha realizado el proceso de actualización")
        ' Each instalment falls due one month after the one before: 3/15, 4/15 and 5/15/2030. Each
        ' keeps the full amount of 300, and each is pending (PP).
        Dim due = Charges(s.Inscripcion).Select(Function(r) CDate(r("fecha_vencimiento"))).ToArray()
        Assert.Equal({#3/15/2030#, #4/15/2030#, #5/15/2030#}, due)
        Assert.All(Charges(s.Inscripcion), Sub(r)
                                               Assert.Equal(300D, CDec(r("monto")))
                                               Assert.Equal("PP", r("estatus_id"))
                                           End Sub)

        ' The student's filter lists the three instalments; a double click opens one to change it.
        FilterByStudent(f, s.Inscripcion)
        ' The filter leaves exactly the three instalments in the grid.
        Dim grid = GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid")
        Assert.Equal(3, grid.Rows.Count)
        ' The earliest instalment, due 3/15/2030, is the one that will be modified and then
        ' cancelled.
        Dim first = CInt(Charges(s.Inscripcion)(0)("cuenta_por_cobrar_id"))
        ' In the modify dialog the concept cannot be changed (its combo is disabled). Only the
        ' amount is changed, from 300 to 275.
        Dialogs.Answer(Fill(Sub(d As Form)
                                Assert.Equal(300D, CDec(Find(Of UltraNumericEditor)(d, "txtMonto").Value))
                                Assert.False(Find(Of UltraComboEditor)(d, "ListaConceptos").Enabled)
                                Find(Of UltraNumericEditor)(d, "txtMonto").Value = 275
                                Press(d, "btnGuardar")
                            End Sub))
        ' The row is found by its id and not by its position, since the grid's order is not
        ' asserted.
        DoubleClick(grid, RowOf(grid, "cuenta_por_cobrar_id", first))
        Assert.Equal(275D, CDec(Scalar("SELECT monto FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", first)))
        ' Modifying one instalment leaves the other two in the list, and adds no row.
        Assert.Equal(3, grid.Rows.Count)

        ' Cancelling a charge is a change of its status.
        Dialogs.Answer(Fill(Sub(d As Form)
                                ' AN is the status the charge is given here. The amount saved
                                ' before (275) must survive this second save.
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
        ' A suffix of its own keeps this test's enrolment and concept apart from every other
        ' test's data.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("LIBROS " & u)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        ' The first save has no student or family to charge. The second has the enrolment but an
        ' amount of 0. Both must be refused, and Salir closes the dialog.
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
        ' The enrolment is left with no charges, so neither save wrote a row.
        Assert.Empty(Charges(s.Inscripcion))
        Finish(main)
    End Sub

    <Fact>
    Public Sub ChargesAreFilteredByFamilyAndByConcept()
        ' A suffix of its own keeps this test's family, students and concepts apart from every
        ' other test's data.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        ' The sibling is enrolled in the same family, so the family filter must show the charges
        ' of both students.
        Dim sibling = NewEnrolment(u & "H", s.Familia)
        Dim cuota = NewConcept("CUOTA " & u)
        Dim bus = NewConcept("BUS " & u)
        ' Three charges in all: CUOTA for each student and BUS only for the sibling. The family
        ' filter must therefore show 3 rows, and the BUS filter 1 row of 40.
        NewCharge(s.Inscripcion, cuota, 100, #1/5/2031#)
        NewCharge(sibling.Inscripcion, cuota, 100, #1/5/2031#)
        NewCharge(sibling.Inscripcion, bus, 40, #1/5/2031#)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        Dim grid = GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid")
        ' The filter dialog is answered first and the family look-up second. PickRow picks the new
        ' family.
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarFamilia")
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_FamiliasUltraGrid", "familia_id", s.Familia))
        Press(f, "btnFiltros")
        Assert.Equal(3, grid.Rows.Count)
        ' This filter is saved with only the concept set, and the grid then holds the sibling's
        ' single BUS charge of 40.
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraComboEditor)(d, "ListaConceptos").Value = bus
                                Press(d, "btnGuardar")
                            End Sub))
        Press(f, "btnFiltros")
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal(40D, CDec(grid.Rows(0).Cells("monto").Value))

        ' A cycle chosen after a concept stays chosen: the grid shows the cycle's charges.
        Dim ciclo = CInt(Scalar("SELECT ciclo_id FROM Grupos WHERE grupo_id = @p0", s.Grupo))
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraComboEditor)(d, "ListaConceptos").Value = cuota
                                Find(Of UltraComboEditor)(d, "ListaCiclos").Value = ciclo
                                Press(d, "btnGuardar")
                            End Sub))
        Press(f, "btnFiltros")
        ' RowOf fails the test when a row is missing, so this loop asserts that all three charges
        ' of the family are in the cycle's grid.
        For Each r In Charges(s.Inscripcion).Concat(Charges(sibling.Inscripcion))
            RowOf(grid, "cuenta_por_cobrar_id", r("cuenta_por_cobrar_id"))
        Next
        Finish(main)
    End Sub

    <Fact>
    Public Sub ChargeIsDeleted()
        ' A suffix of its own keeps this test's enrolment and concept apart from every other
        ' test's data.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("UNIFORME " & u)
        ' Two charges of one enrolment: the one due on 3/1/2031 is deleted, and the one due on
        ' 2/1/2031 must remain.
        Dim keep = NewCharge(s.Inscripcion, concepto, 60, #2/1/2031#)
        Dim gone = NewCharge(s.Inscripcion, concepto, 70, #3/1/2031#)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        FilterByStudent(f, s.Inscripcion)
        Dim grid = GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid")
        SelectRows(grid, "cuenta_por_cobrar_id", gone)
        ' Yes answers the confirmation btnEliminar asks before deleting the selected charge.
        Dialogs.Answer(DialogResult.Yes)
        Press(f, "btnEliminar")
        Assert.Equal({keep}, Charges(s.Inscripcion).Select(Function(r) CInt(r("cuenta_por_cobrar_id"))).ToArray())
        ' The grid is refreshed after the deletion and shows only the remaining charge.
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
        ' A suffix of its own keeps this test's enrolment and concept apart from every other
        ' test's data.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("EXCURSION " & u)
        ' Three pending charges of 90. The first two are paid together, and the third must stay
        ' pending.
        Dim a = NewCharge(s.Inscripcion, concepto, 90, #4/1/2031#)
        Dim b = NewCharge(s.Inscripcion, concepto, 90, #5/1/2031#)
        Dim c = NewCharge(s.Inscripcion, concepto, 90, #6/1/2031#)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        FilterByStudent(f, s.Inscripcion)
        ' Selecting a and b leaves b as the active row; both are selected for the payment.
        SelectRows(GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid"), "cuenta_por_cobrar_id", a, b)
        ' Yes answers the confirmation first. The payment dialog then takes the date and the
        ' document, which are written on each selected charge.
        Dialogs.Answer(DialogResult.Yes, Fill(Sub(d As Form)
                                                  Find(Of UltraCalendarCombo)(d, "txtFechaPago").Value = #4/2/2031#
                                                  Find(Of UltraTextEditor)(d, "txtDocumentoPago").Text = "BOLETA " & u
                                                  Press(d, "btnGuardar")
                                              End Sub))
        Press(f, "btnPagar")
        For Each id In {a, b}
            Assert.Equal("PA", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", id))
            Assert.Equal("BOLETA " & u, Scalar("SELECT documento_pago FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", id))
            ' Only the day is compared, since the stored payment date may also carry a time.
            Assert.Equal(#4/2/2031#, CDate(Scalar("SELECT fecha_pago FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", id)).Date)
        Next
        Assert.Equal("PP", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))

        ' The payment dialog left by Salir pays nothing.
        SelectRows(GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid"), "cuenta_por_cobrar_id", c)
        ' The payment dialog is left by Salir, so c must stay pending, with no payment date and no
        ' document.
        Dialogs.Answer(DialogResult.Yes, Fill(Sub(d As Form) Press(d, "btnSalir")))
        Press(f, "btnPagar")
        Assert.Equal("PP", Scalar("SELECT estatus_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
        Assert.Null(Scalar("SELECT fecha_pago FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
        Assert.Null(Scalar("SELECT documento_pago FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", c))
        Finish(main)
    End Sub

    <Fact>
    Public Sub LateFeesChargeEachOverduePendingChargeOnce()
        ' A suffix of its own keeps this test's enrolment and concepts apart from every other
        ' test's data.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        ' Only this concept is marked subject to late fees (sujeto_mora). LIBROS is not, so its
        ' overdue charge gets no fee.
        Dim cuota = NewConcept("CUOTA MORA " & u, mora:=True)
        Dim libros = NewConcept("LIBROS " & u)
        Dim mora = NewConcept("MORA " & u)
        ' Of the four charges, only this one is pending, overdue and of a concept subject to late
        ' fees. The paid one, the one due in 2099 and the LIBROS one must get no fee.
        Dim overdue = NewCharge(s.Inscripcion, cuota, 250, #1/10/2020#)
        NewCharge(s.Inscripcion, cuota, 250, #2/10/2020#, "PA")
        NewCharge(s.Inscripcion, cuota, 250, #2/10/2099#)
        NewCharge(s.Inscripcion, libros, 250, #1/10/2020#)
        ' NewGroup always uses the lowest colegio_id, so the rate set here applies to the colegio
        ' shared by every group the tests make. The old rate is read first so the Finally block
        ' can put it back even when an assertion fails.
        Dim before = Scalar("SELECT pct_mora FROM Colegios WHERE colegio_id = (SELECT colegio_id FROM Grupos WHERE grupo_id = @p0)", s.Grupo)
        ' With a rate of 10, the fee on the overdue charge of 250 is 250 × 10 / 100 = 25.
        Scalar("UPDATE Colegios SET pct_mora = 10 WHERE colegio_id = (SELECT colegio_id FROM Grupos WHERE grupo_id = @p0)", s.Grupo)
        Try
            Dim main = Begin()
            Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
            ' Two runs check that a charge which already has a late fee is not charged again. Yes
            ' confirms the process, and the dialog names the fee's concept and note.
            For run = 1 To 2
                Dialogs.Answer(DialogResult.Yes, Fill(Sub(d As Form)
                                                          Find(Of UltraComboEditor)(d, "ListaConceptos").Value = mora
                                                          Find(Of UltraTextEditor)(d, "txtObservaciones").Text = "MORA " & u
                                                          Press(d, "btnGuardar")
                                                      End Sub))
                Press(f, "btnMoras")
                Said("Se ha realizado el proceso de generación de moras")
            Next
            ' The generated fees are the enrolment's charges of the MORA concept.
            Dim fees = Charges(s.Inscripcion).Where(Function(r) CInt(r("concepto_id")) = mora).ToList()
            Assert.Single(fees)
            ' cuenta_mora_id links the fee to the overdue charge it was computed from.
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
        ' A suffix of its own keeps this test's enrolments and concept apart from every other
        ' test's data.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("CUOTA " & u)
        ' Of the four charges, only this one is pending, falls due inside January 2031 and belongs
        ' to the chosen student. The paid one, the one due in March and the other student's one
        ' must all be left out of the file.
        Dim due = NewCharge(s.Inscripcion, concepto, 150.5D, #1/10/2031#)
        NewCharge(s.Inscripcion, concepto, 150.5D, #1/20/2031#, "PA")
        NewCharge(s.Inscripcion, concepto, 150.5D, #3/10/2031#)
        Dim other = NewEnrolment(u & "X")
        NewCharge(other.Inscripcion, concepto, 99, #1/10/2031#)
        Dim file = Path.Combine(Path.GetTempPath(), "banco-" & u & ".txt")
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        ' The count shown on the preview dialog is captured inside its answer, while that dialog
        ' is still open.
        Dim counted As String = Nothing
        ' Four answers, in the order the forms open: the range and student form, the student
        ' look-up, the preview that shows the count, and the path for the save dialog.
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
        ' The file has one line with fields split by |. They are the family code, the student
        ' code, the student's name, the concept, the due date as yyyyMMdd, the amount with two
        ' decimals (150.50) and the charge's id.
        Assert.Equal({"F" & u & "|A" & u & "|APELLIDO " & u & " NOMBRE " & u & "|CUOTA " & u & "|20310110|150.50|" & due}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
        Finish(main)
    End Sub

    <Fact>
    Public Sub StatementOfAStudentIsShown()
        ' A suffix of its own keeps this test's enrolment and concept apart from every other
        ' test's data.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("COLEGIATURA " & u)
        ' The range ends on 6/30/2031, so the charges of 320 (pending) and 180 (paid) are in it,
        ' and the one of 500 due in September is not.
        NewCharge(s.Inscripcion, concepto, 320, #2/10/2031#)
        NewCharge(s.Inscripcion, concepto, 180, #3/10/2031#, "PA")
        NewCharge(s.Inscripcion, concepto, 500, #9/10/2031#)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        ' The start date is left empty: the statement runs from the beginning.
        Dialogs.Answer(Fill(Sub(d As Form)
                                Find(Of UltraCalendarCombo)(d, "txtFechaInicio").Value = Nothing
                                Find(Of UltraCalendarCombo)(d, "txtFechaFin").Value = #6/30/2031#
                                Press(d, "btnBuscarAlumno")
                                ' The second choice of the option set is picked; the report must
                                ' then carry the title asserted below.
                                Find(Of UltraOptionSet)(d, "opAgrupado").CheckedIndex = 1
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_AlumnosUltraGrid", "alumno_id", s.Alumno))
        Dim text = StudentTests.Report(Sub() Press(f, "btnImprimirEstadosDeCuenta"), "ESTADO DE CUENTA")
        Assert.Contains("ESTADO DE CUENTA POR ALUMNO", text)
        Assert.Contains("COLEGIATURA " & u, text)
        Assert.Contains("Monto: 320", text)
        Assert.Contains("Monto: 180", text)
        Assert.DoesNotContain("Monto: 500", text)
        ' Only the pending charge counts in the balance: the paid 180 and the out-of-range 500 are
        ' not in it, which leaves 320.
        Assert.Contains("Saldo pendiente: 320", text)
        Finish(main)
    End Sub

    <Fact>
    Public Sub ValidDocumentIsSetOnTheReceiptThatPaidACharge()
        ' A suffix of its own keeps this test's enrolment, concept and documents apart from every
        ' other test's data.
        Dim u = Unique()
        Dim s = NewEnrolment(u)
        Dim concepto = NewConcept("CUOTA " & u)
        Dim charge = NewCharge(s.Inscripcion, concepto, 100, #1/10/2031#)
        ' A receipt (RE) has already paid the charge, and it is the receipt whose document is
        ' updated.
        Dim receipt = NewDocument(u, "RE", 100, s, charge)
        ' Two valid documents of the same amount, one active (AC) and one inactive (IN). Only the
        ' active one may be set on the receipt.
        Dim active = Insert("INSERT INTO Documentos_Validos (numero_documento, fecha_documento, monto, estatus_id) VALUES (@p0, @p1, 100, 'AC')", "DV" & u, Date.Today)
        Insert("INSERT INTO Documentos_Validos (numero_documento, fecha_documento, monto, estatus_id) VALUES (@p0, @p1, 100, 'IN')", "DI" & u, Date.Today)
        Dim main = Begin()
        Dim f = Tool(main, "grpPagosYCobrosCuentaPorCobrar")
        FilterByStudent(f, s.Inscripcion)
        SelectRows(GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid"), "cuenta_por_cobrar_id", charge)
        ' Yes confirms the update and the second answer is the document number typed in. The
        ' inactive number must be refused, leaving the receipt without a document.
        Dialogs.Answer(DialogResult.Yes, "DI" & u)
        Press(f, "btnActualizaDocumentoValido")
        Said("El documento no esta activo")
        Assert.Null(Scalar("SELECT documento_id FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", receipt))
        ' The row is selected again before the second update.
        SelectRows(GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid"), "cuenta_por_cobrar_id", charge)
        Dialogs.Answer(DialogResult.Yes, "DV" & u)
        Press(f, "btnActualizaDocumentoValido")
        Said("Ha terminado el proceso de actualización")
        Assert.Equal(active, CInt(Scalar("SELECT documento_id FROM Facturas_Recibos_Encabezado WHERE transaccion_id = @p0", receipt)))
        ' The grid's first row shows the new number, so the list is reloaded after the update.
        Assert.Equal("DV" & u, GridOf(f, "Vw_Consulta_Cuenta_Por_CobrarUltraGrid").Rows(0).Cells("numero_documento").Value)
        Finish(main)
    End Sub

    ' ------------------------------------------------------------------ helpers

    Private Shared ReadOnly Property ConnectionString As String
        Get
            ' Every helper opens its own connection with this configured string and closes it
            ' before returning.
            Return ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString
        End Get
    End Property

    ''' <summary>Runs one statement with @p0, @p1, ... bound to the values and returns its first value.</summary>
    Friend Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        ' A new connection per call means each statement commits on its own; no transaction spans
        ' the rows a test makes.
        Using cn As New SqlConnection(ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                For i = 0 To values.Length - 1
                    ' Values are bound in order as @p0, @p1 and so on. Nothing is sent as DBNull,
                    ' so optional foreign keys can be left empty.
                    cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
                Next
                ' Statements that return nothing, such as UPDATE, leave ExecuteScalar with no
                ' value. The helper is also used for those and its result is ignored.
                Dim v = cmd.ExecuteScalar()
                ' A database NULL comes back as Nothing, so callers can use Assert.Null and
                ' If(...) without testing for DBNull.
                Return If(TypeOf v Is DBNull, Nothing, v)
            End Using
        End Using
    End Function

    ''' <summary>Inserts a row and returns its identity.</summary>
    Friend Shared Function Insert(sql As String, ParamArray values As Object()) As Integer
        ' SCOPE_IDENTITY gives the identity made by the INSERT in the same batch, and it comes
        ' back as a decimal, which CInt converts.
        Return CInt(Scalar(sql & "; SELECT SCOPE_IDENTITY()", values))
    End Function

    Friend Shared Function Unique() As String
        ' The first 8 hexadecimal digits of a new GUID, upper case, for example 3FA85F64. Tests
        ' append this to names and codes so rows from different runs do not collide.
        Return Guid.NewGuid().ToString("N").Substring(0, 8).ToUpperInvariant()
    End Function

    Friend Shared Function NewGroup(name As String) As Integer
        ' The group goes into the lowest-numbered active cycle and the lowest-numbered colegio, so
        ' every group made here shares them.
        Return Insert("INSERT INTO Grupos (grupo_dsc, ciclo_id, colegio_id) VALUES (@p0, (SELECT min(ciclo_id) FROM Ciclos WHERE estatus_id = 'AC'), (SELECT min(colegio_id) FROM Colegios))", name)
    End Function

    ''' <summary>A family, one of its students and the student's active enrolment in a new group.</summary>
    Friend Class Enrolment
        ''' <summary>
        ''' Each field holds an identity returned by Insert.
        ''' </summary>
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
        ' When a family id is passed it is reused, so siblings share a family; a value of 0 makes
        ' a new family.
        Dim e As New Enrolment
        e.Familia = If(familia <> 0, familia, Insert("INSERT INTO Familias (codigo_alterno, padre_nombres, madre_nombres, factura_nombre, factura_nit, factura_direccion) VALUES (@p0, @p1, @p2, @p3, @p4, 'CIUDAD')",
                                                     "F" & u, "PADRE " & u, "MADRE " & u, "FACTURA " & u, "NIT" & u))
        e.Alumno = Insert("INSERT INTO Alumnos (familia_id, codigo_alterno, alumno_nombres, alumno_apellidos) VALUES (@p0, @p1, @p2, @p3)",
                          e.Familia, "A" & u, "NOMBRE " & u, "APELLIDO " & u)
        e.Grupo = NewGroup("GRUPO " & u)
        ' Each enrolment is active (AC) in section A of a new group of its own.
        e.Inscripcion = Insert("INSERT INTO Alumnos_Inscripciones (alumno_id, grupo_id, seccion, estatus_id) VALUES (@p0, @p1, 'A', 'AC')", e.Alumno, e.Grupo)
        Return e
    End Function

    ''' <summary>A charge of the enrolment due on that day (starting 10 days before).</summary>
    Friend Shared Function NewCharge(inscripcion As Integer, concepto As Integer, monto As Decimal, vence As Date, Optional estatus As String = "PP") As Integer
        ' The start date is ten days before the due date: a charge due on 1/10/2031 starts on
        ' 12/31/2030. Charges are pending (PP) unless another status is given.
        Return Insert("INSERT INTO Alumnos_Plan_Pagos (inscripcion_id, concepto_id, monto, fecha_inicio, fecha_vencimiento, estatus_id) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                      inscripcion, concepto, monto, vence.AddDays(-10), vence, estatus)
    End Function

    ''' <summary>The charges of an enrolment in the order they fall due.</summary>
    Friend Shared Function Charges(inscripcion As Integer) As List(Of DataRow)
        ' Ordering by due date, then by id, makes the order fixed even when two charges fall due
        ' on the same day.
        Return Table("SELECT * FROM Alumnos_Plan_Pagos WHERE inscripcion_id = @p0 ORDER BY fecha_vencimiento, cuenta_por_cobrar_id", inscripcion).Rows.Cast(Of DataRow)().ToList()
    End Function

    Friend Shared Function Table(sql As String, ParamArray values As Object()) As DataTable
        Using cn As New SqlConnection(ConnectionString)
            ' The adapter opens and closes the connection itself while filling the table.
            Using cmd As New SqlCommand(sql, cn)
                For i = 0 To values.Length - 1
                    ' The same @p0, @p1 binding as Scalar, with Nothing sent as DBNull.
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
        ' The tax id and the resolution series carry the suffix, so each company's numbering stays
        ' apart from the others.
        Dim empresa = Insert("INSERT INTO Empresas (empresa_dsc, empresa_nit, empresa_direccion) VALUES (@p0, @p1, 'CIUDAD')", "EMPRESA " & u, "E" & u)
        For Each tipo In {"FV", "RE", "NC"}
            ' Each document type gets an active range numbered 1 to 3, with a series made of the
            ' type and the suffix (for example RE plus u) and printed on GARSAZA.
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
        ' A company of its own gives the document a range nobody else uses.
        Dim empresa = NewCompany(u)
        Dim resolucion = CInt(Scalar("SELECT resolucion_id FROM Empresas_Resoluciones WHERE empresa_id = @p0 AND tipo_doc_id = @p1", empresa, tipo))
        ' Number 1 of the range is marked as in use, as it is after the document is issued.
        Scalar("UPDATE Empresas_Resoluciones SET no_en_uso = 1 WHERE resolucion_id = @p0", resolucion)
        ' The receipt's detail line takes its concept from the charge it pays.
        Dim concepto = CInt(Scalar("SELECT concepto_id FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @p0", charge))
        ' The header is active, issued by user 1, and numbered 1 in its series. The value returned
        ' is its identity, which the tests use as the receipt's transaction id.
        Dim id = Insert("INSERT INTO Facturas_Recibos_Encabezado (fecha, familia_id, alumno_id, resolucion_id, empresa_id, tipo_doc_id, serie, no_documento, documento_nombre, documento_nit, usuario_id, estatus_id, total, transaccion) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 1, @p7, @p8, 1, 'AC', @p9, @p10)",
                        Date.Now, e.Familia, e.Alumno, resolucion, empresa, tipo, tipo & u, "FACTURA " & u, nit, total, "T" & u)
        ' The detail line links the receipt to the charge and to the enrolment, for the full
        ' total.
        Scalar("INSERT INTO Facturas_Recibos_Detalle (transaccion_id, cuenta_por_cobrar_id, inscripcion_id, alumno_id, concepto_id, monto) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
               id, charge, e.Inscripcion, e.Alumno, concepto, total)
        ' The charge is marked paid, with the document written as series-number, for example RE
        ' plus u followed by -1, and linked back to the receipt.
        Scalar("UPDATE Alumnos_Plan_Pagos SET estatus_id = 'PA', fecha_pago = @p1, documento_pago = @p2, transaccion_id = @p3 WHERE cuenta_por_cobrar_id = @p0",
               charge, Date.Now, tipo & u & "-1", id)
        Return id
    End Function

    ''' <summary>Filters frmCuentaPorCobrar on one enrolment through frmConsultaFiltros.</summary>
    Friend Shared Sub FilterByStudent(f As Form, inscripcion As Integer)
        ' The filter form is answered first and the student look-up second. The look-up double
        ' clicks the enrolment, so the grid then shows only its charges.
        Dialogs.Answer(Fill(Sub(d As Form)
                                Press(d, "btnBuscarAlumno")
                                Press(d, "btnGuardar")
                            End Sub),
                       PickRow("Vw_Consulta_InscripcionesUltraGrid", "inscripcion_id", inscripcion))
        Press(f, "btnFiltros")
    End Sub

    ''' <summary>The text a report window shows.</summary>
    Friend Shared Function ReportText(f As Form) As String
        ' Each TextBox of the window contributes its text, in the order AllControls finds them,
        ' joined by line feeds.
        Return String.Join(vbLf, AllControls(f).OfType(Of TextBox)().Select(Function(t) t.Text))
    End Function

    ''' <summary>Fills payment n (1 to 4) of frmFacturasRecibosAddShort.</summary>
    Friend Shared Sub Pay(d As Form, n As Integer, forma As String, monto As Decimal, Optional referencia As String = "")
        ' The payment method is looked up by its description, so the test names it as the form
        ' shows it. n picks the controls ending in 1 to 4.
        Find(Of UltraComboEditor)(d, "ListaFormaPago" & n).Value = CInt(Scalar("SELECT forma_pago_id FROM Soporte_Formas_Pago WHERE forma_pago_dsc = @p0", forma))
        Find(Of UltraNumericEditor)(d, "txtMontoPago" & n).Value = monto
        Find(Of UltraTextEditor)(d, "txtReferencia" & n).Text = referencia
    End Sub

    ''' <summary>A new folder for the report stand-in's printer spool files.</summary>
    Friend Shared Function SpoolFolder(u As String) As String
        ' A folder of its own per suffix keeps one test's spool files apart from another's.
        Dim folder = Path.Combine(Path.GetTempPath(), "spool-" & u)
        Directory.CreateDirectory(folder)
        ' The variable is set for the whole test process, so any code reading REPORT_SPOOL_FOLDER
        ' afterwards uses this folder.
        Environment.SetEnvironmentVariable("REPORT_SPOOL_FOLDER", folder)
        Return folder
    End Function

    ''' <summary>A bank account with its accounting account, an expense account and a beneficiary.</summary>
    Friend Class BankAccount
        ''' <summary>
        ''' Cuenta and Tercero are identities. Banco and Gasto are the accounting account codes,
        ''' which are strings made from the suffix.
        ''' </summary>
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
        ' Accounting accounts are keyed by their code, not by an identity, so they are inserted
        ' through Scalar instead of Insert.
        Scalar("INSERT INTO Cuentas_Contables (cuenta_contable_id, cuenta_contable_dsc, tipo) VALUES (@p0, @p1, 'Detalle')", b.Banco, "BANCO " & u)
        Scalar("INSERT INTO Cuentas_Contables (cuenta_contable_id, cuenta_contable_dsc, tipo) VALUES (@p0, @p1, 'Detalle')", b.Gasto, "GASTO " & u)
        Dim banco = Insert("INSERT INTO Bancos (banco_dsc) VALUES (@p0)", "BANCO " & u)
        ' The account number is the suffix itself, and the next cheque number is 100.
        b.Cuenta = Insert("INSERT INTO Bancos_Cuentas (cuenta_dsc, cuenta_no, banco_id, cuenta_contable_id, impresora, correlativo) VALUES (@p0, @p1, @p2, @p3, 'GARSAZA', 100)",
                          "CUENTA " & u, u, banco, b.Banco)
        b.Tercero = Insert("INSERT INTO Bancos_Terceros (tercero_dsc) VALUES (@p0)", "TERCERO " & u)
        Return b
    End Function

    ''' <summary>A cheque of the account with its two balanced accounting lines, as frmBancosMovimientosAddShort leaves it.</summary>
    Friend Shared Function NewMovement(b As BankAccount, numero As Integer, monto As Decimal) As Integer
        Dim id = Insert("INSERT INTO Bancos_Movimientos_Enc (fecha, tercero_id, monto, observaciones, cuenta_id, no_documento, transaccion, estatus_id) VALUES (@p0, @p1, @p2, 'PAGO', @p3, @p4, @p5, 'AC')",
                        Date.Now, b.Tercero, monto, b.Cuenta, numero, "T" & b.Banco)
        ' The cheque credits the bank's accounting account (HABER) and debits the expense account
        ' (DEBE) by the same amount, so the two lines balance.
        Scalar("INSERT INTO Bancos_Movimientos_Det (banco_movimiento_id, cuenta_contable_id, DEBE, HABER) VALUES (@p0, @p1, 0, @p2)", id, b.Banco, monto)
        Scalar("INSERT INTO Bancos_Movimientos_Det (banco_movimiento_id, cuenta_contable_id, DEBE, HABER) VALUES (@p0, @p1, @p2, 0)", id, b.Gasto, monto)
        Return id
    End Function

    ''' <summary>Picks a value in a combo as a person does (the combo reports the choice as committed).</summary>
    Friend Shared Sub Choose(combo As UltraComboEditor, value As Object)
        ' Setting Value alone is not a commit by the user, so the commit is raised by hand on the
        ' next line.
        combo.Value = value
        ' OnSelectionChangeCommitted is protected in ComboBox and is reached through reflection.
        ' It raises SelectionChangeCommitted, whose handlers react only to a choice made by the
        ' user.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(combo, New Object() {EventArgs.Empty})
        ' Pending messages are handled so that whatever the handlers started is done before the
        ' test goes on.
        Pump()
    End Sub

    ''' <summary>
    ''' Types "column, text" pairs into the grid's add row (a drop-down cell takes the item shown
    ''' with that text) and leaves the row, as a person does.
    ''' </summary>
    Friend Shared Sub TypeNewRow(grid As UltraGrid, ParamArray cells As String())
        ' The grid is worked on as a DataGridView, which gives access to the add row and the
        ' editing control.
        Dim view As DataGridView = grid
        Assert.True(view.NewRowIndex >= 0, "the grid offers no add row")
        Dim index = view.NewRowIndex
        ' cells holds column names at even positions and their texts at odd ones, for example
        ' "concepto", "CUOTA", "monto", "10".
        For i = 0 To cells.Length - 1 Step 2
            view.CurrentCell = view.Rows(index).Cells(cells(i))
            Assert.True(view.BeginEdit(True), "cell " & cells(i) & " does not take input")
            ' A drop-down cell edits through a ComboBox, which takes the item by its exact text;
            ' any other cell takes the text as typed.
            Dim box = TryCast(view.EditingControl, ComboBox)
            If box IsNot Nothing Then
                box.SelectedIndex = box.FindStringExact(cells(i + 1))
                Assert.True(box.SelectedIndex >= 0, "no " & cells(i + 1) & " in the list of " & cells(i))
            Else
                view.EditingControl.Text = cells(i + 1)
            End If
            ' Marking the cell dirty before EndEdit makes the grid commit the edited value to the
            ' row.
            view.NotifyCurrentCellDirty(True)
            view.EndEdit()
            Pump()
        Next
        ' Once the add row has taken input, the grid keeps a new add row below it. Moving the
        ' current cell to that new row leaves the typed row, which commits it.
        view.CurrentCell = view.Rows(view.NewRowIndex).Cells(view.CurrentCell.ColumnIndex)
        Pump()
    End Sub

    Friend Shared Function NewConcept(name As String, Optional empresa As Object = Nothing, Optional tipoDoc As Object = Nothing, Optional mora As Boolean = False) As Integer
        ' The description is bound once as @p0 and fills both the description and the cash
        ' description. A concept issues documents exactly when a company is given.
        Return Insert("INSERT INTO Conceptos (concepto_dsc, concepto_caja, sujeto_mora, emite_documento, empresa_id, tipo_doc_id) VALUES (@p0, @p0, @p1, @p2, @p3, @p4)",
                      name, mora, empresa IsNot Nothing, empresa, tipoDoc)
    End Function

    ''' <summary>Clicks a button or a tool strip button of the form by its name.</summary>
    Friend Shared Sub Press(form As Control, name As String)
        ' The search goes through nested containers as well.
        Dim found = form.Controls.Find(name, True)
        If found.Length > 0 Then
            ' The control is late bound, so any control with a PerformClick method can be clicked
            ' this way.
            CType(found(0), Object).PerformClick()
        Else
            ' A name not found among the controls is looked for among the items of the form's tool
            ' strips.
            Dim item = AllControls(form).OfType(Of ToolStrip)().SelectMany(Function(s) s.Items.Find(name, True)).FirstOrDefault()
            Assert.True(item IsNot Nothing, "no button " & name & " on " & form.Name)
            item.PerformClick()
        End If
        ' Messages are handled after the click so its effects are done before the next step.
        Pump()
    End Sub

    Friend Shared Function AllControls(parent As Control) As List(Of Control)
        ' The result lists each control followed by all of its descendants, depth first, starting
        ' with the parent's direct children.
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
            ' Keys are compared as text, so an Integer id, a Decimal cell and a String all match
            ' when they print the same, for example 42 and "42".
            If Equals(Convert.ToString(grid.Rows(i).Cells(key).Value), Convert.ToString(value)) Then Return grid.Rows(i)
        Next
        ' The failure lists up to the first 20 keys of the grid and its row counts, showing what
        ' was there instead.
        Assert.True(False, "no row with " & key & " = " & Convert.ToString(value) & " in " & grid.Name & " (" & grid.Rows.Count & " rows: " &
                    String.Join(",", Enumerable.Range(0, Math.Min(grid.Rows.Count, 20)).Select(Function(i) Convert.ToString(grid.Rows(i).Cells(key).Value))) & ")" & 
                    If(TypeOf grid.DataSource Is BindingSource, " source " & CType(grid.DataSource, BindingSource).Count, "") & " dgv " & CType(grid, DataGridView).Rows.Count)
        Return Nothing
    End Function

    ''' <summary>Selects the rows whose cell key holds one of the values, as a click on the row header does.</summary>
    Friend Shared Sub SelectRows(grid As UltraGrid, key As String, ParamArray values As Object())
        Dim view As DataGridView = grid
        ' Each value must name a row, since RowOf fails the test otherwise.
        Dim rows = values.Select(Function(v) view.Rows(RowOf(grid, key, v).Index)).ToList()
        ' The last of them becomes the active row, as the click on it makes it.
        view.CurrentCell = rows.Last().Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        ' Moving the current cell first, then clearing, means the selection ends up holding
        ' exactly the wanted rows, whatever the move itself selected.
        view.ClearSelection()
        For Each r In rows
            r.Selected = True
        Next
    End Sub

    ''' <summary>Double clicks a row of the grid.</summary>
    Friend Shared Sub DoubleClick(grid As UltraGrid, row As UltraGridRow)
        Dim view As DataGridView = grid
        ' The double click lands on the first visible column of the row.
        Dim column = view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index
        ' OnCellDoubleClick is protected and is reached through reflection. It raises
        ' CellDoubleClick, which the forms handle to open the row.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(grid, New Object() {New DataGridViewCellEventArgs(column, row.Index)})
        Pump()
    End Sub

    ''' <summary>
    ''' An answer for one of the program's modal forms. A failure inside it is kept (and the form
    ''' closed) so that the test reports it instead of leaving the form open.
    ''' </summary>
    Friend Shared Function Fill(action As Action(Of Form)) As Action(Of Form)
        ' The wrapper is what the program's modal form receives. The wrapped action runs inside
        ' that modal form's own message loop.
        Return Sub(d As Form)
                   Try
                       action(d)
                   Catch ex As Exception
                       ' The failure is recorded and the form closed, so the modal call returns
                       ' and the test goes on. Finish then reports the failure.
                       Failures.Add(d.Name & ": " & ex.Message)
                       d.Close()
                   End Try
               End Sub
    End Function

    ''' <summary>
    ''' The list is shared by all the tests; Begin empties it and Finish asserts it is still empty.
    ''' </summary>
    Friend Shared ReadOnly Failures As New List(Of String)

    ''' <summary>Logs in as the administrator with no failure kept from an earlier test.</summary>
    Friend Shared Function Begin() As garsaza.frmMain
        ' Failures kept by an earlier test are dropped, so that only this test's own are reported.
        Failures.Clear()
        Return Login()
    End Function

    ''' <summary>Checks the program showed this message (and tells what it showed instead).</summary>
    Friend Shared Sub Said(text As String)
        ' The text must match one shown message exactly. The failure lists every message shown and
        ' every failure kept, to explain what happened instead.
        Assert.True(Dialogs.Messages.Contains(text), "expected """ & text & """; shown: " & String.Join(" | ", Dialogs.Messages) & "; failures: " & String.Join(" | ", Failures))
    End Sub

    ''' <summary>Closes the program and reports any failure inside its modal forms.</summary>
    Friend Shared Sub Finish(main As Form)
        ' Closing the main form, then handling messages, lets the program finish closing before
        ' the checks.
        main.Close()
        Pump()
        Assert.Empty(Failures)
        ' A dialog that found no queued answer leaves a message beginning with "Unanswered
        ' dialog", and that fails the test here.
        Assert.DoesNotContain(Dialogs.Messages, Function(m) m.StartsWith("Unanswered dialog"))
    End Sub

    ''' <summary>An answer for a look-up form: double clicks the row whose cell key holds value.</summary>
    Friend Shared Function PickRow(gridName As String, key As String, value As Object) As Action(Of Form)
        ' The look-up is wrapped in Fill, so a missing row is recorded and the look-up closed
        ' instead of staying open.
        Return Fill(Sub(d As Form)
                        Dim g = GridOf(d, gridName)
                        DoubleClick(g, RowOf(g, key, value))
                    End Sub)
    End Function
End Class
