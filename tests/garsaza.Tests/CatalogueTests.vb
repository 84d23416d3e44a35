Imports System.Configuration
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid

''' <summary>The catalogues kept in a grid: add, edit, delete, save, leave; the shared branches once.</summary>
Public Class CatalogueTests
    Implements IDisposable

    ''' <summary>The program's modal forms answered in this test; the program closes but never disposes them.</summary>
    Private Shared ReadOnly Answered As New List(Of Form)

    ''' <summary>Disposes them, so their finalizers do not run while the test domain unloads.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each d In Answered
            d.Dispose()
        Next
        Answered.Clear()
    End Sub

    ''' <summary>The printer scripts/printer.sh installs.</summary>
    Private Const Printer As String = "GARSAZA"

    ''' <summary>Makes the test's names new on every run, so unique columns take them again.</summary>
    Private Shared ReadOnly Token As String = (DateTime.Now.Ticks \ 10000000L Mod 100000000L).ToString("00000000")

    ''' <summary>
    ''' Opens the form from its tool, types a row into the grid's add row (the first "column=text"
    ''' is the one looked for; {0} becomes a new number), saves with the navigator and finds the
    ''' row in the database under the key the save read back into the grid. No other message
    ''' than the save's own shows on the way.
    ''' </summary>
    <Theory>
    <InlineData("grpGeneralesRegiones", "zona=ZONA {0}", "pais=GUATEMALA", "departamento=GUATEMALA", "municipio=MIXCO")>
    <InlineData("grpGeneralesReligiones", "religion_dsc=RELIGION {0}")>
    <InlineData("grpGeneralesNacionalidades", "nacionalidad_dsc=NACIONALIDAD {0}")>
    <InlineData("grpGeneralesProfesiones", "profesion_dsc=PROFESION {0}")>
    <InlineData("grpGeneralesIdiomas", "idioma_dsc=IDIOMA {0}")>
    <InlineData("grpGeneralesMediosPublicitarios", "medio_publicitario_dsc=MEDIO {0}")>
    <InlineData("grpGeneralesMensajes", "mensaje=MENSAJE {0}", "fecha=2025-01-15", "link=http://colegio/{0}")>
    <InlineData("grpGeneralesMateriales", "material_dsc=MATERIAL {0}", "codigo_alterno=M{0}")>
    <InlineData("grpGeneralesEmpresas", "empresa_dsc=EMPRESA {0}", "empresa_nit=1234567-8", "empresa_direccion=CIUDAD")>
    <InlineData("grpGeneralesGrupos", "grupo_dsc=GRUPO {0}", "codigo_alterno=G{0}", "ciclo_id={1}", "colegio_id=COLEGIO")>
    <InlineData("grpGeneralesCiclosEscolares", "ciclo_dsc=C{0}", "estatus_id=INACTIVO(A)")>
    <InlineData("grpPagosYCobrosConceptos", "concepto_dsc=CONCEPTO {0}", "concepto_caja=CAJA", "tipo_doc_id=RECIBO")>
    <InlineData("grpPagosYCobrosDocumentosValidos", "numero_documento=D{0}", "fecha_documento=2025-01-15", "monto=150.25", "estatus_id=ACTIVO(A)")>
    <InlineData("grpGastosBancos", "banco_dsc=BANCO {0}")>
    <InlineData("grpGastosCuentasContables", "cuenta_contable_id=9{0}", "cuenta_contable_dsc=CUENTA {0}", "tipo=DETALLE")>
    <InlineData("grpGastosCuentasBancarias", "cuenta_no=CB{0}", "cuenta_dsc=CUENTA {0}", "correlativo=100")>
    <InlineData("grpGastosTerceros", "tercero_dsc=TERCERO {0}", "contacto=JUAN", "telefono=5555-5555")>
    <InlineData("grpEnfermeriaEnfermedades", "enfermedad_dsc=ENFERMEDAD {0}")>
    <InlineData("grpEnfermeriaMedicamentos", "medicamento_dsc=MEDICAMENTO {0}")>
    <InlineData("grpEnfermeriaCentrosMedicos", "centro_medico_dsc=CENTRO {0}")>
    <InlineData("grpEnfermeriaServiciosdeEmergencias", "servicio_emergencia_dsc=SERVICIO {0}")>
    <InlineData("grpTransporteTiposdeTransporte", "tipo_transporte_dsc=TRANSPORTE {0}", "tipo_transporte_horarios=MAÑANA")>
    <InlineData("grpTransporteBuses", "bus_dsc=BUS {0}", "bus_placa=P{0}", "bus_piloto=PEDRO", "bus_monitora=ANA")>
    <InlineData("grpTransporteHorarios", "horario_dsc=HORARIO {0}")>
    <InlineData("grpControlAcademicoAspectos", "aspecto_dsc=ASPECTO {0}", "grupo=TAG")>
    <InlineData("grpControlAcademicoMaterias", "materia_dsc=MATERIA {0}", "materia_ingles=SUBJECT", "codigo_alterno=MA{0}")>
    <InlineData("grpControlAcademicoObservaciones", "observaciones_dsc=OBSERVACION {0}")>
    Public Sub RowTypedInTheGridIsSaved(tool As String, ParamArray cells As String())
        Dim main = Login()
        Dim shown = Dialogs.Messages.Count
        Dim f = App.Tool(main, tool)
        Dim g = GridOf(f)
        Dim first = Split(Fill(cells(0)))
        AddRow(g, cells)
        Save(f)
        Assert.All(Dialogs.Messages.Skip(shown), Sub(m) Assert.Equal("¡Datos Guardados!", m))
        Dim row = RowOf(g, first.Key, first.Value)
        Dim key = row.Table.PrimaryKey(0).ColumnName
        Dim stored = Scalar("SELECT " & key & " FROM " & row.Table.TableName & " WHERE " & first.Key & " = @p0", first.Value)
        Assert.NotNull(stored)
        Assert.Equal(CStr(stored), CStr(row(key)))
        main.Close()
    End Sub

    ''' <summary>
    ''' A row still being typed into the add row (the user has not left it) is saved by the
    ''' navigator's save.
    ''' </summary>
    <Fact>
    Public Sub RowStillBeingTypedIsSaved()
        Dim main = Login()
        Dim f = App.Tool(main, "grpEnfermeriaEnfermedades")
        Dim view As DataGridView = GridOf(f)
        TypeInto(view, view.NewRowIndex, "enfermedad_dsc", Fill("ENFERMEDAD P{0}"))
        Save(f)
        Assert.Equal("¡Datos Guardados!", Dialogs.Last)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Enfermedades WHERE enfermedad_dsc = @p0", Fill("ENFERMEDAD P{0}"))))
        main.Close()
    End Sub

    ''' <summary>
    ''' The grid's save goes through the form's TableAdapterManager: the insert reads the new key
    ''' back, an edit updates the row, and deleting asks first: No keeps the row, Yes deletes it.
    ''' </summary>
    <Fact>
    Public Sub RowIsEditedAndDeletedAfterThePrompt()
        Dim main = Login()
        Dim f = App.Tool(main, "grpGeneralesRegiones")
        Dim g = GridOf(f)
        Dim index = AddRow(g, "zona=ZONA A{0}", "municipio=MIXCO")
        Save(f)
        Assert.Equal("¡Datos Guardados!", Dialogs.Last)
        Dim id = Scalar("SELECT region_id FROM Regiones WHERE zona = @p0", Fill("ZONA A{0}"))
        Assert.Equal(CStr(id), CStr(g.Rows(index).Cells("region_id").Value))

        TypeRow(g, index, "zona=ZONA B{0}")
        Save(f)
        Assert.Equal("¡Datos Guardados!", Dialogs.Last)
        Assert.Equal(Fill("ZONA B{0}"), Scalar("SELECT zona FROM Regiones WHERE region_id = @p0", id))
        Assert.Equal("MIXCO", Scalar("SELECT municipio FROM Regiones WHERE region_id = @p0", id))

        Dialogs.Answer(DialogResult.No)
        PressDelete(g, index)
        Assert.Equal("Borrando 1 registro(s). Continuar ?", Dialogs.Last)
        Assert.Equal(Fill("ZONA B{0}"), CStr(g.Rows(index).Cells("zona").Value))

        Dialogs.Answer(DialogResult.Yes)
        PressDelete(g, index)
        Assert.Equal("Borrando 1 registro(s). Continuar ?", Dialogs.Last)
        Save(f)
        Assert.Equal("¡Datos Guardados!", Dialogs.Last)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Regiones WHERE region_id = @p0", id)))
        main.Close()
    End Sub

    ''' <summary>
    ''' A company's document range: the company list names the company just saved, and the
    ''' printer cell's button takes the printer picked in the printer dialog.
    ''' </summary>
    <Fact>
    Public Sub CompanyDocumentRangeIsSaved()
        Dim main = Login()
        Dim f = App.Tool(main, "grpGeneralesEmpresas")
        AddRow(GridOf(f), "empresa_dsc=EMPRESA R{0}")
        Save(f)
        f = App.Tool(main, "grpGeneralesDocumentos")
        Dim g = GridOf(f)
        Dim index = AddRow(g, "resolucion_dsc=RESOLUCION {0}", "fecha_autorizacion=2025-01-15", "serie=S{0}", "no_inicial=1",
                           "no_final=500", "tipo_doc_id=FACTURA", "estatus_id=ACTIVO(A)", "empresa_id=EMPRESA R{0}")
        Dialogs.Answer(Printer)
        ClickCell(g, index, "impresora")
        Assert.Equal(Printer, g.Rows(index).Cells("impresora").Value)
        Save(f)
        Assert.Equal("¡Datos Guardados!", Dialogs.Last)
        Dim company = Scalar("SELECT empresa_id FROM Empresas WHERE empresa_dsc = @p0", Fill("EMPRESA R{0}"))
        Assert.Equal(company, Scalar("SELECT empresa_id FROM Empresas_Resoluciones WHERE serie = @p0", Fill("S{0}")))
        Assert.Equal(Printer, Scalar("SELECT impresora FROM Empresas_Resoluciones WHERE serie = @p0", Fill("S{0}")))
        main.Close()
    End Sub

    ''' <summary>A save with a duplicate gets its message and stores none of its rows (the save is one transaction).</summary>
    <Fact>
    Public Sub DuplicateGetsItsMessage()
        Dim main = Login()
        Dim f = App.Tool(main, "grpGeneralesIdiomas")
        Dim g = GridOf(f)
        AddRow(g, "idioma_dsc=IDIOMA D{0}")
        Save(f)
        AddRow(g, "idioma_dsc=IDIOMA E{0}")
        AddRow(g, "idioma_dsc=IDIOMA D{0}")
        Save(f)
        Assert.Equal("Esta ingresando un registro que ya existe", Dialogs.Last)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Idiomas WHERE idioma_dsc = @p0", Fill("IDIOMA D{0}"))))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Idiomas WHERE idioma_dsc = @p0", Fill("IDIOMA E{0}"))))
        Dialogs.Answer(DialogResult.OK)
        main.Close()
    End Sub

    ''' <summary>A group named as another's next group is not deleted; its list names the groups saved.</summary>
    <Fact>
    Public Sub RowStillReferencedGetsTheReferenceMessage()
        Dim main = Login()
        Dim f = App.Tool(main, "grpGeneralesGrupos")
        AddRow(GridOf(f), "grupo_dsc=GRUPO A{0}", "ciclo_id={1}", "colegio_id=COLEGIO")
        Save(f)
        f.Close()
        f = App.Tool(main, "grpGeneralesGrupos")
        Dim g = GridOf(f)
        AddRow(g, "grupo_dsc=GRUPO B{0}", "ciclo_id={1}", "colegio_id=COLEGIO", "grupo_siguiente_id=GRUPO A{0}")
        Save(f)
        Assert.Equal("¡Datos Guardados!", Dialogs.Last)
        Dim a = Scalar("SELECT grupo_id FROM Grupos WHERE grupo_dsc = @p0", Fill("GRUPO A{0}"))
        Assert.Equal(a, Scalar("SELECT grupo_siguiente_id FROM Grupos WHERE grupo_dsc = @p0", Fill("GRUPO B{0}")))

        Dialogs.Answer(DialogResult.Yes)
        PressDelete(g, IndexOf(g, "grupo_dsc", Fill("GRUPO A{0}")))
        Save(f)
        Assert.Equal("Ese registro tiene algúna restricción por referencia", Dialogs.Last)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Grupos WHERE grupo_id = @p0", a)))
        Dialogs.Answer(DialogResult.OK)
        main.Close()
    End Sub

    <Fact>
    Public Sub GroupCannotBeItsOwnNextGroup()
        Dim main = Login()
        Dim f = App.Tool(main, "grpGeneralesGrupos")
        AddRow(GridOf(f), "grupo_dsc=GRUPO C{0}", "ciclo_id={1}", "colegio_id=COLEGIO")
        Save(f)
        f.Close()
        f = App.Tool(main, "grpGeneralesGrupos")
        Dim g = GridOf(f)
        TypeRow(g, IndexOf(g, "grupo_dsc", Fill("GRUPO C{0}")), "grupo_siguiente_id=GRUPO C{0}")
        Assert.Equal("El grupo origen y el siguiente no puede ser el mismo", Dialogs.Last)
        Dialogs.Answer(DialogResult.OK)
        main.Close()
    End Sub

    ''' <summary>Closing with unsaved rows asks first: Cancel keeps the form and its rows, OK drops them.</summary>
    <Fact>
    Public Sub LeavingWithUnsavedChangesAsksFirst()
        Dim main = Login()
        Dim f = App.Tool(main, "grpGeneralesRegiones")
        AddRow(GridOf(f), "zona=ZONA U{0}")
        Dialogs.Answer(DialogResult.Cancel)
        f.Close()
        Pump()
        Assert.Equal("Desea salir sin grabar", Dialogs.Last)
        Assert.False(f.IsDisposed)
        Assert.Contains(f, main.MdiChildren)
        Dialogs.Answer(DialogResult.OK)
        f.Close()
        Pump()
        Assert.DoesNotContain(f, main.MdiChildren)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Regiones WHERE zona = @p0", Fill("ZONA U{0}"))))
        main.Close()
    End Sub

    ''' <summary>
    ''' A profile without the form's add, modify and delete rights (COORDINADOR has no catalogue
    ''' option) gets a grid without add row, edits and deletion, and a navigator without add and
    ''' delete.
    ''' </summary>
    <Fact>
    Public Sub ProfileWithoutRightsOnlyReads()
        Dim main = Login()
        Dim f = App.Tool(main, "grpGeneralesRegiones")
        AddRow(GridOf(f), "zona=ZONA S{0}")
        Save(f)
        f.Close()
        garsaza.appUserPerfil = "COORDINADOR"
        f = App.Tool(main, "grpGeneralesRegiones")
        Dim g = GridOf(f)
        Dim view As DataGridView = g
        Dim nav = f.Controls.OfType(Of BindingNavigator)().First()
        Assert.Equal(-1, view.NewRowIndex)
        Assert.False(nav.AddNewItem.Enabled)
        Assert.False(nav.DeleteItem.Enabled)
        Dim index = IndexOf(g, "zona", Fill("ZONA S{0}"))
        view.CurrentCell = view.Rows(index).Cells("zona")
        Assert.False(view.BeginEdit(True))
        Dim shown = Dialogs.Messages.Count
        PressDelete(g, index)
        Assert.Equal(shown, Dialogs.Messages.Count)
        Assert.Equal(Fill("ZONA S{0}"), CStr(g.Rows(index).Cells("zona").Value))
        main.Close()
    End Sub

    ''' <summary>Accounting accounts: the export writes the grid to a workbook; refresh shows the saved rows only.</summary>
    <Fact>
    Public Sub AccountsExportToExcelAndRefresh()
        Dim main = Login()
        Dim f = App.Tool(main, "grpGastosCuentasContables")
        Dim g = GridOf(f)
        AddRow(g, "cuenta_contable_id=8{0}", "cuenta_contable_dsc=CAJA {0}", "tipo=DETALLE")
        Save(f)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "cat-cuentas-" & Token & ".xlsx")
        Dialogs.Answer(file)
        ClickItem(f, "btnExportarExcel")
        Using book = DocumentFormat.OpenXml.Packaging.SpreadsheetDocument.Open(file, False)
            Dim sheet = book.WorkbookPart.WorksheetParts.First().Worksheet.InnerText
            Assert.Contains(Fill("8{0}"), sheet)
            Assert.Contains(Fill("CAJA {0}"), sheet)
        End Using
        IO.File.Delete(file)

        AddRow(g, "cuenta_contable_id=7{0}", "cuenta_contable_dsc=BANCO {0}", "tipo=DETALLE")
        ClickItem(f, "btnRefrescar")
        Assert.True(IndexOf(g, "cuenta_contable_id", Fill("8{0}")) >= 0)
        Assert.Equal(-1, IndexOf(g, "cuenta_contable_id", Fill("7{0}")))
        main.Close()
    End Sub

    ' ---------------------------------------------------------------- schools and periods

    ''' <summary>
    ''' A school is added through frmColegiosAddShort with its logo and background image picked
    ''' from files, modified (the dialog shows what was stored; a new logo replaces the old one),
    ''' and deleted from the list.
    ''' </summary>
    <Fact>
    Public Sub SchoolIsAddedModifiedAndDeleted()
        Dim logo = Png(4, 3, "logo")
        Dim background = Png(6, 5, "fondo")
        Dim newLogo = Png(2, 7, "logo2")
        Dim main = Login()
        Dim f = App.Tool(main, "grpGeneralesColegios")
        Dim name = Fill("COLEGIO {0}")
        Dialogs.Answer(OnDialog(Sub(d As Form)
                                 Find(Of Control)(d, "txtNombre").Text = name
                                 Find(Of Control)(d, "txtDireccion").Text = "ZONA 10"
                                 Find(Of Control)(d, "txtEmail").Text = "colegio@example.com"
                                 Find(Of Control)(d, "txtMora").Text = "5"
                                 Find(Of Button)(d, "btnCargarLogo").PerformClick()
                                 Find(Of Button)(d, "btnBuscarImagen").PerformClick()
                                 Find(Of Button)(d, "btnGuardar").PerformClick()
                             End Sub), logo, background, DialogResult.OK)
        ClickItem(f, "btnAgregar")
        Assert.Equal("Confirma la creación del registro", Dialogs.Last)
        Dim id = Scalar("SELECT colegio_id FROM Colegios WHERE colegio_dsc = @p0", name)
        Assert.NotNull(id)
        Assert.Equal(New Drawing.Size(4, 3), StoredImage("logo", id))
        Assert.Equal(New Drawing.Size(6, 5), StoredImage("imagen_fondo", id))
        Assert.Equal(5D, CDec(Scalar("SELECT pct_mora FROM Colegios WHERE colegio_id = @p0", id)))
        Dim g = GridOf(f)
        Dim index = IndexOf(g, "colegio_dsc", name)
        Assert.True(index >= 0)

        Dim loaded As String = Nothing
        Dialogs.Answer(OnDialog(Sub(d As Form)
                                 loaded = Find(Of Control)(d, "txtNombre").Text
                                 Find(Of Control)(d, "txtTelefono").Text = "2222-3333"
                                 Find(Of Button)(d, "btnCargarLogo").PerformClick()
                                 Find(Of Button)(d, "btnGuardar").PerformClick()
                                 If Not d.IsDisposed Then d.Close()
                             End Sub), newLogo, DialogResult.OK)
        DoubleClickRow(g, index)
        Assert.Equal(name, loaded)
        Assert.Equal("Confirma la actualización del registro", Dialogs.Last)
        Assert.Equal("2222-3333", Scalar("SELECT colegio_telefonos FROM Colegios WHERE colegio_id = @p0", id))
        Assert.Equal(New Drawing.Size(2, 7), StoredImage("logo", id))
        Assert.Equal(New Drawing.Size(6, 5), StoredImage("imagen_fondo", id))

        Dim view As DataGridView = g
        view.CurrentCell = view.Rows(IndexOf(g, "colegio_dsc", name)).Cells("colegio_dsc")
        Dialogs.Answer(DialogResult.OK)
        ClickItem(f, "btnEliminar")
        Assert.Equal("Confirma la eliminación del registro", Dialogs.Last)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Colegios WHERE colegio_id = @p0", id)))
        Assert.Equal(-1, IndexOf(g, "colegio_dsc", name))
        main.Close()
        For Each file In {logo, background, newLogo}
            IO.File.Delete(file)
        Next
    End Sub

    ''' <summary>
    ''' The periods dialog of frmColegios inactivates the first period and activates the second;
    ''' the next login works in the second. It then puts the first one back.
    ''' </summary>
    <Fact>
    Public Sub PeriodIsActivatedAndLoginLoadsIt()
        Dim main = Login()
        Assert.Equal(1, garsaza.g_periodo_activo)
        SwitchPeriod(main, "1", "2")
        Assert.Equal("IN", Scalar("SELECT estatus_id FROM Soporte_Periodos_Academicos WHERE periodo_id = '1'"))
        Assert.Equal("AC", Scalar("SELECT estatus_id FROM Soporte_Periodos_Academicos WHERE periodo_id = '2'"))
        main.Close()
        main = Login()
        Assert.Equal(2, garsaza.g_periodo_activo)
        SwitchPeriod(main, "2", "1")
        main.Close()
        main = Login()
        Assert.Equal(1, garsaza.g_periodo_activo)
        main.Close()
    End Sub

    ''' <summary>Opens the periods dialog from frmColegios, inactivates one period and activates another.</summary>
    Private Shared Sub SwitchPeriod(main As Form, off As String, [on] As String)
        Dim f = App.Tool(main, "grpGeneralesColegios")
        Dim shown As New List(Of String)
        Dialogs.Answer(OnDialog(Sub(d As Form)
                                 Dim g = GridOf(d)
                                 SelectRow(g, IndexOf(g, "periodo_id", off))
                                 ClickItem(d, "InactivarPeriodo")
                                 shown.Add(Dialogs.Last)
                                 SelectRow(g, IndexOf(g, "periodo_id", [on]))
                                 ClickItem(d, "btnActivarPeriodo")
                                 shown.Add(Dialogs.Last)
                                 d.Close()
                             End Sub), DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK)
        ClickItem(f, "btnPeriodos")
        Assert.Equal({"Se ha inactivado el período", "Se ha activado el período"}, shown)
        f.Close()
    End Sub

    ' ---------------------------------------------------------------- helpers

    ''' <summary>{0} becomes the test's number, {1} this year (the active cycle's name).</summary>
    Private Shared Function Fill(cell As String) As String
        Return String.Format(cell, Token, DateTime.Now.Year)
    End Function

    Private Shared Function Split(cell As String) As KeyValuePair(Of String, String)
        Dim i = cell.IndexOf("="c)
        Return New KeyValuePair(Of String, String)(cell.Substring(0, i), cell.Substring(i + 1))
    End Function

    ''' <summary>The form's grid (the one ValidaSeguridad limits: a direct child of the form).</summary>
    Private Shared Function GridOf(f As Form) As UltraGrid
        Return f.Controls.OfType(Of UltraGrid)().First()
    End Function

    ''' <summary>Clicks the save button of the form's navigator.</summary>
    Private Shared Sub Save(f As Form)
        Dim nav = f.Controls.OfType(Of BindingNavigator)().First()
        ClickItem(f, nav.Items.Cast(Of ToolStripItem)().First(Function(i) i.Name.EndsWith("SaveItem")).Name)
    End Sub

    ''' <summary>Clicks a button of one of the form's tool strips.</summary>
    Private Shared Sub ClickItem(f As Form, name As String)
        Dim strips = f.Controls.OfType(Of ToolStrip)()
        strips.Select(Function(t) t.Items(name)).First(Function(i) i IsNot Nothing).PerformClick()
        Pump()
    End Sub

    ''' <summary>Types "column=text" cells into the grid's add row, as a person does; returns the row's index.</summary>
    Private Shared Function AddRow(g As UltraGrid, ParamArray cells As String()) As Integer
        Dim view As DataGridView = g
        Assert.True(view.NewRowIndex >= 0, "the grid offers no add row")
        Return TypeRow(g, view.NewRowIndex, cells)
    End Function

    ''' <summary>Types "column=text" cells into a row of the grid and leaves the row for the add row.</summary>
    Private Shared Function TypeRow(g As UltraGrid, index As Integer, ParamArray cells As String()) As Integer
        Dim view As DataGridView = g
        For Each c In cells
            Dim pair = Split(Fill(c))
            TypeInto(view, index, pair.Key, pair.Value)
        Next
        ' Leaves the row for the next add row, as a person does before saving.
        view.CurrentCell = view.Rows(view.NewRowIndex).Cells(view.CurrentCell.ColumnIndex)
        Pump()
        Return index
    End Function

    ''' <summary>Types a text into a cell (or picks it in a drop-down cell) and leaves the cell.</summary>
    Private Shared Sub TypeInto(view As DataGridView, rowIndex As Integer, column As String, text As String)
        view.CurrentCell = view.Rows(rowIndex).Cells(column)
        Assert.True(view.BeginEdit(True), "cell " & column & " does not take input")
        Dim box = TryCast(view.EditingControl, ComboBox)
        If box IsNot Nothing Then
            box.SelectedIndex = box.FindStringExact(text)
            Assert.True(box.SelectedIndex >= 0, "no " & text & " in the list of " & column)
        Else
            view.EditingControl.Text = text
        End If
        view.NotifyCurrentCellDirty(True)
        view.EndEdit()
        Pump()
    End Sub

    ''' <summary>The DataRow behind the grid row whose column shows this value.</summary>
    Private Shared Function RowOf(g As UltraGrid, column As String, value As String) As DataRow
        Dim view As DataGridView = g
        Return view.Rows.Cast(Of DataGridViewRow)().Select(Function(r) TryCast(r.Tag, DataRowView)) _
            .First(Function(v) v IsNot Nothing AndAlso CStr(v(column).ToString()) = value).Row
    End Function

    ''' <summary>The index of the grid row whose column holds this value, or -1.</summary>
    Private Shared Function IndexOf(g As UltraGrid, column As String, value As String) As Integer
        For i = 0 To g.Rows.Count - 1
            If CStr(If(g.Rows(i).Cells(column).Value, "").ToString()) = value Then Return i
        Next
        Return -1
    End Function

    ''' <summary>Makes the row current and presses the Delete key in the grid.</summary>
    Private Shared Sub PressDelete(g As UltraGrid, index As Integer)
        Dim view As DataGridView = g
        view.CurrentCell = view.Rows(index).Cells(view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index)
        Dim press = GetType(UltraGrid).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        press.Invoke(g, {Message.Create(view.Handle, &H100, New IntPtr(Keys.Delete), IntPtr.Zero), Keys.Delete})
        Pump()
    End Sub

    ''' <summary>Clicks a cell's button.</summary>
    Private Shared Sub ClickCell(g As UltraGrid, index As Integer, column As String)
        Dim view As DataGridView = g
        view.CurrentCell = view.Rows(index).Cells(column)
        Dim click = GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        click.Invoke(view, {New DataGridViewCellEventArgs(view.CurrentCell.ColumnIndex, index)})
        Pump()
    End Sub

    ''' <summary>An answer for one of the program's modal forms, which the test disposes at its end.</summary>
    Private Shared Function OnDialog(steps As Action(Of Form)) As Action(Of Form)
        Return Sub(d)
                   Answered.Add(d)
                   steps(d)
               End Sub
    End Function

    ''' <summary>Selects a row by its header, as a person clicks it, and makes it the active row.</summary>
    Private Shared Sub SelectRow(g As UltraGrid, index As Integer)
        Dim view As DataGridView = g
        view.CurrentCell = view.Rows(index).Cells(view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index)
        view.ClearSelection()
        view.Rows(index).Selected = True
        Pump()
    End Sub

    ''' <summary>Double-clicks a grid row.</summary>
    Private Shared Sub DoubleClickRow(g As UltraGrid, index As Integer)
        Dim view As DataGridView = g
        Dim column = view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index
        Dim click = GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        click.Invoke(view, {New DataGridViewCellEventArgs(column, index)})
        Pump()
    End Sub

    ''' <summary>Writes a small PNG of this size to a temporary file.</summary>
    Private Shared Function Png(width As Integer, height As Integer, name As String) As String
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "cat-" & name & "-" & Token & ".png")
        Using image As New Drawing.Bitmap(width, height)
            image.SetPixel(0, 0, Drawing.Color.Red)
            image.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ''' <summary>The size of the image stored in a column of a school.</summary>
    Private Shared Function StoredImage(column As String, id As Object) As Drawing.Size
        Dim bytes = CType(Scalar("SELECT " & column & " FROM Colegios WHERE colegio_id = @p0", id), Byte())
        Using image = Drawing.Image.FromStream(New IO.MemoryStream(bytes))
            Return image.Size
        End Using
    End Function

    Private Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString)
            Dim cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Class
