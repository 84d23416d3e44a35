Imports System.IO
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinTabControl
Imports garsaza.Tests.StudentTests

''' <summary>Admissions (frmAdmisiones, the four steps of frmAdmisionesAddShort) and transport.</summary>
Public Class AdmissionTests

    ''' <summary>
    ''' The test takes one applicant through all four steps of frmAdmisionesAddShort, checks what
    ''' each step stored in Alumnos_Admisiones, exports the grid and deletes the record. Each modal
    ''' form is answered by an action queued with Dialogs.Answer before the click that opens it, and
    ''' that action ends by pressing btnGuardar.
    ''' </summary>
    <Fact>
    Public Sub AdmissionGoesThroughItsFourStepsAndIsDeleted()
        Dim main = Start()
        Dim grupo = Group(Unique("GRUPO"))
        Dim name = Unique("ASPIRANTE")
        Dim f = Tool(main, "grpControlAlumnosAdmisiones")
        Dim grid = Find(Of UltraGrid)(f, "Vw_Consulta_Alumnos_AdmisionesUltraGrid")
        ' The queued action fills the add dialog when btnAgregar opens it. Setting the group
        ' through the combo's Value makes the group's id reach paso_1_alumno_grado, which is
        ' checked at the end.
        Dialogs.Answer(New Action(Of Form)(
            Sub(d)
                Find(Of Control)(d, "txtNombreAlumno").Text = name
                Find(Of Control)(d, "txtNombrePadre").Text = "PADRE " & name
                Find(Of UltraCombo)(d, "ListaGrupos").Value = grupo
                Find(Of Button)(d, "btnGuardar").PerformClick()
            End Sub))
        ClickItem(f, "btnAgregar")
        Assert.Equal("Se ha agregado el registro", Dialogs.Last)
        ' The applicant's name is the lookup key. The id read here is the one every later Pick,
        ' Sql query and the delete use.
        Dim id = CInt(Sql("SELECT admision_id FROM Alumnos_Admisiones WHERE paso_1_alumno_nombre = @p0", name))
        Assert.Equal("PASO 1", Pick(grid, "admision_id", id).Cells("Paso_Admision").Value)

        ' Each step opens the next tab once it is saved.
        Dim steps As Action(Of Form)() = {
            Sub(d) Find(Of UltraCalendarCombo)(d, "txtFechaAsignadaPaso1").Value = Date.Today,
            Sub(d) Find(Of UltraCalendarCombo)(d, "txtFechaExamenAdmision").Value = Date.Today.AddDays(7),
            Sub(d)
                For Each check In {"checkDPIPadre", "checkDPIMadre", "checkDPIEncargado", "checkCertificadoNac", "checkCertificadoMedico",
                                   "checkInformeCalificaciones", "checkSolvenciaColegioAnterior", "checkFotografiaReciente",
                                   "checkInformeConductaColegioAnterior", "checkCartaAceptacion"}
                    Find(Of CheckBox)(d, check).Checked = True
                Next
            End Sub,
            Sub(d)
                Find(Of CheckBox)(d, "checkAceptado").Checked = True
                Find(Of Control)(d, "txtPersonaAtendera").Text = "DIRECTORA"
                Find(Of Control)(d, "txtNotasPaso4").Text = "NOTAS PASO 4"
            End Sub}
        ' Each pass reopens the record by double-clicking its row. Pass i asserts that tabs 1 to 3
        ' are enabled only where t <= i; for i = 2, tabs 1 and 2 are enabled and tab 3 is not. It
        ' then runs steps(i) and saves.
        For i = 0 To 3
            ' A fresh local for each pass gives the queued lambda this pass's number rather than
            ' the shared loop variable.
            Dim stepNo = i
            Dialogs.Answer(New Action(Of Form)(
                Sub(d)
                    Dim tabs = Find(Of UltraTabControl)(d, "UltraTabControl1").Tabs
                    Assert.Equal(name, Find(Of Control)(d, "txtNombreAlumno").Text)
                    For t = 1 To 3
                        Assert.Equal(t <= stepNo, tabs(t).Enabled)
                    Next
                    steps(stepNo)(d)
                    Find(Of Button)(d, "btnGuardar").PerformClick()
                End Sub))
            DoubleClick(grid, Pick(grid, "admision_id", id))
            Assert.Equal("Se ha actualizado el registro", Dialogs.Last)
            ' The grid's step goes up by one with each save and stops at 4. After pass 0 it shows
            ' PASO 2 and after pass 2 it shows PASO 4. After pass 3, Math.Min(5, 4) keeps PASO 4.
            Assert.Equal("PASO " & Math.Min(stepNo + 2, 4), Pick(grid, "admision_id", id).Cells("Paso_Admision").Value)
        Next
        Assert.Equal(True, Sql("SELECT paso_4_aceptado FROM Alumnos_Admisiones WHERE admision_id = @p0", id))
        Assert.Equal("NOTAS PASO 4", Sql("SELECT paso_4_observaciones FROM Alumnos_Admisiones WHERE admision_id = @p0", id))
        Assert.Equal(grupo, CInt(Sql("SELECT paso_1_alumno_grado FROM Alumnos_Admisiones WHERE admision_id = @p0", id)))
        Assert.Equal(Date.Today.AddDays(7), CDate(Sql("SELECT paso_2_fecha_examen FROM Alumnos_Admisiones WHERE admision_id = @p0", id)).Date)
        ' Step 2 sets only the exam date, so paso_2_cuotas stays NULL and the count is 0.
        Assert.Equal(0, CInt(Sql("SELECT count(*) FROM Alumnos_Admisiones WHERE admision_id = @p0 AND paso_2_cuotas IS NOT NULL", id)))

        ' The export's save dialog is answered with this temporary path. The check asks only for a
        ' file that is not empty.
        Dim excel = TempFile(".xlsx")
        Dialogs.Answer(excel)
        ClickItem(f, "btnExportarExcel")
        Assert.True(File.Exists(excel) AndAlso New FileInfo(excel).Length > 0)

        Pick(grid, "admision_id", id)
        ' The delete asks for confirmation, which OK accepts. The count afterwards shows the row
        ' is gone from the table.
        Dialogs.Answer(DialogResult.OK)
        ClickItem(f, "btnEliminar")
        Assert.Equal("Se ha eliminado el registro", Dialogs.Last)
        Assert.Equal(0, CInt(Sql("SELECT count(*) FROM Alumnos_Admisiones WHERE admision_id = @p0", id)))
        main.Close()
    End Sub
End Class
