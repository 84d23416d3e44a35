Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports garsaza.Tests.StudentTests

''' <summary>
''' Enrolments (frmInscripciones and the forms it opens), promotions, group changes and
''' withdrawals. Groups, payment plans and concepts are written straight into the database.
''' </summary>
Public Class EnrolmentTests

    ''' <summary>
    ''' Builds a group with two payment-plan entries, enrols a student with charges accepted, then
    ''' checks the generated charges and that generating again from the list adds none.
    ''' </summary>
    <Fact>
    Public Sub EnrolmentGeneratesTheChargesOfTheGroupsPaymentPlan()
        Dim main = Start()
        Dim alumno = AddStudent(main, AddFamily(main, Unique("PADRE")), Unique("ALUMNO"))
        Dim grupo = Group(Unique("GRUPO"))
        Dim inscripcion = Concept(Unique("INSCRIPCION"))
        Dim colegiatura = Concept(Unique("COLEGIATURA"))
        ' Each Plan call adds one concept, amount and date to the group's payment plan, which is
        ' why two pending charges are expected once the enrolment is saved.
        Plan(grupo, inscripcion, 500D, New Date(Date.Today.Year, 1, 2))
        Plan(grupo, colegiatura, 750.5D, New Date(Date.Today.Year, 2, 1))

        ' Passing True makes Enrol queue DialogResult.OK for the receivables question, so the
        ' charges are created as part of the enrolment.
        Dim id = Enrol(main, alumno, grupo, "B", True)
        Assert.Equal("AC", Sql("SELECT estatus_id FROM Alumnos_Inscripciones WHERE inscripcion_id = @p0", id))
        Assert.Equal("B", Sql("SELECT seccion FROM Alumnos_Inscripciones WHERE inscripcion_id = @p0", id))
        ' One charge per plan entry, both still pending ('PP'); a third row here would mean a
        ' concept was charged twice.
        Assert.Equal(2, CInt(Sql("SELECT count(*) FROM Alumnos_Plan_Pagos WHERE inscripcion_id = @p0 AND estatus_id = 'PP'", id)))
        Assert.Equal(750.5D, CDec(Sql("SELECT monto FROM Alumnos_Plan_Pagos WHERE inscripcion_id = @p0 AND concepto_id = @p1", id, colegiatura)))
        ' The test expects the due date one month after the plan's date: the plan entry dated 1
        ' February gives a charge due 1 March.
        Assert.Equal(New Date(Date.Today.Year, 3, 1), CDate(Sql("SELECT fecha_vencimiento FROM Alumnos_Plan_Pagos WHERE inscripcion_id = @p0 AND concepto_id = @p1", id, colegiatura)))

        ' Generating again from the list charges each plan once.
        Dim f = Tool(main, "grpControlAlumnosInscripciones")
        ' The list grid of the enrolments form; Pick selects the row whose inscripcion_id matches,
        ' so the button acts on this enrolment only.
        Dim grid = Find(Of UltraGrid)(f, "Vw_Consulta_InscripcionesUltraGrid")
        Pick(grid, "inscripcion_id", id)
        ClickItem(f, "btnCuentaPorCobrar")
        ' No DialogResult was queued, so Dialogs answers this confirmation with the default Yes
        ' and records its text, which Last returns.
        Assert.Equal("Se ha generado la cuenta por cobrar en base a los planes de pago para esos alumnos", Dialogs.Last)
        ' The count is still 2 after the second generation, so plan entries already charged are
        ' skipped rather than duplicated.
        Assert.Equal(2, CInt(Sql("SELECT count(*) FROM Alumnos_Plan_Pagos WHERE inscripcion_id = @p0", id)))
        main.Close()
    End Sub

    ''' <summary>
    ''' With the receivables question cancelled the enrolment has no charges; the list's button must
    ''' then create them from the group's plan.
    ''' </summary>
    <Fact>
    Public Sub EnrolmentWithoutChargesGetsThemFromTheList()
        Dim main = Start()
        Dim alumno = AddStudent(main, AddFamily(main, Unique("PADRE")), Unique("ALUMNO"))
        Dim grupo = Group(Unique("GRUPO"))
        Plan(grupo, Concept(Unique("COLEGIATURA")), 300D, Date.Today)
        ' False makes Enrol queue DialogResult.Cancel for the receivables question.
        Dim id = Enrol(main, alumno, grupo, "A", False)
        Assert.Equal(0, CInt(Sql("SELECT count(*) FROM Alumnos_Plan_Pagos WHERE inscripcion_id = @p0", id)))

        Dim f = Tool(main, "grpControlAlumnosInscripciones")
        Dim grid = Find(Of UltraGrid)(f, "Vw_Consulta_InscripcionesUltraGrid")
        Pick(grid, "inscripcion_id", id)
        ClickItem(f, "btnCuentaPorCobrar")
        ' A single 300 plan entry, so the sum equals that amount only when exactly one charge was
        ' generated.
        Assert.Equal(300D, CDec(Sql("SELECT sum(monto) FROM Alumnos_Plan_Pagos WHERE inscripcion_id = @p0", id)))
        main.Close()
    End Sub

    <Fact>
    Public Sub EnrolmentNeedsStudentGroupAndSectionAndOnlyOneActivePerGroup()
        Dim main = Start()
        Dim alumno = AddStudent(main, AddFamily(main, Unique("PADRE")), Unique("ALUMNO"))
        Dim grupo = Group(Unique("GRUPO"))
        Dim id = Enrol(main, alumno, grupo, "A", False)
        ' Enrol leaves its own success message in the list; clearing it makes the array assertion
        ' below see only the messages of this form.
        Dialogs.Messages.Clear()

        Dim f = Tool(main, "grpControlAlumnosInscripciones")
        ' Queued before the click, this action answers the add form that btnAgregar opens; each
        ' save inside it shows a validation message that the inner timer in Dialogs answers with
        ' Yes.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Dim save = Find(Of Button)(d, "btnGuardar")
                save.PerformClick()
                ' A PickIn answer is queued just before the button that opens the look-up, because
                ' answers are consumed strictly in order by the next dialog that takes one.
                Dialogs.Answer(PickIn("alumno_id", alumno))
                Find(Of Button)(d, "btnBuscarAlumno").PerformClick()
                save.PerformClick()
                Dialogs.Answer(PickIn("grupo_id", grupo))
                Find(Of Button)(d, "btnBuscarGrupos").PerformClick()
                ' Student and group chosen but no section yet, so this save gives the section
                ' message.
                save.PerformClick()
                Find(Of UltraComboEditor)(d, "ListaSecciones").Value = "C"
                ' Student, group and section are all set, yet the student already has an active
                ' enrolment in this group (made above in section A), so the save is refused; the
                ' different section does not matter.
                save.PerformClick()
                ' The form stays open after a refused save, so the action closes it to let the
                ' modal call in ClickItem return.
                Find(Of Button)(d, "btnSalir").PerformClick()
            End Sub))
        ClickItem(f, "btnAgregar")
        Assert.Equal({"Debe seleccionar un alumno", "Debe asignar un Grupo", "Debe asignar una Sección",
                      "Al parecer ya existe una inscripción activa para ese alumno en ese grupo"}, Dialogs.Messages.ToArray())
        ' Only the enrolment made by Enrol exists, confirming none of the four saves wrote a row.
        Assert.Equal(1, CInt(Sql("SELECT count(*) FROM Alumnos_Inscripciones WHERE alumno_id = @p0", alumno)))
        main.Close()
    End Sub

    <Fact>
    Public Sub EnrolmentIsModifiedShowsItsNotesAndIsWithdrawn()
        Dim main = Start()
        Dim name = Unique("ALUMNO")
        Dim alumno = AddStudent(main, AddFamily(main, Unique("PADRE")), name)
        Dim id = Enrol(main, alumno, Group(Unique("GRUPO")), "A", False)

        Dim f = Tool(main, "grpControlAlumnosRetirosyBajas")
        Dim grid = Find(Of UltraGrid)(f, "Vw_Consulta_InscripcionesUltraGrid")
        ' Answers the modification form that the double click opens: the section is changed from A
        ' to D and saved.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Assert.Contains(name, Find(Of Control)(d, "txtAlumno").Text)
                Find(Of UltraComboEditor)(d, "ListaSecciones").Value = "D"
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        DoubleClick(grid, Pick(grid, "inscripcion_id", id))
        Assert.Equal("Se ha actualizado el registro", Dialogs.Last)
        Assert.Equal("D", Sql("SELECT seccion FROM Alumnos_Inscripciones WHERE inscripcion_id = @p0", id))

        Dim notes As Form = Nothing
        ' The notes form is only captured and closed, so the test can check its type and Tag after
        ' the modal call returns.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                notes = d
                d.Close()
            End Sub))
        Pick(grid, "inscripcion_id", id)
        ClickItem(f, "btnConsultaNotas")
        Assert.IsType(Of garsaza.frmConsultaNotasAlumno)(notes)
        ' The notes form carries the enrolment id in its Tag, compared as text because the Tag's
        ' type is not fixed here.
        Assert.Equal(CStr(id), CStr(notes.Tag))

        ' The withdrawal form comes pre-filled from the selected row: the previous enrolment's id
        ' and the student's name.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Assert.Equal(CStr(id), Find(Of Control)(d, "txtInscripcionAnterior").Text)
                Assert.Contains(name, Find(Of Control)(d, "txtAlumno").Text)
                Find(Of Control)(d, "txtObservaciones").Text = "TRASLADO"
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        Pick(grid, "inscripcion_id", id)
        ClickItem(f, "btnRetirosBajas")
        Assert.Equal("Se ha agregado el registro", Dialogs.Last)
        ' After the withdrawal the enrolment becomes inactive ('IN') and a withdrawal record of
        ' type 'R' holds the entered reason.
        Assert.Equal("IN", Sql("SELECT estatus_id FROM Alumnos_Inscripciones WHERE inscripcion_id = @p0", id))
        Assert.Equal("TRASLADO", Sql("SELECT motivo FROM Alumnos_Retiros_Bajas WHERE inscripcion_id = @p0 AND tipo = 'R' AND alumno_id = @p1", id, alumno))

        ' A withdrawn enrolment is no longer modified.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Find(Of Button)(d, "btnGuardar").PerformClick()
                d.Close()
            End Sub))
        DoubleClick(grid, Pick(grid, "inscripcion_id", id))
        Assert.Equal("Esa inscripción esta inactiva", Dialogs.Last)
        main.Close()
    End Sub

    <Fact>
    Public Sub GroupIsPromotedToTheNextCyclesGrade()
        Dim main = Start()
        Dim familia = AddFamily(main, Unique("PADRE"))
        Dim a = AddStudent(main, familia, Unique("ALUMNO"))
        Dim b = AddStudent(main, familia, Unique("ALUMNO"))
        ' The next-cycle group is made first so that the current group can be created pointing at
        ' it as the group its students move to.
        Dim siguiente = Group(Unique("SEGUNDO"), NextCycle)
        Dim grupo = Group(Unique("PRIMERO"), 0, siguiente)
        Enrol(main, a, grupo, "A", False)
        Enrol(main, b, grupo, "A", False)

        Dim f = Tool(main, "grpControlAlumnosInscripciones")
        ' The promotion form gets the current group and section B; every active student of that
        ' group is promoted together.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Dialogs.Answer(PickIn("grupo_id", grupo))
                Find(Of Button)(d, "btnBuscarGrupos").PerformClick()
                Find(Of UltraComboEditor)(d, "ListaSecciones").Value = "B"
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        ClickItem(f, "btnPromoverAlumnos")
        Assert.Equal("Se han creado las promociones", Dialogs.Last)
        ' Both students now have active enrolments in the next group with the section chosen on
        ' the form, not their old one.
        Assert.Equal(2, CInt(Sql("SELECT count(*) FROM Alumnos_Inscripciones WHERE grupo_id = @p0 AND seccion = 'B' AND estatus_id = 'AC'", siguiente)))

        ' The list shows the active cycle until another cycle is chosen.
        Dim grid = Find(Of UltraGrid)(f, "Vw_Consulta_InscripcionesUltraGrid")
        ' Right after promoting, the list still shows only the active cycle, so no row of the next
        ' group appears yet.
        Assert.DoesNotContain(Rows(grid), Function(r) CInt(r.Cells("grupo_id").Value) = siguiente)
        ' The cycle look-up opened by btnCambiarCiclo takes this answer, switching the list to the
        ' next cycle.
        Dialogs.Answer(PickIn("ciclo_id", NextCycle))
        ClickItem(f, "btnCambiarCiclo")
        Assert.Equal(2, Rows(grid).Where(Function(r) CInt(r.Cells("grupo_id").Value) = siguiente).Count())
        ' After the switch the old cycle's group drops out of the list entirely.
        Assert.DoesNotContain(Rows(grid), Function(r) CInt(r.Cells("grupo_id").Value) = grupo)
        main.Close()
    End Sub

    <Fact>
    Public Sub AllGroupsArePromotedOnceConfirmed()
        Dim main = Start()
        Dim alumno = AddStudent(main, AddFamily(main, Unique("PADRE")), Unique("ALUMNO"))
        Dim siguiente = Group(Unique("SEGUNDO"), NextCycle)
        Dim grupo = Group(Unique("PRIMERO"), 0, siguiente)
        Enrol(main, alumno, grupo, "D", False)
        Dialogs.Messages.Clear()

        Dim f = Tool(main, "grpControlAlumnosInscripciones")
        Dim promoted = 0
        ' The all-groups save asks for confirmation each time; the first is answered No and the
        ' second, with nothing queued, gets the default Yes.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Find(Of CheckBox)(d, "checkPromoverTodos").Checked = True
                Dialogs.Answer(DialogResult.No)
                Find(Of Button)(d, "btnGuardar").PerformClick()
                ' Read between the two saves, this count shows the refused confirmation promoted
                ' nothing.
                promoted = CInt(Sql("SELECT count(*) FROM Alumnos_Inscripciones WHERE grupo_id = @p0", siguiente))
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        ClickItem(f, "btnPromoverAlumnos")
        Assert.Equal({"Confirma la promoción de todos los grupos del ciclo activo", "Confirma la promoción de todos los grupos del ciclo activo",
                      "Se han promovido los grupos"}, Dialogs.Messages.ToArray())
        Assert.Equal(0, promoted)
        ' Promoting all groups keeps each student's section: D from the original enrolment, though
        ' no section was chosen on the form.
        Assert.Equal("D", Sql("SELECT seccion FROM Alumnos_Inscripciones WHERE alumno_id = @p0 AND grupo_id = @p1 AND estatus_id = 'AC'", alumno, siguiente))
        main.Close()
    End Sub

    <Fact>
    Public Sub StudentIsPromotedAloneAfterTheChecks()
        Dim main = Start()
        Dim alumno = AddStudent(main, AddFamily(main, Unique("PADRE")), Unique("ALUMNO"))
        Dim siguiente = Group(Unique("SEGUNDO"), NextCycle)
        Dim grupo = Group(Unique("PRIMERO"), 0, siguiente)
        Enrol(main, alumno, grupo, "C", False)
        Dialogs.Messages.Clear()

        Dim f = Tool(main, "grpControlAlumnosInscripciones")
        ' The saves walk the checks in order: nothing chosen, both student and group chosen, no
        ' section, and finally a valid single-student promotion.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Dim save = Find(Of Button)(d, "btnGuardar")
                save.PerformClick()
                Dialogs.Answer(PickIn("alumno_id", alumno))
                Find(Of Button)(d, "btnBuscarAlumno").PerformClick()
                Dialogs.Answer(PickIn("grupo_id", grupo))
                Find(Of Button)(d, "btnBuscarGrupos").PerformClick()
                save.PerformClick()
                ' Checking and then unchecking the all-groups box is followed by picking only the
                ' student, and the next save asks only for a section, so the toggle leaves no
                ' group chosen.
                Find(Of CheckBox)(d, "checkPromoverTodos").Checked = True
                Find(Of CheckBox)(d, "checkPromoverTodos").Checked = False
                Dialogs.Answer(PickIn("alumno_id", alumno))
                Find(Of Button)(d, "btnBuscarAlumno").PerformClick()
                save.PerformClick()
                Find(Of UltraComboEditor)(d, "ListaSecciones").Value = "C"
                save.PerformClick()
            End Sub))
        ClickItem(f, "btnPromoverAlumnos")
        Assert.Equal({"Debe seleccionar un alumno o un grupo",
                      "Debe seleccionar o un alumno o un grupo, no puede tener ambos seleccionados",
                      "Debe asignar una Sección",
                      "Se ha promovido al alumno"}, Dialogs.Messages.ToArray())
        ' Only this student is promoted, into the next group with section C.
        Assert.Equal("C", Sql("SELECT seccion FROM Alumnos_Inscripciones WHERE alumno_id = @p0 AND grupo_id = @p1 AND estatus_id = 'AC'", alumno, siguiente))
        main.Close()
    End Sub

    <Fact>
    Public Sub GroupChangeMovesTheEnrolmentAndIsListed()
        Dim main = Start()
        Dim name = Unique("ALUMNO")
        Dim alumno = AddStudent(main, AddFamily(main, Unique("PADRE")), name)
        Dim grupo = Group(Unique("GRUPO"))
        Dim nuevoDsc = Unique("GRUPO")
        Dim nuevo = Group(nuevoDsc)
        Dim id = Enrol(main, alumno, grupo, "B", False)
        Dialogs.Messages.Clear()

        Dim f = Tool(main, "grpControlAlumnosCambiosdeGrupo")
        ' Answers the group-change form: a save with no enrolment, then one with the enrolment but
        ' no new group, then a complete one with notes.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Find(Of Button)(d, "btnGuardar").PerformClick()
                Dialogs.Answer(PickIn("inscripcion_id", id))
                Find(Of Button)(d, "btnBuscarInscripcion").PerformClick()
                Assert.Contains(name, Find(Of Control)(d, "txtAlumno").Text)
                ' Picking the previous enrolment fills in its student and section, so section B is
                ' carried over unless changed.
                Assert.Equal("B", Find(Of UltraComboEditor)(d, "ListaSecciones").Value)
                Find(Of Button)(d, "btnGuardar").PerformClick()
                Dialogs.Answer(PickIn("grupo_id", nuevo))
                Find(Of Button)(d, "btnBuscarGrupos").PerformClick()
                Find(Of Control)(d, "txtObservaciones").Text = "CAMBIO"
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        ClickItem(f, "btnAgregar")
        Assert.Equal({"Debe seleccionar una inscripción anterior", "Debe asignar un Grupo", "Se ha agregado el registro"}, Dialogs.Messages.ToArray())
        ' The change closes the old enrolment ('IN') and opens an active one in the new group with
        ' the same section.
        Assert.Equal("IN", Sql("SELECT estatus_id FROM Alumnos_Inscripciones WHERE inscripcion_id = @p0", id))
        Assert.Equal("B", Sql("SELECT seccion FROM Alumnos_Inscripciones WHERE alumno_id = @p0 AND grupo_id = @p1 AND estatus_id = 'AC'", alumno, nuevo))
        Dim grid = Find(Of UltraGrid)(f, "Vw_Consulta_Cambios_GrupoUltraGrid")
        ' Single fails if the change was not listed or was listed twice for this enrolment.
        Dim row = Rows(grid).Single(Function(r) CLng(r.Cells("inscripcion_anterior_id").Value) = id)
        Assert.Equal(nuevo, CInt(row.Cells("grupo_nuevo_id").Value))

        ' A double click shows the change as it was made, and a section changed there is stored.
        Dialogs.Messages.Clear()
        Dim shown As String() = Nothing
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                ' Collects, in order, the previous enrolment, student, group, notes and section as
                ' the edit form shows them.
                shown = {"txtInscripcionAnterior", "txtAlumno", "txtGrupo", "txtObservaciones"}.Select(Function(n) Find(Of Control)(d, n).Text).
                    Append(CStr(Find(Of UltraComboEditor)(d, "ListaSecciones").Value)).ToArray()
                Find(Of UltraComboEditor)(d, "ListaSecciones").Value = "C"
                Find(Of Button)(d, "btnGuardar").PerformClick()
                ' Whether the save closes the form is not relied on; it is closed only if still
                ' open, so the modal call always returns.
                If d.Visible Then d.Close()
            End Sub))
        DoubleClick(grid, Pick(grid, "cambio_id", row.Cells("cambio_id").Value))
        Assert.Equal(CStr(id), shown(0))
        Assert.Contains(name, shown(1))
        ' The group shows its description, not its id, followed by the notes and the section
        ' recorded at the change.
        Assert.Equal({nuevoDsc, "CAMBIO", "B"}, shown.Skip(2))
        Assert.Equal({"Se ha actualizado el registro"}, Dialogs.Messages.ToArray())
        ' The section changed in the edit form is written to the new active enrolment, not to the
        ' change record only.
        Assert.Equal("C", Sql("SELECT seccion FROM Alumnos_Inscripciones WHERE alumno_id = @p0 AND grupo_id = @p1 AND estatus_id = 'AC'", alumno, nuevo))

        ' The enrolment left behind is inactive and cannot move again.
        Dialogs.Messages.Clear()
        ' Moving the now inactive enrolment back to its old group is refused with a single message
        ' and nothing is saved.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Dialogs.Answer(PickIn("inscripcion_id", id))
                Find(Of Button)(d, "btnBuscarInscripcion").PerformClick()
                Dialogs.Answer(PickIn("grupo_id", grupo))
                Find(Of Button)(d, "btnBuscarGrupos").PerformClick()
                Find(Of Button)(d, "btnGuardar").PerformClick()
                d.Close()
            End Sub))
        ClickItem(f, "btnAgregar")
        Assert.Equal({"La inscripción esta inactiva"}, Dialogs.Messages.ToArray())
        main.Close()
    End Sub

    ' ------------------------------------------------------------------ shared steps

    ''' <summary>
    ''' Enrols the student in the group and section through frmInscripciones and
    ''' frmInscripcionesAddShort (student and group chosen in their look-ups), answering the
    ''' question about the receivables; returns the enrolment's id.
    ''' </summary>
    Friend Shared Function Enrol(main As Form, alumno As Integer, grupo As Integer, seccion As String, charges As Boolean) As Long
        ' Opens the enrolments list; the answers below are queued in the order the add form and
        ' its look-ups appear.
        Dim f = Tool(main, "grpControlAlumnosInscripciones")
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Dialogs.Answer(PickIn("alumno_id", alumno))
                Find(Of Button)(d, "btnBuscarAlumno").PerformClick()
                Dialogs.Answer(PickIn("grupo_id", grupo))
                Find(Of Button)(d, "btnBuscarGrupos").PerformClick()
                Find(Of UltraComboEditor)(d, "ListaSecciones").Value = seccion
                ' OK accepts and Cancel declines the receivables question that the save asks,
                ' deciding whether charges are created.
                Dialogs.Answer(If(charges, DialogResult.OK, DialogResult.Cancel))
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        ClickItem(f, "btnAgregar")
        ' Fails the calling test at once if the enrolment was not saved, rather than later on a
        ' missing id.
        Assert.Equal("Se ha agregado el registro", Dialogs.Last)
        ' Closing the list here leaves each test free to open the same form again with a fresh
        ' grid.
        f.Close()
        ' The highest id is the enrolment just made, even when the student already has older,
        ' inactive enrolments in the same group.
        Return CLng(Sql("SELECT max(inscripcion_id) FROM Alumnos_Inscripciones WHERE alumno_id = @p0 AND grupo_id = @p1", alumno, grupo))
    End Function
End Class
