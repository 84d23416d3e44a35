Imports System.Reflection
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Start and security: login, the ribbon by profile, users, profiles and their options.
''' </summary>
Public Class SecurityTests
    ''' <summary>
    ''' Validar with the seeded administrator, then Ingresar: active cycle, next cycle, active
    ''' period, school and the status bar.
    ''' </summary>
    <Fact>
    Public Sub AdministratorLogsInAndSeesEveryTool()
        Dim main = Login()
        Assert.DoesNotContain("Las credenciales para accesar el sistema son incorrectas", Dialogs.Messages)
        Assert.Contains("grpGeneralesRegiones", VisibleTools(main))
        Assert.Equal(Admin, Find(Of Control)(main, "txtEstadoUsuario").Text)
        Assert.Equal("COLEGIO", Find(Of Control)(main, "txtEstadoColegio").Text)
        Assert.Equal("ADMINISTRADOR", garsaza.appUserPerfil)
        Assert.NotEqual(0, garsaza.g_ciclo_activo)
        Assert.True(garsaza.g_ciclo_activo_siguiente > garsaza.g_ciclo_activo)
        Assert.Equal(1, garsaza.g_periodo_activo)
        Assert.NotEqual(0, garsaza.g_colegio_id)
        main.Close()
    End Sub

    ''' <summary>A wrong password gets the program's message, no tool and no way in.</summary>
    <Fact>
    Public Sub WrongPasswordIsRefusedAndShowsNoTool()
        Dim main = Validate(Admin, "wrong")
        Assert.Equal("Las credenciales para accesar el sistema son incorrectas", Dialogs.Last)
        Assert.Empty(VisibleTools(main))
        Assert.False(Find(Of Control)(main, "btnIngresar").Enabled)
        main.Close()
    End Sub

    ''' <summary>
    ''' Each tool of the administrator's ribbon opens the form its Soporte_Opciones row names, as an
    ''' MDI child; the coordination notes tool opens frmConsultaInscripciones for COORDINACION.
    ''' </summary>
    <Fact>
    Public Sub EveryToolOpensItsFormAsChild()
        Dim main = Login()
        For Each key In VisibleTools(main)
            Dim f = Tool(main, key)
            Assert.True(f IsNot Nothing, key & " opened no form")
            If key = "grpCoordinacionNotas" Then
                Assert.IsType(Of garsaza.frmConsultaInscripciones)(f)
                Assert.Equal("COORDINACION", Find(Of Control)(f, "lblAccion").Text)
            End If
            f.Close()
            Pump()
        Next
        Done(main)
    End Sub

    ''' <summary>
    ''' A tool whose key has no Soporte_Opciones row opens no form (no form of the program edits
    ''' that table, so the row is renamed for the test).
    ''' </summary>
    <Fact>
    Public Sub ToolWhoseKeyHasNoOptionOpensNothing()
        Dim main = Login()
        Sql("UPDATE Soporte_Opciones SET llave = 'sin_herramienta' WHERE llave = 'grpGeneralesRegiones'")
        Try
            Assert.Null(Tool(main, "grpGeneralesRegiones"))
        Finally
            Sql("UPDATE Soporte_Opciones SET llave = 'grpGeneralesRegiones' WHERE llave = 'sin_herramienta'")
        End Try
        Done(main)
    End Sub

    ''' <summary>
    ''' frmUsuarios: a user added with frmUsuariosAddShort is listed, modified by double click and
    ''' deleted after the prompt.
    ''' </summary>
    <Fact>
    Public Sub UsersAreListedAddedModifiedAndDeleted()
        Dim user = NewName("u")
        Dim main = Login()
        Dim f = Tool(main, "grpSeguridadUsuarios")
        AddUser(f, "NUEVO " & user, user, "clave", "COORDINADOR")
        Dim grid = Find(Of UltraGrid)(f, "MaestrosUltraGrid")
        Dim row = RowWith(grid, "usuario", user)
        Assert.Equal("NUEVO " & user, row.Cells("maestro_nombre").Value)

        Dim loaded As String = Nothing
        Dialogs.Answer(New Action(Of Form)(Sub(d)
                                               loaded = Find(Of Control)(d, "lblAccion").Text & " " & Find(Of Control)(d, "txtUsuario").Text
                                               Find(Of Control)(d, "txtNombre").Text = "CAMBIADO " & user
                                               Find(Of Control)(d, "txtClave").Text = "clave"
                                               Later(d, Sub() Find(Of Button)(d, "btnGuardar").PerformClick())
                                           End Sub))
        DoubleClick(grid, row)
        Assert.Equal("MODIFICAR " & user, loaded)
        Assert.Equal("CAMBIADO " & user, RowWith(grid, "usuario", user).Cells("maestro_nombre").Value)

        SelectRow(grid, RowWith(grid, "usuario", user))
        Dialogs.Answer(DialogResult.Yes)
        ToolButton(f, "btnEliminar").PerformClick()
        Pump()
        Assert.Equal("Confirma la eliminación de registro(s)", Dialogs.Last)
        Assert.Null(RowWith(grid, "usuario", user, False))
        Done(main)
    End Sub

    ''' <summary>
    ''' frmUsuariosAddShort stops at the first empty field with its message and stores nothing.
    ''' </summary>
    <Fact>
    Public Sub UserFormAsksForNameAndPassword()
        Dim main = Login()
        Dim f = Tool(main, "grpSeguridadUsuarios")
        Dim count = Find(Of UltraGrid)(f, "MaestrosUltraGrid").Rows.Count
        Dialogs.Answer(New Action(Of Form)(Sub(d)
                                               Choose(Find(Of UltraComboEditor)(d, "ListaPerfiles"), "COORDINADOR")
                                               Find(Of Control)(d, "txtUsuario").Text = NewName("v")
                                               Later(d, Sub()
                                                            Find(Of Button)(d, "btnGuardar").PerformClick()
                                                            Find(Of Control)(d, "txtNombre").Text = "SIN CLAVE"
                                                            Find(Of Button)(d, "btnGuardar").PerformClick()
                                                            d.Close()
                                                        End Sub)
                                           End Sub))
        ToolButton(f, "btnAgregar").PerformClick()
        Assert.Equal({"El nombre del usuario no puede estar vacío", "La clave no puede estar vacía"}, Dialogs.Messages.Skip(Dialogs.Messages.Count - 2).ToArray())
        Assert.Equal(count, Find(Of UltraGrid)(f, "MaestrosUltraGrid").Rows.Count)
        Done(main)
    End Sub

    ''' <summary>
    ''' An option added to a profile (frmPerfiles, frmPerfilesOpciones, frmPerfilesOpcionesAddShort)
    ''' shows its tool at the next login of a new user of that profile, and is gone again once
    ''' removed. A profile takes an option once.
    ''' </summary>
    <Fact>
    Public Sub ProfileOptionAddedAndRemovedShowsAtTheNextLogin()
        Dim user = NewName("d")
        Dim main = Login()
        AddUser(Tool(main, "grpSeguridadUsuarios"), "DIRECTOR " & user, user, "clave", "DIRECTOR ACADEMICO")
        Dim perfiles = Tool(main, "grpSeguridadPerfiles")
        OpenProfileOptions(perfiles, "DIRECTOR ACADEMICO", Sub(o)
                                                               AddOption(o, "DIRECTOR ACADEMICO", "Regiones", True, True, True)
                                                               AddOption(o, "DIRECTOR ACADEMICO", "Regiones", True, True, True)
                                                               Assert.Equal("Esta ingresando un registro que ya existe", Dialogs.Last)
                                                           End Sub)
        main.Close()

        main = Login(user, "clave")
        Assert.Equal({"grpGeneralesRegiones"}, VisibleTools(main))
        Assert.IsType(Of garsaza.frmRegiones)(Tool(main, "grpGeneralesRegiones"))
        main.Close()

        main = Login()
        OpenProfileOptions(Tool(main, "grpSeguridadPerfiles"), "DIRECTOR ACADEMICO", Sub(o) RemoveOption(o, "Regiones"))
        main.Close()

        main = Login(user, "clave")
        Assert.Empty(VisibleTools(main))
        Done(main)
    End Sub

    ''' <summary>The administrator profile's options can be neither added nor removed.</summary>
    <Fact>
    Public Sub AdministratorProfileKeepsItsOptions()
        Dim main = Login()
        OpenProfileOptions(Tool(main, "grpSeguridadPerfiles"), "ADMINISTRADOR",
                           Sub(o)
                               Dim grid = Find(Of UltraGrid)(o, "Vw_Consulta_Perfiles_OpcionesUltraGrid")
                               Dim count = grid.Rows.Count
                               Assert.True(count > 0)
                               ToolButton(o, "btnAgregarOpcion").PerformClick()
                               Assert.Equal("Al perfil de administrador no se le puede agregar opciones", Dialogs.Last)
                               SelectRow(grid, grid.Rows(0))
                               Dialogs.Messages.Clear()
                               ToolButton(o, "btnEliminarOpcion").PerformClick()
                               Assert.Equal({"Al perfil de administrador no se le puede agregar opciones"}, Dialogs.Messages)
                               Assert.Equal(count, grid.Rows.Count)
                           End Sub)
        Done(main)
    End Sub

    ''' <summary>
    ''' g_valida_acceso and the form's ValidaSeguridad: without delete the button and the grid's
    ''' delete are off, without modify the double click opens nothing; rights changed with
    ''' frmPerfilesOpcionesUpdShort apply at the next opening.
    ''' </summary>
    <Fact>
    Public Sub ProfileRightsTakeAwayAddModifyAndDelete()
        Dim user = NewName("c")
        Dim main = Login()
        AddUser(Tool(main, "grpSeguridadUsuarios"), "COORDINADOR " & user, user, "clave", "COORDINADOR")
        OpenProfileOptions(Tool(main, "grpSeguridadPerfiles"), "COORDINADOR", Sub(o) AddOption(o, "COORDINADOR", "Usuarios", True, False, False))
        main.Close()

        main = Login(user, "clave")
        Dim f = Tool(main, "grpSeguridadUsuarios")
        Dim grid = Find(Of UltraGrid)(f, "MaestrosUltraGrid")
        Assert.True(ToolButton(f, "btnAgregar").Enabled)
        Assert.False(ToolButton(f, "btnEliminar").Enabled)
        Assert.Equal(Infragistics.Win.DefaultableBoolean.False, grid.DisplayLayout.Bands(0).Override.AllowDelete)
        Dim shown = Application.OpenForms.Count
        DoubleClick(grid, RowWith(grid, "usuario", user))
        Assert.Equal(shown, Application.OpenForms.Count)
        main.Close()

        ' The option's rights changed (frmPerfilesOpcionesUpdShort) reach the form at its next opening.
        main = Login()
        OpenProfileOptions(Tool(main, "grpSeguridadPerfiles"), "COORDINADOR",
                           Sub(o)
                               Dim options = Find(Of UltraGrid)(o, "Vw_Consulta_Perfiles_OpcionesUltraGrid")
                               Dim loaded = ""
                               Dialogs.Answer(New Action(Of Form)(Sub(d)
                                                                      loaded = Find(Of CheckBox)(d, "checkAgregar").Checked & " " & Find(Of CheckBox)(d, "checkEliminar").Checked
                                                                      Find(Of CheckBox)(d, "checkAgregar").Checked = False
                                                                      Find(Of CheckBox)(d, "checkEliminar").Checked = True
                                                                      Later(d, Sub() Find(Of Button)(d, "btnGuardar").PerformClick())
                                                                  End Sub))
                               DoubleClick(options, RowWith(options, "opcion_dsc", "Usuarios"))
                               Assert.Equal("True False", loaded)
                               Dim row = RowWith(options, "opcion_dsc", "Usuarios")
                               Assert.Equal({False, False, True}, {row.Cells("agregar").Value, row.Cells("actualizar").Value, row.Cells("eliminar").Value})
                           End Sub)
        main.Close()

        main = Login(user, "clave")
        f = Tool(main, "grpSeguridadUsuarios")
        Assert.False(ToolButton(f, "btnAgregar").Enabled)
        Assert.True(ToolButton(f, "btnEliminar").Enabled)
        main.Close()

        main = Login()
        OpenProfileOptions(Tool(main, "grpSeguridadPerfiles"), "COORDINADOR", Sub(o) RemoveOption(o, "Usuarios"))
        Done(main)
    End Sub

    ''' <summary>
    ''' Double click on the user name in the status bar: the user's own data in MODIFICAR (name
    ''' locked for a non-administrator); the new password works and the old one no longer does.
    ''' </summary>
    <Fact>
    Public Sub UserChangesHisOwnPasswordFromTheStatusBar()
        Dim user = NewName("p")
        Dim main = Login()
        AddUser(Tool(main, "grpSeguridadUsuarios"), "PROPIO " & user, user, "vieja", "COORDINADOR")
        main.Close()

        main = Login(user, "vieja")
        Dim loaded = ""
        Dialogs.Answer(New Action(Of Form)(Sub(d)
                                               loaded = String.Join("|", Find(Of Control)(d, "lblAccion").Text, Find(Of Control)(d, "txtUsuario").Text,
                                                                    Find(Of Control)(d, "txtNombre").Text, Find(Of Control)(d, "txtNombre").Enabled)
                                               Find(Of Control)(d, "txtClave").Text = "nueva"
                                               Later(d, Sub() Find(Of Button)(d, "btnGuardar").PerformClick())
                                           End Sub))
        DoubleClick(Find(Of Control)(main, "txtEstadoUsuario"))
        Assert.Equal("MODIFICAR|" & user & "|PROPIO " & user & "|False", loaded)
        main.Close()

        main = Validate(user, "vieja")
        Assert.Equal("Las credenciales para accesar el sistema son incorrectas", Dialogs.Last)
        main.Close()
        main = Login(user, "nueva")
        Assert.Equal(user, Find(Of Control)(main, "txtEstadoUsuario").Text)
        Assert.Equal("COORDINADOR", garsaza.appUserPerfil)
        Done(main)
    End Sub

    ''' <summary>
    ''' frmUsuarios' subjects of a teacher (frmUsuariosMaterias, frmUsuariosMateriasAddShort): a
    ''' section of a group's subject is stored and listed; a user of another profile gets the
    ''' program's message.
    ''' </summary>
    <Fact>
    Public Sub SubjectsAreAssignedToATeacher()
        Dim user = NewName("s")
        Dim subject = NewName("MAT")
        Dim group = NewName("GRP")
        Dim main = Login()
        AddGroupSubject(main, group, subject)
        Dim f = Tool(main, "grpSeguridadUsuarios")
        AddUser(f, "MAESTRO " & user, user, "clave", "MAESTRO")
        Dim users = Find(Of UltraGrid)(f, "MaestrosUltraGrid")
        SelectRow(users, RowWith(users, "usuario", user))
        Dim listed As New List(Of String)
        Dialogs.Answer(New Action(Of Form)(
            Sub(m)
                Later(m, Sub()
                             Dialogs.Answer(New Action(Of Form)(
                                 Sub(a)
                                     Dim offer = Find(Of UltraGrid)(a, "Vw_Consulta_Grupos_Materias_SeccionesUltraGrid")
                                     SelectRow(offer, offer.Rows.Cast(Of UltraGridRow).First(Function(r) r.Cells("materia_dsc").Value = subject AndAlso r.Cells("seccion").Value = "B"))
                                     Later(a, Sub() Find(Of Button)(a, "btnGuardar").PerformClick())
                                 End Sub))
                             ToolButton(m, "btnAgregar").PerformClick()
                             For Each r As UltraGridRow In Find(Of UltraGrid)(m, "Vw_Consulta_Grupos_Materias_MaestrosUltraGrid").Rows
                                 listed.Add(r.Cells("grupo_dsc").Value & "/" & r.Cells("materia_dsc").Value & "/" & r.Cells("seccion").Value)
                             Next
                             m.Close()
                         End Sub)
            End Sub))
        ToolButton(f, "btnAsignarMaterias").PerformClick()
        Assert.Contains("Se ha realizado el proceso de asignación", Dialogs.Messages)
        Assert.Equal({group & "/" & subject & "/B"}, listed)

        ' Only a teacher can get subjects.
        SelectRow(users, RowWith(users, "usuario", Admin))
        ToolButton(f, "btnAsignarMaterias").PerformClick()
        Assert.Equal("El perfil del usuario al que le quiere asignar materias debe ser Maestro", Dialogs.Last)
        Done(main)
    End Sub

    ''' <summary>
    ''' frmUsuarios' teachers of a coordinator (frmCoordinadoresMaestros,
    ''' frmCoordinadoresMaestrosAdd): the teacher is stored and listed; a user of another profile
    ''' gets the program's message; a teacher a coordinator has is kept, with the reference message.
    ''' </summary>
    <Fact>
    Public Sub TeachersAreAssignedToACoordinator()
        Dim coordinator = NewName("k")
        Dim teacher = NewName("t")
        Dim other = NewName("t")
        Dim main = Login()
        Dim f = Tool(main, "grpSeguridadUsuarios")
        AddUser(f, "COORDINA " & coordinator, coordinator, "clave", "COORDINADOR")
        AddUser(f, "ENSENA " & teacher, teacher, "clave", "MAESTRO")
        AddUser(f, "ENSENA " & other, other, "clave", "MAESTRO")
        Dim users = Find(Of UltraGrid)(f, "MaestrosUltraGrid")
        SelectRow(users, RowWith(users, "usuario", coordinator))
        Dim listed As New List(Of String)
        Dialogs.Answer(New Action(Of Form)(
            Sub(c)
                Later(c, Sub()
                             Dialogs.Answer(New Action(Of Form)(
                                 Sub(a)
                                     Dim all = Find(Of UltraGrid)(a, "Vw_Consulta_MaestrosUltraGrid")
                                     PaymentTests.SelectRows(all, "maestro_nombre", "ENSENA " & teacher, "ENSENA " & other)
                                     Later(a, Sub() Find(Of Button)(a, "btnGuardar").PerformClick())
                                 End Sub))
                             ToolButton(c, "btnAgregar").PerformClick()
                             For Each r As UltraGridRow In Find(Of UltraGrid)(c, "Vw_Consulta_Maestros_CoordinadoresUltraGrid").Rows
                                 listed.Add(r.Cells("maestro_nombre").Value)
                             Next
                             c.Close()
                         End Sub)
            End Sub))
        ToolButton(f, "btnAsignarMaestros").PerformClick()
        Assert.Contains("Se ha realizado el proceso de asignación", Dialogs.Messages)
        Assert.Equal({"ENSENA " & teacher, "ENSENA " & other}.OrderBy(Function(n) n), listed.OrderBy(Function(n) n))

        ' Only a coordinator can get teachers; a teacher assigned to one is not deleted.
        SelectRow(users, RowWith(users, "usuario", teacher))
        ToolButton(f, "btnAsignarMaestros").PerformClick()
        Assert.Equal("El perfil del usuario al que le quiere asignar maestros debe ser Coordinador", Dialogs.Last)
        ToolButton(f, "btnEliminar").PerformClick()
        Assert.Equal("Ese registro tiene algúna restricción por referencia", Dialogs.Last)
        RowWith(users, "usuario", teacher)

        ' Eliminar in the coordinator's list removes every selected teacher, not only the first.
        SelectRow(users, RowWith(users, "usuario", coordinator))
        Dim left = -1
        Dialogs.Answer(New Action(Of Form)(
            Sub(c)
                Later(c, Sub()
                             Dim mine = Find(Of UltraGrid)(c, "Vw_Consulta_Maestros_CoordinadoresUltraGrid")
                             PaymentTests.SelectRows(mine, "maestro_nombre", "ENSENA " & teacher, "ENSENA " & other)
                             Dialogs.Answer(DialogResult.Yes)
                             ToolButton(c, "btnEliminar").PerformClick()
                             left = mine.Rows.Count
                             c.Close()
                         End Sub)
            End Sub))
        ToolButton(f, "btnAsignarMaestros").PerformClick()
        Assert.Equal("Confirma la eliminación de registro(s)", Dialogs.Last)
        Assert.Equal(0, left)
        Assert.Equal(0, CInt(PaymentTests.Scalar("SELECT COUNT(*) FROM Maestros_Coordinadores mc JOIN Maestros m ON m.maestro_id = mc.coordinador_id WHERE m.usuario = @p0", coordinator)))
        Done(main)
    End Sub

    ' ------------------------------------------------------------ helpers of these tests

    Private Shared Function NewName(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared failure As Exception
    Private Shared ReadOnly answered As New List(Of Form)

    ''' <summary>
    ''' Runs an action on the dialog's message loop once the handler that answers it is done (so
    ''' that the dialogs the action opens are answered too). A failure closes the dialog and is
    ''' thrown by Done.
    ''' </summary>
    Private Shared Sub Later(f As Form, a As Action)
        answered.Add(f)
        f.BeginInvoke(Sub()
                          Try
                              a()
                          Catch ex As Exception
                              If failure Is Nothing Then failure = ex
                              f.Close()
                          End Try
                      End Sub)
    End Sub

    ''' <summary>
    ''' Closes the main form, disposes the dialogs answered and throws what failed inside one.
    ''' </summary>
    Private Shared Sub Done(main As Form)
        main.Close()
        ' The program closes its dialogs without disposing them; they are disposed here rather
        ' than by the finalizer when the test domain unloads.
        answered.ForEach(Sub(f) f.Dispose())
        answered.Clear()
        Dim ex = failure
        failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("in a dialog: " & ex.Message, ex)
    End Sub

    Private Shared Function ToolButton(f As Control, name As String) As ToolStripItem
        For Each strip In AllControls(f).OfType(Of ToolStrip)()
            For Each item As ToolStripItem In strip.Items
                If item.Name = name Then Return item
            Next
        Next
        Throw New Exception("no tool strip button " & name & " on " & f.Name)
    End Function

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Dim all As New List(Of Control)
        For Each c As Control In parent.Controls
            all.Add(c)
            all.AddRange(AllControls(c))
        Next
        Return all
    End Function

    Private Shared Sub Choose(combo As UltraComboEditor, text As String)
        combo.SelectedIndex = combo.FindStringExact(text)
    End Sub

    Private Shared Function RowWith(grid As UltraGrid, key As String, value As Object, Optional required As Boolean = True) As UltraGridRow
        For Each r As UltraGridRow In grid.Rows
            If String.Equals(CStr(If(r.Cells(key).Value, "")), CStr(value)) Then Return r
        Next
        If required Then Throw New Exception("no row with " & key & " = " & value & " in " & grid.Name)
        Return Nothing
    End Function

    ''' <summary>
    ''' Clicks the row, as a person does, so that it is the active and the only selected row.
    ''' </summary>
    Private Shared Sub SelectRow(grid As UltraGrid, row As UltraGridRow)
        grid.ActiveRow = row
        Dim view As DataGridView = grid
        view.ClearSelection()
        view.Rows(row.Index).Selected = True
    End Sub

    Private Shared Sub DoubleClick(grid As UltraGrid, row As UltraGridRow)
        SelectRow(grid, row)
        Dim column = CType(grid, DataGridView).Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row.Index)})
        Pump()
    End Sub

    Private Shared Sub DoubleClick(c As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Pump()
    End Sub

    ''' <summary>Adds a user through frmUsuarios' Agregar and frmUsuariosAddShort.</summary>
    Private Shared Sub AddUser(usuarios As Form, nombre As String, usuario As String, clave As String, perfil As String)
        Dialogs.Answer(New Action(Of Form)(Sub(d)
                                               Find(Of Control)(d, "txtNombre").Text = nombre
                                               Choose(Find(Of UltraComboEditor)(d, "ListaPerfiles"), perfil)
                                               Choose(Find(Of UltraComboEditor)(d, "ListaEstatus"), "ACTIVO(A)")
                                               Find(Of Control)(d, "txtUsuario").Text = usuario
                                               Find(Of Control)(d, "txtClave").Text = clave
                                               Later(d, Sub() Find(Of Button)(d, "btnGuardar").PerformClick())
                                           End Sub))
        ToolButton(usuarios, "btnAgregar").PerformClick()
        Pump()
        RowWith(Find(Of UltraGrid)(usuarios, "MaestrosUltraGrid"), "usuario", usuario)
    End Sub

    ''' <summary>
    ''' Selects the profile in frmPerfiles and runs the action on the frmPerfilesOpciones it opens,
    ''' then closes it.
    ''' </summary>
    Private Shared Sub OpenProfileOptions(perfiles As Form, perfil As String, work As Action(Of Form))
        Dim grid = Find(Of UltraGrid)(perfiles, "Seguridad_PerfilesUltraGrid")
        SelectRow(grid, RowWith(grid, "perfil_dsc", perfil))
        Dialogs.Answer(New Action(Of Form)(Sub(o) Later(o, Sub()
                                                               work(o)
                                                               o.Close()
                                                           End Sub)))
        ToolButton(perfiles, "btnPerfilOpciones").PerformClick()
        Pump()
    End Sub

    ''' <summary>
    ''' Adds an option to the profile with frmPerfilesOpciones' Agregar and
    ''' frmPerfilesOpcionesAddShort.
    ''' </summary>
    Private Shared Sub AddOption(opciones As Form, perfil As String, opcion As String, agregar As Boolean, actualizar As Boolean, eliminar As Boolean)
        Dialogs.Answer(New Action(Of Form)(Sub(d)
                                               Choose(Find(Of UltraComboEditor)(d, "ListaPerfiles"), perfil)
                                               Choose(Find(Of UltraComboEditor)(d, "ListaOpciones"), opcion)
                                               Find(Of CheckBox)(d, "checkAgregar").Checked = agregar
                                               Find(Of CheckBox)(d, "checkActualizar").Checked = actualizar
                                               Find(Of CheckBox)(d, "checkEliminar").Checked = eliminar
                                               Later(d, Sub()
                                                            Find(Of Button)(d, "btnGuardar").PerformClick()
                                                            If d.Visible Then d.Close()
                                                        End Sub)
                                           End Sub))
        ToolButton(opciones, "btnAgregarOpcion").PerformClick()
        Dim grid = Find(Of UltraGrid)(opciones, "Vw_Consulta_Perfiles_OpcionesUltraGrid")
        RowWith(grid, "opcion_dsc", opcion)
    End Sub

    ''' <summary>
    ''' Removes the profile's option with frmPerfilesOpciones' Eliminar, answering its prompt.
    ''' </summary>
    Private Shared Sub RemoveOption(opciones As Form, opcion As String)
        Dim grid = Find(Of UltraGrid)(opciones, "Vw_Consulta_Perfiles_OpcionesUltraGrid")
        SelectRow(grid, RowWith(grid, "opcion_dsc", opcion))
        Dialogs.Answer(DialogResult.Yes)
        ToolButton(opciones, "btnEliminarOpcion").PerformClick()
        Assert.Equal("Confirma la eliminación de registro(s)", Dialogs.Last)
        Assert.Null(RowWith(grid, "opcion_dsc", opcion, False))
    End Sub

    ''' <summary>
    ''' A subject (frmMaterias), a group of the active cycle (frmGrupos) and the subject given to the
    ''' group (frmGruposMaterias, frmGruposMateriasAddShort), for the subject assignment. In the
    ''' grids the navigator's "+" commits the row typed before it opens the next one, which the
    ''' save drops again.
    ''' </summary>
    Private Shared Sub AddGroupSubject(main As Form, group As String, subject As String)
        Dim materias = Tool(main, "grpControlAcademicoMaterias")
        ToolButton(materias, "BindingNavigatorAddNewItem").PerformClick()
        Dim grid = Find(Of UltraGrid)(materias, "MateriasUltraGrid")
        grid.ActiveRow.Cells("materia_dsc").Value = subject
        ToolButton(materias, "BindingNavigatorAddNewItem").PerformClick()
        ToolButton(materias, "MateriasBindingNavigatorSaveItem").PerformClick()
        materias.Close()

        Dim grupos = Tool(main, "grpGeneralesGrupos")
        ToolButton(grupos, "BindingNavigatorAddNewItem").PerformClick()
        grid = Find(Of UltraGrid)(grupos, "GruposUltraGrid")
        grid.ActiveRow.Cells("grupo_dsc").Value = group
        grid.ActiveRow.Cells("ciclo_id").Value = garsaza.g_ciclo_activo
        grid.ActiveRow.Cells("colegio_id").Value = garsaza.g_colegio_id
        ToolButton(grupos, "BindingNavigatorAddNewItem").PerformClick()
        ToolButton(grupos, "GruposBindingNavigatorSaveItem").PerformClick()
        grupos.Close()

        Dim gruposMaterias = Tool(main, "grpControlAcademicoGruposMaterias")
        Dialogs.Answer(New Action(Of Form)(Sub(d)
                                               Choose(Find(Of UltraComboEditor)(d, "ListaGrupos"), group)
                                               Choose(Find(Of UltraComboEditor)(d, "ListaMaterias"), subject)
                                               Later(d, Sub() Find(Of Button)(d, "btnGuardar").PerformClick())
                                           End Sub))
        ToolButton(gruposMaterias, "btnAgregar").PerformClick()
        gruposMaterias.Close()
        Pump()
    End Sub

    ''' <summary>
    ''' Runs one statement on the program's database, for a state no form of the program makes.
    ''' </summary>
    Private Shared Sub Sql(statement As String)
        Using con As New SqlClient.SqlConnection(Configuration.ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString)
            con.Open()
            Using cmd As New SqlClient.SqlCommand(statement, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
