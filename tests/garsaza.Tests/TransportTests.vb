Imports System.IO
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports garsaza.Tests.StudentTests

''' <summary>
''' Transport assignment (frmAlumnosTransporte, frmAlumnosTransporteAddShort) of enrolments charged a
''' transport concept. Concepts, buses and schedules are written straight into the database.
''' </summary>
Public Class TransportTests

    ''' <summary>
    ''' The test runs one enrolment through the whole cycle: it starts unassigned, gets assigned
    ''' through the add dialog, is modified by double-click, is exported, and has its assignment
    ''' deleted.
    ''' </summary>
    <Fact>
    Public Sub CompleteTransportIsAssignedModifiedExportedAndDeleted()
        Dim main = Start()
        Dim name = Unique("PADRE")
        Dim alumno = AddStudent(main, AddFamily(main, name), Unique("ALUMNO"))
        Dim grupo = Group(Unique("GRUPO"))
        ' The group's plan charges concept 2, and that is why the assignment dialog is expected to
        ' open with "Completo" already checked.
        Plan(grupo, TransportConcept(2), 200D, Date.Today)
        Dim id = EnrolmentTests.Enrol(main, alumno, grupo, "A", True)
        Dim bus1 = Bus(Unique("BUS"))
        Dim bus2 = Bus(Unique("BUS"))
        Dim manana = Schedule(Unique("MANANA"))
        Dim tarde = Schedule(Unique("TARDE"))

        Dim f = Tool(main, "grpTransporteAsignacion")
        Dim grid = Find(Of UltraGrid)(f, "Vw_Consulta_Alumnos_TransporteUltraGrid")
        ' The grid lists enrolments whether or not they have an assignment, so the new enrolment
        ' appears with a DBNull assignment id until it is assigned.
        Assert.True(IsDBNull(Pick(grid, "inscripcion_id", id).Cells("asignacion_bus_id").Value))
        ' Messages are cleared so that the array comparison afterwards sees only what this add
        ' action produced.
        Dialogs.Messages.Clear()
        ' Yes answers the initial "Confirma la asignación" prompt, and the handler then drives the
        ' dialog that opens.
        Dialogs.Answer(DialogResult.Yes, New Action(Of Form)(
            Sub(d)
                Assert.Equal(CLng(id), CLng(Find(Of UltraComboEditor)(d, "ListaAlumnos").Value))
                Assert.Equal(name, Find(Of Control)(d, "txtNombreFactura").Text)
                Assert.Equal("Completo", Find(Of UltraOptionSet)(d, "opTipoTransporte").CheckedItem.DisplayText)
                Find(Of Control)(d, "txtDireccion1").Text = "CASA"
                Find(Of UltraComboEditor)(d, "ListaBuses1").Value = bus1
                Find(Of UltraComboEditor)(d, "ListaHorarios1").Value = manana
                ' Each save fills one more field of a complete transport. The first three saves
                ' are rejected in turn for the missing second address, second bus and second
                ' schedule, and only the fourth succeeds.
                Find(Of Button)(d, "btnGuardar").PerformClick()
                Find(Of Control)(d, "txtDireccion2").Text = "OFICINA"
                Find(Of Button)(d, "btnGuardar").PerformClick()
                Find(Of UltraComboEditor)(d, "ListaBuses2").Value = bus2
                Find(Of Button)(d, "btnGuardar").PerformClick()
                Find(Of UltraComboEditor)(d, "ListaHorarios2").Value = tarde
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        ClickItem(f, "btnAgregar")
        Assert.Equal({"Confirma la asignación del registro(s)",
                      "Debe ingresar la segunda dirección si es transporte completo",
                      "Debe ingresar el segundo bus si es transporte completo",
                      "Debe ingresar el segundo horario si es transporte completo",
                      "Se ha realizado el proceso de asignación"}, Dialogs.Messages.ToArray())
        ' The assignment id read back here is used for every later database check, starting with
        ' the second schedule.
        Dim asignacion = CLng(Sql("SELECT asignacion_bus_id FROM Transporte_Asignaciones WHERE inscripcion_id = @p0", id))
        Assert.Equal(tarde, CInt(Sql("SELECT horario_id2 FROM Transporte_Asignaciones WHERE asignacion_bus_id = @p0", asignacion)))
        ' The row is picked again after saving so that its cells can be compared with the stored
        ' assignment.
        Dim row = Pick(grid, "inscripcion_id", id)
        Assert.Equal(asignacion, CLng(row.Cells("asignacion_bus_id").Value))
        Assert.Equal("OFICINA", row.Cells("direccion2").Value)

        ' The value is captured inside the handler and asserted after the dialog closes. The `?.`
        ' leaves it Nothing if no option is checked, which makes the later check fail.
        Dim tipo As String = Nothing
        Dialogs.Messages.Clear()
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Assert.Equal("CASA", Find(Of Control)(d, "txtDireccion1").Text)
                Assert.Equal(bus2, CInt(Find(Of UltraComboEditor)(d, "ListaBuses2").Value))
                tipo = Find(Of UltraOptionSet)(d, "opTipoTransporte").CheckedItem?.DisplayText
                ' Clearing the second address makes the first save fail with that single message.
                ' The second save restores it along with a new first address.
                Find(Of Control)(d, "txtDireccion2").Text = ""
                Find(Of Button)(d, "btnGuardar").PerformClick()
                Find(Of Control)(d, "txtDireccion1").Text = "CASA NUEVA"
                Find(Of Control)(d, "txtDireccion2").Text = "OFICINA"
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        ' A double-click opens the modify dialog with no confirmation prompt, so the expected
        ' messages start with the validation message.
        DoubleClick(grid, row)
        Assert.Equal({"Debe ingresar la segunda dirección si es transporte completo",
                      "Se ha realizado el proceso de asignación"}, Dialogs.Messages.ToArray())
        Assert.Equal("Completo", tipo)
        Assert.Equal("CASA NUEVA", Sql("SELECT direccion1 FROM Transporte_Asignaciones WHERE asignacion_bus_id = @p0", asignacion))

        ' The temporary path is the answer to the save dialog, and only the file's existence and
        ' non-zero size are checked.
        Dim excel = TempFile(".xlsx")
        Dialogs.Answer(excel)
        ClickItem(f, "btnExportarExcel")
        Assert.True(File.Exists(excel) AndAlso New FileInfo(excel).Length > 0)

        ' Picking the row selects it for `btnEliminar`, and Yes answers the delete confirmation.
        Pick(grid, "inscripcion_id", id)
        Dialogs.Answer(DialogResult.Yes)
        ClickItem(f, "btnEliminar")
        Assert.Equal(0, CInt(Sql("SELECT count(*) FROM Transporte_Asignaciones WHERE asignacion_bus_id = @p0", asignacion)))
        ' The enrolment row stays in the grid with a null assignment, so deleting removes only the
        ' assignment.
        Assert.True(IsDBNull(Pick(grid, "inscripcion_id", id).Cells("asignacion_bus_id").Value))
        main.Close()
    End Sub

    ''' <summary>
    ''' The transport concept the program knows by its number (2 complete, 3 and 11 half), made when
    ''' the catalogue does not hold it yet.
    ''' </summary>
    Private Shared Function TransportConcept(id As Integer) As Integer
        ' The concept is inserted only when absent, and the reused @p1 gives `concepto_caja` the
        ' same text as the description.
        If CInt(Sql("SELECT count(*) FROM Conceptos WHERE concepto_id = @p0", id)) = 0 Then
            Sql("INSERT INTO Conceptos (concepto_id, concepto_dsc, concepto_caja) VALUES (@p0, @p1, @p1)", id, "TRANSPORTE " & id)
            ' Because the row was inserted with an explicit id, the serial sequence is advanced to
            ' the current maximum so that later inserts without an id do not collide.
            Sql("SELECT setval(pg_get_serial_sequence('conceptos', 'concepto_id'), (SELECT max(concepto_id) FROM Conceptos))")
        End If
        Return id
    End Function

    Private Shared Function Bus(name As String) As Integer
        Sql("INSERT INTO Transporte_Buses (bus_dsc, bus_placa) VALUES (@p0, 'P-123')", name)
        ' The id is looked up by description, which relies on `Unique` giving each bus a distinct
        ' name.
        Return CInt(Sql("SELECT bus_id FROM Transporte_Buses WHERE bus_dsc = @p0", name))
    End Function

    Private Shared Function Schedule(name As String) As Integer
        ' The new schedule's id comes from the shared `Catalogue` helper.
        Return Catalogue("Transporte_Horarios", "horario", name)
    End Function
End Class
