Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Reflection
Imports Infragistics.Win.UltraWinGrid
Imports garsaza.Tests.AcademicTests

''' <summary>
''' The teacher's screen (a MAESTRO user's login), tasks, and the coordination consultations.
''' </summary>
Public Class TeacherTests
    Implements IDisposable

    ''' <summary>A teacher with one subject of a group, one aspect of it and one student in section A.</summary>
    Private Class Course
        ''' <summary>
        ''' User and Password are the login that NewCourse creates, and Teacher is the upper-cased
        ''' login, which the program stores as the teacher's name. Group, Subject, Aspect and
        ''' Student all end in the same random tag, so each test can find its own rows among data
        ''' left by earlier runs.
        ''' </summary>
        Public User, Password, Teacher, Group, Subject, Aspect, Student As String
        ''' <summary>
        ''' TeacherId is a Maestros id, GroupId a Grupos id, and AssignmentId the Grupos_Materias
        ''' row that links the subject to the group.
        ''' </summary>
        Public TeacherId, GroupId, AssignmentId As Integer
        ''' <summary>
        ''' These keys are read as Long because tests match them against grade, task and tracking
        ''' rows that store them.
        ''' </summary>
        Public AspectMatId, EnrolmentId As Long
    End Class

    ' ------------------------------------------------------------ data

    Private Shared Function Db(sql As String, ParamArray args() As Object) As Object
        ' Each call opens and closes its own connection, so no transaction links one call to the
        ' next, and each statement is committed as it runs.
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString)
            con.Open()
            Dim cmd As New SqlCommand(sql, con)
            ' Arguments are bound by position as @p0, @p1 and so on, so the SQL text has to use
            ' those names in the same order as args. A Nothing argument is sent as DBNull.
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
            Next
            ' ExecuteScalar returns the first column of the first row. For an INSERT followed by
            ' SELECT SCOPE_IDENTITY() that is the new identity as a decimal, which callers convert
            ' with CInt or CLng.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A user of the given profile, stored as the program stores users.</summary>
    Private Shared Function NewUser(name As String, profile As String) As Integer
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString)
            con.Open()
            ' The user is created through the program's own stored procedure rather than by a
            ' plain INSERT, so any rows that procedure writes along with the user exist too.
            Dim cmd As New SqlCommand("sp_seguridad_usuarios_insert", con) With {.CommandType = CommandType.StoredProcedure}
            cmd.Parameters.AddWithValue("@maestro_nombre", name.ToUpper())
            cmd.Parameters.AddWithValue("@usuario_dsc", name)
            ' Every test user gets the password "clave". Tests log in with that same string.
            cmd.Parameters.AddWithValue("@usuario_pwd_encrypt", "clave")
            ' The profile id is looked up by its description, such as "MAESTRO" or "COORDINADOR",
            ' so a profile with that description must already exist.
            cmd.Parameters.AddWithValue("@perfil_id", CInt(Db("SELECT perfil_id FROM Seguridad_Perfiles WHERE perfil_dsc = @p0", profile)))
            cmd.Parameters.AddWithValue("@estatus_id", "AC")
            cmd.ExecuteNonQuery()
        End Using
        ' The new id is read back from Maestros by login name. That only works if the procedure
        ' call above wrote a Maestros row whose usuario is this name.
        Return CInt(Db("SELECT maestro_id FROM Maestros WHERE usuario = @p0", name))
    End Function

    ''' <summary>
    ''' Builds one complete course from scratch in dependency order: user, group, subject and
    ''' aspect, then the assignment, the aspect of the assignment, the teacher in section A, a
    ''' family, a student, and finally the enrolment in section A.
    ''' </summary>
    Private Shared Function NewCourse() As Course
        Dim k As New Course
        ' The first 8 hex characters of a new GUID make every name in the course unique, so two
        ' courses in one test do not clash, and neither do courses from earlier runs.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        k.User = "m" & tag
        k.Password = "clave"
        k.Teacher = k.User.ToUpper()
        k.TeacherId = NewUser(k.User, "MAESTRO")
        k.Group = "GRUPO " & tag
        k.Subject = "MATEMATICA " & tag
        k.Aspect = "TAREAS " & tag
        k.Student = "ALUMNO" & tag
        ' The group goes into the cycle whose estatus_id is 'AC' and into the school with the
        ' lowest colegio_id. Both must already exist.
        k.GroupId = CInt(Db("INSERT INTO Grupos (grupo_dsc, ciclo_id, colegio_id) VALUES (@p0, (SELECT ciclo_id FROM Ciclos WHERE estatus_id = 'AC'), (SELECT min(colegio_id) FROM Colegios)); SELECT SCOPE_IDENTITY()", k.Group))
        Dim subject = CInt(Db("INSERT INTO Materias (materia_dsc) VALUES (@p0); SELECT SCOPE_IDENTITY()", k.Subject))
        Dim aspect = CLng(Db("INSERT INTO Aspectos_Evaluacion (aspecto_dsc) VALUES (@p0); SELECT SCOPE_IDENTITY()", k.Aspect))
        k.AssignmentId = CInt(Db("INSERT INTO Grupos_Materias (materia_id, grupo_id) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", subject, k.GroupId))
        ' The aspect is worth 100 in each of the four periods. With that value, grades of 80 and
        ' 90 produce the 85 that the coordination tests expect.
        k.AspectMatId = CLng(Db("INSERT INTO Grupos_Materias_Aspectos (asignacion_id, aspecto_id, valor_zona_p1, valor_zona_p2, valor_zona_p3, valor_zona_p4, estatus_id) VALUES (@p0, @p1, 100, 100, 100, 100, 'AC'); SELECT SCOPE_IDENTITY()", k.AssignmentId, aspect))
        ' Only section A of the assignment gets a teacher. The student is enrolled in section A as
        ' well, which is the section the task tests target.
        Db("INSERT INTO Grupos_Materias_Maestros (asignacion_id, maestro_id, seccion) VALUES (@p0, @p1, 'A')", k.AssignmentId, k.TeacherId)
        Dim family = CInt(Db("INSERT INTO Familias (codigo_alterno) VALUES (@p0); SELECT SCOPE_IDENTITY()", "F" & tag))
        ' The student's first name is always 'ANA' and the surname is k.Student. The program lists
        ' the surname first, so tests expect k.Student & " ANA".
        Dim student = CInt(Db("INSERT INTO Alumnos (familia_id, codigo_alterno, alumno_nombres, alumno_apellidos) VALUES (@p0, @p1, 'ANA', @p2); SELECT SCOPE_IDENTITY()", family, "A" & tag, k.Student))
        k.EnrolmentId = CLng(Db("INSERT INTO Alumnos_Inscripciones (alumno_id, grupo_id, seccion, estatus_id) VALUES (@p0, @p1, 'A', 'AC'); SELECT SCOPE_IDENTITY()", student, k.GroupId))
        Return k
    End Function

    ' ------------------------------------------------------------ driving the program

    ''' <summary>The first failure inside a dialog the program showed; the test rethrows it.</summary>
    Private Shared failure As Exception

    ''' <summary>
    ''' Answers one of the program's modal forms with body, run from the form's own message loop
    ''' rather than from the answering timer, so the dialogs body opens are answered too. On a
    ''' failure the form is closed and the failure kept for the test.
    ''' </summary>
    Private Shared Function Later(body As Action(Of Form)) As Action(Of Form)
        ' The returned handler is what Dialogs.Answer receives. It records the form for disposal
        ' and posts body to the form instead of running it right away.
        Return Sub(f)
                   answered.Add(f)
                   ' BeginInvoke puts body on the form's own message queue, so body runs inside
                   ' the modal loop once the form is showing. A dialog that body opens can then be
                   ' answered by the next queued handler.
                   f.BeginInvoke(New MethodInvoker(
                       Sub()
                           Try
                               body(f)
                           Catch ex As Exception
                               ' Only the first exception is kept, so a later failure caused by
                               ' that first one does not hide the original cause.
                               If failure Is Nothing Then failure = ex
                               ' Closing the form ends its modal loop, so the program code that
                               ' showed it returns, and the test can continue and report the
                               ' failure.
                               If Not f.IsDisposed Then f.Close()
                           End Try
                       End Sub))
               End Sub
    End Function

    ''' <summary>The modal forms answered; the program never disposes them.</summary>
    Private Shared ReadOnly answered As New List(Of Form)

    ''' <summary>
    ''' After each test, disposes the modal forms it answered: left to the finalizer, a form shown
    ''' modally over another lays its owner out again on the finalizer thread and Mono aborts the
    ''' run.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls Dispose after each test on that test's own instance. Because answered and
        ' failure are Shared, clearing them here keeps one test's forms and errors from reaching
        ' the next test.
        For Each f In answered
            If Not f.IsDisposed Then f.Dispose()
        Next
        answered.Clear()
        failure = Nothing
    End Sub

    ''' <summary>
    ''' Logs in as the teacher; the program shows the teacher's screen modally, and body runs on
    ''' it. Closing that screen as MAESTRO ends the program (its FormClosing calls End), so the
    ''' profile is cleared before the test closes it.
    ''' </summary>
    Private Shared Function AsTeacher(k As Course, body As Action(Of Form)) As garsaza.frmMain
        ' Clears any failure left over, so that Rethrow below reports only failures from this
        ' login.
        failure = Nothing
        Dim main = Validate(k.User, k.Password)
        ' The handler has to be queued before btnIngresar is clicked, because the click shows the
        ' teacher's screen modally and does not return until that screen closes.
        Dialogs.Answer(Later(
            Sub(f)
                Try
                    body(f)
                Finally
                    ' Clearing appUserPerfil before closing the screen stops its FormClosing from
                    ' ending the process. The Finally makes this happen even when body throws.
                    garsaza.appUserPerfil = ""
                    f.Close()
                End Try
            End Sub))
        ' A school has to be selected before logging in. Index 0 is the first school in the list.
        Find(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(main, "ListaColegios").SelectedIndex = 0
        Find(Of Button)(main, "btnIngresar").PerformClick()
        Pump()
        ' The body ran inside the modal screen, where an exception cannot reach the test, so it is
        ' brought back here as the test's own failure.
        Rethrow()
        Return main
    End Function

    ''' <summary>
    ''' Throws the kept failure as the inner exception. The message adds every message the program
    ''' showed, which often explains why a form refused an action. The field is reset first, so the
    ''' same failure is never raised twice.
    ''' </summary>
    Private Shared Sub Rethrow()
        If failure IsNot Nothing Then
            Dim f = failure
            failure = Nothing
            Throw New Exception(f.Message & " | messages: " & String.Join(" | ", Dialogs.Messages), f)
        End If
    End Sub

    ''' <summary>Clicks a button or a toolbar button of the form, found by name.</summary>
    Private Shared Sub Press(f As Form, name As String)
        ' Plain buttons are searched before toolbar items. A button and a toolbar item with the
        ' same name therefore resolve to the button.
        Dim button = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Name = name)
        If button IsNot Nothing Then
            button.PerformClick()
            Pump()
            Return
        End If
        For Each strip In AllControls(f).OfType(Of ToolStrip)()
            For Each item As ToolStripItem In strip.Items
                If item.Name = name Then
                    item.PerformClick()
                    Pump()
                    Return
                End If
            Next
        Next
        ' Reached only when neither a button nor a toolbar item has that name.
        Assert.Fail("no button " & name & " on " & f.Name)
    End Sub

    ''' <summary>Presses Guardar on a form that closes itself when it has saved; fails if it stays open.</summary>
    Private Shared Sub Save(entry As Form)
        Press(entry, "btnGuardar")
        ' A form that refused to save stays visible. It is closed before throwing so its modal
        ' loop ends, and Dialogs.Last usually carries the refusal message.
        If entry.Visible Then
            entry.Close()
            Throw New Exception(entry.Name & " stayed open: " & Dialogs.Last)
        End If
    End Sub

    ''' <summary>
    ''' Walks the control tree depth first, each parent before its children. Controls nested in
    ''' panels, tabs and toolbars are therefore found, and the first match is the one nearest the
    ''' top of the tree.
    ''' </summary>
    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function

    Private Shared Function GridOf(f As Form) As UltraGrid
        ' First() throws when the form holds no UltraGrid. Forms with more than one grid get the
        ' first in tree order, which is why some tests look the grid up by name instead.
        Return AllControls(f).OfType(Of UltraGrid)().First()
    End Function

    Private Shared Sub DoubleClick(grid As UltraGrid, index As Integer)
        ' The grid is handled as a DataGridView so that the protected DataGridView event methods
        ' can be reached.
        Dim view As DataGridView = grid
        ' The event is raised on the first visible column, as though the user had double-clicked
        ' that row where a cell is actually shown.
        Dim column = view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index
        ' Invoking the protected OnCellDoubleClick through reflection raises CellDoubleClick with
        ' the same arguments a real double-click on the row would produce.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, index)})
        Pump()
    End Sub

    ''' <summary>A control of the form, late bound (text boxes, combos' Value, check boxes' Checked).</summary>
    Private Shared Function Field(f As Form, name As String) As Object
        ' The result is typed Object so callers can use late binding to reach members such as
        ' Value or Checked, which differ from one control type to another.
        Return Find(Of Control)(f, name)
    End Function

    Private Shared Function Cell(grid As UltraGrid, index As Integer, key As String) As Object
        ' Reads the bound value, not the displayed text, so numbers come back as numbers and empty
        ' cells as DBNull.
        Return grid.Rows(index).Cells(key).Value
    End Function

    ' ------------------------------------------------------------ the teacher's screen

    <Fact>
    Public Sub TeacherLoginShowsOwnSubjectsAndOpensGradeEntry()
        Dim k = NewCourse()
        ' The second course belongs to another teacher. Its aspect must not show up in this
        ' teacher's list.
        NewCourse() ' another teacher's subject, which the list leaves out
        Dim seen As New List(Of String)
        Dim gradeRows As Integer = -1
        Dim main = AsTeacher(k,
            Sub(screen)
                Assert.IsType(Of garsaza.frmGruposMateriasAspectosMaestros)(screen)
                Dim grid = GridOf(screen)
                For i = 0 To grid.Rows.Count - 1
                    seen.Add(CStr(Cell(grid, i, "aspecto_dsc")))
                Next
                ' Grade entry is modal on top of the teacher's screen, so its handler is queued
                ' from inside the screen's body before the double-click that opens it.
                Dialogs.Answer(Later(
                    Sub(notas)
                        gradeRows = Find(Of UltraGrid)(notas, "Alumnos_NotasUltraGrid").Rows.Count
                        notas.Close()
                    End Sub))
                DoubleClick(grid, 0)
            End Sub)
        Assert.Equal({k.Aspect}, seen)
        Assert.Equal(1, gradeRows)
        ' NewCourse writes no Alumnos_Notas row, so a count of 1 means opening grade entry created
        ' the student's grade row for this aspect.
        Assert.Equal(1, CInt(Db("SELECT count(*) FROM Alumnos_Notas WHERE aspecto_mat_id = @p0 AND inscripcion_id = @p1", k.AspectMatId, k.EnrolmentId)))
        main.Close()
    End Sub

    <Fact>
    Public Sub TeacherChangesOwnPassword()
        Dim k = NewCourse()
        Dim main = AsTeacher(k,
            Sub(screen)
                Dialogs.Answer(Later(
                    Sub(user)
                        Assert.Equal(k.User, Field(user, "txtUsuario").Text)
                        ' The teacher may change only the password. The name field must stay
                        ' disabled when a MAESTRO opens their own user.
                        Assert.False(Field(user, "txtNombre").Enabled)
                        Field(user, "txtClave").Text = "nueva"
                        Save(user)
                    End Sub))
                Press(screen, "btnCambioClave")
            End Sub)
        ' Closing main returns to a fresh login, where the new password is tried. A rejected login
        ' would show the credentials message checked next.
        main.Close()
        main = Validate(k.User, "nueva")
        Assert.DoesNotContain("Las credenciales para accesar el sistema son incorrectas", Dialogs.Messages)
        Assert.True(Find(Of Control)(main, "btnIngresar").Enabled)
        main.Close()
    End Sub

    <Fact>
    Public Sub TeacherRequestsMaterialUnderOwnName()
        Dim k = NewCourse()
        Dim material = CInt(Db("INSERT INTO Materiales (material_dsc) VALUES (@p0); SELECT SCOPE_IDENTITY()", "YESO " & k.User))
        Dim main = AsTeacher(k,
            Sub(screen)
                Dialogs.Answer(Later(
                    Sub(requests)
                        Press(requests, "BindingNavigatorAddNewItem")
                        Dim grid = GridOf(requests)
                        ' The new row's cells are filled directly, and UpdateData pushes the edits
                        ' into the bound data before the save item writes them.
                        grid.ActiveRow.Cells("material_id").Value = material
                        grid.ActiveRow.Cells("cantidad").Value = 3
                        grid.ActiveRow.Cells("observaciones").Value = "PARA LA CLASE"
                        grid.UpdateData()
                        Press(requests, "Maestros_Solicitudes_MaterialBindingNavigatorSaveItem")
                        ' Queued in case closing the form asks about unsaved changes. If nothing
                        ' is pending, the answer is simply never used.
                        Dialogs.Answer(DialogResult.OK) ' leave without saving, were anything left unsaved
                        requests.Close()
                    End Sub))
                Press(screen, "btnSolicitudMaterial")
            End Sub)
        Assert.Contains("¡Datos Guardados!", Dialogs.Messages)
        ' 'SO' is the status the request must carry when saved, and the row must be stored under
        ' the logged-in teacher's id. The teacher never picks that id.
        Assert.Equal("SO", Db("SELECT estatus_id FROM Maestros_Solicitudes_Material WHERE material_id = @p0 AND maestro_id = @p1 AND cantidad = 3", material, k.TeacherId))
        main.Close()
    End Sub

    <Fact>
    Public Sub TeacherAddsChangesAndDeletesAPlan()
        Dim k = NewCourse()
        Dim rows As New List(Of Integer)
        Dim main = AsTeacher(k,
            Sub(screen)
                Press(screen, "btnPlanificacion")
                ' With no subject selected, the plans button refuses and shows this message. The
                ' subject is picked only after that check.
                Assert.Equal("Debe seleccionar un registro", Dialogs.Last)
                Pick(GridOf(screen), 0)
                Dialogs.Answer(Later(
                    Sub(plans)
                        Dim grid = GridOf(plans)
                        ' An entry without a description is refused; then one is added.
                        Dialogs.Answer(Later(
                            Sub(entry)
                                ' A new plan entry opens with today as its start date.
                                Assert.Equal(Date.Today, CDate(Field(entry, "txtFechaInicio").Value))
                                ' Each save shows a message box, so an OK is queued before every
                                ' press of Guardar.
                                Dialogs.Answer(DialogResult.OK)
                                Press(entry, "btnGuardar")
                                Assert.Equal("Debe ingresar una descripción", Dialogs.Last)
                                Field(entry, "txtObservaciones").Text = "UNIDAD 1"
                                Dialogs.Answer(DialogResult.OK)
                                Save(entry)
                            End Sub))
                        Press(plans, "ToolStripButton1")
                        ' The count after adding is checked at the end as the first item of rows,
                        ' where 1 means exactly one plan.
                        rows.Add(grid.Rows.Count)
                        Assert.Equal("UNIDAD 1", Cell(grid, 0, "planificacion_dsc"))
                        ' A double click opens the entry to change it.
                        Dialogs.Answer(Later(
                            Sub(entry)
                                Assert.Equal("UNIDAD 1", Field(entry, "txtObservaciones").Text)
                                Field(entry, "txtObservaciones").Text = "UNIDAD 1 Y 2"
                                Dialogs.Answer(DialogResult.OK)
                                Save(entry)
                            End Sub))
                        DoubleClick(grid, 0)
                        Assert.Equal("UNIDAD 1 Y 2", Cell(grid, 0, "planificacion_dsc"))
                        Pick(grid, 0)
                        ' Yes answers the delete confirmation. The count that follows, expected to
                        ' be 0, shows the delete went through.
                        Dialogs.Answer(DialogResult.Yes)
                        Press(plans, "btnEliminar")
                        rows.Add(grid.Rows.Count)
                        plans.Close()
                    End Sub))
                Press(screen, "btnPlanificacion")
            End Sub)
        Assert.Equal({1, 0}, rows)
        Assert.Contains("Se ha cargado la planificación", Dialogs.Messages)
        Assert.Contains("Se ha actualizado la planificación", Dialogs.Messages)
        ' After the delete, no plan row is left in the database for this assignment, not just in
        ' the grid.
        Assert.Equal(0, CInt(Db("SELECT count(*) FROM Grupos_Materias_Planificacion WHERE asignacion_id = @p0", k.AssignmentId)))
        main.Close()
    End Sub

    <Fact>
    Public Sub TeacherExportsOwnSubjects()
        Dim k = NewCourse()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "tea-" & k.User & ".xlsx")
        Dim main = AsTeacher(k,
            Sub(screen)
                ' The queued string answers the save-file dialog that the export opens, so the
                ' workbook is written to this temp path.
                Dialogs.Answer(file)
                Press(screen, "btnExportarExcel")
            End Sub)
        Assert.True(IO.File.Exists(file))
        IO.File.Delete(file)
        main.Close()
    End Sub

    ' ------------------------------------------------------------ tasks

    ''' <summary>Logs in as the teacher and runs body on grade entry, opened by a double click on the subject.</summary>
    Private Shared Function OnGrades(k As Course, body As Action(Of Form)) As garsaza.frmMain
        ' The grade entry handler is queued inside the teacher's screen before the double-click
        ' that opens grade entry on the only subject row.
        Return AsTeacher(k,
            Sub(screen)
                Dialogs.Answer(Later(
                    Sub(notas)
                        Try
                            body(notas)
                        Finally
                            ' Closed in a Finally so the teacher's screen gets control back and
                            ' can be closed even when body throws.
                            notas.Close()
                        End Try
                    End Sub))
                DoubleClick(GridOf(screen), 0)
            End Sub)
    End Function

    ''' <summary>Runs body on the tasks of the subject, opened from grade entry.</summary>
    Private Shared Function OnTasks(k As Course, body As Action(Of Form)) As garsaza.frmMain
        ' Builds on OnGrades. The tasks form opens on top of grade entry, so the modal forms nest
        ' three deep: teacher's screen, grade entry, tasks.
        Return OnGrades(k,
            Sub(notas)
                Dialogs.Answer(Later(
                    Sub(tasks)
                        Try
                            body(tasks)
                        Finally
                            tasks.Close()
                        End Try
                    End Sub))
                Press(notas, "btnTareas")
            End Sub)
    End Function

    ''' <summary>Fills the task form (key, description, section A) and saves it, confirming.</summary>
    Private Shared Sub FillTask(entry As Form, key As String, description As String)
        ' Passing Nothing leaves the key already on the form. The edit test does this to change
        ' only the description.
        If key IsNot Nothing Then Field(entry, "ListaClaves").Value = key
        Field(entry, "txtObservaciones").Text = description
        ' Section A is the only section that has a teacher and a student in NewCourse.
        Field(entry, "checkA").Checked = True
        Dialogs.Answer(DialogResult.OK)
        Save(entry)
    End Sub

    Private Shared Sub AddTask(tasks As Form, key As String, description As String)
        ' The entry form is modal, so its handler is queued before btnAgregar opens it.
        Dialogs.Answer(Later(Sub(entry) FillTask(entry, key, description)))
        Press(tasks, "btnAgregar")
    End Sub

    <Fact>
    Public Sub TeacherAddsATaskToASectionAndChangesIt()
        Dim k = NewCourse()
        Dim listed As Object() = Nothing, changed As Object() = Nothing
        Dim main = OnTasks(k,
            Sub(tasks)
                Dim grid = GridOf(tasks)
                AddTask(tasks, "P1_N1", "LEER EL CAPITULO 1")
                ' Reads the new row right away, because the tasks grid is expected to refresh
                ' after the entry form closes.
                listed = {grid.Rows.Count, Cell(grid, 0, "descripcion"), Cell(grid, 0, "clave"), Cell(grid, 0, "seccion"), Cell(grid, 0, "estatus_dsc")}
                Dialogs.Answer(Later(
                    Sub(entry)
                        Assert.Equal("LEER EL CAPITULO 1", Field(entry, "txtObservaciones").Text)
                        FillTask(entry, Nothing, "LEER LOS CAPITULOS 1 Y 2")
                    End Sub))
                ' A double-click opens the selected task for editing. Afterwards the row count
                ' must still be 1, so editing does not add a second task.
                DoubleClick(grid, 0)
                changed = {grid.Rows.Count, Cell(grid, 0, "descripcion")}
            End Sub)
        Assert.Contains("Se ha cargado la tarea para las secciones seleccionadas", Dialogs.Messages)
        Assert.Equal(New Object() {1, "LEER EL CAPITULO 1", "P1_N1", "A", "ACTIVO(A)"}, listed)
        Assert.Equal(New Object() {1, "LEER LOS CAPITULOS 1 Y 2"}, changed)
        ' The student of section A got the task.
        Assert.Equal(1, CInt(Db("SELECT count(*) FROM Alumnos_Tareas_Tracking tr JOIN Alumnos_Tareas t ON t.tarea_id = tr.tarea_id WHERE t.aspecto_mat_id = @p0 AND tr.inscripcion_id = @p1", k.AspectMatId, k.EnrolmentId)))
        main.Close()
    End Sub

    <Fact>
    Public Sub TaskFormRefusesATaskWithoutKeyOrDescription()
        Dim k = NewCourse()
        Dim main = OnTasks(k,
            Sub(tasks)
                Dialogs.Answer(Later(
                    Sub(entry)
                        Field(entry, "txtObservaciones").Text = "SIN CLAVE"
                        Dialogs.Answer(DialogResult.OK)
                        ' The first save has a description but no key, and must be refused with
                        ' the key message.
                        Press(entry, "btnGuardar")
                        Assert.Equal("Debe seleccionar una clave de asignación", Dialogs.Last)
                        Field(entry, "ListaClaves").Value = "P1_N2"
                        Field(entry, "txtObservaciones").Text = ""
                        Dialogs.Answer(DialogResult.OK)
                        ' The second save has a key but an emptied description, and must be
                        ' refused with the description message. The form is then closed unsaved.
                        Press(entry, "btnGuardar")
                        Assert.Equal("Debe ingresar una descripción", Dialogs.Last)
                        entry.Close()
                    End Sub))
                Press(tasks, "btnAgregar")
                Assert.Equal(0, GridOf(tasks).Rows.Count)
            End Sub)
        ' Both refusals must leave no task in the database.
        Assert.Equal(0, CInt(Db("SELECT count(*) FROM Alumnos_Tareas WHERE aspecto_mat_id = @p0", k.AspectMatId)))
        main.Close()
    End Sub

    <Fact>
    Public Sub TeacherDeactivatesActivatesAndDeletesATask()
        Dim k = NewCourse()
        Dim states As New List(Of Object)
        Dim main = OnTasks(k,
            Sub(tasks)
                Dim grid = GridOf(tasks)
                AddTask(tasks, "P1_N3", "EJERCICIOS")
                AddTask(tasks, "P1_N2", "LECTURA")
                ' Pressed with nothing picked, the button only shows a message, which becomes the
                ' first item in states.
                Press(tasks, "btnDesactivar")
                states.Add(Dialogs.Last)
                ' Every selected row is acted on, not only the first.
                Pick(grid, 0, 1)
                Dialogs.Answer(DialogResult.Yes)
                Press(tasks, "btnDesactivar")
                states.AddRange({Cell(grid, 0, "estatus_dsc"), Cell(grid, 1, "estatus_dsc")})
                Pick(grid, 0, 1)
                Dialogs.Answer(DialogResult.Yes)
                Press(tasks, "btnActivar")
                states.AddRange({Cell(grid, 0, "estatus_dsc"), Cell(grid, 1, "estatus_dsc")})
                Pick(grid, 0)
                ' No answers the delete confirmation with a refusal, so the count stays at 2. A
                ' second delete with Yes brings it to 0.
                Dialogs.Answer(DialogResult.No)
                Press(tasks, "btnEliminar")
                states.Add(grid.Rows.Count)
                Pick(grid, 0, 1)
                Dialogs.Answer(DialogResult.Yes)
                Press(tasks, "btnEliminar")
                states.Add(grid.Rows.Count)
            End Sub)
        Assert.Equal(New Object() {"Debe seleccionar un registro", "INACTIVO(A)", "INACTIVO(A)", "ACTIVO(A)", "ACTIVO(A)", 2, 0}, states)
        ' Deleted tasks must be gone from the database too, not only from the grid.
        Assert.Equal(0, CInt(Db("SELECT count(*) FROM Alumnos_Tareas WHERE aspecto_mat_id = @p0", k.AspectMatId)))
        main.Close()
    End Sub

    ''' <summary>Clicks the button of the cell, as the grade grid's task buttons are clicked.</summary>
    Private Shared Sub ClickButton(grid As UltraGrid, index As Integer, key As String)
        Dim view As DataGridView = grid
        ' The column is found through the UltraGridColumn kept in each column's Tag, matched by
        ' key. Task columns of the grade grid carry task keys such as P1_N2.
        Dim column = view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) CType(c.Tag, UltraGridColumn).Key = key).Index
        ' OnCellContentClick is the event a click on a cell's button raises, so raising it opens
        ' whatever that button opens.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, index)})
        Pump()
    End Sub

    ''' <summary>Gives the subject a task for section A through the tasks form and returns its id.</summary>
    Private Shared Function GiveTask(notas As Form, key As String, description As String) As Long
        Dialogs.Answer(Later(
            Sub(tasks)
                AddTask(tasks, key, description)
                tasks.Close()
            End Sub))
        Press(notas, "btnTareas")
        ' The id is read back by description. max picks the highest tarea_id with that
        ' description.
        Return CLng(Db("SELECT max(tarea_id) FROM Alumnos_Tareas WHERE descripcion = @p0", description))
    End Function

    ''' <summary>The student hands the task in (the students' own web pages write these columns).</summary>
    Private Shared Sub HandIn(task As Long, k As Course, comment As String, file As Byte())
        ' Marks this enrolment's tracking row for the task as handed in, with the comment, file,
        ' file name, link and the current time. Fixed values are used so tests can check exactly
        ' what the program shows.
        Db("UPDATE Alumnos_Tareas_Tracking SET comentario = @p0, archivo = @p1, archivo_dsc = 'respuesta.pdf', url = 'http://aula/respuesta', fecha_tracking = @p2, entregada = @p3 WHERE tarea_id = @p4 AND inscripcion_id = @p5",
           comment, file, Date.Now, True, task, k.EnrolmentId)
    End Sub

    <Fact>
    Public Sub TeacherOpensAStudentsAnswerFromTheGradeColumnAndDownloadsIt()
        Dim k = NewCourse()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "tea-" & k.User & ".pdf")
        Dim shown As Object() = Nothing
        Dim main = OnGrades(k,
            Sub(notas)
                ' Giving the task creates its tracking row, and only after that can HandIn update
                ' it.
                Dim task = GiveTask(notas, "P1_N2", "RESUMEN")
                HandIn(task, k, "AQUI ESTA MI RESUMEN", {1, 2, 3})
                Dialogs.Answer(Later(
                    Sub(answer)
                        shown = {Field(answer, "txtObservaciones").Text, Field(answer, "lblCargado").Text, Field(answer, "txtLink").Text}
                        Dialogs.Answer(file)
                        ' The save-file answer queued just before sends the preview download to
                        ' the temp path. The file's bytes must match what was handed in.
                        Press(answer, "btnPreview")
                        answer.Close()
                    End Sub))
                ' Row 0 is the course's one student, and P1_N2 is the column of the task just
                ' given, so the click opens that student's answer.
                ClickButton(Find(Of UltraGrid)(notas, "Alumnos_NotasUltraGrid"), 0, "P1_N2")
            End Sub)
        Assert.Equal(New Object() {"AQUI ESTA MI RESUMEN", "respuesta.pdf", "http://aula/respuesta"}, shown)
        Assert.Equal(New Byte() {1, 2, 3}, IO.File.ReadAllBytes(file))
        Assert.Contains("Descarga Realizada", Dialogs.Messages)
        IO.File.Delete(file)
        main.Close()
    End Sub

    <Fact>
    Public Sub TeacherSeesTheDeliveredTasksOfThePeriodAndExportsThem()
        Dim k = NewCourse()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "tea-" & k.User & ".xlsx")
        Dim delivered As Object() = Nothing
        Dim main = OnGrades(k,
            Sub(notas)
                ' Only the P1_N4 task is handed in. The P1_N5 task stays undelivered, which gives
                ' the list one 1 and one 0.
                HandIn(GiveTask(notas, "P1_N4", "MAQUETA"), k, "LISTO", Nothing)
                GiveTask(notas, "P1_N5", "EXPOSICION")
                Dialogs.Answer(Later(
                    Sub(list)
                        Dim grid = GridOf(list)
                        delivered = {grid.Rows.Count, Cell(grid, 0, "Nombre_Alumno"), Cell(grid, 0, "P1_N4"), Cell(grid, 0, "P1_N5"),
                                     grid.DisplayLayout.Bands(0).Columns("P1_N4").Hidden, grid.DisplayLayout.Bands(0).Columns("P2_N4").Hidden}
                        Dialogs.Answer(file)
                        Press(list, "btnExportarExcel")
                        list.Close()
                    End Sub))
                Press(notas, "btnTareasEntregadas")
            End Sub)
        ' The row shows the surname-first student name, 1 for the delivered P1_N4 task and 0 for
        ' P1_N5. The P1_N4 column must be shown while the P2_N4 column, which has no task, stays
        ' hidden.
        Assert.Equal(New Object() {1, k.Student & " ANA", 1, 0, False, True}, delivered)
        Assert.True(IO.File.Exists(file))
        IO.File.Delete(file)
        main.Close()
    End Sub

    ' ------------------------------------------------------------ coordination

    ''' <summary>A coordinator (COORDINADOR profile) who follows the class's teacher; returns the login.</summary>
    Private Shared Function NewCoordinator(k As Course) As String
        ' The coordinator's login replaces the teacher's leading "m" with "c", keeping the same
        ' unique tag.
        Dim name = "c" & k.User.Substring(1)
        Dim id = NewUser(name, "COORDINADOR")
        ' This link is the only thing tying the coordinator to the teacher, and coordinator tests
        ' check they see this teacher's data and nothing else.
        Db("INSERT INTO Maestros_Coordinadores (coordinador_id, maestro_id) VALUES (@p0, @p1)", id, k.TeacherId)
        Return name
    End Function

    ''' <summary>The teacher's grades of the student in period 1: 80 and 90 (85 on the aspect's 100).</summary>
    Private Shared Sub Grade(k As Course)
        ' The row is written straight to the table. With the aspect worth 100, grades 80 and 90
        ' give (80 + 90) / 2 = 85.
        Db("INSERT INTO Alumnos_Notas (aspecto_mat_id, inscripcion_id, P1_N1, P1_N2) VALUES (@p0, @p1, 80, 90)", k.AspectMatId, k.EnrolmentId)
    End Sub

    ''' <summary>A task the teacher gave section A, with a file, as the tasks form stores it.</summary>
    Private Shared Function NewTask(k As Course, description As String, file As Byte()) As Long
        ' The task uses key P1_N6 and carries the file as guia.pdf. It is written with the
        ' database routine this code calls, not through the form.
        Db("SELECT sp_alumno_tareas_inserta(@p0, 'P1_N6', @p1, @p2, @p3, 'guia.pdf', NULL)", k.AspectMatId, description, Date.Now, file)
        Dim task = CLng(Db("SELECT max(tarea_id) FROM Alumnos_Tareas WHERE aspecto_mat_id = @p0", k.AspectMatId))
        ' The tracking row for section A is created separately. This step is what gives the
        ' section's enrolled student the task.
        Db("SELECT sp_alumno_tareas_inserta_tracking(@p0, 'A', @p1, @p2)", task, k.Group, k.AspectMatId)
        Return task
    End Function

    Private Shared Function RowOf(grid As UltraGrid, key As String, value As Object) As Integer
        For i = 0 To grid.Rows.Count - 1
            ' Compares both values as strings, so a Long id matches a grid cell that holds the
            ' same number as another numeric type. -1 means no row matched.
            If Equals(CStr(Cell(grid, i, key)), CStr(value)) Then Return i
        Next
        Return -1
    End Function

    Private Shared Function Values(grid As UltraGrid, key As String) As List(Of String)
        Dim list As New List(Of String)
        For i = 0 To grid.Rows.Count - 1
            ' Values are converted to strings so a whole column can be compared against an array
            ' of expected names.
            list.Add(CStr(Cell(grid, i, key)))
        Next
        Return list
    End Function

    <Fact>
    Public Sub CoordinationOpensTheGradesOfAnEnrolmentAndExportsThem()
        Dim k = NewCourse()
        Grade(k)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "tea-" & k.User & ".xlsx")
        Dim grades As Object() = Nothing
        Dim main = Login()
        Dim f = Tool(main, "grpCoordinacionNotas")
        Assert.IsType(Of garsaza.frmConsultaInscripciones)(f)
        ' Pressed with no enrolment picked, the button shows a message and opens nothing.
        Press(f, "btnConsultaNotas")
        Assert.Equal("Debe seleccionar una registro", Dialogs.Last)
        Dim grid = GridOf(f)
        ' The consultation lists every enrolment, so this test's enrolment is picked by its id
        ' rather than by position.
        Pick(grid, RowOf(grid, "inscripcion_id", k.EnrolmentId))
        Dialogs.Answer(Later(
            Sub(notes)
                Dim g = GridOf(notes)
                grades = {g.Rows.Count, Cell(g, 0, "materia_dsc"), Cell(g, 0, "aspecto_dsc"), CDec(Cell(g, 0, "P1_Nota"))}
                Dialogs.Answer(file)
                Press(notes, "btnExportarExcel")
                notes.Close()
            End Sub))
        Press(f, "btnConsultaNotas")
        Rethrow()
        ' One grade row for the course's subject and aspect, with the 85 that Grade's 80 and 90
        ' produce.
        Assert.Equal(New Object() {1, k.Subject, k.Aspect, 85D}, grades)
        Assert.True(IO.File.Exists(file))
        IO.File.Delete(file)
        main.Close()
    End Sub

    <Fact>
    Public Sub CoordinationGeneratesTheGradesOfASectionForThePeriodAndTheYear()
        Dim k = NewCourse()
        Grade(k)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "tea-" & k.User & ".xlsx")
        Dim main = Login()
        Dim f = Tool(main, "grpCoordinacionConsultaNotasAlumno")
        Assert.IsType(Of garsaza.frmConsultaNotas)(f)
        ' The filters are the active cycle, this test's group and section A, which together narrow
        ' the result to the one student.
        Field(f, "ListaCiclos").Value = CInt(Db("SELECT ciclo_id FROM Ciclos WHERE estatus_id = 'AC'"))
        Field(f, "ListaGrupos").Value = k.GroupId
        Field(f, "ListaSecciones").Value = "A"
        Press(f, "btnGenerar")
        Dim grid = Find(Of UltraGrid)(f, "gdatos")
        Assert.Equal(New Object() {1, k.Student & " ANA", k.Subject, 85D}, New Object() {grid.Rows.Count, Cell(grid, 0, "Alumno"), Cell(grid, 0, "Materia"), CDec(Cell(grid, 0, "Nota"))})
        ' With annual average checked, the grid switches to per-period columns. Period 2 has no
        ' grades, so its cell is DBNull and the annual result is the period 1 value, 85.
        Field(f, "checkPromedioAnual").Checked = True
        Press(f, "btnGenerar")
        grid = Find(Of UltraGrid)(f, "gdatos")
        Assert.Equal(New Object() {1, 85D, True, 85D}, New Object() {grid.Rows.Count, CDec(Cell(grid, 0, "Nota_P1")), IsDBNull(Cell(grid, 0, "Nota_P2")), CDec(Cell(grid, 0, "Nota_Anual"))})
        Dialogs.Answer(file)
        Press(f, "btnExportar")
        Assert.True(IO.File.Exists(file))
        IO.File.Delete(file)
        main.Close()
    End Sub

    <Fact>
    Public Sub CoordinatorSeesOnlyTheCoordinationToolsAndTheirTeachersSubjectsReadOnly()
        Dim k = NewCourse()
        NewCourse() ' another teacher's subject, which the list leaves out
        Grade(k)
        Dim main = Login(NewCoordinator(k), "clave")
        ' Sorting makes the check ignore tool order. The array lists every tool the coordinator
        ' should see, so any extra visible tool fails the test.
        Assert.Equal({"grpCoordinacionConsultaMaestros", "grpCoordinacionConsultaNotas", "grpCoordinacionConsultaNotasAlumno", "grpCoordinacionConsultaNotasAvance",
                      "grpCoordinacionConsultaTareas", "grpCoordinacionNotas", "grpCoordinacionTareasEntregadas"}, VisibleTools(main).OrderBy(Function(t) t).ToArray())
        Dim f = Tool(main, "grpCoordinacionConsultaNotas")
        Assert.IsType(Of garsaza.frmGruposMateriasAspectosMaestrosCoordinadores)(f)
        Dim grid = GridOf(f)
        Assert.Equal({k.Aspect}, Values(grid, "aspecto_dsc"))
        Dim entry As Object() = Nothing
        Dialogs.Answer(Later(
            Sub(notas)
                Dim g = Find(Of UltraGrid)(notas, "Alumnos_NotasUltraGrid")
                ' AllowUpdate False on the band makes the coordinator's view of the grades
                ' read-only. The stored 80 still shows.
                entry = {g.Rows.Count, CDec(Cell(g, 0, "P1_N1")), g.DisplayLayout.Bands(0).Override.AllowUpdate}
                notas.Close()
            End Sub))
        DoubleClick(grid, 0)
        Rethrow()
        Assert.Equal(New Object() {1, 80D, Infragistics.Win.DefaultableBoolean.False}, entry)
        main.Close()
    End Sub

    <Fact>
    Public Sub CoordinatorSeesTheGradeEntryProgressOfTheirTeachers()
        Dim k = NewCourse()
        NewCourse() ' another teacher's subject, which the list leaves out
        Grade(k)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "tea-" & k.User & ".xlsx")
        Dim main = Login(NewCoordinator(k), "clave")
        Dim f = Tool(main, "grpCoordinacionConsultaNotasAvance")
        Assert.IsType(Of garsaza.frmConsultaNotasAvance)(f)
        Dim grid = GridOf(f)
        Assert.Equal({k.Subject}, Values(grid, "materia_dsc"))
        ' The row shows the teacher's upper-cased name, 100 for period 1, where Grade wrote
        ' grades, and 0 for period 2.
        Assert.Equal(New Object() {k.Teacher, 100D, 0D}, New Object() {Cell(grid, 0, "maestro_nombre"), CDec(Cell(grid, 0, "PctAvanceP1")), CDec(Cell(grid, 0, "PctAvanceP2"))})
        Dialogs.Answer(file)
        Press(f, "btnExportarExcel")
        Assert.True(IO.File.Exists(file))
        IO.File.Delete(file)
        main.Close()
    End Sub

    <Fact>
    Public Sub CoordinatorSeesTheTasksOfTheirTeachersDownloadsOneAndExports()
        Dim k = NewCourse()
        NewTask(k, "GUIA DE ESTUDIO", {7, 8, 9})
        ' A task for another course's teacher, who has no link to this coordinator, must not
        ' appear in the list.
        NewTask(NewCourse(), "OTRA GUIA", {1}) ' another teacher's task, which the list leaves out
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "tea-" & k.User & ".pdf")
        Dim sheet = IO.Path.Combine(IO.Path.GetTempPath(), "tea-" & k.User & ".xlsx")
        Dim main = Login(NewCoordinator(k), "clave")
        Dim f = Tool(main, "grpCoordinacionConsultaTareas")
        Assert.IsType(Of garsaza.frmCoordinadoresMaestrosTareas)(f)
        Dim grid = GridOf(f)
        Assert.Equal({"GUIA DE ESTUDIO"}, Values(grid, "descripcion"))
        Assert.Equal(New Object() {k.Teacher, "A", k.Group}, New Object() {Cell(grid, 0, "maestro_nombre"), Cell(grid, 0, "seccion"), Cell(grid, 0, "grupo_dsc")})
        Press(f, "btnDescargar")
        Assert.Equal("Debe seleccionar un registro", Dialogs.Last)
        Pick(grid, 0)
        ' Yes answers the download confirmation and the path answers the save-file dialog, in the
        ' order the program asks.
        Dialogs.Answer(DialogResult.Yes, file)
        Press(f, "btnDescargar")
        Assert.Equal("Descarga Realizada", Dialogs.Last)
        Assert.Equal(New Byte() {7, 8, 9}, IO.File.ReadAllBytes(file))
        Dialogs.Answer(sheet)
        Press(f, "btnExportar")
        Assert.True(IO.File.Exists(sheet))
        IO.File.Delete(file)
        IO.File.Delete(sheet)
        main.Close()
    End Sub

    <Fact>
    Public Sub CoordinatorSeesTheTeachersAssignedToThemWithoutChangingThem()
        Dim k = NewCourse()
        Dim main = Login(NewCoordinator(k), "clave")
        Dim f = Tool(main, "grpCoordinacionConsultaMaestros")
        Assert.IsType(Of garsaza.frmCoordinadoresMaestros)(f)
        Assert.Equal({k.Teacher}, Values(GridOf(f), "maestro_nombre"))
        Dim strip = AllControls(f).OfType(Of ToolStrip)().First()
        ' The coordinator's list of teachers is read-only. The add and delete toolbar items must
        ' be disabled.
        Assert.False(strip.Items("btnAgregar").Enabled)
        Assert.False(strip.Items("btnEliminar").Enabled)
        main.Close()
    End Sub

    <Fact>
    Public Sub SubjectsOfAGroupShowTheTeacherOfEachSection()
        Dim k = NewCourse()
        Dim teachers As Object() = Nothing
        Dim main = Login()
        Dim f = Tool(main, "grpControlAcademicoGruposMaterias")
        Dim grid = GridOf(f)
        ' The list holds every assignment, so this test's row is picked by asignacion_id.
        Pick(grid, RowOf(grid, "asignacion_id", k.AssignmentId))
        Dialogs.Answer(Later(
            Sub(list)
                Dim g = GridOf(list)
                teachers = {g.Rows.Count, Cell(g, 0, "maestro_nombre"), Cell(g, 0, "seccion"), Cell(g, 0, "materia_dsc")}
                list.Close()
            End Sub))
        Press(f, "btnAsignarMaestros")
        Rethrow()
        ' The teachers list shows one row: the teacher of section A, with the subject's name.
        Assert.Equal(New Object() {1, k.Teacher, "A", k.Subject}, teachers)
        main.Close()
    End Sub

    <Fact>
    Public Sub CoordinationSeesTheDeliveryOfTasksAndExportsIt()
        Dim k = NewCourse()
        Dim task = NewTask(k, "ENSAYO", Nothing)
        HandIn(task, k, "MI ENSAYO", {4, 5})
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "tea-" & k.User & ".xlsx")
        Dim main = Login(NewCoordinator(k), "clave")
        Dim f = Tool(main, "grpCoordinacionTareasEntregadas")
        Assert.IsType(Of garsaza.frmNotasTareasEstadistica)(f)
        Dim grid = GridOf(f)
        ' The row is found by task id, because other tests' tasks may be listed too.
        Dim i = RowOf(grid, "tarea_id", task)
        ' File and link columns show the markers "TIENE ARCHIVO" and "TIENE URL" rather than their
        ' contents. The comment and the delivered flag come from HandIn.
        Assert.Equal(New Object() {k.Student & " ANA", "TIENE ARCHIVO", "TIENE URL", "MI ENSAYO", True},
                     New Object() {Cell(grid, i, "Nombre_Alumno"), Cell(grid, i, "archivo"), Cell(grid, i, "url"), Cell(grid, i, "comentario"), Cell(grid, i, "entregada")})
        Dialogs.Answer(file)
        Press(f, "btnExportarExcel")
        Assert.True(IO.File.Exists(file))
        IO.File.Delete(file)
        main.Close()
    End Sub

End Class
