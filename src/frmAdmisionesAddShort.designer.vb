Partial Class frmAdmisionesAddShort
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Medios_Publicitarios", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("medio_publicitario_id")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("medio_publicitario_dsc")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("predeterminado")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraDateButton18 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraDateButton14 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Grupos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("codigo_alterno")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("colegio_id")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraDateButton19 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraDateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraDateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraDateButton20 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraDateButton21 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraDateButton3 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraDateButton4 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraDateButton25 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.checkHermanos = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.ListaMedios = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.MediosPublicitariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS
        Me.txtFechaInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.lblFechaInicioProceso = New Infragistics.Win.Misc.UltraLabel
        Me.ListaFormaReunionPaso1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txtFechaAsignadaPaso1 = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.txtOtrosComentarios = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtColegioProsedencia = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.ListaGrupos = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.VwConsultaGruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS
        Me.txtFechaNac = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.txtNombreAlumno = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTelefonoEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtEmailEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtDPIEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtNombreEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTelefonoMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtEmailMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtDPIMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtNombreMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTelefonoPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtEmailPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtDPIPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtNombrePadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblFormaReunion = New Infragistics.Win.Misc.UltraLabel
        Me.lblFechaAsignadaPaso1 = New Infragistics.Win.Misc.UltraLabel
        Me.lblOtrosComentarios = New Infragistics.Win.Misc.UltraLabel
        Me.lblComoSeEntero = New Infragistics.Win.Misc.UltraLabel
        Me.lblColegioProsedencia = New Infragistics.Win.Misc.UltraLabel
        Me.lblGradoDeseaInscribir = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.lblNombreAlumno = New Infragistics.Win.Misc.UltraLabel
        Me.lblTelefonoEncargado = New Infragistics.Win.Misc.UltraLabel
        Me.lblEmailEncargado = New Infragistics.Win.Misc.UltraLabel
        Me.lblDPIEncargado = New Infragistics.Win.Misc.UltraLabel
        Me.lblNombreEncargado = New Infragistics.Win.Misc.UltraLabel
        Me.lblTelefonoMadre = New Infragistics.Win.Misc.UltraLabel
        Me.lblEmailMadre = New Infragistics.Win.Misc.UltraLabel
        Me.lblDPIMadre = New Infragistics.Win.Misc.UltraLabel
        Me.lblNombreMadre = New Infragistics.Win.Misc.UltraLabel
        Me.lblTelefonoPadre = New Infragistics.Win.Misc.UltraLabel
        Me.lblEmailPadre = New Infragistics.Win.Misc.UltraLabel
        Me.lblDPIPadre = New Infragistics.Win.Misc.UltraLabel
        Me.lblNombrePadre = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtFechaExamenAdmision = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.lblFechaExamenAdmision = New Infragistics.Win.Misc.UltraLabel
        Me.txtNotasPaso2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNotasPaso2 = New Infragistics.Win.Misc.UltraLabel
        Me.cPanelDatosRecibo = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtFechaPago = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.txtMonto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtNoRecibo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblFechaPago = New Infragistics.Win.Misc.UltraLabel
        Me.lblMonto = New Infragistics.Win.Misc.UltraLabel
        Me.lblNumeroRecibo = New Infragistics.Win.Misc.UltraLabel
        Me.cPanelEntregaRequisitos = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtFechaCertificadoNac = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.txtFechaHojaSolicitudLlena = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.checkFormularioReferencias2 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkFormularioDesarollo2 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblCertificadoNac = New Infragistics.Win.Misc.UltraLabel
        Me.lblHojaSolicitudLlena = New Infragistics.Win.Misc.UltraLabel
        Me.cPanelEntregaInfo = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtFechaHojaSolicitudIngreso = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.txtFechaCuotas = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.checkFormularioReferencias = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkFormularioDesarollo = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblSolicitudIngreso = New Infragistics.Win.Misc.UltraLabel
        Me.lblCuotas = New Infragistics.Win.Misc.UltraLabel
        Me.txtObservacionesReunionPaso2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblObservacionesPaso2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtNotasPaso3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblObservacionesPaso3 = New Infragistics.Win.Misc.UltraLabel
        Me.cPanelPapeleriaRecibida = New Infragistics.Win.Misc.UltraGroupBox
        Me.checkCartaAceptacion = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkInformeConductaColegioAnterior = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkFotografiaReciente = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkSolvenciaColegioAnterior = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkInformeCalificaciones = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkCertificadoMedico = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkCertificadoNac = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkDPIEncargado = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkDPIMadre = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.checkDPIPadre = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.txtResultadosPruebas = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblResultadosPruebas = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtNotasPaso4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNotasPaso4 = New Infragistics.Win.Misc.UltraLabel
        Me.cPanelResultados = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtFechaEntrevista = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.txtPersonaAtendera = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblPersonaAtendera = New Infragistics.Win.Misc.UltraLabel
        Me.lblFechaEntrevista = New Infragistics.Win.Misc.UltraLabel
        Me.checkAceptado = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel
        Me.lblId = New Infragistics.Win.Misc.UltraLabel
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Vw_Consulta_GruposTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_GruposTableAdapter
        Me.Medios_PublicitariosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.Medios_PublicitariosTableAdapter
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.checkHermanos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaMedios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MediosPublicitariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaFormaReunionPaso1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaAsignadaPaso1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtrosComentarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColegioProsedencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwConsultaGruposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaNac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreAlumno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDPIEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDPIMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDPIPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombrePadre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.txtFechaExamenAdmision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotasPaso2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPanelDatosRecibo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanelDatosRecibo.SuspendLayout()
        CType(Me.txtFechaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoRecibo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPanelEntregaRequisitos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanelEntregaRequisitos.SuspendLayout()
        CType(Me.txtFechaCertificadoNac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaHojaSolicitudLlena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkFormularioReferencias2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkFormularioDesarollo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPanelEntregaInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanelEntregaInfo.SuspendLayout()
        CType(Me.txtFechaHojaSolicitudIngreso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaCuotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkFormularioReferencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkFormularioDesarollo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacionesReunionPaso2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.txtNotasPaso3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPanelPapeleriaRecibida, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanelPapeleriaRecibida.SuspendLayout()
        CType(Me.checkCartaAceptacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkInformeConductaColegioAnterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkFotografiaReciente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkSolvenciaColegioAnterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkInformeCalificaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkCertificadoMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkCertificadoNac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkDPIEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkDPIMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkDPIPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtResultadosPruebas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.txtNotasPaso4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPanelResultados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanelResultados.SuspendLayout()
        CType(Me.txtFechaEntrevista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPersonaAtendera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkAceptado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.checkHermanos)
        Me.UltraTabPageControl1.Controls.Add(Me.ListaMedios)
        Me.UltraTabPageControl1.Controls.Add(Me.txtFechaInicio)
        Me.UltraTabPageControl1.Controls.Add(Me.lblFechaInicioProceso)
        Me.UltraTabPageControl1.Controls.Add(Me.ListaFormaReunionPaso1)
        Me.UltraTabPageControl1.Controls.Add(Me.txtFechaAsignadaPaso1)
        Me.UltraTabPageControl1.Controls.Add(Me.txtOtrosComentarios)
        Me.UltraTabPageControl1.Controls.Add(Me.txtColegioProsedencia)
        Me.UltraTabPageControl1.Controls.Add(Me.ListaGrupos)
        Me.UltraTabPageControl1.Controls.Add(Me.txtFechaNac)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNombreAlumno)
        Me.UltraTabPageControl1.Controls.Add(Me.txtTelefonoEncargado)
        Me.UltraTabPageControl1.Controls.Add(Me.txtEmailEncargado)
        Me.UltraTabPageControl1.Controls.Add(Me.txtDPIEncargado)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNombreEncargado)
        Me.UltraTabPageControl1.Controls.Add(Me.txtTelefonoMadre)
        Me.UltraTabPageControl1.Controls.Add(Me.txtEmailMadre)
        Me.UltraTabPageControl1.Controls.Add(Me.txtDPIMadre)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNombreMadre)
        Me.UltraTabPageControl1.Controls.Add(Me.txtTelefonoPadre)
        Me.UltraTabPageControl1.Controls.Add(Me.txtEmailPadre)
        Me.UltraTabPageControl1.Controls.Add(Me.txtDPIPadre)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNombrePadre)
        Me.UltraTabPageControl1.Controls.Add(Me.lblFormaReunion)
        Me.UltraTabPageControl1.Controls.Add(Me.lblFechaAsignadaPaso1)
        Me.UltraTabPageControl1.Controls.Add(Me.lblOtrosComentarios)
        Me.UltraTabPageControl1.Controls.Add(Me.lblComoSeEntero)
        Me.UltraTabPageControl1.Controls.Add(Me.lblColegioProsedencia)
        Me.UltraTabPageControl1.Controls.Add(Me.lblGradoDeseaInscribir)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Controls.Add(Me.lblNombreAlumno)
        Me.UltraTabPageControl1.Controls.Add(Me.lblTelefonoEncargado)
        Me.UltraTabPageControl1.Controls.Add(Me.lblEmailEncargado)
        Me.UltraTabPageControl1.Controls.Add(Me.lblDPIEncargado)
        Me.UltraTabPageControl1.Controls.Add(Me.lblNombreEncargado)
        Me.UltraTabPageControl1.Controls.Add(Me.lblTelefonoMadre)
        Me.UltraTabPageControl1.Controls.Add(Me.lblEmailMadre)
        Me.UltraTabPageControl1.Controls.Add(Me.lblDPIMadre)
        Me.UltraTabPageControl1.Controls.Add(Me.lblNombreMadre)
        Me.UltraTabPageControl1.Controls.Add(Me.lblTelefonoPadre)
        Me.UltraTabPageControl1.Controls.Add(Me.lblEmailPadre)
        Me.UltraTabPageControl1.Controls.Add(Me.lblDPIPadre)
        Me.UltraTabPageControl1.Controls.Add(Me.lblNombrePadre)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(987, 572)
        '
        'checkHermanos
        '
        Me.checkHermanos.Location = New System.Drawing.Point(675, 72)
        Me.checkHermanos.Name = "checkHermanos"
        Me.checkHermanos.Size = New System.Drawing.Size(239, 20)
        Me.checkHermanos.TabIndex = 43
        Me.checkHermanos.Text = "¿Tiene hermanos en el Colegio?"
        '
        'ListaMedios
        '
        Me.ListaMedios.DataSource = Me.MediosPublicitariosBindingSource
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaMedios.DisplayLayout.Appearance = Appearance17
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.Caption = "Medio"
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Width = 425
        UltraGridColumn11.Header.VisiblePosition = 2
        UltraGridColumn11.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.ListaMedios.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ListaMedios.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaMedios.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance25.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance25.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaMedios.DisplayLayout.GroupByBox.Appearance = Appearance25
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaMedios.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance26
        Me.ListaMedios.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance27.BackColor2 = System.Drawing.SystemColors.Control
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaMedios.DisplayLayout.GroupByBox.PromptAppearance = Appearance27
        Me.ListaMedios.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaMedios.DisplayLayout.MaxRowScrollRegions = 1
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaMedios.DisplayLayout.Override.ActiveCellAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.SystemColors.Highlight
        Appearance29.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaMedios.DisplayLayout.Override.ActiveRowAppearance = Appearance29
        Me.ListaMedios.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaMedios.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Me.ListaMedios.DisplayLayout.Override.CardAreaAppearance = Appearance30
        Appearance31.BorderColor = System.Drawing.Color.Silver
        Appearance31.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaMedios.DisplayLayout.Override.CellAppearance = Appearance31
        Me.ListaMedios.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaMedios.DisplayLayout.Override.CellPadding = 0
        Appearance32.BackColor = System.Drawing.SystemColors.Control
        Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance32.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaMedios.DisplayLayout.Override.GroupByRowAppearance = Appearance32
        Appearance13.TextHAlignAsString = "Left"
        Me.ListaMedios.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.ListaMedios.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaMedios.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Me.ListaMedios.DisplayLayout.Override.RowAppearance = Appearance14
        Me.ListaMedios.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaMedios.DisplayLayout.Override.TemplateAddRowAppearance = Appearance15
        Me.ListaMedios.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaMedios.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaMedios.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaMedios.DisplayMember = "medio_publicitario_dsc"
        Me.ListaMedios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaMedios.Location = New System.Drawing.Point(199, 474)
        Me.ListaMedios.Name = "ListaMedios"
        Me.ListaMedios.Size = New System.Drawing.Size(469, 22)
        Me.ListaMedios.TabIndex = 36
        Me.ListaMedios.ValueMember = "medio_publicitario_id"
        '
        'MediosPublicitariosBindingSource
        '
        Me.MediosPublicitariosBindingSource.DataMember = "Medios_Publicitarios"
        Me.MediosPublicitariosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.DateButtons.Add(UltraDateButton18)
        Me.txtFechaInicio.Enabled = False
        Me.txtFechaInicio.Location = New System.Drawing.Point(199, 16)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.NonAutoSizeHeight = 21
        Me.txtFechaInicio.Size = New System.Drawing.Size(147, 21)
        Me.txtFechaInicio.TabIndex = 2
        Me.txtFechaInicio.Value = New Date(2020, 7, 27, 0, 0, 0, 0)
        '
        'lblFechaInicioProceso
        '
        Me.lblFechaInicioProceso.Location = New System.Drawing.Point(12, 17)
        Me.lblFechaInicioProceso.Name = "lblFechaInicioProceso"
        Me.lblFechaInicioProceso.Size = New System.Drawing.Size(155, 20)
        Me.lblFechaInicioProceso.TabIndex = 1
        Me.lblFechaInicioProceso.Text = "Fecha de Inicio de Proceso:"
        '
        'ListaFormaReunionPaso1
        '
        ValueListItem1.DataValue = "V"
        ValueListItem1.DisplayText = "Virtual"
        ValueListItem2.DataValue = "P"
        ValueListItem2.DisplayText = "Presencial"
        Me.ListaFormaReunionPaso1.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.ListaFormaReunionPaso1.Location = New System.Drawing.Point(828, 44)
        Me.ListaFormaReunionPaso1.Name = "ListaFormaReunionPaso1"
        Me.ListaFormaReunionPaso1.Size = New System.Drawing.Size(144, 21)
        Me.ListaFormaReunionPaso1.TabIndex = 42
        '
        'txtFechaAsignadaPaso1
        '
        Me.txtFechaAsignadaPaso1.DateButtons.Add(UltraDateButton14)
        Me.txtFechaAsignadaPaso1.Location = New System.Drawing.Point(828, 18)
        Me.txtFechaAsignadaPaso1.Name = "txtFechaAsignadaPaso1"
        Me.txtFechaAsignadaPaso1.NonAutoSizeHeight = 21
        Me.txtFechaAsignadaPaso1.Size = New System.Drawing.Size(144, 21)
        Me.txtFechaAsignadaPaso1.TabIndex = 40
        Me.txtFechaAsignadaPaso1.Value = New Date(2020, 7, 27, 0, 0, 0, 0)
        '
        'txtOtrosComentarios
        '
        Me.txtOtrosComentarios.Location = New System.Drawing.Point(199, 502)
        Me.txtOtrosComentarios.Multiline = True
        Me.txtOtrosComentarios.Name = "txtOtrosComentarios"
        Me.txtOtrosComentarios.Size = New System.Drawing.Size(469, 54)
        Me.txtOtrosComentarios.TabIndex = 38
        '
        'txtColegioProsedencia
        '
        Me.txtColegioProsedencia.Location = New System.Drawing.Point(199, 448)
        Me.txtColegioProsedencia.Name = "txtColegioProsedencia"
        Me.txtColegioProsedencia.Size = New System.Drawing.Size(469, 21)
        Me.txtColegioProsedencia.TabIndex = 34
        '
        'ListaGrupos
        '
        Me.ListaGrupos.DataSource = Me.VwConsultaGruposBindingSource
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaGrupos.DisplayLayout.Appearance = Appearance16
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Grupo"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 427
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.ListaGrupos.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ListaGrupos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaGrupos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance18.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaGrupos.DisplayLayout.GroupByBox.Appearance = Appearance18
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaGrupos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance19
        Me.ListaGrupos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance20.BackColor2 = System.Drawing.SystemColors.Control
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaGrupos.DisplayLayout.GroupByBox.PromptAppearance = Appearance20
        Me.ListaGrupos.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaGrupos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaGrupos.DisplayLayout.Override.ActiveCellAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.SystemColors.Highlight
        Appearance22.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaGrupos.DisplayLayout.Override.ActiveRowAppearance = Appearance22
        Me.ListaGrupos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaGrupos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Me.ListaGrupos.DisplayLayout.Override.CardAreaAppearance = Appearance23
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Appearance24.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaGrupos.DisplayLayout.Override.CellAppearance = Appearance24
        Me.ListaGrupos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaGrupos.DisplayLayout.Override.CellPadding = 0
        Appearance3.BackColor = System.Drawing.SystemColors.Control
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaGrupos.DisplayLayout.Override.GroupByRowAppearance = Appearance3
        Appearance2.TextHAlignAsString = "Left"
        Me.ListaGrupos.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.ListaGrupos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaGrupos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.Color.Silver
        Me.ListaGrupos.DisplayLayout.Override.RowAppearance = Appearance4
        Me.ListaGrupos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaGrupos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance5
        Me.ListaGrupos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaGrupos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaGrupos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaGrupos.DisplayMember = "grupo_dsc"
        Me.ListaGrupos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaGrupos.Location = New System.Drawing.Point(199, 420)
        Me.ListaGrupos.Name = "ListaGrupos"
        Me.ListaGrupos.Size = New System.Drawing.Size(469, 22)
        Me.ListaGrupos.TabIndex = 32
        Me.ListaGrupos.ValueMember = "grupo_id"
        '
        'VwConsultaGruposBindingSource
        '
        Me.VwConsultaGruposBindingSource.DataMember = "Vw_Consulta_Grupos"
        Me.VwConsultaGruposBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtFechaNac
        '
        Me.txtFechaNac.DateButtons.Add(UltraDateButton19)
        Me.txtFechaNac.Location = New System.Drawing.Point(199, 395)
        Me.txtFechaNac.Name = "txtFechaNac"
        Me.txtFechaNac.NonAutoSizeHeight = 21
        Me.txtFechaNac.Size = New System.Drawing.Size(147, 21)
        Me.txtFechaNac.TabIndex = 30
        Me.txtFechaNac.Value = New Date(2020, 7, 27, 0, 0, 0, 0)
        '
        'txtNombreAlumno
        '
        Me.txtNombreAlumno.Location = New System.Drawing.Point(199, 367)
        Me.txtNombreAlumno.Name = "txtNombreAlumno"
        Me.txtNombreAlumno.Size = New System.Drawing.Size(469, 21)
        Me.txtNombreAlumno.TabIndex = 28
        '
        'txtTelefonoEncargado
        '
        Me.txtTelefonoEncargado.Location = New System.Drawing.Point(199, 333)
        Me.txtTelefonoEncargado.Name = "txtTelefonoEncargado"
        Me.txtTelefonoEncargado.Size = New System.Drawing.Size(469, 21)
        Me.txtTelefonoEncargado.TabIndex = 26
        '
        'txtEmailEncargado
        '
        Me.txtEmailEncargado.Location = New System.Drawing.Point(199, 306)
        Me.txtEmailEncargado.Name = "txtEmailEncargado"
        Me.txtEmailEncargado.Size = New System.Drawing.Size(469, 21)
        Me.txtEmailEncargado.TabIndex = 24
        '
        'txtDPIEncargado
        '
        Me.txtDPIEncargado.Location = New System.Drawing.Point(199, 281)
        Me.txtDPIEncargado.Name = "txtDPIEncargado"
        Me.txtDPIEncargado.Size = New System.Drawing.Size(469, 21)
        Me.txtDPIEncargado.TabIndex = 22
        '
        'txtNombreEncargado
        '
        Me.txtNombreEncargado.Location = New System.Drawing.Point(199, 257)
        Me.txtNombreEncargado.Name = "txtNombreEncargado"
        Me.txtNombreEncargado.Size = New System.Drawing.Size(469, 21)
        Me.txtNombreEncargado.TabIndex = 20
        '
        'txtTelefonoMadre
        '
        Me.txtTelefonoMadre.Location = New System.Drawing.Point(199, 233)
        Me.txtTelefonoMadre.Name = "txtTelefonoMadre"
        Me.txtTelefonoMadre.Size = New System.Drawing.Size(469, 21)
        Me.txtTelefonoMadre.TabIndex = 18
        '
        'txtEmailMadre
        '
        Me.txtEmailMadre.Location = New System.Drawing.Point(199, 206)
        Me.txtEmailMadre.Name = "txtEmailMadre"
        Me.txtEmailMadre.Size = New System.Drawing.Size(469, 21)
        Me.txtEmailMadre.TabIndex = 16
        '
        'txtDPIMadre
        '
        Me.txtDPIMadre.Location = New System.Drawing.Point(199, 179)
        Me.txtDPIMadre.Name = "txtDPIMadre"
        Me.txtDPIMadre.Size = New System.Drawing.Size(469, 21)
        Me.txtDPIMadre.TabIndex = 14
        '
        'txtNombreMadre
        '
        Me.txtNombreMadre.Location = New System.Drawing.Point(199, 152)
        Me.txtNombreMadre.Name = "txtNombreMadre"
        Me.txtNombreMadre.Size = New System.Drawing.Size(469, 21)
        Me.txtNombreMadre.TabIndex = 12
        '
        'txtTelefonoPadre
        '
        Me.txtTelefonoPadre.Location = New System.Drawing.Point(199, 125)
        Me.txtTelefonoPadre.Name = "txtTelefonoPadre"
        Me.txtTelefonoPadre.Size = New System.Drawing.Size(469, 21)
        Me.txtTelefonoPadre.TabIndex = 10
        '
        'txtEmailPadre
        '
        Me.txtEmailPadre.Location = New System.Drawing.Point(199, 99)
        Me.txtEmailPadre.Name = "txtEmailPadre"
        Me.txtEmailPadre.Size = New System.Drawing.Size(469, 21)
        Me.txtEmailPadre.TabIndex = 8
        '
        'txtDPIPadre
        '
        Me.txtDPIPadre.Location = New System.Drawing.Point(199, 72)
        Me.txtDPIPadre.Name = "txtDPIPadre"
        Me.txtDPIPadre.Size = New System.Drawing.Size(469, 21)
        Me.txtDPIPadre.TabIndex = 6
        '
        'txtNombrePadre
        '
        Me.txtNombrePadre.Location = New System.Drawing.Point(199, 45)
        Me.txtNombrePadre.Name = "txtNombrePadre"
        Me.txtNombrePadre.Size = New System.Drawing.Size(469, 21)
        Me.txtNombrePadre.TabIndex = 4
        '
        'lblFormaReunion
        '
        Me.lblFormaReunion.Location = New System.Drawing.Point(674, 45)
        Me.lblFormaReunion.Name = "lblFormaReunion"
        Me.lblFormaReunion.Size = New System.Drawing.Size(137, 20)
        Me.lblFormaReunion.TabIndex = 41
        Me.lblFormaReunion.Text = "Forma Reunión:"
        '
        'lblFechaAsignadaPaso1
        '
        Me.lblFechaAsignadaPaso1.Location = New System.Drawing.Point(674, 19)
        Me.lblFechaAsignadaPaso1.Name = "lblFechaAsignadaPaso1"
        Me.lblFechaAsignadaPaso1.Size = New System.Drawing.Size(137, 20)
        Me.lblFechaAsignadaPaso1.TabIndex = 39
        Me.lblFechaAsignadaPaso1.Text = "Fecha Asiganda Reunión:"
        '
        'lblOtrosComentarios
        '
        Me.lblOtrosComentarios.Location = New System.Drawing.Point(12, 502)
        Me.lblOtrosComentarios.Name = "lblOtrosComentarios"
        Me.lblOtrosComentarios.Size = New System.Drawing.Size(156, 20)
        Me.lblOtrosComentarios.TabIndex = 37
        Me.lblOtrosComentarios.Text = "Otros Comentarios:"
        '
        'lblComoSeEntero
        '
        Me.lblComoSeEntero.Location = New System.Drawing.Point(12, 475)
        Me.lblComoSeEntero.Name = "lblComoSeEntero"
        Me.lblComoSeEntero.Size = New System.Drawing.Size(172, 20)
        Me.lblComoSeEntero.TabIndex = 35
        Me.lblComoSeEntero.Text = "¿Cómo se entero del Colegio?:"
        '
        'lblColegioProsedencia
        '
        Me.lblColegioProsedencia.Location = New System.Drawing.Point(12, 448)
        Me.lblColegioProsedencia.Name = "lblColegioProsedencia"
        Me.lblColegioProsedencia.Size = New System.Drawing.Size(172, 20)
        Me.lblColegioProsedencia.TabIndex = 33
        Me.lblColegioProsedencia.Text = "Colegio Prosedencia:"
        '
        'lblGradoDeseaInscribir
        '
        Me.lblGradoDeseaInscribir.Location = New System.Drawing.Point(12, 420)
        Me.lblGradoDeseaInscribir.Name = "lblGradoDeseaInscribir"
        Me.lblGradoDeseaInscribir.Size = New System.Drawing.Size(172, 20)
        Me.lblGradoDeseaInscribir.TabIndex = 31
        Me.lblGradoDeseaInscribir.Text = "Grado al que desea inscribirse:"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 395)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(136, 20)
        Me.UltraLabel1.TabIndex = 29
        Me.UltraLabel1.Text = "Fecha Nacimiento:"
        '
        'lblNombreAlumno
        '
        Me.lblNombreAlumno.Location = New System.Drawing.Point(12, 367)
        Me.lblNombreAlumno.Name = "lblNombreAlumno"
        Me.lblNombreAlumno.Size = New System.Drawing.Size(136, 20)
        Me.lblNombreAlumno.TabIndex = 27
        Me.lblNombreAlumno.Text = "Nombre del Alumno"
        '
        'lblTelefonoEncargado
        '
        Me.lblTelefonoEncargado.Location = New System.Drawing.Point(12, 333)
        Me.lblTelefonoEncargado.Name = "lblTelefonoEncargado"
        Me.lblTelefonoEncargado.Size = New System.Drawing.Size(136, 20)
        Me.lblTelefonoEncargado.TabIndex = 25
        Me.lblTelefonoEncargado.Text = "Teléfono del Encargado"
        '
        'lblEmailEncargado
        '
        Me.lblEmailEncargado.Location = New System.Drawing.Point(12, 306)
        Me.lblEmailEncargado.Name = "lblEmailEncargado"
        Me.lblEmailEncargado.Size = New System.Drawing.Size(136, 20)
        Me.lblEmailEncargado.TabIndex = 23
        Me.lblEmailEncargado.Text = "Email del Encargado"
        '
        'lblDPIEncargado
        '
        Me.lblDPIEncargado.Location = New System.Drawing.Point(12, 281)
        Me.lblDPIEncargado.Name = "lblDPIEncargado"
        Me.lblDPIEncargado.Size = New System.Drawing.Size(136, 20)
        Me.lblDPIEncargado.TabIndex = 21
        Me.lblDPIEncargado.Text = "DPI del Encargado"
        '
        'lblNombreEncargado
        '
        Me.lblNombreEncargado.Location = New System.Drawing.Point(12, 257)
        Me.lblNombreEncargado.Name = "lblNombreEncargado"
        Me.lblNombreEncargado.Size = New System.Drawing.Size(136, 20)
        Me.lblNombreEncargado.TabIndex = 19
        Me.lblNombreEncargado.Text = "Nombre del Encargado"
        '
        'lblTelefonoMadre
        '
        Me.lblTelefonoMadre.Location = New System.Drawing.Point(12, 233)
        Me.lblTelefonoMadre.Name = "lblTelefonoMadre"
        Me.lblTelefonoMadre.Size = New System.Drawing.Size(136, 20)
        Me.lblTelefonoMadre.TabIndex = 17
        Me.lblTelefonoMadre.Text = "Teléfono de la Madre"
        '
        'lblEmailMadre
        '
        Me.lblEmailMadre.Location = New System.Drawing.Point(12, 206)
        Me.lblEmailMadre.Name = "lblEmailMadre"
        Me.lblEmailMadre.Size = New System.Drawing.Size(136, 20)
        Me.lblEmailMadre.TabIndex = 15
        Me.lblEmailMadre.Text = "Email de la Madre"
        '
        'lblDPIMadre
        '
        Me.lblDPIMadre.Location = New System.Drawing.Point(12, 179)
        Me.lblDPIMadre.Name = "lblDPIMadre"
        Me.lblDPIMadre.Size = New System.Drawing.Size(136, 20)
        Me.lblDPIMadre.TabIndex = 13
        Me.lblDPIMadre.Text = "DPI de la Madre"
        '
        'lblNombreMadre
        '
        Me.lblNombreMadre.Location = New System.Drawing.Point(12, 152)
        Me.lblNombreMadre.Name = "lblNombreMadre"
        Me.lblNombreMadre.Size = New System.Drawing.Size(136, 20)
        Me.lblNombreMadre.TabIndex = 11
        Me.lblNombreMadre.Text = "Nombre de la Madre"
        '
        'lblTelefonoPadre
        '
        Me.lblTelefonoPadre.Location = New System.Drawing.Point(12, 125)
        Me.lblTelefonoPadre.Name = "lblTelefonoPadre"
        Me.lblTelefonoPadre.Size = New System.Drawing.Size(136, 20)
        Me.lblTelefonoPadre.TabIndex = 9
        Me.lblTelefonoPadre.Text = "Teléfono del Padre"
        '
        'lblEmailPadre
        '
        Me.lblEmailPadre.Location = New System.Drawing.Point(12, 99)
        Me.lblEmailPadre.Name = "lblEmailPadre"
        Me.lblEmailPadre.Size = New System.Drawing.Size(136, 20)
        Me.lblEmailPadre.TabIndex = 7
        Me.lblEmailPadre.Text = "Email del Padre"
        '
        'lblDPIPadre
        '
        Me.lblDPIPadre.Location = New System.Drawing.Point(12, 72)
        Me.lblDPIPadre.Name = "lblDPIPadre"
        Me.lblDPIPadre.Size = New System.Drawing.Size(136, 20)
        Me.lblDPIPadre.TabIndex = 5
        Me.lblDPIPadre.Text = "DPI del Padre"
        '
        'lblNombrePadre
        '
        Me.lblNombrePadre.Location = New System.Drawing.Point(12, 45)
        Me.lblNombrePadre.Name = "lblNombrePadre"
        Me.lblNombrePadre.Size = New System.Drawing.Size(136, 20)
        Me.lblNombrePadre.TabIndex = 3
        Me.lblNombrePadre.Text = "Nombre del Padre"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txtFechaExamenAdmision)
        Me.UltraTabPageControl2.Controls.Add(Me.lblFechaExamenAdmision)
        Me.UltraTabPageControl2.Controls.Add(Me.txtNotasPaso2)
        Me.UltraTabPageControl2.Controls.Add(Me.lblNotasPaso2)
        Me.UltraTabPageControl2.Controls.Add(Me.cPanelDatosRecibo)
        Me.UltraTabPageControl2.Controls.Add(Me.cPanelEntregaRequisitos)
        Me.UltraTabPageControl2.Controls.Add(Me.cPanelEntregaInfo)
        Me.UltraTabPageControl2.Controls.Add(Me.txtObservacionesReunionPaso2)
        Me.UltraTabPageControl2.Controls.Add(Me.lblObservacionesPaso2)
        Me.UltraTabPageControl2.Enabled = False
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(987, 572)
        '
        'txtFechaExamenAdmision
        '
        Me.txtFechaExamenAdmision.DateButtons.Add(UltraDateButton1)
        Me.txtFechaExamenAdmision.Location = New System.Drawing.Point(198, 451)
        Me.txtFechaExamenAdmision.Name = "txtFechaExamenAdmision"
        Me.txtFechaExamenAdmision.NonAutoSizeHeight = 21
        Me.txtFechaExamenAdmision.Size = New System.Drawing.Size(108, 21)
        Me.txtFechaExamenAdmision.TabIndex = 63
        Me.txtFechaExamenAdmision.Value = New Date(2020, 7, 27, 0, 0, 0, 0)
        '
        'lblFechaExamenAdmision
        '
        Me.lblFechaExamenAdmision.Location = New System.Drawing.Point(12, 454)
        Me.lblFechaExamenAdmision.Name = "lblFechaExamenAdmision"
        Me.lblFechaExamenAdmision.Size = New System.Drawing.Size(164, 18)
        Me.lblFechaExamenAdmision.TabIndex = 62
        Me.lblFechaExamenAdmision.Text = "Fecha de exámen de admisión:"
        '
        'txtNotasPaso2
        '
        Me.txtNotasPaso2.Location = New System.Drawing.Point(198, 491)
        Me.txtNotasPaso2.Multiline = True
        Me.txtNotasPaso2.Name = "txtNotasPaso2"
        Me.txtNotasPaso2.Size = New System.Drawing.Size(780, 54)
        Me.txtNotasPaso2.TabIndex = 65
        '
        'lblNotasPaso2
        '
        Me.lblNotasPaso2.Location = New System.Drawing.Point(11, 491)
        Me.lblNotasPaso2.Name = "lblNotasPaso2"
        Me.lblNotasPaso2.Size = New System.Drawing.Size(156, 20)
        Me.lblNotasPaso2.TabIndex = 64
        Me.lblNotasPaso2.Text = "Notas del Paso 2:"
        '
        'cPanelDatosRecibo
        '
        Me.cPanelDatosRecibo.Controls.Add(Me.txtFechaPago)
        Me.cPanelDatosRecibo.Controls.Add(Me.txtMonto)
        Me.cPanelDatosRecibo.Controls.Add(Me.txtNoRecibo)
        Me.cPanelDatosRecibo.Controls.Add(Me.lblFechaPago)
        Me.cPanelDatosRecibo.Controls.Add(Me.lblMonto)
        Me.cPanelDatosRecibo.Controls.Add(Me.lblNumeroRecibo)
        Me.cPanelDatosRecibo.Location = New System.Drawing.Point(11, 362)
        Me.cPanelDatosRecibo.Name = "cPanelDatosRecibo"
        Me.cPanelDatosRecibo.Size = New System.Drawing.Size(966, 70)
        Me.cPanelDatosRecibo.TabIndex = 55
        Me.cPanelDatosRecibo.Text = "Datos del recibo de pago de derecho de exámen"
        '
        'txtFechaPago
        '
        Me.txtFechaPago.DateButtons.Add(UltraDateButton2)
        Me.txtFechaPago.Location = New System.Drawing.Point(569, 27)
        Me.txtFechaPago.Name = "txtFechaPago"
        Me.txtFechaPago.NonAutoSizeHeight = 21
        Me.txtFechaPago.Size = New System.Drawing.Size(108, 21)
        Me.txtFechaPago.TabIndex = 61
        Me.txtFechaPago.Value = New Date(2020, 7, 27, 0, 0, 0, 0)
        '
        'txtMonto
        '
        Me.txtMonto.Location = New System.Drawing.Point(325, 28)
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMonto.Size = New System.Drawing.Size(135, 21)
        Me.txtMonto.TabIndex = 59
        '
        'txtNoRecibo
        '
        Me.txtNoRecibo.Location = New System.Drawing.Point(127, 28)
        Me.txtNoRecibo.Name = "txtNoRecibo"
        Me.txtNoRecibo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtNoRecibo.Size = New System.Drawing.Size(135, 21)
        Me.txtNoRecibo.TabIndex = 57
        '
        'lblFechaPago
        '
        Me.lblFechaPago.Location = New System.Drawing.Point(483, 28)
        Me.lblFechaPago.Name = "lblFechaPago"
        Me.lblFechaPago.Size = New System.Drawing.Size(89, 18)
        Me.lblFechaPago.TabIndex = 60
        Me.lblFechaPago.Text = "Fecha de pago:"
        '
        'lblMonto
        '
        Me.lblMonto.Location = New System.Drawing.Point(268, 31)
        Me.lblMonto.Name = "lblMonto"
        Me.lblMonto.Size = New System.Drawing.Size(51, 18)
        Me.lblMonto.TabIndex = 58
        Me.lblMonto.Text = "Monto:"
        '
        'lblNumeroRecibo
        '
        Me.lblNumeroRecibo.Location = New System.Drawing.Point(7, 31)
        Me.lblNumeroRecibo.Name = "lblNumeroRecibo"
        Me.lblNumeroRecibo.Size = New System.Drawing.Size(114, 18)
        Me.lblNumeroRecibo.TabIndex = 56
        Me.lblNumeroRecibo.Text = "Número de Recibo:"
        '
        'cPanelEntregaRequisitos
        '
        Me.cPanelEntregaRequisitos.Controls.Add(Me.txtFechaCertificadoNac)
        Me.cPanelEntregaRequisitos.Controls.Add(Me.txtFechaHojaSolicitudLlena)
        Me.cPanelEntregaRequisitos.Controls.Add(Me.checkFormularioReferencias2)
        Me.cPanelEntregaRequisitos.Controls.Add(Me.checkFormularioDesarollo2)
        Me.cPanelEntregaRequisitos.Controls.Add(Me.lblCertificadoNac)
        Me.cPanelEntregaRequisitos.Controls.Add(Me.lblHojaSolicitudLlena)
        Me.cPanelEntregaRequisitos.Location = New System.Drawing.Point(10, 230)
        Me.cPanelEntregaRequisitos.Name = "cPanelEntregaRequisitos"
        Me.cPanelEntregaRequisitos.Size = New System.Drawing.Size(967, 126)
        Me.cPanelEntregaRequisitos.TabIndex = 48
        Me.cPanelEntregaRequisitos.Text = "Fecha de entrega de requisitos"
        '
        'txtFechaCertificadoNac
        '
        Me.txtFechaCertificadoNac.DateButtons.Add(UltraDateButton20)
        Me.txtFechaCertificadoNac.Location = New System.Drawing.Point(395, 69)
        Me.txtFechaCertificadoNac.Name = "txtFechaCertificadoNac"
        Me.txtFechaCertificadoNac.NonAutoSizeHeight = 21
        Me.txtFechaCertificadoNac.Size = New System.Drawing.Size(108, 21)
        Me.txtFechaCertificadoNac.TabIndex = 54
        Me.txtFechaCertificadoNac.Value = New Date(2020, 7, 27, 0, 0, 0, 0)
        '
        'txtFechaHojaSolicitudLlena
        '
        Me.txtFechaHojaSolicitudLlena.DateButtons.Add(UltraDateButton21)
        Me.txtFechaHojaSolicitudLlena.Location = New System.Drawing.Point(137, 69)
        Me.txtFechaHojaSolicitudLlena.Name = "txtFechaHojaSolicitudLlena"
        Me.txtFechaHojaSolicitudLlena.NonAutoSizeHeight = 21
        Me.txtFechaHojaSolicitudLlena.Size = New System.Drawing.Size(108, 21)
        Me.txtFechaHojaSolicitudLlena.TabIndex = 52
        Me.txtFechaHojaSolicitudLlena.Value = New Date(2020, 7, 27, 0, 0, 0, 0)
        '
        'checkFormularioReferencias2
        '
        Me.checkFormularioReferencias2.Location = New System.Drawing.Point(233, 30)
        Me.checkFormularioReferencias2.Name = "checkFormularioReferencias2"
        Me.checkFormularioReferencias2.Size = New System.Drawing.Size(228, 20)
        Me.checkFormularioReferencias2.TabIndex = 50
        Me.checkFormularioReferencias2.Text = "Formulario de referencias escolares"
        '
        'checkFormularioDesarollo2
        '
        Me.checkFormularioDesarollo2.Location = New System.Drawing.Point(72, 30)
        Me.checkFormularioDesarollo2.Name = "checkFormularioDesarollo2"
        Me.checkFormularioDesarollo2.Size = New System.Drawing.Size(144, 20)
        Me.checkFormularioDesarollo2.TabIndex = 49
        Me.checkFormularioDesarollo2.Text = "Formulario de desarrollo"
        '
        'lblCertificadoNac
        '
        Me.lblCertificadoNac.Location = New System.Drawing.Point(251, 69)
        Me.lblCertificadoNac.Name = "lblCertificadoNac"
        Me.lblCertificadoNac.Size = New System.Drawing.Size(142, 18)
        Me.lblCertificadoNac.TabIndex = 53
        Me.lblCertificadoNac.Text = "Certificado de nacimiento:"
        '
        'lblHojaSolicitudLlena
        '
        Me.lblHojaSolicitudLlena.Location = New System.Drawing.Point(8, 69)
        Me.lblHojaSolicitudLlena.Name = "lblHojaSolicitudLlena"
        Me.lblHojaSolicitudLlena.Size = New System.Drawing.Size(132, 18)
        Me.lblHojaSolicitudLlena.TabIndex = 51
        Me.lblHojaSolicitudLlena.Text = "Hoja de solicitud llena:"
        '
        'cPanelEntregaInfo
        '
        Me.cPanelEntregaInfo.Controls.Add(Me.txtFechaHojaSolicitudIngreso)
        Me.cPanelEntregaInfo.Controls.Add(Me.txtFechaCuotas)
        Me.cPanelEntregaInfo.Controls.Add(Me.checkFormularioReferencias)
        Me.cPanelEntregaInfo.Controls.Add(Me.checkFormularioDesarollo)
        Me.cPanelEntregaInfo.Controls.Add(Me.lblSolicitudIngreso)
        Me.cPanelEntregaInfo.Controls.Add(Me.lblCuotas)
        Me.cPanelEntregaInfo.Location = New System.Drawing.Point(11, 97)
        Me.cPanelEntregaInfo.Name = "cPanelEntregaInfo"
        Me.cPanelEntregaInfo.Size = New System.Drawing.Size(967, 126)
        Me.cPanelEntregaInfo.TabIndex = 41
        Me.cPanelEntregaInfo.Text = "Fecha de envío o entrega de información"
        '
        'txtFechaHojaSolicitudIngreso
        '
        Me.txtFechaHojaSolicitudIngreso.DateButtons.Add(UltraDateButton3)
        Me.txtFechaHojaSolicitudIngreso.Location = New System.Drawing.Point(394, 26)
        Me.txtFechaHojaSolicitudIngreso.Name = "txtFechaHojaSolicitudIngreso"
        Me.txtFechaHojaSolicitudIngreso.NonAutoSizeHeight = 21
        Me.txtFechaHojaSolicitudIngreso.Size = New System.Drawing.Size(108, 21)
        Me.txtFechaHojaSolicitudIngreso.TabIndex = 45
        Me.txtFechaHojaSolicitudIngreso.Value = New Date(2020, 7, 27, 0, 0, 0, 0)
        '
        'txtFechaCuotas
        '
        Me.txtFechaCuotas.DateButtons.Add(UltraDateButton4)
        Me.txtFechaCuotas.Location = New System.Drawing.Point(71, 26)
        Me.txtFechaCuotas.Name = "txtFechaCuotas"
        Me.txtFechaCuotas.NonAutoSizeHeight = 21
        Me.txtFechaCuotas.Size = New System.Drawing.Size(108, 21)
        Me.txtFechaCuotas.TabIndex = 43
        Me.txtFechaCuotas.Value = New Date(2020, 7, 27, 0, 0, 0, 0)
        '
        'checkFormularioReferencias
        '
        Me.checkFormularioReferencias.Location = New System.Drawing.Point(232, 66)
        Me.checkFormularioReferencias.Name = "checkFormularioReferencias"
        Me.checkFormularioReferencias.Size = New System.Drawing.Size(228, 20)
        Me.checkFormularioReferencias.TabIndex = 47
        Me.checkFormularioReferencias.Text = "Formulario de referencias escolares"
        '
        'checkFormularioDesarollo
        '
        Me.checkFormularioDesarollo.Location = New System.Drawing.Point(71, 66)
        Me.checkFormularioDesarollo.Name = "checkFormularioDesarollo"
        Me.checkFormularioDesarollo.Size = New System.Drawing.Size(144, 20)
        Me.checkFormularioDesarollo.TabIndex = 46
        Me.checkFormularioDesarollo.Text = "Formulario de desarrollo"
        '
        'lblSolicitudIngreso
        '
        Me.lblSolicitudIngreso.Location = New System.Drawing.Point(232, 26)
        Me.lblSolicitudIngreso.Name = "lblSolicitudIngreso"
        Me.lblSolicitudIngreso.Size = New System.Drawing.Size(156, 18)
        Me.lblSolicitudIngreso.TabIndex = 44
        Me.lblSolicitudIngreso.Text = "Hoja de Solicitud de Ingreso:"
        '
        'lblCuotas
        '
        Me.lblCuotas.Location = New System.Drawing.Point(7, 26)
        Me.lblCuotas.Name = "lblCuotas"
        Me.lblCuotas.Size = New System.Drawing.Size(68, 18)
        Me.lblCuotas.TabIndex = 42
        Me.lblCuotas.Text = "Cuotas:"
        '
        'txtObservacionesReunionPaso2
        '
        Me.txtObservacionesReunionPaso2.Location = New System.Drawing.Point(198, 16)
        Me.txtObservacionesReunionPaso2.Multiline = True
        Me.txtObservacionesReunionPaso2.Name = "txtObservacionesReunionPaso2"
        Me.txtObservacionesReunionPaso2.Size = New System.Drawing.Size(780, 54)
        Me.txtObservacionesReunionPaso2.TabIndex = 40
        '
        'lblObservacionesPaso2
        '
        Me.lblObservacionesPaso2.Location = New System.Drawing.Point(11, 16)
        Me.lblObservacionesPaso2.Name = "lblObservacionesPaso2"
        Me.lblObservacionesPaso2.Size = New System.Drawing.Size(156, 20)
        Me.lblObservacionesPaso2.TabIndex = 39
        Me.lblObservacionesPaso2.Text = "Observaciones de la reunión:"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.txtNotasPaso3)
        Me.UltraTabPageControl3.Controls.Add(Me.lblObservacionesPaso3)
        Me.UltraTabPageControl3.Controls.Add(Me.cPanelPapeleriaRecibida)
        Me.UltraTabPageControl3.Controls.Add(Me.txtResultadosPruebas)
        Me.UltraTabPageControl3.Controls.Add(Me.lblResultadosPruebas)
        Me.UltraTabPageControl3.Enabled = False
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(987, 572)
        '
        'txtNotasPaso3
        '
        Me.txtNotasPaso3.Location = New System.Drawing.Point(198, 239)
        Me.txtNotasPaso3.Multiline = True
        Me.txtNotasPaso3.Name = "txtNotasPaso3"
        Me.txtNotasPaso3.Size = New System.Drawing.Size(780, 54)
        Me.txtNotasPaso3.TabIndex = 45
        '
        'lblObservacionesPaso3
        '
        Me.lblObservacionesPaso3.Location = New System.Drawing.Point(11, 239)
        Me.lblObservacionesPaso3.Name = "lblObservacionesPaso3"
        Me.lblObservacionesPaso3.Size = New System.Drawing.Size(156, 20)
        Me.lblObservacionesPaso3.TabIndex = 44
        Me.lblObservacionesPaso3.Text = "Notas del Paso 3:"
        '
        'cPanelPapeleriaRecibida
        '
        Me.cPanelPapeleriaRecibida.Controls.Add(Me.checkCartaAceptacion)
        Me.cPanelPapeleriaRecibida.Controls.Add(Me.checkInformeConductaColegioAnterior)
        Me.cPanelPapeleriaRecibida.Controls.Add(Me.checkFotografiaReciente)
        Me.cPanelPapeleriaRecibida.Controls.Add(Me.checkSolvenciaColegioAnterior)
        Me.cPanelPapeleriaRecibida.Controls.Add(Me.checkInformeCalificaciones)
        Me.cPanelPapeleriaRecibida.Controls.Add(Me.checkCertificadoMedico)
        Me.cPanelPapeleriaRecibida.Controls.Add(Me.checkCertificadoNac)
        Me.cPanelPapeleriaRecibida.Controls.Add(Me.checkDPIEncargado)
        Me.cPanelPapeleriaRecibida.Controls.Add(Me.checkDPIMadre)
        Me.cPanelPapeleriaRecibida.Controls.Add(Me.checkDPIPadre)
        Me.cPanelPapeleriaRecibida.Location = New System.Drawing.Point(11, 90)
        Me.cPanelPapeleriaRecibida.Name = "cPanelPapeleriaRecibida"
        Me.cPanelPapeleriaRecibida.Size = New System.Drawing.Size(967, 126)
        Me.cPanelPapeleriaRecibida.TabIndex = 43
        Me.cPanelPapeleriaRecibida.Text = "Papelería Recibida"
        '
        'checkCartaAceptacion
        '
        Me.checkCartaAceptacion.Location = New System.Drawing.Point(701, 29)
        Me.checkCartaAceptacion.Name = "checkCartaAceptacion"
        Me.checkCartaAceptacion.Size = New System.Drawing.Size(249, 20)
        Me.checkCartaAceptacion.TabIndex = 55
        Me.checkCartaAceptacion.Text = "Carta de Aceptación/Compromiso FIRMADA"
        '
        'checkInformeConductaColegioAnterior
        '
        Me.checkInformeConductaColegioAnterior.Location = New System.Drawing.Point(454, 81)
        Me.checkInformeConductaColegioAnterior.Name = "checkInformeConductaColegioAnterior"
        Me.checkInformeConductaColegioAnterior.Size = New System.Drawing.Size(266, 20)
        Me.checkInformeConductaColegioAnterior.TabIndex = 54
        Me.checkInformeConductaColegioAnterior.Text = "Informe de conducta del colegio anterior"
        '
        'checkFotografiaReciente
        '
        Me.checkFotografiaReciente.Location = New System.Drawing.Point(454, 55)
        Me.checkFotografiaReciente.Name = "checkFotografiaReciente"
        Me.checkFotografiaReciente.Size = New System.Drawing.Size(218, 20)
        Me.checkFotografiaReciente.TabIndex = 53
        Me.checkFotografiaReciente.Text = "Fotografía Reciente"
        '
        'checkSolvenciaColegioAnterior
        '
        Me.checkSolvenciaColegioAnterior.Location = New System.Drawing.Point(454, 29)
        Me.checkSolvenciaColegioAnterior.Name = "checkSolvenciaColegioAnterior"
        Me.checkSolvenciaColegioAnterior.Size = New System.Drawing.Size(218, 20)
        Me.checkSolvenciaColegioAnterior.TabIndex = 52
        Me.checkSolvenciaColegioAnterior.Text = "Solvencia del Colegio Anterior"
        '
        'checkInformeCalificaciones
        '
        Me.checkInformeCalificaciones.Location = New System.Drawing.Point(187, 81)
        Me.checkInformeCalificaciones.Name = "checkInformeCalificaciones"
        Me.checkInformeCalificaciones.Size = New System.Drawing.Size(218, 20)
        Me.checkInformeCalificaciones.TabIndex = 51
        Me.checkInformeCalificaciones.Text = "Informe de Calificaciones"
        '
        'checkCertificadoMedico
        '
        Me.checkCertificadoMedico.Location = New System.Drawing.Point(187, 55)
        Me.checkCertificadoMedico.Name = "checkCertificadoMedico"
        Me.checkCertificadoMedico.Size = New System.Drawing.Size(218, 20)
        Me.checkCertificadoMedico.TabIndex = 50
        Me.checkCertificadoMedico.Text = "Certificado médico de buena salud"
        '
        'checkCertificadoNac
        '
        Me.checkCertificadoNac.Location = New System.Drawing.Point(187, 29)
        Me.checkCertificadoNac.Name = "checkCertificadoNac"
        Me.checkCertificadoNac.Size = New System.Drawing.Size(218, 20)
        Me.checkCertificadoNac.TabIndex = 49
        Me.checkCertificadoNac.Text = "Certificado de Nacimiento Reciente"
        '
        'checkDPIEncargado
        '
        Me.checkDPIEncargado.Location = New System.Drawing.Point(12, 81)
        Me.checkDPIEncargado.Name = "checkDPIEncargado"
        Me.checkDPIEncargado.Size = New System.Drawing.Size(114, 20)
        Me.checkDPIEncargado.TabIndex = 48
        Me.checkDPIEncargado.Text = "DPI Encargado"
        '
        'checkDPIMadre
        '
        Me.checkDPIMadre.Location = New System.Drawing.Point(12, 55)
        Me.checkDPIMadre.Name = "checkDPIMadre"
        Me.checkDPIMadre.Size = New System.Drawing.Size(114, 20)
        Me.checkDPIMadre.TabIndex = 47
        Me.checkDPIMadre.Text = "DPI Madre"
        '
        'checkDPIPadre
        '
        Me.checkDPIPadre.Location = New System.Drawing.Point(12, 29)
        Me.checkDPIPadre.Name = "checkDPIPadre"
        Me.checkDPIPadre.Size = New System.Drawing.Size(93, 20)
        Me.checkDPIPadre.TabIndex = 46
        Me.checkDPIPadre.Text = "DPI Padre"
        '
        'txtResultadosPruebas
        '
        Me.txtResultadosPruebas.Location = New System.Drawing.Point(198, 15)
        Me.txtResultadosPruebas.Multiline = True
        Me.txtResultadosPruebas.Name = "txtResultadosPruebas"
        Me.txtResultadosPruebas.Size = New System.Drawing.Size(780, 54)
        Me.txtResultadosPruebas.TabIndex = 42
        '
        'lblResultadosPruebas
        '
        Me.lblResultadosPruebas.Location = New System.Drawing.Point(11, 15)
        Me.lblResultadosPruebas.Name = "lblResultadosPruebas"
        Me.lblResultadosPruebas.Size = New System.Drawing.Size(156, 20)
        Me.lblResultadosPruebas.TabIndex = 41
        Me.lblResultadosPruebas.Text = "Resultados de Pruebas:"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.txtNotasPaso4)
        Me.UltraTabPageControl4.Controls.Add(Me.lblNotasPaso4)
        Me.UltraTabPageControl4.Controls.Add(Me.cPanelResultados)
        Me.UltraTabPageControl4.Enabled = False
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(987, 572)
        '
        'txtNotasPaso4
        '
        Me.txtNotasPaso4.Location = New System.Drawing.Point(11, 193)
        Me.txtNotasPaso4.Multiline = True
        Me.txtNotasPaso4.Name = "txtNotasPaso4"
        Me.txtNotasPaso4.Size = New System.Drawing.Size(967, 293)
        Me.txtNotasPaso4.TabIndex = 52
        '
        'lblNotasPaso4
        '
        Me.lblNotasPaso4.Location = New System.Drawing.Point(11, 167)
        Me.lblNotasPaso4.Name = "lblNotasPaso4"
        Me.lblNotasPaso4.Size = New System.Drawing.Size(365, 20)
        Me.lblNotasPaso4.TabIndex = 51
        Me.lblNotasPaso4.Text = "Observaciones a tomar en cuenta para la admisión o no admisión"
        '
        'cPanelResultados
        '
        Me.cPanelResultados.Controls.Add(Me.txtFechaEntrevista)
        Me.cPanelResultados.Controls.Add(Me.txtPersonaAtendera)
        Me.cPanelResultados.Controls.Add(Me.lblPersonaAtendera)
        Me.cPanelResultados.Controls.Add(Me.lblFechaEntrevista)
        Me.cPanelResultados.Controls.Add(Me.checkAceptado)
        Me.cPanelResultados.Location = New System.Drawing.Point(11, 17)
        Me.cPanelResultados.Name = "cPanelResultados"
        Me.cPanelResultados.Size = New System.Drawing.Size(967, 126)
        Me.cPanelResultados.TabIndex = 44
        Me.cPanelResultados.Text = "Resultados"
        '
        'txtFechaEntrevista
        '
        Me.txtFechaEntrevista.DateButtons.Add(UltraDateButton25)
        Me.txtFechaEntrevista.Location = New System.Drawing.Point(359, 29)
        Me.txtFechaEntrevista.Name = "txtFechaEntrevista"
        Me.txtFechaEntrevista.NonAutoSizeHeight = 21
        Me.txtFechaEntrevista.Size = New System.Drawing.Size(108, 21)
        Me.txtFechaEntrevista.TabIndex = 48
        Me.txtFechaEntrevista.Value = New Date(2020, 7, 27, 0, 0, 0, 0)
        '
        'txtPersonaAtendera
        '
        Me.txtPersonaAtendera.Location = New System.Drawing.Point(359, 70)
        Me.txtPersonaAtendera.Name = "txtPersonaAtendera"
        Me.txtPersonaAtendera.Size = New System.Drawing.Size(408, 21)
        Me.txtPersonaAtendera.TabIndex = 50
        '
        'lblPersonaAtendera
        '
        Me.lblPersonaAtendera.Location = New System.Drawing.Point(111, 70)
        Me.lblPersonaAtendera.Name = "lblPersonaAtendera"
        Me.lblPersonaAtendera.Size = New System.Drawing.Size(136, 20)
        Me.lblPersonaAtendera.TabIndex = 49
        Me.lblPersonaAtendera.Text = "Persona que los atenderá"
        '
        'lblFechaEntrevista
        '
        Me.lblFechaEntrevista.Location = New System.Drawing.Point(111, 31)
        Me.lblFechaEntrevista.Name = "lblFechaEntrevista"
        Me.lblFechaEntrevista.Size = New System.Drawing.Size(254, 18)
        Me.lblFechaEntrevista.TabIndex = 47
        Me.lblFechaEntrevista.Text = "Fecha asiganada para entrevista de bienvenida "
        '
        'checkAceptado
        '
        Me.checkAceptado.Location = New System.Drawing.Point(12, 29)
        Me.checkAceptado.Name = "checkAceptado"
        Me.checkAceptado.Size = New System.Drawing.Size(93, 20)
        Me.checkAceptado.TabIndex = 46
        Me.checkAceptado.Text = "Aceptado"
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 598)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(991, 75)
        Me.cPanelAcciones.TabIndex = 43
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(426, 41)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(426, 24)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Text = "lblAccion"
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(93, 4)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 45
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 4)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 44
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(991, 598)
        Me.UltraTabControl1.TabIndex = 0
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "PASO 1"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "PASO 2"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "PASO 3"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "PASO 4"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(987, 572)
        '
        'Vw_Consulta_GruposTableAdapter
        '
        Me.Vw_Consulta_GruposTableAdapter.ClearBeforeFill = True
        '
        'Medios_PublicitariosTableAdapter
        '
        Me.Medios_PublicitariosTableAdapter.ClearBeforeFill = True
        '
        'frmAdmisionesAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 673)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.KeyPreview = True
        Me.Name = "frmAdmisionesAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PROCESO DE ADMISIÓN"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.checkHermanos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaMedios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MediosPublicitariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaFormaReunionPaso1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaAsignadaPaso1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtrosComentarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColegioProsedencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwConsultaGruposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaNac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreAlumno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDPIEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDPIMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDPIPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombrePadre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.txtFechaExamenAdmision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotasPaso2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPanelDatosRecibo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanelDatosRecibo.ResumeLayout(False)
        Me.cPanelDatosRecibo.PerformLayout()
        CType(Me.txtFechaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoRecibo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPanelEntregaRequisitos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanelEntregaRequisitos.ResumeLayout(False)
        Me.cPanelEntregaRequisitos.PerformLayout()
        CType(Me.txtFechaCertificadoNac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaHojaSolicitudLlena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkFormularioReferencias2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkFormularioDesarollo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPanelEntregaInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanelEntregaInfo.ResumeLayout(False)
        Me.cPanelEntregaInfo.PerformLayout()
        CType(Me.txtFechaHojaSolicitudIngreso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaCuotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkFormularioReferencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkFormularioDesarollo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacionesReunionPaso2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.txtNotasPaso3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPanelPapeleriaRecibida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanelPapeleriaRecibida.ResumeLayout(False)
        CType(Me.checkCartaAceptacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkInformeConductaColegioAnterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkFotografiaReciente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkSolvenciaColegioAnterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkInformeCalificaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkCertificadoMedico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkCertificadoNac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkDPIEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkDPIMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkDPIPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResultadosPruebas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.txtNotasPaso4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPanelResultados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanelResultados.ResumeLayout(False)
        Me.cPanelResultados.PerformLayout()
        CType(Me.txtFechaEntrevista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersonaAtendera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkAceptado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
