Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Reflection
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Groups and subjects, subjects and aspects, grade entry, report cards and material requests,
''' run from the ribbon of Control académico as the administrator.
''' </summary>
Public Class AcademicTests

    ''' <summary>A group of the active cycle with a subject and an aspect in the catalogues and one student in section A.</summary>
    Private Class Klass
        ''' <summary>
        ''' NewClass gives all four names the same eight-character tag, so rows made by different
        ''' tests and runs are told apart and RowOf can find them by their description.
        ''' </summary>
        Public Group, Subject, Aspect, Student As String
        Public GroupId, SubjectId, FamilyId As Integer
        ''' <summary>
        ''' Graded replaces AspectId when it is given a first aspect's name; EnrolmentId is the
        ''' Alumnos_Inscripciones row of the one student NewClass enrols.
        ''' </summary>
        Public AspectId, EnrolmentId As Long
    End Class

    ' ------------------------------------------------------------ data

    Private Shared Function Db(sql As String, ParamArray args() As Object) As Object
        ' Each call opens its own connection with the program's connection string, so data written
        ' here is committed before the program reads it.
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString)
            con.Open()
            Dim cmd As New SqlCommand(sql, con)
            For i = 0 To args.Length - 1
                ' Arguments bind by position as @p0, @p1 and so on; Nothing goes as DBNull,
                ' because SqlClient does not send a parameter whose value is null.
                cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
            Next
            ' ExecuteScalar returns the first column of the first row, or Nothing when there is no
            ' row; an INSERT followed by SELECT SCOPE_IDENTITY() thus gives the new id, as a
            ' decimal the callers convert with CInt or CLng.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function NewClass(Optional tipoBoleta As String = Nothing) As Klass
        Dim k As New Klass
        ' Eight hex digits of a new GUID; the student's code becomes "A" plus this tag and the
        ' family's "F" plus this tag.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        k.Group = "GRUPO " & tag
        k.Subject = "MATERIA " & tag
        k.Aspect = "ASPECTO " & tag
        k.Student = "ALUMNO" & tag
        ' The group joins the cycle whose estatus_id is 'AC' and the lowest colegio_id; a
        ' tipoBoleta of Nothing stores NULL, while ReportCardOfAStudentIsShown passes GRAFICA.
        k.GroupId = CInt(Db("INSERT INTO Grupos (grupo_dsc, ciclo_id, colegio_id, tipo_boleta) VALUES (@p0, (SELECT ciclo_id FROM Ciclos WHERE estatus_id = 'AC'), (SELECT min(colegio_id) FROM Colegios), @p1); SELECT SCOPE_IDENTITY()", k.Group, tipoBoleta))
        k.SubjectId = CInt(Db("INSERT INTO Materias (materia_dsc) VALUES (@p0); SELECT SCOPE_IDENTITY()", k.Subject))
        k.AspectId = CLng(Db("INSERT INTO Aspectos_Evaluacion (aspecto_dsc) VALUES (@p0); SELECT SCOPE_IDENTITY()", k.Aspect))
        k.FamilyId = CInt(Db("INSERT INTO Familias (codigo_alterno) VALUES (@p0); SELECT SCOPE_IDENTITY()", "F" & tag))
        ' The student's surname is k.Student, which
        ' ReportCardsOfAGroupAreStoredPublishedAndWithdrawn uses to rebuild the student's code.
        k.EnrolmentId = Enrol(k, "A" & tag, k.Student)
        Return k
    End Function

    Private Shared Function Enrol(k As Klass, code As String, surname As String, Optional family As Integer = 0) As Long
        ' A family of 0 means the class's own family; the fixed first name 'ANA' is what
        ' ReportCardOfAStudentIsShown expects after the surname.
        Dim student = CInt(Db("INSERT INTO Alumnos (familia_id, codigo_alterno, alumno_nombres, alumno_apellidos) VALUES (@p0, @p1, 'ANA', @p2); SELECT SCOPE_IDENTITY()", If(family = 0, k.FamilyId, family), code, surname))
        ' The enrolment is in section A with status AC, the section Graded and
        ' TeachersOfASubjectAreShownAndListedWithExport give their teachers.
        Return CLng(Db("INSERT INTO Alumnos_Inscripciones (alumno_id, grupo_id, seccion, estatus_id) VALUES (@p0, @p1, 'A', 'AC'); SELECT SCOPE_IDENTITY()", student, k.GroupId))
    End Function

    Private Shared Function Assignment(k As Klass) As Integer
        ' When the subject is not yet in the group, ExecuteScalar gives Nothing and CInt(Nothing)
        ' gives 0.
        Return CInt(Db("SELECT asignacion_id FROM Grupos_Materias WHERE grupo_id = @p0 AND materia_id = @p1", k.GroupId, k.SubjectId))
    End Function

    ' ------------------------------------------------------------ driving the program

    ''' <summary>Clicks a toolbar button of the form, found by name.</summary>
    Private Shared Sub Press(f As Form, name As String)
        ' Every ToolStrip of the form, at any depth, is searched, but only its top-level items,
        ' not those inside drop-downs; Pump runs after the click, before the test reads the
        ' results.
        For Each strip In AllControls(f).OfType(Of ToolStrip)()
            For Each item As ToolStripItem In strip.Items
                If item.Name = name Then
                    item.PerformClick()
                    Pump()
                    Return
                End If
            Next
        Next
        ' Reached only when no strip item has the name, so a renamed button ends the test here and
        ' not in a later assertion.
        Assert.Fail("no button " & name & " on " & f.Name)
    End Sub

    Private Shared Sub Click(f As Form, name As String)
        Find(Of Button)(f, name).PerformClick()
        Pump()
    End Sub

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        ' The list is built depth-first, with each control before its children, so First over it
        ' finds the outermost match.
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function

    Private Shared Function GridOf(f As Form) As UltraGrid
        ' First throws when the form has no grid; with several grids the first in AllControls'
        ' order wins, which is why grade entry looks up Alumnos_NotasUltraGrid by name.
        Return AllControls(f).OfType(Of UltraGrid)().First()
    End Function

    ''' <summary>The index of the grid's row whose cell holds the value.</summary>
    Private Shared Function RowOf(grid As UltraGrid, key As String, value As Object) As Integer
        For i = 0 To grid.Rows.Count - 1
            ' Both sides go through CStr, so an Integer id matches a cell holding the same number
            ' as a Long or a Decimal; the first matching row wins, and -1 comes back when none
            ' matches.
            If Equals(CStr(grid.Rows(i).Cells(key).Value), CStr(value)) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>Selects and activates the rows, as clicks on them do.</summary>
    Friend Shared Sub Pick(grid As UltraGrid, ParamArray indexes() As Integer)
        Dim view As DataGridView = grid
        view.ClearSelection()
        ' The first index becomes the active row, so at least one index is needed; the rows are
        ' selected after the selection is cleared, and the order in which the indexes are given
        ' decides only the active row.
        grid.ActiveRow = grid.Rows(indexes(0))
        For Each i In indexes
            view.Rows(i).Selected = True
        Next
    End Sub

    Private Shared Sub DoubleClick(grid As UltraGrid, index As Integer)
        Dim view As DataGridView = grid
        ' The first visible column is used so that the event carries a cell the person could have
        ' clicked; First throws if the grid shows no column.
        Dim column = view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index
        ' The protected OnCellDoubleClick is invoked through reflection, which raises
        ' CellDoubleClick for that cell as a mouse double click does.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, index)})
        Pump()
    End Sub

    ''' <summary>
    ''' The first exception thrown inside a Modal body, kept until Check rethrows it on the test's
    ''' own path; xUnit builds a new instance for each test, so it starts as Nothing in each.
    ''' </summary>
    Private failure As Exception

    ''' <summary>
    ''' An answer for the next modal form of the program: the body runs from that form's own message
    ''' loop (the dialog helper's timer does not fire again while its handler runs, so the message
    ''' boxes the body raises would stay unanswered); a failure inside it is rethrown by Check, and the form is closed if the body left it open.
    ''' </summary>
    Private Function Modal(body As Action(Of Form)) As Action(Of Form)
        Return Sub(f)
                   ' Recorded so that Finish can dispose the form after the program has closed.
                   opened.Add(f)
                   ' BeginInvoke posts the body to the form's queue, so it runs once the form's
                   ' modal loop is pumping messages and the form is shown.
                   f.BeginInvoke(New MethodInvoker(
                       Sub()
                           Try
                               body(f)
                           Catch ex As Exception
                               ' Only the first failure is kept; a later one, which may only
                               ' follow from it, does not hide it.
                               If failure Is Nothing Then failure = ex
                           Finally
                               ' Closing a form the body left open ends its modal loop, so the
                               ' Press, Click or DoubleClick that opened it returns; a form the
                               ' body closed itself, as the teachers' list does, is skipped.
                               If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                           End Try
                       End Sub))
               End Sub
    End Function

    Private Sub Check()
        ' The original exception is kept as the inner exception, with its stack trace; Check only
        ' sees the failure when it is called after the call that opened the modal form.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private ReadOnly opened As New List(Of Form)

    ''' <summary>
    ''' Closes the program and disposes the modal forms it showed (the program leaves them to the
    ''' finalizer, where Mono fails laying out their navigators once the domain unloads). The
    ''' percentages the assignment dialogs left in the program's globals are cleared, as a new
    ''' start of the program has them: a dialog closed without Salir keeps them for the next one.
    ''' </summary>
    Private Sub Finish(main As Form)
        main.Close()
        For Each f In opened
            f.Dispose()
        Next
        Pump()
        garsaza.g_pct1 = Nothing
        garsaza.g_pct2 = Nothing
        garsaza.g_pct3 = Nothing
        garsaza.g_pct4 = Nothing
    End Sub

    ''' <summary>Exports the form's grid through its button to a workbook named in the save dialog; True when it was written.</summary>
    Private Shared Function Exported(f As Form, button As String) As Boolean
        ' A new GUID names the file in the temporary folder, so tests that export at the same time
        ' write different files.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "aca-" & Guid.NewGuid().ToString("N") & ".xlsx")
        ' The path is queued before the press, because the save dialog opens and must be answered
        ' while Press is still running.
        Dialogs.Answer(file)
        Press(f, button)
        ' The workbook counts as written only if the file exists and holds at least one byte; the
        ' file is deleted in either case.
        Dim written = IO.File.Exists(file) AndAlso New IO.FileInfo(file).Length > 0
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Return written
    End Function

    Private Shared Sub SetPct(f As Form, p1 As Object, p2 As Object, p3 As Object, p4 As Object)
        ' Values are typed as percentages (25) and stored as fractions (0.25), as StoredPcts
        ' shows; Nothing leaves an editor empty, which is how a test leaves a period without a
        ' percentage.
        Find(Of UltraNumericEditor)(f, "txtPctP1").Value = p1
        Find(Of UltraNumericEditor)(f, "txtPctP2").Value = p2
        Find(Of UltraNumericEditor)(f, "txtPctP3").Value = p3
        Find(Of UltraNumericEditor)(f, "txtPctP4").Value = p4
    End Sub

    Private Shared Function Pcts(f As Form) As Object()
        ' The editors' values come back as objects, in the order P1 to P4, as they stand in the
        ' form.
        Return {Find(Of UltraNumericEditor)(f, "txtPctP1").Value, Find(Of UltraNumericEditor)(f, "txtPctP2").Value,
                Find(Of UltraNumericEditor)(f, "txtPctP3").Value, Find(Of UltraNumericEditor)(f, "txtPctP4").Value}
    End Function

    Private Shared Function StoredPcts(asignacion As Integer) As Decimal?()
        Return {"p1", "p2", "p3", "p4"}.Select(
            Function(c)
                ' Each column name comes from the fixed list p1 to p4 and is joined into the SQL;
                ' only the assignment id goes as a parameter.
                Dim v = Db("SELECT " & c & " FROM Grupos_Materias WHERE asignacion_id = @p0", asignacion)
                ' DBNull becomes Nothing; when there is no such assignment, ExecuteScalar gives
                ' Nothing, IsDBNull is False and CDec(Nothing) gives 0.
                Return If(IsDBNull(v), CType(Nothing, Decimal?), CDec(v))
            End Function).ToArray()
    End Function

    ''' <summary>Adds the class's subject to its group through frmGruposMaterias' Agregar button.</summary>
    Private Sub AddSubject(screen As Form, k As Klass, p1 As Object, p2 As Object, p3 As Object, p4 As Object)
        ' The answer is queued before the press, because the add form is modal and the press does
        ' not return until the form closes.
        Dialogs.Answer(Modal(Sub(f)
                                 Assert.IsType(Of garsaza.frmGruposMateriasAddShort)(f)
                                 ' The combos are set by id values (GroupId, SubjectId), not by
                                 ' their text.
                                 Find(Of UltraComboEditor)(f, "ListaGrupos").Value = k.GroupId
                                 Find(Of UltraComboEditor)(f, "ListaMaterias").Value = k.SubjectId
                                 SetPct(f, p1, p2, p3, p4)
                                 Click(f, "btnGuardar")
                             End Sub))
        Press(screen, "btnAgregar")
        ' Rethrows a failure from inside the add form, such as a wrong form type, here and not at
        ' a later assertion.
        Check()
    End Sub

    ' ------------------------------------------------------------ groups and subjects

    <Fact>
    Public Sub SubjectAddedToGroupKeepsItsPeriodPercentages()
        Dim k = NewClass()
        Dim main = Login()
        Dim screen = Tool(main, "grpControlAcademicoGruposMaterias")
        Assert.IsType(Of garsaza.frmGruposMaterias)(screen)
        AddSubject(screen, k, 25, 25, 30, 20)
        Assert.Equal("Se ha realizado el proceso de asignación", Dialogs.Last)
        Dim grid = GridOf(screen)
        Dim row = RowOf(grid, "grupo_dsc", k.Group)
        Assert.True(row >= 0)
        ' Pct_Final shows the sum as a fraction: 0.25 + 0.25 + 0.3 + 0.2 = 1.
        Assert.Equal(1D, CDec(grid.Rows(row).Cells("Pct_Final").Value))
        ' The four percentages typed as 25, 25, 30 and 20 are stored as fractions.
        Assert.Equal(New Decimal?() {0.25D, 0.25D, 0.3D, 0.2D}, StoredPcts(Assignment(k)))

        ' The edit form shows the percentages as they were typed and saves them back unchanged.
        Dim shown As Object() = Nothing
        Dialogs.Answer(Modal(Sub(f)
                                 shown = Pcts(f)
                                 Find(Of UltraNumericEditor)(f, "txtPctP4").Value = 15
                                 ' The total follows the edit before the save: 25 + 25 + 30 + 15 =
                                 ' 95.
                                 Assert.Equal(95D, CDec(Find(Of UltraNumericEditor)(f, "txtPctFinal").Value))
                                 Click(f, "btnGuardar")
                             End Sub))
        DoubleClick(grid, row)
        Check()
        ' The form showed the stored 0.25, 0.25, 0.3 and 0.2 as percentages, as they were typed.
        Assert.Equal({25D, 25D, 30D, 20D}, shown.Select(Function(v) CDec(v)).ToArray())
        ' Only P4 changed, from 0.2 to 0.15; the other three are written back as they were.
        Assert.Equal(New Decimal?() {0.25D, 0.25D, 0.3D, 0.15D}, StoredPcts(Assignment(k)))
        Assert.True(Exported(screen, "btnExportarExcel"))
        Finish(main)
    End Sub

    <Fact>
    Public Sub SubjectTwiceInAGroupIsRefused()
        Dim k = NewClass()
        Dim main = Login()
        Dim screen = Tool(main, "grpControlAcademicoGruposMaterias")
        ' Nothing for P3 and P4 leaves them empty, which is stored as NULL.
        AddSubject(screen, k, 50, 50, Nothing, Nothing)
        ' The same subject for the same group again, with other percentages, must be refused.
        AddSubject(screen, k, 10, 10, 10, 10)
        Assert.Equal("Esta ingresando un registro que ya existe", Dialogs.Last)
        ' The group still has one assignment, and the first add's 0.5, 0.5, NULL, NULL are
        ' unchanged.
        Assert.Equal(1, CInt(Db("SELECT count(*) FROM Grupos_Materias WHERE grupo_id = @p0", k.GroupId)))
        Assert.Equal(New Decimal?() {0.5D, 0.5D, Nothing, Nothing}, StoredPcts(Assignment(k)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub PeriodPercentagesGoToEverySelectedSubjectOnlyWhenAllFourAreGiven()
        Dim k = NewClass()
        ' A second class gives a second group, so two rows of the grid, each with one assignment,
        ' can be selected.
        Dim other = NewClass()
        Dim main = Login()
        Dim screen = Tool(main, "grpControlAcademicoGruposMaterias")
        AddSubject(screen, k, 25, 25, 25, 25)
        AddSubject(screen, other, 25, 25, 25, 25)
        Dim grid = GridOf(screen)
        ' The active row becomes k's, and both rows are selected.
        Pick(grid, RowOf(grid, "grupo_dsc", k.Group), RowOf(grid, "grupo_dsc", other.Group))

        ' A period left empty assigns nothing.
        Dialogs.Answer(DialogResult.Yes, Modal(Sub(f)
                                                   ' Periods 1 to 3 hold values and P4 is left empty,
                                                   ' so k keeps its 0.25 in every period, not only in
                                                   ' P4.
                                                   SetPct(f, 40, 40, 20, Nothing)
                                                   Click(f, "btnGuardar")
                                               End Sub))
        ' DialogResult.Yes and the form's body are both queued with Dialogs before the press that
        ' raises them.
        Press(screen, "btnAsignarPeriodos")
        Check()
        Assert.Equal(New Decimal?() {0.25D, 0.25D, 0.25D, 0.25D}, StoredPcts(Assignment(k)))

        Dim total As Object = Nothing
        Dialogs.Answer(DialogResult.Yes, Modal(Sub(f)
                                                   SetPct(f, 10, 20, 30, 40)
                                                   ' The total is read before the save: 10 + 20 + 30 +
                                                   ' 40 = 100.
                                                   total = Find(Of UltraNumericEditor)(f, "txtPctFinal").Value
                                                   Click(f, "btnGuardar")
                                               End Sub))
        Press(screen, "btnAsignarPeriodos")
        Check()
        Assert.Equal(100D, CDec(total))
        Assert.Equal("Se ha realizado el proceso de asignación", Dialogs.Last)
        Assert.Equal(New Decimal?() {0.1D, 0.2D, 0.3D, 0.4D}, StoredPcts(Assignment(k)))
        ' Both selected assignments, not only the active one, get the four fractions.
        Assert.Equal(New Decimal?() {0.1D, 0.2D, 0.3D, 0.4D}, StoredPcts(Assignment(other)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedSubjectNotTheActiveOne()
        Dim k = NewClass()
        Dim k2 = NewClass()
        Dim other = NewClass()
        Dim main = Login()
        Dim screen = Tool(main, "grpControlAcademicoGruposMaterias")
        AddSubject(screen, k, 25, 25, 25, 25)
        AddSubject(screen, k2, 25, 25, 25, 25)
        AddSubject(screen, other, 25, 25, 25, 25)
        ' The id of the assignment that must survive is read before the delete.
        Dim kept = Assignment(other)
        Dim grid = GridOf(screen)
        ' The active row is other's while the selection holds k and k2, so only a delete that
        ' follows the selection leaves kept in place.
        grid.ActiveRow = grid.Rows(RowOf(grid, "grupo_dsc", other.Group))
        CType(grid, DataGridView).ClearSelection()
        CType(grid, DataGridView).Rows(RowOf(grid, "grupo_dsc", k.Group)).Selected = True
        CType(grid, DataGridView).Rows(RowOf(grid, "grupo_dsc", k2.Group)).Selected = True
        ' The Yes answers the confirmation box, whose text is checked after the press.
        Dialogs.Answer(DialogResult.Yes)
        Press(screen, "btnEliminar")
        Assert.Equal("Confirma la eliminación de registro(s)", Dialogs.Last)
        Assert.Equal(0, CInt(Db("SELECT count(*) FROM Grupos_Materias WHERE grupo_id IN (@p0, @p1)", k.GroupId, k2.GroupId)))
        Assert.Equal(1, CInt(Db("SELECT count(*) FROM Grupos_Materias WHERE asignacion_id = @p0", kept)))
        Finish(main)
    End Sub

    <Fact>
    Public Sub TeachersOfASubjectAreShownAndListedWithExport()
        Dim k = NewClass()
        Dim main = Login()
        Dim screen = Tool(main, "grpControlAcademicoGruposMaterias")
        AddSubject(screen, k, 25, 25, 25, 25)
        ' The teacher is the one with the lowest maestro_id, inserted directly for section A of
        ' the new assignment.
        Dim teacher = CInt(Db("SELECT min(maestro_id) FROM Maestros"))
        Db("INSERT INTO Grupos_Materias_Maestros (asignacion_id, maestro_id, seccion) VALUES (@p0, @p1, 'A')", Assignment(k), teacher)
        Dim grid = GridOf(screen)

        ' With no row selected, the button must only show its message.
        CType(grid, DataGridView).ClearSelection()
        Press(screen, "btnAsignarMaestros")
        Assert.Equal("Debe seleccionar un registro", Dialogs.Last)

        Pick(grid, RowOf(grid, "grupo_dsc", k.Group))
        Dim teachers As New List(Of String)
        ' The list form is closed by the body itself, so Modal's Finally finds it no longer
        ' visible.
        Dialogs.Answer(Modal(Sub(f)
                                 Assert.IsType(Of garsaza.frmConsultaUsuariosMaterias)(f)
                                 Dim g = GridOf(f)
                                 For i = 0 To g.Rows.Count - 1
                                     ' Each row of the list gives "section subject", such as "A
                                     ' MATERIA 1a2b3c4d".
                                     teachers.Add(CStr(g.Rows(i).Cells("seccion").Value) & " " & CStr(g.Rows(i).Cells("materia_dsc").Value))
                                 Next
                                 f.Close()
                             End Sub))
        Press(screen, "btnAsignarMaestros")
        Check()
        ' Exactly one line: the teacher inserted above, for section A of this subject.
        Assert.Equal({"A " & k.Subject}, teachers)

        ' The group-subject-teacher listing is a separate tool; the group must appear there too
        ' and export.
        Dim list = Tool(main, "grpControlAcademicoMateriasMaestros")
        Assert.IsType(Of garsaza.frmGruposMateriasMaestros)(list)
        Assert.True(RowOf(GridOf(list), "grupo_dsc", k.Group) >= 0)
        Assert.True(Exported(list, "btnExportarExcel"))
        Finish(main)
    End Sub

    ' ------------------------------------------------------------ subjects and aspects

    ''' <summary>Adds the class's aspect to its subject through frmGruposMateriasAspectos' Agregar button.</summary>
    Private Sub AddAspect(screen As Form, k As Klass, aspect As Long, p1 As Object, p2 As Object, p3 As Object, p4 As Object, Optional average As Boolean = True)
        ' The include-in-average box defaults to checked, as the first test expects it to come
        ' back.
        Dialogs.Answer(Modal(Sub(f)
                                 Assert.IsType(Of garsaza.frmGruposMateriasAspectosAddShort)(f)
                                 Find(Of UltraComboEditor)(f, "ListaGrupos").Value = k.GroupId
                                 Find(Of UltraComboEditor)(f, "ListaMaterias").Value = k.SubjectId
                                 Find(Of UltraComboEditor)(f, "ListaAspectos").Value = aspect
                                 SetPct(f, p1, p2, p3, p4)
                                 Find(Of CheckBox)(f, "checkIncluirPromedio").Checked = average
                                 Click(f, "btnGuardar")
                             End Sub))
        Press(screen, "btnAgregar")
        Check()
    End Sub

    Private Shared Function AspectRow(aspect As Long, k As Klass) As DataRow
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString)
            Dim t As New DataTable
            ' Grupos_Materias_Aspectos holds only asignacion_id, so the join to Grupos_Materias
            ' finds the row by group; Fill opens and closes the connection itself.
            Dim da As New SqlDataAdapter("SELECT gma.* FROM Grupos_Materias_Aspectos gma INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gma.asignacion_id WHERE gm.grupo_id = @g AND gma.aspecto_id = @a", con)
            da.SelectCommand.Parameters.AddWithValue("@g", k.GroupId)
            da.SelectCommand.Parameters.AddWithValue("@a", aspect)
            da.Fill(t)
            ' The first matching row, or Nothing when there is none, which
            ' AspectNeedsItsSubjectInTheGroup checks.
            Return If(t.Rows.Count = 0, Nothing, t.Rows(0))
        End Using
    End Function

    <Fact>
    Public Sub AspectAddedToASubjectIsUpdatedWithStatusAndAverage()
        Dim k = NewClass()
        Dim main = Login()
        Dim subjects = Tool(main, "grpControlAcademicoGruposMaterias")
        ' The subject is added to the group first, because the aspect screen refuses an aspect
        ' whose subject is not in the group.
        AddSubject(subjects, k, 25, 25, 25, 25)
        Dim screen = Tool(main, "grpControlAcademicoMateriasAspectos")
        Assert.IsType(Of garsaza.frmGruposMateriasAspectos)(screen)
        AddAspect(screen, k, k.AspectId, 40, 40, 40, 40)
        Dim stored = AspectRow(k.AspectId, k)
        ' Zones are stored as typed (40), not as fractions like the subject's period percentages.
        Assert.Equal(40D, CDec(stored("valor_zona_p1")))
        Assert.Equal("AC", CStr(stored("estatus_id")))
        Assert.Equal(1, CInt(stored("incluir_promedio")))

        Dim grid = GridOf(screen)
        ' The grid row is found by the aspecto_mat_id of the stored row, because the grid may hold
        ' other tests' aspects.
        Dim row = RowOf(grid, "aspecto_mat_id", stored("aspecto_mat_id"))
        Dim shown As Object() = Nothing
        Dialogs.Answer(Modal(Sub(f)
                                 shown = Pcts(f)
                                 Assert.True(Find(Of CheckBox)(f, "checkIncluirPromedio").Checked)
                                 SetPct(f, 30, 35, 40, 45)
                                 Find(Of UltraComboEditor)(f, "ListaEstatus").Value = "IN"
                                 Find(Of CheckBox)(f, "checkIncluirPromedio").Checked = False
                                 Click(f, "btnGuardar")
                             End Sub))
        DoubleClick(grid, row)
        Check()
        ' The values the edit form showed before they were changed.
        Assert.Equal({40D, 40D, 40D, 40D}, shown.Select(Function(v) CDec(v)).ToArray())
        stored = AspectRow(k.AspectId, k)
        Assert.Equal({30D, 35D, 40D, 45D}, {CDec(stored("valor_zona_p1")), CDec(stored("valor_zona_p2")), CDec(stored("valor_zona_p3")), CDec(stored("valor_zona_p4"))})
        Assert.Equal("IN", CStr(stored("estatus_id")))
        Assert.Equal(0, CInt(stored("incluir_promedio")))
        Assert.True(Exported(screen, "btnExportarExcel"))
        Finish(main)
    End Sub

    <Fact>
    Public Sub AspectNeedsItsSubjectInTheGroup()
        Dim k = NewClass()
        Dim main = Login()
        Dim screen = Tool(main, "grpControlAcademicoMateriasAspectos")
        ' No subject was added to the group, so the add must be refused with the message below and
        ' nothing stored.
        AddAspect(screen, k, k.AspectId, 50, 50, 50, 50)
        Assert.Equal("La materia no está asignada al grupo", Dialogs.Last)
        Assert.Null(AspectRow(k.AspectId, k))
        Finish(main)
    End Sub

    <Fact>
    Public Sub SelectedAspectsAreDeactivatedLeftOutOfTheAverageAndGivenZones()
        Dim k = NewClass()
        ' A second catalogue aspect with the same tag and " B" appended, so both rows of this test
        ' can be found by description.
        Dim second = CLng(Db("INSERT INTO Aspectos_Evaluacion (aspecto_dsc) VALUES (@p0); SELECT SCOPE_IDENTITY()", k.Aspect & " B"))
        Dim main = Login()
        AddSubject(Tool(main, "grpControlAcademicoGruposMaterias"), k, 25, 25, 25, 25)
        Dim screen = Tool(main, "grpControlAcademicoMateriasAspectos")
        AddAspect(screen, k, k.AspectId, 60, 60, 60, 60)
        AddAspect(screen, k, second, 40, 40, 40, 40)
        Dim grid = GridOf(screen)
        Dim rows = {RowOf(grid, "aspecto_dsc", k.Aspect), RowOf(grid, "aspecto_dsc", k.Aspect & " B")}

        ' With nothing selected the button must only show its message.
        CType(grid, DataGridView).ClearSelection()
        Press(screen, "btnDesactivar")
        Assert.Equal("Debe seleccionar un registro", Dialogs.Last)

        ' Both rows are selected again before the second button, so each button acts on the same
        ' two aspects.
        Pick(grid, rows)
        Press(screen, "btnDesactivar")
        Pick(grid, rows)
        Press(screen, "btnNoIncluirPromedio")
        Assert.Equal("IN", CStr(AspectRow(second, k)("estatus_id")))
        Assert.Equal(0, CInt(AspectRow(second, k)("incluir_promedio")))
        ' The grid shows the first aspect as inactive too, as its estatus_dsc text.
        Assert.Equal("INACTIVO(A)", CStr(grid.Rows(RowOf(grid, "aspecto_dsc", k.Aspect)).Cells("estatus_dsc").Value))

        ' Zones given to the selection keep each aspect's status and average flag.
        Pick(grid, RowOf(grid, "aspecto_dsc", k.Aspect))
        Dialogs.Answer(DialogResult.Yes, Modal(Sub(f)
                                                   SetPct(f, 70, 70, 70, 70)
                                                   Click(f, "btnGuardar")
                                               End Sub))
        Press(screen, "btnAsignarPeriodos")
        Check()
        Dim first = AspectRow(k.AspectId, k)
        ' Only the selected first aspect gets zone 70; its status IN and average flag 0 stay as
        ' the earlier buttons left them.
        Assert.Equal(70D, CDec(first("valor_zona_p4")))
        Assert.Equal("IN", CStr(first("estatus_id")))
        Assert.Equal(0, CInt(first("incluir_promedio")))
        ' The second aspect was not selected, so its zone stays 40.
        Assert.Equal(40D, CDec(AspectRow(second, k)("valor_zona_p4")))

        Pick(grid, RowOf(grid, "aspecto_dsc", k.Aspect))
        ' Only the first aspect is picked, so only it is reactivated and put back in the average;
        ' the second stays inactive.
        Press(screen, "btnActivarAspecto")
        Pick(grid, RowOf(grid, "aspecto_dsc", k.Aspect))
        Press(screen, "btnIncluirPromedio")
        Assert.Equal("AC", CStr(AspectRow(k.AspectId, k)("estatus_id")))
        Assert.Equal(1, CInt(AspectRow(k.AspectId, k)("incluir_promedio")))
        Assert.Equal("IN", CStr(AspectRow(second, k)("estatus_id")))
        Finish(main)
    End Sub

    ' ------------------------------------------------------------ grade entry

    ''' <summary>
    ''' The class's subject in its group with period weights (fractions, as the database keeps
    ''' them), an aspect of zone 60 in the average and one of zone 40 left out, and the
    ''' administrator as the teacher of section A. Returns the aspects' ids (aspecto_mat_id).
    ''' </summary>
    Private Shared Function Graded(k As Klass, Optional first As String = Nothing) As Long()
        ' The weights go in directly as fractions: 0.4 and 0.6 for periods 1 and 2, 0 for periods
        ' 3 and 4, 1 in all.
        Dim asignacion = CInt(Db("INSERT INTO Grupos_Materias (materia_id, grupo_id, p1, p2, p3, p4) VALUES (@p0, @p1, 0.4, 0.6, 0, 0); SELECT SCOPE_IDENTITY()", k.SubjectId, k.GroupId))
        ' With a name such as CONDUCTA, a new catalogue aspect replaces k's aspect as the averaged
        ' one.
        If first IsNot Nothing Then k.AspectId = CLng(Db("INSERT INTO Aspectos_Evaluacion (aspecto_dsc) VALUES (@p0); SELECT SCOPE_IDENTITY()", first))
        Dim other = CLng(Db("INSERT INTO Aspectos_Evaluacion (aspecto_dsc) VALUES (@p0); SELECT SCOPE_IDENTITY()", k.Aspect & " B"))
        ' Aspect a: zone 60 in every period, active and in the average.
        Dim a = CLng(Db("INSERT INTO Grupos_Materias_Aspectos (asignacion_id, aspecto_id, valor_zona_p1, valor_zona_p2, valor_zona_p3, valor_zona_p4, estatus_id, incluir_promedio) VALUES (@p0, @p1, 60, 60, 60, 60, 'AC', 1); SELECT SCOPE_IDENTITY()", asignacion, k.AspectId))
        ' Aspect b: zone 40, active but left out of the average, on the same assignment.
        Dim b = CLng(Db("INSERT INTO Grupos_Materias_Aspectos (asignacion_id, aspecto_id, valor_zona_p1, valor_zona_p2, valor_zona_p3, valor_zona_p4, estatus_id, incluir_promedio) VALUES (@p0, @p1, 40, 40, 40, 40, 'AC', 0); SELECT SCOPE_IDENTITY()", asignacion, other))
        ' The teacher is the Maestros row whose usuario is 'admin', for section A, where NewClass
        ' enrolled the student.
        Db("INSERT INTO Grupos_Materias_Maestros (asignacion_id, maestro_id, seccion) VALUES (@p0, (SELECT maestro_id FROM Maestros WHERE usuario = 'admin'), 'A')", asignacion)
        Return {a, b}
    End Function

    ''' <summary>
    ''' Opens grade entry as the program joins it: the Notas tool shows the subjects' aspects and a
    ''' double click on one opens frmNotas for its section; body runs on frmNotas.
    ''' </summary>
    Private Function Grades(aspectoMat As Long, body As Action(Of Form)) As Form
        ' Grades logs in itself and returns the main form, which the caller passes to Finish.
        Dim main = Login()
        Dim screen = Tool(main, "grpControlAcademicoNotas")
        Assert.IsType(Of garsaza.frmGruposMateriasAspectosMaestros)(screen)
        Dim grid = GridOf(screen)
        ' The form's body is queued before the double click that opens frmNotas.
        Dialogs.Answer(Modal(Sub(f)
                                 Assert.IsType(Of garsaza.frmNotas)(f)
                                 body(f)
                             End Sub))
        DoubleClick(grid, RowOf(grid, "aspecto_mat_id", aspectoMat))
        Check()
        Return main
    End Function

    ''' <summary>Types a value into a cell of the grid's row as a person does; False when the cell takes no input.</summary>
    Private Shared Function TypeInto(grid As UltraGrid, row As Integer, column As String, text As String) As Boolean
        Dim view As DataGridView = grid
        view.CurrentCell = view.Rows(row).Cells(column)
        ' BeginEdit gives False when the cell is read-only, as in a closed period.
        If Not view.BeginEdit(True) Then Return False
        Dim box = TryCast(view.EditingControl, ComboBox)
        If box IsNot Nothing Then
            ' A combo cell takes the item with exactly that text; the assertion names the column
            ' when the text is not listed.
            box.SelectedIndex = box.FindStringExact(text)
            Assert.True(box.SelectedIndex >= 0, "no " & text & " in the list of " & column)
        Else
            view.EditingControl.Text = text
        End If
        ' Marking the cell dirty makes the grid commit the typed value when the edit ends.
        view.NotifyCurrentCellDirty(True)
        ' A refused value makes EndEdit fail; CancelEdit restores the old value and the second
        ' EndEdit leaves edit mode, so the cell keeps what it held, while TypeInto still returns
        ' True.
        If Not view.EndEdit() Then
            view.CancelEdit()
            view.EndEdit()
        End If
        Pump()
        Return True
    End Function

    Private Shared Function Grade(k As Klass, aspectoMat As Long, column As String) As Object
        ' The column name is joined into the SQL; the result is Nothing when the student has no
        ' grade row and DBNull when the column is empty.
        Return Db("SELECT " & column & " FROM Alumnos_Notas WHERE aspecto_mat_id = @p0 AND inscripcion_id = @p1", aspectoMat, k.EnrolmentId)
    End Function

    <Fact>
    Public Sub GradesEnteredInTheGridAreSavedAndShownInTheConsultations()
        Dim k = NewClass()
        Dim aspects = Graded(k)
        Dim saved As String = Nothing, detail As String = Nothing, annual As String = Nothing
        Dim workbook As Boolean
        Dim main = Grades(aspects(0),
            Sub(f)
                Dim grid = Find(Of UltraGrid)(f, "Alumnos_NotasUltraGrid")
                Dim row = RowOf(grid, "inscripcion_id", k.EnrolmentId)
                ' The group has only the student NewClass enrolled.
                Assert.Equal(1, grid.Rows.Count)
                Assert.True(TypeInto(grid, row, "P1_N1", "80"))
                Assert.True(TypeInto(grid, row, "P1_N2", "90"))
                ' The save message is read at once, before the next dialog changes Dialogs.Last.
                Press(f, "Alumnos_NotasBindingNavigatorSaveItem")
                saved = Dialogs.Last
                ' The detail form joins each row as "aspect=period 1 grade" with ";", so a single
                ' entry means one row.
                Dialogs.Answer(Modal(Sub(d)
                                         Dim g = GridOf(d)
                                         detail = String.Join(";", Enumerable.Range(0, g.Rows.Count).Select(Function(i) CStr(g.Rows(i).Cells("aspecto_dsc").Value) & "=" & CDec(g.Rows(i).Cells("P1_Nota").Value).ToString("0.00")))
                                     End Sub))
                Press(f, "btnConsultaNotasAspectos")
                Dialogs.Answer(Modal(Sub(d)
                                         Dim g = GridOf(d)
                                         annual = CStr(g.Rows(0).Cells("materia_dsc").Value) & " " & CDec(g.Rows(0).Cells("P1_Nota").Value).ToString("0.00") & " " & CDec(g.Rows(0).Cells("Nota_Anual").Value).ToString("0.00")
                                     End Sub))
                Press(f, "btnConsultaNotaAnual")
                ' The export runs on frmNotas's own button, inside the modal body.
                workbook = Exported(f, "btnExportar")
            End Sub)
        Assert.Equal("¡Datos Guardados!", saved)
        Assert.Equal(80D, CDec(Grade(k, aspects(0), "P1_N1")))
        Assert.Equal(90D, CDec(Grade(k, aspects(0), "P1_N2")))
        ' The aspect's grade is the average of its grades scaled to its zone: 85 of 60 points.
        Assert.Equal(k.Aspect & "=51.00", detail)
        ' The year's grade weighs the period by the subject's 40 %.
        Assert.Equal(k.Subject & " 51.00 20.40", annual)
        Assert.True(workbook)
        Finish(main)
    End Sub

    <Fact>
    Public Sub GradeAboveAHundredIsRefused()
        Dim k = NewClass()
        Dim aspects = Graded(k)
        Dim shown As String = Nothing
        Dim main = Grades(aspects(0),
            Sub(f)
                Dim grid = Find(Of UltraGrid)(f, "Alumnos_NotasUltraGrid")
                Dim row = RowOf(grid, "inscripcion_id", k.EnrolmentId)
                ' 105 is refused; the message is read before the next cell is typed.
                TypeInto(grid, row, "P1_N1", "105")
                shown = Dialogs.Last
                ' 100 is accepted, so the upper bound itself is a valid grade.
                TypeInto(grid, row, "P1_N2", "100")
                Press(f, "Alumnos_NotasBindingNavigatorSaveItem")
            End Sub)
        Assert.Equal("Dato Invalido", shown)
        ' The refused grade is not stored, so P1_N1 stays NULL.
        Assert.True(IsDBNull(Grade(k, aspects(0), "P1_N1")))
        Assert.Equal(100D, CDec(Grade(k, aspects(0), "P1_N2")))
        Finish(main)
    End Sub

    <Fact>
    Public Sub ClosedPeriodIsReadOnlyAndConductTakesOneGradeWithRemarks()
        Dim k = NewClass()
        Dim aspects = Graded(k, "CONDUCTA")
        Dim shownOpen As String() = Nothing, shownClosed As String() = Nothing
        ' editClosed starts True, so its False below shows that TypeInto found the cell read-only.
        Dim editClosed As Boolean = True
        Dim main = Grades(aspects(0),
            Sub(f)
                Dim grid = Find(Of UltraGrid)(f, "Alumnos_NotasUltraGrid")
                Dim visible = Function() CType(grid, DataGridView).Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible AndAlso c.Name.StartsWith("P")).Select(Function(c) c.Name).ToArray()
                ' The period combo decides which period's columns the grid shows.
                Find(Of UltraComboEditor)(f, "ListaPeriodos").Value = 1
                shownOpen = visible()
                Assert.True(TypeInto(grid, RowOf(grid, "inscripcion_id", k.EnrolmentId), "P1_N1", "75"))
                Find(Of UltraComboEditor)(f, "ListaPeriodos").Value = 2
                shownClosed = visible()
                editClosed = TypeInto(grid, RowOf(grid, "inscripcion_id", k.EnrolmentId), "P2_N1", "60")
                Press(f, "Alumnos_NotasBindingNavigatorSaveItem")
            End Sub)
        ' Conduct shows one grade and the remarks per period, not the several grades of other
        ' aspects.
        Assert.Equal({"P1_N1", "P1_Observaciones"}, shownOpen)
        Assert.Equal({"P2_N1", "P2_Observaciones"}, shownClosed)
        Assert.False(editClosed)
        Assert.Equal(75D, CDec(Grade(k, aspects(0), "P1_N1")))
        ' Nothing was stored for the closed period.
        Assert.True(IsDBNull(Grade(k, aspects(0), "P2_N1")))
        Finish(main)
    End Sub

    <Fact>
    Public Sub SubjectGradeSumsItsAveragedAspectsAndTheYearWeighsThePeriods()
        Dim k = NewClass()
        Dim aspects = Graded(k)
        ' Aspect a: 100 in period 1; 40 and 60 in period 2, an average of 50.
        Db("INSERT INTO Alumnos_Notas (aspecto_mat_id, inscripcion_id, P1_N1, P2_N1, P2_N2) VALUES (@p0, @p1, 100, 40, 60)", aspects(0), k.EnrolmentId)
        ' Aspect b is left out of the average, so its 100s must not raise the subject's grade.
        Db("INSERT INTO Alumnos_Notas (aspecto_mat_id, inscripcion_id, P1_N1, P2_N1) VALUES (@p0, @p1, 100, 100)", aspects(1), k.EnrolmentId)
        Dim shown As Object() = Nothing
        Dim main = Grades(aspects(0),
            Sub(f)
                Dialogs.Answer(Modal(Sub(d)
                                         Dim r = GridOf(d).Rows(0)
                                         shown = {"P1_Nota", "P2_Nota", "P3_Nota", "Nota_Anual"}.Select(Function(c) r.Cells(c).Value).ToArray()
                                     End Sub))
                Press(f, "btnConsultaNotaAnual")
            End Sub)
        ' Period 1: 100 of the zone of 60; the aspect of 40 is left out of the average. Period 2:
        ' 50 of 60. The year: 60 x 40 % + 30 x 60 %.
        Assert.Equal(60D, CDec(shown(0)))
        Assert.Equal(30D, CDec(shown(1)))
        ' Period 3 has no grades, so its cell may be empty either way.
        Assert.True(shown(2) Is Nothing OrElse IsDBNull(shown(2)))
        ' 60 x 0.4 + 30 x 0.6 = 24 + 18 = 42.
        Assert.Equal(42D, CDec(shown(3)))
        Finish(main)
    End Sub

    ' ------------------------------------------------------------ report cards

    ''' <summary>Picks the group in frmConsultaGrupos, opened by the form's group button.</summary>
    Private Sub PickGroup(f As Form, k As Klass)
        ' The group is chosen by double-clicking its row in the search form the button opens; the
        ' answer is queued before the click.
        Dialogs.Answer(Modal(Sub(g)
                                 Dim grid = GridOf(g)
                                 DoubleClick(grid, RowOf(grid, "grupo_id", k.GroupId))
                             End Sub))
        Click(f, "btnBuscarGrupo")
        Check()
    End Sub

    Private Shared Function Card(enrolment As Long, column As String) As Object
        ' The first row the query returns for the enrolment's card.
        Return Db("SELECT " & column & " FROM Alumnos_Boletas WHERE inscripcion_id = @p0", enrolment)
    End Function

    <Fact>
    Public Sub ReportCardsOfAGroupAreStoredPublishedAndWithdrawn()
        Dim k = NewClass()
        Dim aspects = Graded(k)
        Db("INSERT INTO Alumnos_Notas (aspecto_mat_id, inscripcion_id, P1_N1, P1_N2) VALUES (@p0, @p1, 80, 90)", aspects(0), k.EnrolmentId)
        ' A second family with no_mostrar_notas set, whose student must not get a published card.
        Dim withheld = CInt(Db("INSERT INTO Familias (codigo_alterno, no_mostrar_notas) VALUES (@p0, true); SELECT SCOPE_IDENTITY()", "W" & k.Student))
        ' The second student joins the same group under that family, with no grades.
        Dim other = Enrol(k, "B" & k.Student, "OTRO" & k.Student, withheld)
        Dim main = Login()
        Dim f = Tool(main, "grpControlAcademicoBoletas")
        Assert.IsType(Of garsaza.frmConsultaFiltrosBoletas)(f)

        ' Without a group the button must refuse with its message.
        Click(f, "btnGenerarArchivos")
        Assert.Equal("Para ejecutar esta opción debe seleccionar un grupo", Dialogs.Last)

        PickGroup(f, k)
        ' The box shows the group's description, though it is named after its id.
        Assert.Equal(k.Group, Find(Of Control)(f, "txtGrupoId").Text)
        Find(Of UltraComboEditor)(f, "ListaCiclos").Value = garsaza.g_ciclo_activo
        Find(Of UltraComboEditor)(f, "ListaPeriodos").Value = 1
        Click(f, "btnGenerarArchivos")
        ' One PDF per enrolment of the group, named by the student's code.
        Assert.Equal(2, CInt(Db("SELECT count(*) FROM Alumnos_Boletas b INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = b.inscripcion_id WHERE i.grupo_id = @p0", k.GroupId)))
        ' k.Student is "ALUMNO" plus the tag; Substring(6) drops "ALUMNO", so "ALUMNO1a2b3c4d"
        ' gives "A1a2b3c4d.pdf", the student's code from NewClass.
        Assert.Equal("A" & k.Student.Substring(6) & ".pdf", CStr(Card(k.EnrolmentId, "codigo_alterno")))
        ' Code page 28591 maps each byte to one character, so the PDF's plain text can be searched
        ' as a string.
        Dim pdf = Text.Encoding.GetEncoding(28591).GetString(CType(Card(k.EnrolmentId, "archivo"), Byte()))
        Assert.StartsWith("%PDF", pdf)
        Assert.Contains(k.Subject, pdf)
        ' 80 and 90 average 85, which is 51 of the zone of 60.
        Assert.Contains("P1: 51", pdf)

        Click(f, "btnProcesarBoletas")
        Assert.Equal("Proceso Concluido con éxito", Dialogs.Last)
        Assert.True(CBool(Card(k.EnrolmentId, "publicada")))
        ' The withheld family's card stays unpublished.
        Assert.False(CBool(Card(other, "publicada")))

        Click(f, "btnQuitarNotas")
        Assert.Equal("Proceso Concluido con éxito", Dialogs.Last)
        ' Withdrawing the grades unpublishes the card again.
        Assert.False(CBool(Card(k.EnrolmentId, "publicada")))
        Finish(main)
    End Sub

    <Fact>
    Public Sub ReportCardOfAStudentIsShown()
        Dim k = NewClass("GRAFICA")
        Dim aspects = Graded(k)
        Db("INSERT INTO Alumnos_Notas (aspecto_mat_id, inscripcion_id, P1_N1) VALUES (@p0, @p1, 50)", aspects(0), k.EnrolmentId)
        Dim main = Login()
        Dim f = Tool(main, "grpControlAcademicoBoletas")
        ' The student is chosen by double-clicking the enrolment's row in the search form that
        ' btnBuscarAlumno opens.
        Dialogs.Answer(Modal(Sub(s)
                                 Dim grid = GridOf(s)
                                 DoubleClick(grid, RowOf(grid, "inscripcion_id", k.EnrolmentId))
                             End Sub))
        Click(f, "btnBuscarAlumno")
        Check()
        ' The box shows the surname, then the first name Enrol gives every student.
        Assert.Equal(k.Student & " ANA", Find(Of Control)(f, "txtAlumno").Text)
        PickGroup(f, k)
        Find(Of UltraComboEditor)(f, "ListaCiclos").Value = garsaza.g_ciclo_activo
        Find(Of UltraComboEditor)(f, "ListaPeriodos").Value = 1
        Dim title As String = Nothing, shown As String = Nothing
        Dialogs.Answer(Modal(Sub(r)
                                 title = r.Text
                                 ' The report's text is read from the first child control of the
                                 ' Reporte control.
                                 shown = Find(Of Control)(r, "Reporte").Controls(0).Text
                             End Sub))
        Click(f, "btnGuardar")
        Check()
        Assert.Equal("REPORTE BOLETAS", title)
        ' The pre-primary card (GRAFICA) lists each aspect: 50 of its 60 points is 30.
        Assert.Contains("PREPRIMARIA", shown)
        Assert.Contains(k.Aspect, shown)
        Assert.Contains("P1: 30", shown)
        Finish(main)
    End Sub

    ' ------------------------------------------------------------ material requests

    <Fact>
    Public Sub MaterialRequestIsAddedEditedSavedAndAuthorized()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' A catalogue material with the tag in its description and code, so its rows are found by
        ' material_id.
        Dim material = CInt(Db("INSERT INTO Materiales (material_dsc, codigo_alterno) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", "PAPEL " & tag, "M" & tag))
        Dim main = Login()
        Dim f = Tool(main, "grpControlAcademicoSolicitudesdeMaterial")
        Assert.IsType(Of garsaza.frmMaterialesSolicitudes)(f)
        Dim grid = GridOf(f)
        ' The new row becomes the current row, whose index the typing below uses.
        Press(f, "BindingNavigatorAddNewItem")
        Dim view As DataGridView = grid
        Dim row = view.CurrentRow.Index
        Assert.True(TypeInto(grid, row, "material_id", "PAPEL " & tag))
        Assert.True(TypeInto(grid, row, "maestro_id", "ADMINISTRADOR"))
        Assert.True(TypeInto(grid, row, "cantidad", "12"))
        ' The remark is typed with spaces on both sides and must be stored trimmed.
        Assert.True(TypeInto(grid, row, "observaciones", "  PARA EXAMENES  "))
        ' A second row added before the save leaves the first: both are stamped with date and status.
        Press(f, "BindingNavigatorAddNewItem")
        Assert.True(TypeInto(grid, view.CurrentRow.Index, "material_id", "PAPEL " & tag))
        Assert.True(TypeInto(grid, view.CurrentRow.Index, "maestro_id", "ADMINISTRADOR"))
        Assert.True(TypeInto(grid, view.CurrentRow.Index, "cantidad", "3"))
        Press(f, "Maestros_Solicitudes_MaterialBindingNavigatorSaveItem")
        Assert.Equal("¡Datos Guardados!", Dialogs.Last)
        ' Both rows of the first save are stamped with status SO and today's date.
        Assert.Equal(2, CInt(Db("SELECT count(*) FROM Maestros_Solicitudes_Material WHERE material_id = @p0 AND estatus_id = 'SO' AND fecha >= @p1", material, Date.Today)))
        ' The first request is told apart from the second by its quantity, 12.
        Dim id = CLng(Db("SELECT solicitud_id FROM Maestros_Solicitudes_Material WHERE material_id = @p0 AND cantidad = 12", material))
        Assert.Equal("PARA EXAMENES", CStr(Db("SELECT observaciones FROM Maestros_Solicitudes_Material WHERE solicitud_id = @p0", id)))

        ' Editing a saved row and saving again updates it in place.
        Assert.True(TypeInto(grid, RowOf(grid, "solicitud_id", id), "cantidad", "15"))
        Press(f, "Maestros_Solicitudes_MaterialBindingNavigatorSaveItem")
        Assert.Equal(15D, CDec(Db("SELECT cantidad FROM Maestros_Solicitudes_Material WHERE solicitud_id = @p0", id)))

        Pick(grid, RowOf(grid, "solicitud_id", id))
        ' Authorizing changes the selected request's status to AU.
        Press(f, "btnAutorizar")
        Assert.Equal("AU", CStr(Db("SELECT estatus_id FROM Maestros_Solicitudes_Material WHERE solicitud_id = @p0", id)))

        ' A row added and the authorized row changed before one save: only the new row is stamped.
        Press(f, "BindingNavigatorAddNewItem")
        Assert.True(TypeInto(grid, view.CurrentRow.Index, "material_id", "PAPEL " & tag))
        Assert.True(TypeInto(grid, view.CurrentRow.Index, "maestro_id", "ADMINISTRADOR"))
        Assert.True(TypeInto(grid, view.CurrentRow.Index, "cantidad", "4"))
        Assert.True(TypeInto(grid, RowOf(grid, "solicitud_id", id), "cantidad", "16"))
        Press(f, "Maestros_Solicitudes_MaterialBindingNavigatorSaveItem")
        Assert.Equal(16D, CDec(Db("SELECT cantidad FROM Maestros_Solicitudes_Material WHERE solicitud_id = @p0", id)))
        ' The authorized row keeps AU after the save that also stamped the new row.
        Assert.Equal("AU", CStr(Db("SELECT estatus_id FROM Maestros_Solicitudes_Material WHERE solicitud_id = @p0", id)))
        ' The new row gets status SO.
        Assert.Equal(1, CInt(Db("SELECT count(*) FROM Maestros_Solicitudes_Material WHERE material_id = @p0 AND cantidad = 4 AND estatus_id = 'SO'", material)))
        Finish(main)
    End Sub

End Class
