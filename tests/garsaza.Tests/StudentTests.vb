Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinListView

''' <summary>
''' Students and families, each through its ribbon tool and the forms it opens. Rows that belong to
''' other jobs (diseases, medicines, groups...) are written straight into the database.
''' </summary>
Public Class StudentTests

    ' ------------------------------------------------------------------ families

    <Fact>
    Public Sub FamilyIsAddedModifiedAndDeleted()
        ' Each test logs in afresh through Start, so messages recorded during login never reach
        ' the assertions on Dialogs.Messages.
        Dim main = Start()
        ' Unique appends a fresh eight-character suffix, so the father's name finds exactly this
        ' family even when earlier runs left rows behind.
        Dim name = Unique("PADRE")
        Dim id = AddFamily(main, name, "padre@correo.com")
        ' The email passed to AddFamily goes into txtEmailPadre, which is why it is read back from
        ' padre_email.
        Assert.Equal("padre@correo.com", Sql("SELECT padre_email FROM Familias WHERE familia_id = @p0", id))

        Dim f = Tool(main, "grpControlAlumnosFamilias")
        Dim grid = Find(Of UltraGrid)(f, "FamiliasUltraGrid")
        ' AddFamily leaves its "added" message behind; clearing here makes the array compared
        ' below hold only the two messages of the edit.
        Dialogs.Messages.Clear()
        ' The answer is set before the double-click that opens the edit form. The first save
        ' should be refused because the mother's email has no at sign, and the second, with a
        ' corrected address, should update the row.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Assert.Equal(name, Find(Of Control)(d, "txtPadreNombres").Text)
                Find(Of Control)(d, "txtMadreNombres").Text = "MADRE " & name
                Find(Of Control)(d, "txtEmailMadre").Text = "madre.correo.com"
                Find(Of Button)(d, "btnGuardar").PerformClick()
                Find(Of Control)(d, "txtEmailMadre").Text = "madre@correo.com"
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        ' Pick makes the family's row active and selected and hands it to DoubleClick, which
        ' raises the grid's cell double-click for that row.
        DoubleClick(grid, Pick(grid, "familia_id", id))
        ' Order matters: first the rejection of the malformed email, then the update message of
        ' the second save.
        Assert.Equal({"El email de la madre es inválido, revise que no tenga algún espacio en blanco o que este en un formato correcto",
                      "Se ha actualizado el registro"}, Dialogs.Messages.ToArray())
        Assert.Equal("MADRE " & name, Sql("SELECT madre_nombres FROM Familias WHERE familia_id = @p0", id))
        Assert.Equal("madre@correo.com", Sql("SELECT madre_email FROM Familias WHERE familia_id = @p0", id))

        ' The row is picked again after the edit, so the delete acts on this family.
        Pick(grid, "familia_id", id)
        ' The OK answer is set before the click so the delete confirmation is accepted.
        Dialogs.Answer(DialogResult.OK)
        ClickItem(f, "btnEliminar")
        Assert.Equal("Se ha eliminado el registro", Dialogs.Last)
        Assert.Equal(0, CInt(Sql("SELECT count(*) FROM Familias WHERE familia_id = @p0", id)))
        ' Besides the table, the grid itself must no longer list the row.
        Assert.DoesNotContain(Rows(grid), Function(r) CInt(r.Cells("familia_id").Value) = id)
        main.Close()
    End Sub

    <Fact>
    Public Sub FamilyNeedsANameBillingDataAndWellWrittenEmails()
        Dim main = Start()
        Dim f = Tool(main, "grpControlAlumnosFamilias")
        Dim name = Unique("PADRE")
        ' One form session walks the validation rules in order. Each save is expected to be
        ' refused with the next message below, the field that caused it is then filled or emptied,
        ' and btnSalir closes the form without a row.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Dim save = Find(Of Button)(d, "btnGuardar")
                save.PerformClick()
                Find(Of Control)(d, "txtPadreNombres").Text = name
                save.PerformClick()
                Find(Of Control)(d, "txtFacturaNombre").Text = name
                save.PerformClick()
                Find(Of Control)(d, "txtNit").Text = "CF"
                ' This email has a space and no at sign, so it must be rejected. Emptying it at
                ' the next step shows that an empty email is accepted, since the next message is
                ' about the mother.
                Find(Of Control)(d, "txtEmailEncargado").Text = "sin arroba.com"
                save.PerformClick()
                Find(Of Control)(d, "txtEmailEncargado").Text = ""
                Find(Of Control)(d, "txtEmailMadre").Text = "madre@correo"
                save.PerformClick()
                Find(Of Control)(d, "txtEmailMadre").Text = ""
                ' This address differs from a valid one only by a space before the at sign.
                Find(Of Control)(d, "txtEmailPadre").Text = "padre @correo.com"
                save.PerformClick()
                Find(Of Button)(d, "btnSalir").PerformClick()
            End Sub))
        ClickItem(f, "btnAgregar")
        Assert.Equal({"Debe colocar el nombre de madre, padre o encargado",
                      "Debe asignar un nombre para facturar",
                      "Debe asignar un número de nit",
                      "El email del encargado es inválido, , revise que no tenga algún espacio en blanco o que este en un formato correcto",
                      "El email de la madre es inválido, revise que no tenga algún espacio en blanco o que este en un formato correcto",
                      "El email del Padre es inválido, revise que no tenga algún espacio en blanco o que este en un formato correcto"},
                     Dialogs.Messages.ToArray())
        ' None of the refused saves, nor the exit, may have written a family.
        Assert.Equal(0, CInt(Sql("SELECT count(*) FROM Familias WHERE padre_nombres = @p0", name)))
        main.Close()
    End Sub

    <Fact>
    Public Sub FamilyWithStudentsCannotBeDeleted()
        Dim main = Start()
        ' The student added next references this family, which is what makes the delete below be
        ' refused.
        Dim familia = AddFamily(main, Unique("PADRE"))
        AddStudent(main, familia, Unique("ALUMNO"))
        Dim f = Tool(main, "grpControlAlumnosFamilias")
        Dim grid = Find(Of UltraGrid)(f, "FamiliasUltraGrid")
        Pick(grid, "familia_id", familia)
        Dialogs.Answer(DialogResult.OK)
        ClickItem(f, "btnEliminar")
        Assert.Equal("Ese registro tiene algúna restricción por referencia", Dialogs.Last)
        ' The count of 1 proves the refused delete left the family in place.
        Assert.Equal(1, CInt(Sql("SELECT count(*) FROM Familias WHERE familia_id = @p0", familia)))
        main.Close()
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedFamilyNotTheActiveOne()
        Dim main = Start()
        Dim chosen = AddFamily(main, Unique("PADRE"))
        Dim other = AddFamily(main, Unique("PADRE"))
        Dim f = Tool(main, "grpControlAlumnosFamilias")
        Dim grid = Find(Of UltraGrid)(f, "FamiliasUltraGrid")
        ' The active row stays on one family while the user selects another by its row header.
        Pick(grid, "familia_id", other)
        ' Through its DataGridView side the grid lets the selection be cleared and a row selected
        ' by index without moving the active row.
        Dim view As DataGridView = grid
        view.ClearSelection()
        ' After this the active row is other and the only selected row is chosen; the asserts then
        ' require the delete to follow the selection.
        view.Rows(Rows(grid).First(Function(r) CInt(r.Cells("familia_id").Value) = chosen).Index).Selected = True
        Dialogs.Answer(DialogResult.OK)
        ClickItem(f, "btnEliminar")
        Assert.Equal("Se ha eliminado el registro", Dialogs.Last)
        Assert.Equal(0, CInt(Sql("SELECT count(*) FROM Familias WHERE familia_id = @p0", chosen)))
        Assert.Equal(1, CInt(Sql("SELECT count(*) FROM Familias WHERE familia_id = @p0", other)))
        main.Close()
    End Sub

    <Fact>
    Public Sub FamilySheetsAndAccountStatementsArePrinted()
        Dim main = Start()
        Dim name = Unique("PADRE")
        Dim familia = AddFamily(main, name)
        Dim alumno = AddStudent(main, familia, Unique("ALUMNO"))
        Dim grupo = Group(Unique("GRUPO"))
        ' The first charge starts 40 days ago and falls due a month later, so it is already past
        ' due; the second starts 200 days ahead. The statement is expected to show 350.25 and omit
        ' 410.5.
        Plan(grupo, Concept(Unique("COLEGIATURA")), 350.25D, Date.Today.AddDays(-40))
        Plan(grupo, Concept(Unique("COLEGIATURA")), 410.5D, Date.Today.AddDays(200))
        EnrolmentTests.Enrol(main, alumno, grupo, "A", True)
        ' Clearing after the enrolment leaves only the messages of the prints below, which the
        ' last assertion requires to be print questions.
        Dialogs.Messages.Clear()

        Dim f = Tool(main, "grpControlAlumnosFamilias")
        Dim grid = Find(Of UltraGrid)(f, "FamiliasUltraGrid")
        Pick(grid, "familia_id", familia)
        ' Report returns the text of the preview opened by the click and checks its title.
        Dim statement = Report(Sub() ClickItem(f, "ImprimirEstadodeCuenta"), "ESTADO DE CUENTA FAMILIA")
        Assert.Contains(name, statement)
        ' ToString uses the current culture, so the preview is expected to write the amount in
        ' that culture's format.
        Assert.Contains(350.25D.ToString(), statement)
        Assert.DoesNotContain(410.5D.ToString(), statement)
        Dim everyFamily = Report(Sub() ClickItem(f, "ImprimirEstadodeCuentaTodos"), "ESTADO DE CUENTA TODOS")
        ' The all-families statement names each family as "Familia " followed by its id, e.g.
        ' "Familia 42" for id 42.
        Assert.Contains("Familia " & familia.ToString(), everyFamily)
        Assert.Contains(350.25D.ToString(), everyFamily)

        ' With no answer set, the print question gives the filled sheet holding the father's name;
        ' answering No below gives the blank one.
        Dim sheet = Report(Sub() ClickItem(f, "btnImprimir"), "FICHA DE FAMILIAS LLENA")
        Assert.Contains(name, sheet)
        Dialogs.Answer(DialogResult.No)
        Dim blank = Report(Sub() ClickItem(f, "btnImprimir"), "FICHA DE FAMILIAS VACIA")
        Assert.DoesNotContain(name, blank)
        Dim all = Report(Sub() ClickItem(f, "btnImprimirTodas"), "FICHA DE FAMILIAS TODAS")
        Assert.Contains(name, all)
        ' Every message since the clear after enrolment must be a print question; any error or
        ' other message fails here.
        Assert.All(Dialogs.Messages, Sub(m) Assert.StartsWith("Desea imprimir", m))
        main.Close()
    End Sub

    <Fact>
    Public Sub FamilyEmailsAndListAreExported()
        Dim main = Start()
        Dim name = Unique("PADRE")
        AddFamily(main, name, "exporta@correo.com")
        Dim f = Tool(main, "grpControlAlumnosFamilias")
        Dim emails = TempFile(".xlsx")
        ' The email list form is answered from inside. The test checks that the exported email is
        ' listed, sets the path the export's save dialog will receive, exports, and closes the
        ' form.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Dim grid = Find(Of UltraGrid)(d, "Vw_Consulta_Familias_CorreosUltraGrid")
                Assert.Contains(Rows(grid), Function(r) Convert.ToString(r.Cells("padre_email").Value) = "exporta@correo.com")
                Dialogs.Answer(emails)
                ClickItem(DirectCast(d, Form), "btnExportarExcel")
                d.Close()
            End Sub))
        ClickItem(f, "btnExportarCorreos")
        ' The export counts only if the chosen file exists and is not empty.
        Assert.True(File.Exists(emails) AndAlso New FileInfo(emails).Length > 0)

        Dim list = TempFile(".xlsx")
        ' The list export of the families form itself receives its path the same way, without an
        ' intermediate form.
        Dialogs.Answer(list)
        ClickItem(f, "btnExportarExcel")
        Assert.True(File.Exists(list) AndAlso New FileInfo(list).Length > 0)
        main.Close()
    End Sub

    ' ------------------------------------------------------------------ students

    <Fact>
    Public Sub StudentIsAddedWithFamilyPhotoDocumentDiseasesAndMedicines()
        Dim main = Start()
        Dim familia = AddFamily(main, Unique("PADRE"))
        ' Catalogue writes the disease and medicine straight into their tables, so their ids are
        ' known before the form lists them.
        Dim disease = Catalogue("Enfermedades", "enfermedad", Unique("ASMA"))
        Dim medicine = Catalogue("Medicamentos", "medicamento", Unique("INHALADOR"))
        Dim name = Unique("ALUMNO")
        Dim alumno = AddStudent(main, familia, name,
            Sub(d)
                ' Each file-loading button receives the path of a freshly drawn picture. Red is
                ' used for the photo and blue for the scanned document, so the two are different
                ' files.
                Dialogs.Answer(Picture(Color.Red))
                Find(Of Button)(d, "btnCargarFotografia").PerformClick()
                Dialogs.Answer(Picture(Color.Blue))
                Find(Of Button)(d, "btnCargarScanDocumento").PerformClick()
                ' Check ticks the list item whose key is the catalogue id and fails the test when
                ' no such item is listed.
                Check(Find(Of UltraListView)(d, "ListaEnfermedades"), disease)
                Check(Find(Of UltraListView)(d, "ListaMedicamentos"), medicine)
                Find(Of UltraComboEditor)(d, "ListaGenero").Value = "F"
            End Sub)
        Assert.Equal(familia, CInt(Sql("SELECT familia_id FROM Alumnos WHERE alumno_id = @p0", alumno)))
        Assert.Equal("F", Sql("SELECT alumno_genero FROM Alumnos WHERE alumno_id = @p0", alumno))
        ' One query proves both uploads were stored: the photo in alumno_fotografia and the
        ' scanned document in file_emergencia.
        Assert.Equal(1, CInt(Sql("SELECT count(*) FROM Alumnos WHERE alumno_id = @p0 AND alumno_fotografia IS NOT NULL AND file_emergencia IS NOT NULL", alumno)))
        Assert.Equal(disease, CInt(Sql("SELECT enfermedad_id FROM Alumnos_Enfermedades WHERE alumno_id = @p0", alumno)))
        Assert.Equal(medicine, CInt(Sql("SELECT medicamento_id FROM Alumnos_Medicamentos WHERE alumno_id = @p0", alumno)))

        ' Not enrolled yet: listed among the students without a cycle, not in the active cycle.
        Dim f = Tool(main, "grpControlAlumnosAlumnos")
        Dim grid = Find(Of UltraGrid)(f, "Vw_Consulta_AlumnosUltraGrid")
        Assert.DoesNotContain(Rows(grid), Function(r) CInt(r.Cells("alumno_id").Value) = alumno)
        ClickItem(f, "btnAlumnosSinCiclo")
        Assert.Contains(Rows(grid), Function(r) CInt(r.Cells("alumno_id").Value) = alumno)
        Dim excel = TempFile(".xlsx")
        ' The Excel export of the list now shown receives its path before the click and must
        ' produce a file that is not empty.
        Dialogs.Answer(excel)
        ClickItem(f, "btnExportarExcel")
        Assert.True(File.Exists(excel) AndAlso New FileInfo(excel).Length > 0)
        main.Close()
    End Sub

    <Fact>
    Public Sub StudentIsModifiedShowsItsDocumentAndIsDeleted()
        Dim main = Start()
        Dim familia = AddFamily(main, Unique("PADRE"))
        Dim disease = Catalogue("Enfermedades", "enfermedad", Unique("ALERGIA"))
        Dim other = Catalogue("Enfermedades", "enfermedad", Unique("DIABETES"))
        Dim name = Unique("ALUMNO")
        Dim alumno = AddStudent(main, familia, name,
            Sub(d)
                Dialogs.Answer(Picture(Color.Green))
                Find(Of Button)(d, "btnCargarScanDocumento").PerformClick()
                Check(Find(Of UltraListView)(d, "ListaEnfermedades"), disease)
            End Sub)

        Dim f = Tool(main, "grpControlAlumnosAlumnos")
        Dim grid = Find(Of UltraGrid)(f, "Vw_Consulta_AlumnosUltraGrid")
        ' The student has no cycle, so the list is switched to students without one before the row
        ' can be picked.
        ClickItem(f, "btnAlumnosSinCiclo")
        Dim shown As Image = Nothing
        ' In the edit form the test checks the loaded name, family code and ticked diseases. It
        ' then adds a second disease, changes the surname, opens the document viewer and saves.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Assert.Equal(name, Find(Of Control)(d, "txtNombres").Text)
                Assert.Equal(CStr(familia), Find(Of Control)(d, "txtCodFamilia").Text)
                Dim list = Find(Of UltraListView)(d, "ListaEnfermedades")
                ' CheckedItems is read by index into an array of keys, which must be exactly the
                ' one disease ticked when the student was added.
                Assert.Equal({CStr(disease)}, Enumerable.Range(0, list.CheckedItems.Count).Select(Function(i) list.CheckedItems(i).Key).ToArray())
                Check(list, other)
                Find(Of Control)(d, "txtApellidos").Text = "CAMBIADO"
                ' The viewer's answer must be set before btnVerDocumento is clicked. It keeps the
                ' image in shown, which is declared outside the lambdas so it can be asserted
                ' after the edit.
                Dialogs.Answer(New Action(Of Form)(
                    Sub(viewer)
                        shown = CType(Find(Of UltraPictureBox)(viewer, "txtFoto").Image, Image)
                        Find(Of Button)(viewer, "btnSalir").PerformClick()
                    End Sub))
                Find(Of Button)(d, "btnVerDocumento").PerformClick()
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        DoubleClick(grid, Pick(grid, "alumno_id", alumno))
        Assert.Equal("Se ha actualizado el registro", Dialogs.Last)
        Assert.NotNull(shown)
        Assert.Equal("CAMBIADO", Sql("SELECT alumno_apellidos FROM Alumnos WHERE alumno_id = @p0", alumno))
        ' Two rows: the disease ticked at creation plus the one added in the edit.
        Assert.Equal(2, CInt(Sql("SELECT count(*) FROM Alumnos_Enfermedades WHERE alumno_id = @p0", alumno)))
        ' Saving without a new upload must keep the document stored at creation.
        Assert.Equal(1, CInt(Sql("SELECT count(*) FROM Alumnos WHERE alumno_id = @p0 AND file_emergencia IS NOT NULL", alumno)))

        ' The list is switched to students without a cycle again so the row can be picked for the
        ' delete.
        ClickItem(f, "btnAlumnosSinCiclo")
        Pick(grid, "alumno_id", alumno)
        Dialogs.Answer(DialogResult.OK)
        ClickItem(f, "btnEliminar")
        Assert.Equal("Se ha eliminado el registro", Dialogs.Last)
        Assert.Equal(0, CInt(Sql("SELECT count(*) FROM Alumnos WHERE alumno_id = @p0", alumno)))
        main.Close()
    End Sub

    <Fact>
    Public Sub StudentNeedsANameAndAFamily()
        Dim main = Start()
        Dim f = Tool(main, "grpControlAlumnosAlumnos")
        Dim name = Unique("ALUMNO")
        ' A first save with nothing filled must ask for the name. With the name filled but no
        ' family chosen, the second must ask for a family; btnSalir then leaves.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Find(Of Button)(d, "btnGuardar").PerformClick()
                Find(Of Control)(d, "txtNombres").Text = name
                Find(Of Button)(d, "btnGuardar").PerformClick()
                Find(Of Button)(d, "btnSalir").PerformClick()
            End Sub))
        ClickItem(f, "btnAgregar")
        Assert.Equal({"Debe colocar el nombre del alumno", "Debe asignar una familia"}, Dialogs.Messages.ToArray())
        Assert.Equal(0, CInt(Sql("SELECT count(*) FROM Alumnos WHERE alumno_nombres = @p0", name)))
        main.Close()
    End Sub

    <Fact>
    Public Sub StudentListFollowsTheChosenCycle()
        Dim main = Start()
        Dim familia = AddFamily(main, Unique("PADRE"))
        Dim alumno = AddStudent(main, familia, Unique("ALUMNO"))
        ' The group belongs to the next cycle, and the enrolment below uses it, so the student is
        ' absent from both lists checked next.
        Dim siguiente = Group(Unique("GRUPO"), NextCycle)
        EnrolmentTests.Enrol(main, alumno, siguiente, "A", False)

        Dim f = Tool(main, "grpControlAlumnosAlumnos")
        Dim grid = Find(Of UltraGrid)(f, "Vw_Consulta_AlumnosUltraGrid")
        Assert.DoesNotContain(Rows(grid), Function(r) CInt(r.Cells("alumno_id").Value) = alumno)
        ClickItem(f, "btnAlumnosSinCiclo")
        Assert.DoesNotContain(Rows(grid), Function(r) CInt(r.Cells("alumno_id").Value) = alumno)
        ' The cycle look-up is answered by picking the row whose ciclo_id is NextCycle. The grid
        ' should then list the student once, with ciclo_dsc equal to the current year plus one, as
        ' text.
        Dialogs.Answer(PickIn("ciclo_id", NextCycle))
        ClickItem(f, "btnCambiarCiclo")
        Dim row = Rows(grid).Single(Function(r) CInt(r.Cells("alumno_id").Value) = alumno)
        Assert.Equal(CStr(Date.Today.Year + 1), row.Cells("ciclo_dsc").Value)
        main.Close()
    End Sub

    <Fact>
    Public Sub StudentChosenInTheLookUpReachesTheInvoice()
        Dim main = Start()
        Dim name = Unique("ALUMNO")
        Dim alumno = AddStudent(main, AddFamily(main, Unique("PADRE")), name)
        Dim f = Tool(main, "grpPagosYCobrosFacturasYRecibos")
        ' Declared outside the lambda so the label text read in the invoice form can be asserted
        ' after the form closes.
        Dim chosen = ""
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                ' The student look-up opened by btnBuscarAlumno is answered before the click.
                Dialogs.Answer(PickIn("alumno_id", alumno))
                Find(Of Button)(d, "btnBuscarAlumno").PerformClick()
                chosen = Find(Of Control)(d, "lblAlumnoFamilia").Text
                Find(Of Button)(d, "btnSalir").PerformClick()
            End Sub))
        ClickItem(f, "btnAgregar")
        ' The label holds the surname, then the names. AddStudent sets the surname to "APELLIDO "
        ' & name, so for name "ALUMNO 1A2B3C4D" the text is "APELLIDO ALUMNO 1A2B3C4D ALUMNO
        ' 1A2B3C4D".
        Assert.Equal("APELLIDO " & name & " " & name, chosen)
        main.Close()
    End Sub

    ' ------------------------------------------------------------------ shared steps

    ''' <summary>Logs in and forgets the messages shown while logging in.</summary>
    Friend Shared Function Start() As Form
        Dim main = Login()
        Dialogs.Messages.Clear()
        Return main
    End Function

    ''' <summary>Adds a family through frmFamilias and frmFamilasAddShort; returns its id.</summary>
    Friend Shared Function AddFamily(main As Form, father As String, Optional email As String = "") As Integer
        Dim f = Tool(main, "grpControlAlumnosFamilias")
        ' The answer fills only what a save requires: a father's name, the same name for billing
        ' and "CF" as NIT. An empty email passes, as the validation test shows.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Find(Of Control)(d, "txtPadreNombres").Text = father
                Find(Of Control)(d, "txtFacturaNombre").Text = father
                Find(Of Control)(d, "txtNit").Text = "CF"
                Find(Of Control)(d, "txtEmailPadre").Text = email
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        ClickItem(f, "btnAgregar")
        ' Fails the calling test at once if the form refused the save.
        Assert.Equal("Se ha agregado el registro", Dialogs.Last)
        f.Close()
        ' Returns the newest family with that father's name. Unique names keep this to one row,
        ' and max picks the latest should a name repeat.
        Return CInt(Sql("SELECT max(familia_id) FROM Familias WHERE padre_nombres = @p0", father))
    End Function

    ''' <summary>
    ''' Adds a student of the family through frmAlumnos and frmAlumnosAddShort (the family chosen
    ''' in frmConsultaFamilias); more fills further fields before saving. Returns the student's id.
    ''' </summary>
    Friend Shared Function AddStudent(main As Form, familia As Integer, name As String, Optional more As Action(Of Form) = Nothing) As Integer
        Dim f = Tool(main, "grpControlAlumnosAlumnos")
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Find(Of Control)(d, "txtNombres").Text = name
                Find(Of Control)(d, "txtApellidos").Text = "APELLIDO " & name
                ' The family look-up's answer must be set before btnBuscarFamilia opens it; it
                ' double-clicks the row whose familia_id matches.
                Dialogs.Answer(PickIn("familia_id", familia))
                Find(Of Button)(d, "btnBuscarFamilia").PerformClick()
                ' more runs after the family is chosen and before saving, so it can set fields on
                ' top of the name, surname and family.
                If more IsNot Nothing Then more(d)
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        ClickItem(f, "btnAgregar")
        Assert.Equal("Se ha agregado el registro", Dialogs.Last)
        f.Close()
        ' Same rule as AddFamily: the latest student with that name.
        Return CInt(Sql("SELECT max(alumno_id) FROM Alumnos WHERE alumno_nombres = @p0", name))
    End Function

    ''' <summary>An answer for a look-up form: double-clicks the row whose key column holds value.</summary>
    Friend Shared Function PickIn(key As String, value As Object) As Action(Of Form)
        Return Sub(d)
                   ' Takes the first UltraGrid met in depth-first order over the look-up form's
                   ' controls; a look-up with several grids is read from the first.
                   Dim grid = Controls(d).OfType(Of UltraGrid)().First()
                   DoubleClick(grid, Pick(grid, key, value))
               End Sub
    End Function

    ''' <summary>Runs the click that opens frmReportesShow and returns the text of its preview.</summary>
    Friend Shared Function Report(click As Action, title As String) As String
        ' Previews already open are noted so the one opened by this click can be told apart;
        ' Single fails if the click opens none or more than one.
        Dim before = Application.OpenForms.OfType(Of garsaza.frmReportesShow)().ToList()
        click()
        Dim shown = Application.OpenForms.OfType(Of garsaza.frmReportesShow)().Single(Function(r) Not before.Contains(r))
        Assert.Equal(title, shown.Text)
        ' The preview text is taken from the one TextBox inside the control named Reporte, and the
        ' preview is closed before returning.
        Dim text = Controls(Find(Of Control)(shown, "Reporte")).OfType(Of TextBox)().Single().Text
        shown.Close()
        Return text
    End Function

    ' ------------------------------------------------------------------ rows of other jobs

    Friend Shared ReadOnly Property ActiveCycle As Integer
        Get
            ' The active cycle is found by its description being the current year as text. With no
            ' such row, ExecuteScalar yields Nothing, which CInt turns into 0.
            Return CInt(Sql("SELECT ciclo_id FROM Ciclos WHERE ciclo_dsc = @p0", CStr(Date.Today.Year)))
        End Get
    End Property

    Friend Shared ReadOnly Property NextCycle As Integer
        Get
            ' Same lookup for the following year.
            Return CInt(Sql("SELECT ciclo_id FROM Ciclos WHERE ciclo_dsc = @p0", CStr(Date.Today.Year + 1)))
        End Get
    End Property

    ''' <summary>A group of the school, in the active cycle unless another is given.</summary>
    Friend Shared Function Group(name As String, Optional ciclo As Integer = 0, Optional siguiente As Integer = 0) As Integer
        ' The school is the lowest colegio_id. ciclo 0 means the active cycle, and siguiente 0
        ' stores NULL. CObj gives both branches of If the type Object, so DBNull and an Integer
        ' can share it.
        Sql("INSERT INTO Grupos (grupo_dsc, ciclo_id, colegio_id, grupo_siguiente_id) VALUES (@p0, @p1, (SELECT min(colegio_id) FROM Colegios), @p2)",
            name, If(ciclo = 0, ActiveCycle, ciclo), If(siguiente = 0, CObj(DBNull.Value), siguiente))
        ' Finding the id by its description relies on the name being unique.
        Return CInt(Sql("SELECT grupo_id FROM Grupos WHERE grupo_dsc = @p0", name))
    End Function

    Friend Shared Function Concept(name As String) As Integer
        ' @p0 is used twice, so the name fills both concepto_dsc and concepto_caja.
        Sql("INSERT INTO Conceptos (concepto_dsc, concepto_caja) VALUES (@p0, @p0)", name)
        Return CInt(Sql("SELECT concepto_id FROM Conceptos WHERE concepto_dsc = @p0", name))
    End Function

    ''' <summary>A charge of the group's payment plan, due a month after it starts.</summary>
    Friend Shared Sub Plan(grupo As Integer, concepto As Integer, monto As Decimal, inicio As Date)
        ' The description is "PLAN " followed by the concept id, e.g. "PLAN 17" for concept 17.
        ' AddMonths keeps the day where possible and clamps to a shorter month's last day.
        Sql("INSERT INTO Grupos_Planes_Pago (plan_pago_dsc, grupo_id, concepto_id, monto, fecha_inicio, fecha_vencimiento) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
            "PLAN " & concepto, grupo, concepto, monto, inicio, inicio.AddMonths(1))
    End Sub

    ''' <summary>A row of a catalogue with an identity key and a description: Tabla (prefijo_id, prefijo_dsc).</summary>
    Friend Shared Function Catalogue(table As String, prefix As String, name As String) As Integer
        ' Table and column names are joined into the text because only values can be parameters.
        ' Catalogue("Enfermedades", "enfermedad", x) gives INSERT INTO Enfermedades
        ' (enfermedad_dsc) VALUES (@p0).
        Sql("INSERT INTO " & table & " (" & prefix & "_dsc) VALUES (@p0)", name)
        Return CInt(Sql("SELECT " & prefix & "_id FROM " & table & " WHERE " & prefix & "_dsc = @p0", name))
    End Function

    ' ------------------------------------------------------------------ helpers

    Private Shared ReadOnly Cs As String = ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString

    ''' <summary>Runs one statement with parameters @p0, @p1... and returns its first value.</summary>
    Friend Shared Function Sql(text As String, ParamArray args As Object()) As Object
        ' A connection is opened and disposed for each call, so statements share no transaction
        ' and each one commits on its own.
        Using cn As New SqlConnection(Cs)
            cn.Open()
            Using cmd As New SqlCommand(text, cn)
                For i = 0 To args.Length - 1
                    ' Parameters are numbered by position: args(0) is @p0 and args(1) is @p1.
                    ' Nothing is replaced by DBNull so it reaches the server as NULL.
                    cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
                Next
                ' Returns the first column of the first row, or Nothing when no row comes back, as
                ' for an INSERT.
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Friend Shared Function Unique(prefix As String) As String
        ' Adds eight upper-case hex digits of a new GUID, e.g. "PADRE 9F3A0C1B", so names from
        ' different runs stay apart.
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpperInvariant()
    End Function

    Friend Shared Function TempFile(extension As String) As String
        ' CreateDirectory does nothing if the folder already exists, and each name is a fresh
        ' GUID, so files from separate calls never clash; nothing here removes them.
        Directory.CreateDirectory("/tmp/alu-tests")
        Return Path.Combine("/tmp/alu-tests", Guid.NewGuid().ToString("N") & extension)
    End Function

    ''' <summary>A small picture file of one colour.</summary>
    Private Shared Function Picture(colour As Color) As String
        Dim file = TempFile(".jpg")
        ' An 8×8 bitmap is cleared to one colour and saved as JPEG, so different colours give
        ' files with different contents.
        Using b As New Bitmap(8, 8)
            Using g = Graphics.FromImage(b)
                g.Clear(colour)
            End Using
            b.Save(file, Imaging.ImageFormat.Jpeg)
        End Using
        Return file
    End Function

    Private Shared Sub Check(list As UltraListView, key As Integer)
        For i = 0 To list.Items.Count - 1
            ' Keys are compared as text, so key 7 matches item "7"; only the first match is
            ' checked, and the search then stops.
            If list.Items(i).Key = CStr(key) Then list.Items(i).CheckState = CheckState.Checked : Return
        Next
        ' Reached only when no item has the key; the test fails and names the list.
        Assert.True(False, "no item " & key & " in " & list.Name)
    End Sub

    ''' <summary>Clicks the tool strip button with this name on the form.</summary>
    Friend Shared Sub ClickItem(f As Form, name As String)
        ' Every ToolStrip at any depth is searched, and Find with True also looks into drop-down
        ' items. The first match is clicked, and Pump is called before returning.
        For Each strip In Controls(f).OfType(Of ToolStrip)()
            Dim found = strip.Items.Find(name, True)
            If found.Length > 0 Then
                found(0).PerformClick()
                Pump()
                Return
            End If
        Next
        Assert.True(False, "no tool strip item " & name & " on " & f.Name)
    End Sub

    Friend Shared Function Controls(parent As Control) As List(Of Control)
        ' Builds the list depth-first, each control before its children; the parent itself is not
        ' included.
        Dim all As New List(Of Control)
        For Each c As Control In parent.Controls
            all.Add(c)
            all.AddRange(Controls(c))
        Next
        Return all
    End Function

    Friend Shared Function Rows(grid As UltraGrid) As List(Of UltraGridRow)
        ' Copies the rows by index into a list so LINQ can query them.
        Return Enumerable.Range(0, grid.Rows.Count).Select(Function(i) grid.Rows(i)).ToList()
    End Function

    ''' <summary>Makes the row whose cell key holds value the active and only selected row.</summary>
    Friend Shared Function Pick(grid As UltraGrid, key As String, value As Object) As UltraGridRow
        ' Both sides are compared as strings, so an Integer id matches a cell holding 42 or "42"
        ' alike.
        Dim row = Rows(grid).FirstOrDefault(Function(r) Convert.ToString(r.Cells(key).Value) = Convert.ToString(value))
        Assert.True(row IsNot Nothing, "no row " & key & " = " & Convert.ToString(value) & " in " & grid.Name)
        ' Both the active row and the selection are set, since the delete test shows that deleting
        ' follows the selection rather than the active row.
        grid.ActiveRow = row
        Dim view As DataGridView = grid
        view.ClearSelection()
        view.Rows(row.Index).Selected = True
        Return row
    End Function

    ''' <summary>Double-clicks a row as the mouse does.</summary>
    Friend Shared Sub DoubleClick(grid As UltraGrid, row As UltraGridRow)
        ' OnCellDoubleClick is protected, so reflection calls it with column 0 and the row's
        ' index. This raises the grid's CellDoubleClick handlers without a real mouse, and Pump
        ' follows.
        Dim m = GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        m.Invoke(grid, {New DataGridViewCellEventArgs(0, row.Index)})
        Pump()
    End Sub
End Class
