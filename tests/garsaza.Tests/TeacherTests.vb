Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Reflection
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' The teacher's screen (a MAESTRO user's login), tasks, and the coordination consultations.
''' </summary>
Public Class TeacherTests

    ''' <summary>A teacher with one subject of a group, one aspect of it and one student in section A.</summary>
    Private Class Klass
        Public User, Password, Teacher, Group, Subject, Aspect, Student As String
        Public TeacherId, GroupId, AssignmentId As Integer
        Public AspectMatId, EnrolmentId As Long
    End Class

    ' ------------------------------------------------------------ data

    Private Shared Function Db(sql As String, ParamArray args() As Object) As Object
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString)
            con.Open()
            Dim cmd As New SqlCommand(sql, con)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A user of the given profile, stored as the program stores users.</summary>
    Private Shared Function NewUser(name As String, profile As String) As Integer
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString)
            con.Open()
            Dim cmd As New SqlCommand("sp_seguridad_usuarios_insert", con) With {.CommandType = CommandType.StoredProcedure}
            cmd.Parameters.AddWithValue("@maestro_nombre", name.ToUpper())
            cmd.Parameters.AddWithValue("@usuario_dsc", name)
            cmd.Parameters.AddWithValue("@usuario_pwd_encrypt", "clave")
            cmd.Parameters.AddWithValue("@perfil_id", CInt(Db("SELECT perfil_id FROM Seguridad_Perfiles WHERE perfil_dsc = @p0", profile)))
            cmd.Parameters.AddWithValue("@estatus_id", "AC")
            cmd.ExecuteNonQuery()
        End Using
        Return CInt(Db("SELECT maestro_id FROM Maestros WHERE usuario = @p0", name))
    End Function

    Private Shared Function NewClass() As Klass
        Dim k As New Klass
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        k.User = "m" & tag
        k.Password = "clave"
        k.Teacher = k.User.ToUpper()
        k.TeacherId = NewUser(k.User, "MAESTRO")
        k.Group = "GRUPO " & tag
        k.Subject = "MATEMATICA " & tag
        k.Aspect = "TAREAS " & tag
        k.Student = "ALUMNO" & tag
        k.GroupId = CInt(Db("INSERT INTO Grupos (grupo_dsc, ciclo_id, colegio_id) VALUES (@p0, (SELECT ciclo_id FROM Ciclos WHERE estatus_id = 'AC'), (SELECT min(colegio_id) FROM Colegios)); SELECT SCOPE_IDENTITY()", k.Group))
        Dim subject = CInt(Db("INSERT INTO Materias (materia_dsc) VALUES (@p0); SELECT SCOPE_IDENTITY()", k.Subject))
        Dim aspect = CLng(Db("INSERT INTO Aspectos_Evaluacion (aspecto_dsc) VALUES (@p0); SELECT SCOPE_IDENTITY()", k.Aspect))
        k.AssignmentId = CInt(Db("INSERT INTO Grupos_Materias (materia_id, grupo_id) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", subject, k.GroupId))
        k.AspectMatId = CLng(Db("INSERT INTO Grupos_Materias_Aspectos (asignacion_id, aspecto_id, valor_zona_p1, valor_zona_p2, valor_zona_p3, valor_zona_p4, estatus_id) VALUES (@p0, @p1, 100, 100, 100, 100, 'AC'); SELECT SCOPE_IDENTITY()", k.AssignmentId, aspect))
        Db("INSERT INTO Grupos_Materias_Maestros (asignacion_id, maestro_id, seccion) VALUES (@p0, @p1, 'A')", k.AssignmentId, k.TeacherId)
        Dim family = CInt(Db("INSERT INTO Familias (codigo_alterno) VALUES (@p0); SELECT SCOPE_IDENTITY()", "F" & tag))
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
        Return Sub(f) f.BeginInvoke(New MethodInvoker(
            Sub()
                Try
                    body(f)
                Catch ex As Exception
                    If failure Is Nothing Then failure = ex
                    If Not f.IsDisposed Then f.Close()
                End Try
            End Sub))
    End Function

    ''' <summary>
    ''' Logs in as the teacher; the program shows the teacher's screen modally, and body runs on
    ''' it. Closing that screen as MAESTRO ends the program (its FormClosing calls End), so the
    ''' profile is cleared before the test closes it.
    ''' </summary>
    Private Shared Function AsTeacher(k As Klass, body As Action(Of Form)) As garsaza.frmMain
        failure = Nothing
        Dim main = Validate(k.User, k.Password)
        Dialogs.Answer(Later(
            Sub(f)
                Try
                    body(f)
                Finally
                    garsaza.appUserPerfil = ""
                    f.Close()
                End Try
            End Sub))
        Find(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(main, "ListaColegios").SelectedIndex = 0
        Find(Of Button)(main, "btnIngresar").PerformClick()
        Pump()
        Rethrow()
        Return main
    End Function

    Private Shared Sub Rethrow()
        If failure IsNot Nothing Then
            Dim f = failure
            failure = Nothing
            Throw New Exception(f.Message & " | messages: " & String.Join(" | ", Dialogs.Messages), f)
        End If
    End Sub

    ''' <summary>Clicks a toolbar button of the form, found by name.</summary>
    Private Shared Sub Press(f As Form, name As String)
        For Each strip In AllControls(f).OfType(Of ToolStrip)()
            For Each item As ToolStripItem In strip.Items
                If item.Name = name Then
                    item.PerformClick()
                    Pump()
                    Return
                End If
            Next
        Next
        Assert.Fail("no button " & name & " on " & f.Name)
    End Sub

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function

    Private Shared Function GridOf(f As Form) As UltraGrid
        Return AllControls(f).OfType(Of UltraGrid)().First()
    End Function

    ''' <summary>Selects and activates the row, as a click on it does.</summary>
    Private Shared Sub Pick(grid As UltraGrid, index As Integer)
        Dim view As DataGridView = grid
        view.ClearSelection()
        grid.ActiveRow = grid.Rows(index)
        view.Rows(index).Selected = True
    End Sub

    Private Shared Sub DoubleClick(grid As UltraGrid, index As Integer)
        Dim view As DataGridView = grid
        Dim column = view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, index)})
        Pump()
    End Sub

    Private Shared Function Cell(grid As UltraGrid, index As Integer, key As String) As Object
        Return grid.Rows(index).Cells(key).Value
    End Function

    ' ------------------------------------------------------------ the teacher's screen

    <Fact>
    Public Sub TeacherLoginShowsOwnSubjectsAndOpensGradeEntry()
        Dim k = NewClass()
        Dim other = NewClass()
        Dim seen As New List(Of String)
        Dim gradeRows As Integer = -1
        Dim main = AsTeacher(k,
            Sub(screen)
                Assert.IsType(Of garsaza.frmGruposMateriasAspectosMaestros)(screen)
                Dim grid = GridOf(screen)
                For i = 0 To grid.Rows.Count - 1
                    seen.Add(CStr(Cell(grid, i, "aspecto_dsc")))
                Next
                Dialogs.Answer(Later(
                    Sub(notas)
                        gradeRows = Find(Of UltraGrid)(notas, "Alumnos_NotasUltraGrid").Rows.Count
                        notas.Close()
                    End Sub))
                DoubleClick(grid, 0)
            End Sub)
        Assert.Equal({k.Aspect}, seen)
        Assert.Equal(1, gradeRows)
        Assert.Equal(1, CInt(Db("SELECT count(*) FROM Alumnos_Notas WHERE aspecto_mat_id = @p0 AND inscripcion_id = @p1", k.AspectMatId, k.EnrolmentId)))
        main.Close()
    End Sub

End Class
