<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotas
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNotas))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Alumnos_Notas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("evaluacion_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_mat_id")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("inscripcion_id", -1, "ListaInscripciones", 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N1")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N2")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N3")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N4")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N5")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N6")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N7")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N8")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N9")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N10")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_Observaciones", -1, "ListaObservaciones")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N1")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N2")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N3")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N4")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N5")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N6")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N7")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N8")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N9")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N10")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_Observaciones", -1, "ListaObservaciones")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N1")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N2")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N3")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N4")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N5")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N6")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N7")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N8")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N9")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N10")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_Observaciones", -1, "ListaObservaciones")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N1")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N2")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N3")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N4")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N5")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N6")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N7")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N8")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N9")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N10")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_Observaciones", -1, "ListaObservaciones")
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Alumnos_Inscripciones", -1)
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("inscripcion_id")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Alumno")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_id")
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Soporte_Observaciones_Academicas", -1)
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("observacion_id")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("observaciones_dsc")
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.cPanelDatos = New Infragistics.Win.Misc.UltraPanel()
        Me.lblSeccion2 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaPeriodos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.SoportePeriodosAcademicosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.ListaSecciones = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.SoporteSeccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblPeriodo = New Infragistics.Win.Misc.UltraLabel()
        Me.lblSeccion = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaGrupos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.GruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaMaterias = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.MateriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblMateria = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaAspectos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.AspectosEvaluacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblAspecto = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaCiclos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblCiclo = New Infragistics.Win.Misc.UltraLabel()
        Me.Alumnos_NotasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Alumnos_NotasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlAcademicoDS = New garsaza.controlAcademicoDS()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Alumnos_NotasBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.btnActualizar = New System.Windows.Forms.ToolStripButton()
        Me.btnExportar = New System.Windows.Forms.ToolStripButton()
        Me.btnConsultaNotasAspectos = New System.Windows.Forms.ToolStripButton()
        Me.btnConsultaNotaAnual = New System.Windows.Forms.ToolStripButton()
        Me.btnTareas = New System.Windows.Forms.ToolStripButton()
        Me.Alumnos_NotasUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.MateriasTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.MateriasTableAdapter()
        Me.GruposTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.GruposTableAdapter()
        Me.Aspectos_EvaluacionTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.Aspectos_EvaluacionTableAdapter()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstatusTableAdapter = New garsaza.soporteDSTableAdapters.EstatusTableAdapter()
        Me.Soporte_Periodos_AcademicosTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_Periodos_AcademicosTableAdapter()
        Me.Soporte_SeccionesTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_SeccionesTableAdapter()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.ListaInscripciones = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.VwConsultaAlumnosInscripcionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.ListaObservaciones = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.SoporteObservacionesAcademicasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Soporte_Observaciones_AcademicasTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_Observaciones_AcademicasTableAdapter()
        Me.Vw_Consulta_Alumnos_InscripcionesTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Alumnos_InscripcionesTableAdapter()
        Me.Alumnos_NotasTableAdapter = New garsaza.controlAcademicoDSTableAdapters.Alumnos_NotasTableAdapter()
        Me.TableAdapterManager = New garsaza.controlAcademicoDSTableAdapters.TableAdapterManager()
        Me.btnTareasEntregadas = New System.Windows.Forms.ToolStripButton()
        Me.cPanelDatos.ClientArea.SuspendLayout()
        Me.cPanelDatos.SuspendLayout()
        CType(Me.ListaPeriodos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoportePeriodosAcademicosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaSecciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteSeccionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GruposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaMaterias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MateriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaAspectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AspectosEvaluacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alumnos_NotasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Alumnos_NotasBindingNavigator.SuspendLayout()
        CType(Me.Alumnos_NotasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlAcademicoDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alumnos_NotasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaInscripciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwConsultaAlumnosInscripcionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteObservacionesAcademicasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelDatos
        '
        '
        'cPanelDatos.ClientArea
        '
        Me.cPanelDatos.ClientArea.Controls.Add(Me.lblSeccion2)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.ListaPeriodos)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.ListaSecciones)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.lblPeriodo)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.lblSeccion)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.ListaGrupos)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.lblGrupo)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.ListaMaterias)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.lblMateria)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.ListaAspectos)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.lblAspecto)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.ListaCiclos)
        Me.cPanelDatos.ClientArea.Controls.Add(Me.lblCiclo)
        Me.cPanelDatos.Dock = System.Windows.Forms.DockStyle.Top
        Me.cPanelDatos.Location = New System.Drawing.Point(0, 0)
        Me.cPanelDatos.Name = "cPanelDatos"
        Me.cPanelDatos.Size = New System.Drawing.Size(1132, 72)
        Me.cPanelDatos.TabIndex = 0
        '
        'lblSeccion2
        '
        Me.lblSeccion2.Location = New System.Drawing.Point(856, 3)
        Me.lblSeccion2.Name = "lblSeccion2"
        Me.lblSeccion2.Size = New System.Drawing.Size(51, 23)
        Me.lblSeccion2.TabIndex = 35
        Me.lblSeccion2.Visible = False
        '
        'ListaPeriodos
        '
        Me.ListaPeriodos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaPeriodos.DataSource = Me.SoportePeriodosAcademicosBindingSource
        Me.ListaPeriodos.DisplayMember = "periodo_dsc"
        Me.ListaPeriodos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaPeriodos.Location = New System.Drawing.Point(692, 5)
        Me.ListaPeriodos.Name = "ListaPeriodos"
        Me.ListaPeriodos.Size = New System.Drawing.Size(122, 21)
        Me.ListaPeriodos.TabIndex = 34
        Me.ListaPeriodos.ValueMember = "periodo_id"
        '
        'SoportePeriodosAcademicosBindingSource
        '
        Me.SoportePeriodosAcademicosBindingSource.DataMember = "Soporte_Periodos_Academicos"
        Me.SoportePeriodosAcademicosBindingSource.DataSource = Me.SoporteDS
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListaSecciones
        '
        Me.ListaSecciones.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaSecciones.DataSource = Me.SoporteSeccionesBindingSource
        Me.ListaSecciones.DisplayMember = "seccion"
        Me.ListaSecciones.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaSecciones.Enabled = False
        Me.ListaSecciones.Location = New System.Drawing.Point(507, 5)
        Me.ListaSecciones.Name = "ListaSecciones"
        Me.ListaSecciones.Size = New System.Drawing.Size(122, 21)
        Me.ListaSecciones.TabIndex = 33
        Me.ListaSecciones.ValueMember = "seccion"
        '
        'SoporteSeccionesBindingSource
        '
        Me.SoporteSeccionesBindingSource.DataMember = "Soporte_Secciones"
        Me.SoporteSeccionesBindingSource.DataSource = Me.SoporteDS
        '
        'lblPeriodo
        '
        Me.lblPeriodo.Location = New System.Drawing.Point(635, 5)
        Me.lblPeriodo.Name = "lblPeriodo"
        Me.lblPeriodo.Size = New System.Drawing.Size(51, 23)
        Me.lblPeriodo.TabIndex = 32
        Me.lblPeriodo.Text = "Período:"
        '
        'lblSeccion
        '
        Me.lblSeccion.Location = New System.Drawing.Point(442, 5)
        Me.lblSeccion.Name = "lblSeccion"
        Me.lblSeccion.Size = New System.Drawing.Size(51, 23)
        Me.lblSeccion.TabIndex = 31
        Me.lblSeccion.Text = "Sección:"
        '
        'ListaGrupos
        '
        Me.ListaGrupos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaGrupos.DataSource = Me.GruposBindingSource
        Me.ListaGrupos.DisplayMember = "grupo_dsc"
        Me.ListaGrupos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaGrupos.Enabled = False
        Me.ListaGrupos.Location = New System.Drawing.Point(262, 5)
        Me.ListaGrupos.Name = "ListaGrupos"
        Me.ListaGrupos.Size = New System.Drawing.Size(171, 21)
        Me.ListaGrupos.TabIndex = 30
        Me.ListaGrupos.ValueMember = "grupo_id"
        '
        'GruposBindingSource
        '
        Me.GruposBindingSource.DataMember = "Grupos"
        Me.GruposBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(219, 5)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(51, 23)
        Me.lblGrupo.TabIndex = 29
        Me.lblGrupo.Text = "Grupo:"
        '
        'ListaMaterias
        '
        Me.ListaMaterias.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaMaterias.DataSource = Me.MateriasBindingSource
        Me.ListaMaterias.DisplayMember = "materia_dsc"
        Me.ListaMaterias.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaMaterias.Enabled = False
        Me.ListaMaterias.Location = New System.Drawing.Point(69, 38)
        Me.ListaMaterias.Name = "ListaMaterias"
        Me.ListaMaterias.Size = New System.Drawing.Size(364, 21)
        Me.ListaMaterias.TabIndex = 26
        Me.ListaMaterias.ValueMember = "materia_id"
        '
        'MateriasBindingSource
        '
        Me.MateriasBindingSource.DataMember = "Materias"
        Me.MateriasBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'lblMateria
        '
        Me.lblMateria.Location = New System.Drawing.Point(4, 38)
        Me.lblMateria.Name = "lblMateria"
        Me.lblMateria.Size = New System.Drawing.Size(51, 23)
        Me.lblMateria.TabIndex = 25
        Me.lblMateria.Text = "Materia:"
        '
        'ListaAspectos
        '
        Me.ListaAspectos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaAspectos.DataSource = Me.AspectosEvaluacionBindingSource
        Me.ListaAspectos.DisplayMember = "aspecto_dsc"
        Me.ListaAspectos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaAspectos.Enabled = False
        Me.ListaAspectos.Location = New System.Drawing.Point(507, 38)
        Me.ListaAspectos.Name = "ListaAspectos"
        Me.ListaAspectos.Size = New System.Drawing.Size(613, 21)
        Me.ListaAspectos.TabIndex = 28
        Me.ListaAspectos.ValueMember = "aspecto_id"
        '
        'AspectosEvaluacionBindingSource
        '
        Me.AspectosEvaluacionBindingSource.DataMember = "Aspectos_Evaluacion"
        Me.AspectosEvaluacionBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'lblAspecto
        '
        Me.lblAspecto.Location = New System.Drawing.Point(442, 38)
        Me.lblAspecto.Name = "lblAspecto"
        Me.lblAspecto.Size = New System.Drawing.Size(51, 23)
        Me.lblAspecto.TabIndex = 27
        Me.lblAspecto.Text = "Aspecto:"
        '
        'ListaCiclos
        '
        Me.ListaCiclos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaCiclos.DataSource = Me.CiclosBindingSource
        Me.ListaCiclos.DisplayMember = "ciclo_dsc"
        Me.ListaCiclos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaCiclos.Enabled = False
        Me.ListaCiclos.Location = New System.Drawing.Point(69, 5)
        Me.ListaCiclos.Name = "ListaCiclos"
        Me.ListaCiclos.Size = New System.Drawing.Size(137, 21)
        Me.ListaCiclos.TabIndex = 24
        Me.ListaCiclos.ValueMember = "ciclo_id"
        '
        'CiclosBindingSource
        '
        Me.CiclosBindingSource.DataMember = "Ciclos"
        Me.CiclosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'lblCiclo
        '
        Me.lblCiclo.Location = New System.Drawing.Point(4, 5)
        Me.lblCiclo.Name = "lblCiclo"
        Me.lblCiclo.Size = New System.Drawing.Size(42, 23)
        Me.lblCiclo.TabIndex = 23
        Me.lblCiclo.Text = "Ciclo:"
        '
        'Alumnos_NotasBindingNavigator
        '
        Me.Alumnos_NotasBindingNavigator.AddNewItem = Nothing
        Me.Alumnos_NotasBindingNavigator.BindingSource = Me.Alumnos_NotasBindingSource
        Me.Alumnos_NotasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Alumnos_NotasBindingNavigator.DeleteItem = Nothing
        Me.Alumnos_NotasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.Alumnos_NotasBindingNavigatorSaveItem, Me.btnActualizar, Me.btnExportar, Me.btnConsultaNotasAspectos, Me.btnConsultaNotaAnual, Me.btnTareas, Me.btnTareasEntregadas})
        Me.Alumnos_NotasBindingNavigator.Location = New System.Drawing.Point(0, 72)
        Me.Alumnos_NotasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Alumnos_NotasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Alumnos_NotasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Alumnos_NotasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Alumnos_NotasBindingNavigator.Name = "Alumnos_NotasBindingNavigator"
        Me.Alumnos_NotasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Alumnos_NotasBindingNavigator.Size = New System.Drawing.Size(1132, 39)
        Me.Alumnos_NotasBindingNavigator.TabIndex = 1
        Me.Alumnos_NotasBindingNavigator.Text = "BindingNavigator1"
        '
        'Alumnos_NotasBindingSource
        '
        Me.Alumnos_NotasBindingSource.DataMember = "Alumnos_Notas"
        Me.Alumnos_NotasBindingSource.DataSource = Me.ControlAcademicoDS
        '
        'ControlAcademicoDS
        '
        Me.ControlAcademicoDS.DataSetName = "controlAcademicoDS"
        Me.ControlAcademicoDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 36)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'Alumnos_NotasBindingNavigatorSaveItem
        '
        Me.Alumnos_NotasBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Alumnos_NotasBindingNavigatorSaveItem.Image = CType(resources.GetObject("Alumnos_NotasBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Alumnos_NotasBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Alumnos_NotasBindingNavigatorSaveItem.Name = "Alumnos_NotasBindingNavigatorSaveItem"
        Me.Alumnos_NotasBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.Alumnos_NotasBindingNavigatorSaveItem.Text = "Guardar Datos"
        '
        'btnActualizar
        '
        Me.btnActualizar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnActualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(36, 36)
        Me.btnActualizar.Text = "Actualizar"
        '
        'btnExportar
        '
        Me.btnExportar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportar.Image = CType(resources.GetObject("btnExportar.Image"), System.Drawing.Image)
        Me.btnExportar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(36, 36)
        Me.btnExportar.Text = "Exportar Excel"
        '
        'btnConsultaNotasAspectos
        '
        Me.btnConsultaNotasAspectos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnConsultaNotasAspectos.Image = CType(resources.GetObject("btnConsultaNotasAspectos.Image"), System.Drawing.Image)
        Me.btnConsultaNotasAspectos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnConsultaNotasAspectos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnConsultaNotasAspectos.Name = "btnConsultaNotasAspectos"
        Me.btnConsultaNotasAspectos.Size = New System.Drawing.Size(36, 36)
        Me.btnConsultaNotasAspectos.Text = "Consulta Notas Detalle"
        '
        'btnConsultaNotaAnual
        '
        Me.btnConsultaNotaAnual.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnConsultaNotaAnual.Image = CType(resources.GetObject("btnConsultaNotaAnual.Image"), System.Drawing.Image)
        Me.btnConsultaNotaAnual.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnConsultaNotaAnual.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnConsultaNotaAnual.Name = "btnConsultaNotaAnual"
        Me.btnConsultaNotaAnual.Size = New System.Drawing.Size(36, 36)
        Me.btnConsultaNotaAnual.Text = "Consulta Nota Anual"
        '
        'btnTareas
        '
        Me.btnTareas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnTareas.Image = CType(resources.GetObject("btnTareas.Image"), System.Drawing.Image)
        Me.btnTareas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnTareas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTareas.Name = "btnTareas"
        Me.btnTareas.Size = New System.Drawing.Size(36, 36)
        Me.btnTareas.Text = "Tareas"
        '
        'Alumnos_NotasUltraGrid
        '
        Me.Alumnos_NotasUltraGrid.DataSource = Me.Alumnos_NotasBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.Header.Caption = "Alumno"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridColumn3.Width = 356
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn22.Hidden = True
        UltraGridColumn22.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.Hidden = True
        UltraGridColumn23.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn24.Hidden = True
        UltraGridColumn24.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn25.Hidden = True
        UltraGridColumn25.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn26.Hidden = True
        UltraGridColumn26.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn27.Hidden = True
        UltraGridColumn27.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn28.Hidden = True
        UltraGridColumn28.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn29.Hidden = True
        UltraGridColumn29.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn30.Hidden = True
        UltraGridColumn30.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn31.Hidden = True
        UltraGridColumn31.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn32.Hidden = True
        UltraGridColumn32.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn33.Hidden = True
        UltraGridColumn33.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn34.Hidden = True
        UltraGridColumn34.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn35.Hidden = True
        UltraGridColumn35.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn36.Hidden = True
        UltraGridColumn36.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn37.Hidden = True
        UltraGridColumn37.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridColumn38.Hidden = True
        UltraGridColumn38.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn39.Hidden = True
        UltraGridColumn39.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn40.Header.VisiblePosition = 39
        UltraGridColumn40.Hidden = True
        UltraGridColumn40.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn41.Header.VisiblePosition = 40
        UltraGridColumn41.Hidden = True
        UltraGridColumn41.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn42.Header.VisiblePosition = 41
        UltraGridColumn42.Hidden = True
        UltraGridColumn42.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn43.Header.VisiblePosition = 42
        UltraGridColumn43.Hidden = True
        UltraGridColumn43.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn44.Header.VisiblePosition = 43
        UltraGridColumn44.Hidden = True
        UltraGridColumn44.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn45.Header.VisiblePosition = 44
        UltraGridColumn45.Hidden = True
        UltraGridColumn45.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn46.Header.VisiblePosition = 45
        UltraGridColumn46.Hidden = True
        UltraGridColumn46.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn47.Header.VisiblePosition = 46
        UltraGridColumn47.Hidden = True
        UltraGridColumn47.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47})
        Me.Alumnos_NotasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Alumnos_NotasUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Alumnos_NotasUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.Alumnos_NotasUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Alumnos_NotasUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Alumnos_NotasUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Alumnos_NotasUltraGrid.Location = New System.Drawing.Point(0, 111)
        Me.Alumnos_NotasUltraGrid.Name = "Alumnos_NotasUltraGrid"
        Me.Alumnos_NotasUltraGrid.Size = New System.Drawing.Size(1132, 396)
        Me.Alumnos_NotasUltraGrid.TabIndex = 2
        Me.Alumnos_NotasUltraGrid.Text = "INGRESO DE NOTAS"
        Me.Alumnos_NotasUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        '
        'CiclosTableAdapter
        '
        Me.CiclosTableAdapter.ClearBeforeFill = True
        '
        'MateriasTableAdapter
        '
        Me.MateriasTableAdapter.ClearBeforeFill = True
        '
        'GruposTableAdapter
        '
        Me.GruposTableAdapter.ClearBeforeFill = True
        '
        'Aspectos_EvaluacionTableAdapter
        '
        Me.Aspectos_EvaluacionTableAdapter.ClearBeforeFill = True
        '
        'EstatusBindingSource
        '
        Me.EstatusBindingSource.DataMember = "Estatus"
        Me.EstatusBindingSource.DataSource = Me.SoporteDS
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'Soporte_Periodos_AcademicosTableAdapter
        '
        Me.Soporte_Periodos_AcademicosTableAdapter.ClearBeforeFill = True
        '
        'Soporte_SeccionesTableAdapter
        '
        Me.Soporte_SeccionesTableAdapter.ClearBeforeFill = True
        '
        'ListaInscripciones
        '
        Me.ListaInscripciones.DataSource = Me.VwConsultaAlumnosInscripcionesBindingSource
        appearance8.BackColor = System.Drawing.SystemColors.Window
        appearance8.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaInscripciones.DisplayLayout.Appearance = appearance8
        UltraGridColumn48.Header.VisiblePosition = 0
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.Header.Caption = "Alumno"
        UltraGridColumn49.Header.VisiblePosition = 1
        UltraGridColumn49.Width = 389
        UltraGridColumn50.Header.VisiblePosition = 2
        UltraGridColumn50.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn48, UltraGridColumn49, UltraGridColumn50})
        Me.ListaInscripciones.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ListaInscripciones.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaInscripciones.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False
        appearance22.BackColor = System.Drawing.SystemColors.ActiveBorder
        appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance22.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaInscripciones.DisplayLayout.GroupByBox.Appearance = appearance22
        appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaInscripciones.DisplayLayout.GroupByBox.BandLabelAppearance = appearance17
        Me.ListaInscripciones.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        appearance18.BackColor2 = System.Drawing.SystemColors.Control
        appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaInscripciones.DisplayLayout.GroupByBox.PromptAppearance = appearance18
        Me.ListaInscripciones.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaInscripciones.DisplayLayout.MaxRowScrollRegions = 1
        appearance19.BackColor = System.Drawing.SystemColors.Window
        appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaInscripciones.DisplayLayout.Override.ActiveCellAppearance = appearance19
        appearance20.BackColor = System.Drawing.SystemColors.Highlight
        appearance20.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaInscripciones.DisplayLayout.Override.ActiveRowAppearance = appearance20
        Me.ListaInscripciones.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaInscripciones.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        appearance21.BackColor = System.Drawing.SystemColors.Window
        Me.ListaInscripciones.DisplayLayout.Override.CardAreaAppearance = appearance21
        appearance23.BorderColor = System.Drawing.Color.Silver
        appearance23.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaInscripciones.DisplayLayout.Override.CellAppearance = appearance23
        Me.ListaInscripciones.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaInscripciones.DisplayLayout.Override.CellPadding = 0
        appearance24.BackColor = System.Drawing.SystemColors.Control
        appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaInscripciones.DisplayLayout.Override.GroupByRowAppearance = appearance24
        appearance1.TextHAlignAsString = "Left"
        Me.ListaInscripciones.DisplayLayout.Override.HeaderAppearance = appearance1
        Me.ListaInscripciones.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaInscripciones.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        appearance2.BackColor = System.Drawing.SystemColors.Window
        appearance2.BorderColor = System.Drawing.Color.Silver
        Me.ListaInscripciones.DisplayLayout.Override.RowAppearance = appearance2
        Me.ListaInscripciones.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        appearance3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaInscripciones.DisplayLayout.Override.TemplateAddRowAppearance = appearance3
        Me.ListaInscripciones.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaInscripciones.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaInscripciones.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaInscripciones.DisplayMember = "Nombre_Alumno"
        Me.ListaInscripciones.Location = New System.Drawing.Point(523, 216)
        Me.ListaInscripciones.Name = "ListaInscripciones"
        Me.ListaInscripciones.Size = New System.Drawing.Size(424, 80)
        Me.ListaInscripciones.TabIndex = 3
        Me.ListaInscripciones.Text = "UltraDropDown1"
        Me.ListaInscripciones.ValueMember = "inscripcion_id"
        Me.ListaInscripciones.Visible = False
        '
        'VwConsultaAlumnosInscripcionesBindingSource
        '
        Me.VwConsultaAlumnosInscripcionesBindingSource.DataMember = "Vw_Consulta_Alumnos_Inscripciones"
        Me.VwConsultaAlumnosInscripcionesBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListaObservaciones
        '
        Me.ListaObservaciones.DataSource = Me.SoporteObservacionesAcademicasBindingSource
        appearance9.BackColor = System.Drawing.SystemColors.Window
        appearance9.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaObservaciones.DisplayLayout.Appearance = appearance9
        UltraGridColumn51.Header.VisiblePosition = 0
        UltraGridColumn51.Hidden = True
        UltraGridColumn52.Header.Caption = "Observaciones"
        UltraGridColumn52.Header.VisiblePosition = 1
        UltraGridColumn52.Width = 394
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn51, UltraGridColumn52})
        Me.ListaObservaciones.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ListaObservaciones.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaObservaciones.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False
        appearance10.BackColor = System.Drawing.SystemColors.ActiveBorder
        appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaObservaciones.DisplayLayout.GroupByBox.Appearance = appearance10
        appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaObservaciones.DisplayLayout.GroupByBox.BandLabelAppearance = appearance4
        Me.ListaObservaciones.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        appearance5.BackColor2 = System.Drawing.SystemColors.Control
        appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaObservaciones.DisplayLayout.GroupByBox.PromptAppearance = appearance5
        Me.ListaObservaciones.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaObservaciones.DisplayLayout.MaxRowScrollRegions = 1
        appearance6.BackColor = System.Drawing.SystemColors.Window
        appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaObservaciones.DisplayLayout.Override.ActiveCellAppearance = appearance6
        appearance7.BackColor = System.Drawing.SystemColors.Highlight
        appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaObservaciones.DisplayLayout.Override.ActiveRowAppearance = appearance7
        Me.ListaObservaciones.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaObservaciones.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.ListaObservaciones.DisplayLayout.Override.CardAreaAppearance = appearance11
        appearance13.BorderColor = System.Drawing.Color.Silver
        appearance13.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaObservaciones.DisplayLayout.Override.CellAppearance = appearance13
        Me.ListaObservaciones.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaObservaciones.DisplayLayout.Override.CellPadding = 0
        appearance14.BackColor = System.Drawing.SystemColors.Control
        appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaObservaciones.DisplayLayout.Override.GroupByRowAppearance = appearance14
        appearance15.TextHAlignAsString = "Left"
        Me.ListaObservaciones.DisplayLayout.Override.HeaderAppearance = appearance15
        Me.ListaObservaciones.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaObservaciones.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        appearance12.BackColor = System.Drawing.SystemColors.Window
        appearance12.BorderColor = System.Drawing.Color.Silver
        Me.ListaObservaciones.DisplayLayout.Override.RowAppearance = appearance12
        Me.ListaObservaciones.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaObservaciones.DisplayLayout.Override.TemplateAddRowAppearance = appearance16
        Me.ListaObservaciones.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaObservaciones.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaObservaciones.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaObservaciones.DisplayMember = "observaciones_dsc"
        Me.ListaObservaciones.Location = New System.Drawing.Point(57, 232)
        Me.ListaObservaciones.Name = "ListaObservaciones"
        Me.ListaObservaciones.Size = New System.Drawing.Size(424, 120)
        Me.ListaObservaciones.TabIndex = 4
        Me.ListaObservaciones.ValueMember = "observaciones_dsc"
        Me.ListaObservaciones.Visible = False
        '
        'SoporteObservacionesAcademicasBindingSource
        '
        Me.SoporteObservacionesAcademicasBindingSource.DataMember = "Soporte_Observaciones_Academicas"
        Me.SoporteObservacionesAcademicasBindingSource.DataSource = Me.SoporteDS
        '
        'Soporte_Observaciones_AcademicasTableAdapter
        '
        Me.Soporte_Observaciones_AcademicasTableAdapter.ClearBeforeFill = True
        '
        'Vw_Consulta_Alumnos_InscripcionesTableAdapter
        '
        Me.Vw_Consulta_Alumnos_InscripcionesTableAdapter.ClearBeforeFill = True
        '
        'Alumnos_NotasTableAdapter
        '
        Me.Alumnos_NotasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Alumnos_NotasTableAdapter = Me.Alumnos_NotasTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = garsaza.controlAcademicoDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'btnTareasEntregadas
        '
        Me.btnTareasEntregadas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnTareasEntregadas.Image = CType(resources.GetObject("btnTareasEntregadas.Image"), System.Drawing.Image)
        Me.btnTareasEntregadas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnTareasEntregadas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTareasEntregadas.Name = "btnTareasEntregadas"
        Me.btnTareasEntregadas.Size = New System.Drawing.Size(36, 36)
        Me.btnTareasEntregadas.Text = "Tareas Entregadas"
        '
        'frmNotas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1132, 507)
        Me.Controls.Add(Me.ListaObservaciones)
        Me.Controls.Add(Me.ListaInscripciones)
        Me.Controls.Add(Me.Alumnos_NotasUltraGrid)
        Me.Controls.Add(Me.Alumnos_NotasBindingNavigator)
        Me.Controls.Add(Me.cPanelDatos)
        Me.Name = "frmNotas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EVALUACIONES"
        Me.cPanelDatos.ClientArea.ResumeLayout(False)
        Me.cPanelDatos.ClientArea.PerformLayout()
        Me.cPanelDatos.ResumeLayout(False)
        CType(Me.ListaPeriodos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoportePeriodosAcademicosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaSecciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteSeccionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaMaterias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MateriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaAspectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AspectosEvaluacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alumnos_NotasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Alumnos_NotasBindingNavigator.ResumeLayout(False)
        Me.Alumnos_NotasBindingNavigator.PerformLayout()
        CType(Me.Alumnos_NotasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlAcademicoDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alumnos_NotasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaInscripciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwConsultaAlumnosInscripcionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteObservacionesAcademicasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cPanelDatos As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents ControlAcademicoDS As garsaza.controlAcademicoDS
    Friend WithEvents Alumnos_NotasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Alumnos_NotasTableAdapter As garsaza.controlAcademicoDSTableAdapters.Alumnos_NotasTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.controlAcademicoDSTableAdapters.TableAdapterManager
    Friend WithEvents Alumnos_NotasBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Alumnos_NotasBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnActualizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Alumnos_NotasUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents MateriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents GruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents MateriasTableAdapter As garsaza.configuracionGeneralDSTableAdapters.MateriasTableAdapter
    Friend WithEvents GruposTableAdapter As garsaza.configuracionGeneralDSTableAdapters.GruposTableAdapter
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents AspectosEvaluacionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstatusTableAdapter As garsaza.soporteDSTableAdapters.EstatusTableAdapter
    Friend WithEvents Aspectos_EvaluacionTableAdapter As garsaza.configuracionGeneralDSTableAdapters.Aspectos_EvaluacionTableAdapter
    Friend WithEvents lblPeriodo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSeccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaGrupos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblGrupo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaMaterias As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblMateria As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaAspectos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblAspecto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaCiclos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblCiclo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaSecciones As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ListaPeriodos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents SoportePeriodosAcademicosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_Periodos_AcademicosTableAdapter As garsaza.soporteDSTableAdapters.Soporte_Periodos_AcademicosTableAdapter
    Friend WithEvents SoporteSeccionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_SeccionesTableAdapter As garsaza.soporteDSTableAdapters.Soporte_SeccionesTableAdapter
    Friend WithEvents lblSeccion2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnExportar As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents ListaInscripciones As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents VwConsultaAlumnosInscripcionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Alumnos_InscripcionesTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Alumnos_InscripcionesTableAdapter
    Friend WithEvents ListaObservaciones As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents SoporteObservacionesAcademicasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_Observaciones_AcademicasTableAdapter As garsaza.soporteDSTableAdapters.Soporte_Observaciones_AcademicasTableAdapter
    Friend WithEvents btnConsultaNotasAspectos As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnConsultaNotaAnual As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnTareas As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnTareasEntregadas As System.Windows.Forms.ToolStripButton
End Class
