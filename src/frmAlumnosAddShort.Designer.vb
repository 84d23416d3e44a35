<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlumnosAddShort
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.ListaGenero = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.SoporteGeneroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.lblViveCon = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaResponsables = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Soporte_ResponsablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblGenero = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaUltimaAct = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaUltimaAct = New Infragistics.Win.Misc.UltraLabel()
        Me.grpDatosMedicos = New Infragistics.Win.Misc.UltraGroupBox()
        Me.ListaMedicamentos = New Infragistics.Win.UltraWinListView.UltraListView()
        Me.ListaEnfermedades = New Infragistics.Win.UltraWinListView.UltraListView()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEnfermedadesPadecidas = New Infragistics.Win.Misc.UltraLabel()
        Me.btnVerDocumento = New Infragistics.Win.Misc.UltraButton()
        Me.txtDocumentoEmergencia = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.btnCargarScanDocumento = New Infragistics.Win.Misc.UltraButton()
        Me.txtTelefonoEmergencia = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTelefonoEmergencia = New Infragistics.Win.Misc.UltraLabel()
        Me.txtAfiliacionEmergencia = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblAfiliacionEmergencia = New Infragistics.Win.Misc.UltraLabel()
        Me.txtServicioEmergencia = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblServicioEmergencia = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaTiposSangre = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Soporte_Tipos_SangreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblTipoSangre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtHospitalTraslado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblHospital = New Infragistics.Win.Misc.UltraLabel()
        Me.txtDireccionMedico = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDireccionMedico = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTelefonoMedico = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTelefonoMedico = New Infragistics.Win.Misc.UltraLabel()
        Me.txtNombreMedico = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblNombreMedico = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaNacionalidades = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.NacionalidadesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.lblNacionalidad = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaReligiones = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.ReligionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblReligion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnCargarFotografia = New Infragistics.Win.Misc.UltraButton()
        Me.txtEmail = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmail = New Infragistics.Win.Misc.UltraLabel()
        Me.txtResidencia = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblRecidencia = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaNac = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaNac = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFoto = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.txtApellidos = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblApellidos = New Infragistics.Win.Misc.UltraLabel()
        Me.txtNombres = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblNombres = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodFamilia = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCodFamilia = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodigoAlterno = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCodigoAlterno = New Infragistics.Win.Misc.UltraLabel()
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.btnBuscarFamilia = New Infragistics.Win.Misc.UltraButton()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.NacionalidadesTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.NacionalidadesTableAdapter()
        Me.ReligionesTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ReligionesTableAdapter()
        Me.Soporte_Tipos_SangreTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_Tipos_SangreTableAdapter()
        Me.Soporte_ResponsablesTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_ResponsablesTableAdapter()
        Me.Soporte_GeneroTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_GeneroTableAdapter()
        Me.lblModalidad = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaModalidades = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Soporte_ModalidadesTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_ModalidadesTableAdapter()
        Me.Soporte_ModalidadesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.ListaGenero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteGeneroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaResponsables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_ResponsablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaUltimaAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDatosMedicos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDatosMedicos.SuspendLayout()
        CType(Me.ListaMedicamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEnfermedades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoEmergencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAfiliacionEmergencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServicioEmergencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaTiposSangre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_Tipos_SangreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHospitalTraslado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccionMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaNacionalidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NacionalidadesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaReligiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReligionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtResidencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaNac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApellidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoAlterno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        CType(Me.ListaModalidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_ModalidadesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.ListaModalidades)
        Me.cPanel.ClientArea.Controls.Add(Me.lblModalidad)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaGenero)
        Me.cPanel.ClientArea.Controls.Add(Me.lblViveCon)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaResponsables)
        Me.cPanel.ClientArea.Controls.Add(Me.lblGenero)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaUltimaAct)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaUltimaAct)
        Me.cPanel.ClientArea.Controls.Add(Me.grpDatosMedicos)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaNacionalidades)
        Me.cPanel.ClientArea.Controls.Add(Me.lblNacionalidad)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaReligiones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblReligion)
        Me.cPanel.ClientArea.Controls.Add(Me.btnCargarFotografia)
        Me.cPanel.ClientArea.Controls.Add(Me.txtEmail)
        Me.cPanel.ClientArea.Controls.Add(Me.lblEmail)
        Me.cPanel.ClientArea.Controls.Add(Me.txtResidencia)
        Me.cPanel.ClientArea.Controls.Add(Me.lblRecidencia)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaNac)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaNac)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFoto)
        Me.cPanel.ClientArea.Controls.Add(Me.txtApellidos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblApellidos)
        Me.cPanel.ClientArea.Controls.Add(Me.txtNombres)
        Me.cPanel.ClientArea.Controls.Add(Me.lblNombres)
        Me.cPanel.ClientArea.Controls.Add(Me.txtCodFamilia)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCodFamilia)
        Me.cPanel.ClientArea.Controls.Add(Me.txtCodigoAlterno)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCodigoAlterno)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(1211, 767)
        Me.cPanel.TabIndex = 0
        '
        'ListaGenero
        '
        Me.ListaGenero.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaGenero.DataSource = Me.SoporteGeneroBindingSource
        Me.ListaGenero.DisplayMember = "genero_dsc"
        Me.ListaGenero.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaGenero.Location = New System.Drawing.Point(946, 95)
        Me.ListaGenero.Name = "ListaGenero"
        Me.ListaGenero.Size = New System.Drawing.Size(239, 21)
        Me.ListaGenero.TabIndex = 14
        Me.ListaGenero.ValueMember = "genero_id"
        '
        'SoporteGeneroBindingSource
        '
        Me.SoporteGeneroBindingSource.DataMember = "Soporte_Genero"
        Me.SoporteGeneroBindingSource.DataSource = Me.SoporteDS
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblViveCon
        '
        Me.lblViveCon.Location = New System.Drawing.Point(870, 129)
        Me.lblViveCon.Name = "lblViveCon"
        Me.lblViveCon.Size = New System.Drawing.Size(57, 23)
        Me.lblViveCon.TabIndex = 17
        Me.lblViveCon.Text = "Vive con:"
        '
        'ListaResponsables
        '
        Me.ListaResponsables.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaResponsables.DataSource = Me.Soporte_ResponsablesBindingSource
        Me.ListaResponsables.DisplayMember = "responable_dsc"
        Me.ListaResponsables.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaResponsables.Location = New System.Drawing.Point(946, 129)
        Me.ListaResponsables.Name = "ListaResponsables"
        Me.ListaResponsables.Size = New System.Drawing.Size(239, 21)
        Me.ListaResponsables.TabIndex = 18
        Me.ListaResponsables.ValueMember = "id_responsable"
        '
        'Soporte_ResponsablesBindingSource
        '
        Me.Soporte_ResponsablesBindingSource.DataMember = "Soporte_Responsables"
        Me.Soporte_ResponsablesBindingSource.DataSource = Me.SoporteDS
        '
        'lblGenero
        '
        Me.lblGenero.Location = New System.Drawing.Point(870, 93)
        Me.lblGenero.Name = "lblGenero"
        Me.lblGenero.Size = New System.Drawing.Size(57, 23)
        Me.lblGenero.TabIndex = 13
        Me.lblGenero.Text = "Género:"
        '
        'txtFechaUltimaAct
        '
        Me.txtFechaUltimaAct.DateButtons.Add(DateButton1)
        Me.txtFechaUltimaAct.Enabled = False
        Me.txtFechaUltimaAct.Location = New System.Drawing.Point(21, 239)
        Me.txtFechaUltimaAct.Name = "txtFechaUltimaAct"
        Me.txtFechaUltimaAct.NonAutoSizeHeight = 21
        Me.txtFechaUltimaAct.Size = New System.Drawing.Size(121, 21)
        Me.txtFechaUltimaAct.TabIndex = 37
        Me.txtFechaUltimaAct.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'lblFechaUltimaAct
        '
        Me.lblFechaUltimaAct.Location = New System.Drawing.Point(23, 210)
        Me.lblFechaUltimaAct.Name = "lblFechaUltimaAct"
        Me.lblFechaUltimaAct.Size = New System.Drawing.Size(123, 23)
        Me.lblFechaUltimaAct.TabIndex = 36
        Me.lblFechaUltimaAct.Text = "Última Actualización:"
        '
        'grpDatosMedicos
        '
        Me.grpDatosMedicos.Controls.Add(Me.ListaMedicamentos)
        Me.grpDatosMedicos.Controls.Add(Me.ListaEnfermedades)
        Me.grpDatosMedicos.Controls.Add(Me.UltraLabel1)
        Me.grpDatosMedicos.Controls.Add(Me.lblEnfermedadesPadecidas)
        Me.grpDatosMedicos.Controls.Add(Me.btnVerDocumento)
        Me.grpDatosMedicos.Controls.Add(Me.txtDocumentoEmergencia)
        Me.grpDatosMedicos.Controls.Add(Me.btnCargarScanDocumento)
        Me.grpDatosMedicos.Controls.Add(Me.txtTelefonoEmergencia)
        Me.grpDatosMedicos.Controls.Add(Me.lblTelefonoEmergencia)
        Me.grpDatosMedicos.Controls.Add(Me.txtAfiliacionEmergencia)
        Me.grpDatosMedicos.Controls.Add(Me.lblAfiliacionEmergencia)
        Me.grpDatosMedicos.Controls.Add(Me.txtServicioEmergencia)
        Me.grpDatosMedicos.Controls.Add(Me.lblServicioEmergencia)
        Me.grpDatosMedicos.Controls.Add(Me.ListaTiposSangre)
        Me.grpDatosMedicos.Controls.Add(Me.lblTipoSangre)
        Me.grpDatosMedicos.Controls.Add(Me.txtHospitalTraslado)
        Me.grpDatosMedicos.Controls.Add(Me.lblHospital)
        Me.grpDatosMedicos.Controls.Add(Me.txtDireccionMedico)
        Me.grpDatosMedicos.Controls.Add(Me.lblDireccionMedico)
        Me.grpDatosMedicos.Controls.Add(Me.txtTelefonoMedico)
        Me.grpDatosMedicos.Controls.Add(Me.lblTelefonoMedico)
        Me.grpDatosMedicos.Controls.Add(Me.txtNombreMedico)
        Me.grpDatosMedicos.Controls.Add(Me.lblNombreMedico)
        Me.grpDatosMedicos.Location = New System.Drawing.Point(163, 193)
        Me.grpDatosMedicos.Name = "grpDatosMedicos"
        Me.grpDatosMedicos.Size = New System.Drawing.Size(1036, 493)
        Me.grpDatosMedicos.TabIndex = 19
        Me.grpDatosMedicos.Text = "Datos Médicos Preliminares"
        '
        'ListaMedicamentos
        '
        Me.ListaMedicamentos.Location = New System.Drawing.Point(368, 190)
        Me.ListaMedicamentos.Name = "ListaMedicamentos"
        Me.ListaMedicamentos.Size = New System.Drawing.Size(350, 297)
        Me.ListaMedicamentos.TabIndex = 46
        Me.ListaMedicamentos.Text = "UltraListView2"
        Me.ListaMedicamentos.View = Infragistics.Win.UltraWinListView.UltraListViewStyle.List
        Me.ListaMedicamentos.ViewSettingsList.CheckBoxStyle = Infragistics.Win.UltraWinListView.CheckBoxStyle.CheckBox
        '
        'ListaEnfermedades
        '
        Me.ListaEnfermedades.Location = New System.Drawing.Point(11, 190)
        Me.ListaEnfermedades.Name = "ListaEnfermedades"
        Me.ListaEnfermedades.Size = New System.Drawing.Size(350, 297)
        Me.ListaEnfermedades.TabIndex = 45
        Me.ListaEnfermedades.Text = "UltraListView1"
        Me.ListaEnfermedades.View = Infragistics.Win.UltraWinListView.UltraListViewStyle.List
        Me.ListaEnfermedades.ViewSettingsList.CheckBoxStyle = Infragistics.Win.UltraWinListView.CheckBoxStyle.CheckBox
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(368, 169)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(127, 23)
        Me.UltraLabel1.TabIndex = 44
        Me.UltraLabel1.Text = "Medicamentos:"
        '
        'lblEnfermedadesPadecidas
        '
        Me.lblEnfermedadesPadecidas.Location = New System.Drawing.Point(11, 169)
        Me.lblEnfermedadesPadecidas.Name = "lblEnfermedadesPadecidas"
        Me.lblEnfermedadesPadecidas.Size = New System.Drawing.Size(127, 23)
        Me.lblEnfermedadesPadecidas.TabIndex = 43
        Me.lblEnfermedadesPadecidas.Text = "Enfermedades :"
        '
        'btnVerDocumento
        '
        Me.btnVerDocumento.Location = New System.Drawing.Point(817, 54)
        Me.btnVerDocumento.Name = "btnVerDocumento"
        Me.btnVerDocumento.Size = New System.Drawing.Size(119, 23)
        Me.btnVerDocumento.TabIndex = 42
        Me.btnVerDocumento.Text = "Ver Documento"
        '
        'txtDocumentoEmergencia
        '
        Me.txtDocumentoEmergencia.BorderShadowColor = System.Drawing.Color.Empty
        Me.txtDocumentoEmergencia.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDocumentoEmergencia.Location = New System.Drawing.Point(737, 84)
        Me.txtDocumentoEmergencia.Name = "txtDocumentoEmergencia"
        Me.txtDocumentoEmergencia.Size = New System.Drawing.Size(277, 403)
        Me.txtDocumentoEmergencia.TabIndex = 41
        '
        'btnCargarScanDocumento
        '
        Me.btnCargarScanDocumento.Location = New System.Drawing.Point(817, 25)
        Me.btnCargarScanDocumento.Name = "btnCargarScanDocumento"
        Me.btnCargarScanDocumento.Size = New System.Drawing.Size(119, 23)
        Me.btnCargarScanDocumento.TabIndex = 40
        Me.btnCargarScanDocumento.Text = "Cargar Documento"
        '
        'txtTelefonoEmergencia
        '
        Me.txtTelefonoEmergencia.Location = New System.Drawing.Point(144, 141)
        Me.txtTelefonoEmergencia.Name = "txtTelefonoEmergencia"
        Me.txtTelefonoEmergencia.Size = New System.Drawing.Size(219, 21)
        Me.txtTelefonoEmergencia.TabIndex = 35
        '
        'lblTelefonoEmergencia
        '
        Me.lblTelefonoEmergencia.Location = New System.Drawing.Point(11, 140)
        Me.lblTelefonoEmergencia.Name = "lblTelefonoEmergencia"
        Me.lblTelefonoEmergencia.Size = New System.Drawing.Size(127, 23)
        Me.lblTelefonoEmergencia.TabIndex = 34
        Me.lblTelefonoEmergencia.Text = "Teléfono:"
        '
        'txtAfiliacionEmergencia
        '
        Me.txtAfiliacionEmergencia.Location = New System.Drawing.Point(439, 116)
        Me.txtAfiliacionEmergencia.Name = "txtAfiliacionEmergencia"
        Me.txtAfiliacionEmergencia.Size = New System.Drawing.Size(247, 21)
        Me.txtAfiliacionEmergencia.TabIndex = 33
        '
        'lblAfiliacionEmergencia
        '
        Me.lblAfiliacionEmergencia.Location = New System.Drawing.Point(368, 114)
        Me.lblAfiliacionEmergencia.Name = "lblAfiliacionEmergencia"
        Me.lblAfiliacionEmergencia.Size = New System.Drawing.Size(58, 23)
        Me.lblAfiliacionEmergencia.TabIndex = 32
        Me.lblAfiliacionEmergencia.Text = "Afiliación:"
        '
        'txtServicioEmergencia
        '
        Me.txtServicioEmergencia.Location = New System.Drawing.Point(144, 114)
        Me.txtServicioEmergencia.Name = "txtServicioEmergencia"
        Me.txtServicioEmergencia.Size = New System.Drawing.Size(219, 21)
        Me.txtServicioEmergencia.TabIndex = 31
        '
        'lblServicioEmergencia
        '
        Me.lblServicioEmergencia.Location = New System.Drawing.Point(11, 113)
        Me.lblServicioEmergencia.Name = "lblServicioEmergencia"
        Me.lblServicioEmergencia.Size = New System.Drawing.Size(127, 23)
        Me.lblServicioEmergencia.TabIndex = 30
        Me.lblServicioEmergencia.Text = "Servicio de Emergencia:"
        '
        'ListaTiposSangre
        '
        Me.ListaTiposSangre.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaTiposSangre.DataSource = Me.Soporte_Tipos_SangreBindingSource
        Me.ListaTiposSangre.DisplayMember = "tipo_sangre"
        Me.ListaTiposSangre.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaTiposSangre.Location = New System.Drawing.Point(439, 86)
        Me.ListaTiposSangre.Name = "ListaTiposSangre"
        Me.ListaTiposSangre.Size = New System.Drawing.Size(247, 21)
        Me.ListaTiposSangre.TabIndex = 29
        Me.ListaTiposSangre.ValueMember = "tipo_sangre"
        '
        'Soporte_Tipos_SangreBindingSource
        '
        Me.Soporte_Tipos_SangreBindingSource.DataMember = "Soporte_Tipos_Sangre"
        Me.Soporte_Tipos_SangreBindingSource.DataSource = Me.SoporteDS
        '
        'lblTipoSangre
        '
        Me.lblTipoSangre.Location = New System.Drawing.Point(368, 85)
        Me.lblTipoSangre.Name = "lblTipoSangre"
        Me.lblTipoSangre.Size = New System.Drawing.Size(78, 23)
        Me.lblTipoSangre.TabIndex = 28
        Me.lblTipoSangre.Text = "Tipo Sangre:"
        '
        'txtHospitalTraslado
        '
        Me.txtHospitalTraslado.Location = New System.Drawing.Point(144, 84)
        Me.txtHospitalTraslado.Name = "txtHospitalTraslado"
        Me.txtHospitalTraslado.Size = New System.Drawing.Size(219, 21)
        Me.txtHospitalTraslado.TabIndex = 27
        '
        'lblHospital
        '
        Me.lblHospital.Location = New System.Drawing.Point(11, 84)
        Me.lblHospital.Name = "lblHospital"
        Me.lblHospital.Size = New System.Drawing.Size(112, 23)
        Me.lblHospital.TabIndex = 26
        Me.lblHospital.Text = "Hospital Traslado:"
        '
        'txtDireccionMedico
        '
        Me.txtDireccionMedico.Location = New System.Drawing.Point(144, 57)
        Me.txtDireccionMedico.Name = "txtDireccionMedico"
        Me.txtDireccionMedico.Size = New System.Drawing.Size(542, 21)
        Me.txtDireccionMedico.TabIndex = 25
        '
        'lblDireccionMedico
        '
        Me.lblDireccionMedico.Location = New System.Drawing.Point(11, 57)
        Me.lblDireccionMedico.Name = "lblDireccionMedico"
        Me.lblDireccionMedico.Size = New System.Drawing.Size(112, 23)
        Me.lblDireccionMedico.TabIndex = 24
        Me.lblDireccionMedico.Text = "Dirección Clínica:"
        '
        'txtTelefonoMedico
        '
        Me.txtTelefonoMedico.Location = New System.Drawing.Point(439, 30)
        Me.txtTelefonoMedico.Name = "txtTelefonoMedico"
        Me.txtTelefonoMedico.Size = New System.Drawing.Size(247, 21)
        Me.txtTelefonoMedico.TabIndex = 23
        '
        'lblTelefonoMedico
        '
        Me.lblTelefonoMedico.Location = New System.Drawing.Point(368, 30)
        Me.lblTelefonoMedico.Name = "lblTelefonoMedico"
        Me.lblTelefonoMedico.Size = New System.Drawing.Size(57, 23)
        Me.lblTelefonoMedico.TabIndex = 22
        Me.lblTelefonoMedico.Text = "Teléfono:"
        '
        'txtNombreMedico
        '
        Me.txtNombreMedico.Location = New System.Drawing.Point(144, 30)
        Me.txtNombreMedico.Name = "txtNombreMedico"
        Me.txtNombreMedico.Size = New System.Drawing.Size(219, 21)
        Me.txtNombreMedico.TabIndex = 21
        '
        'lblNombreMedico
        '
        Me.lblNombreMedico.Location = New System.Drawing.Point(11, 30)
        Me.lblNombreMedico.Name = "lblNombreMedico"
        Me.lblNombreMedico.Size = New System.Drawing.Size(112, 23)
        Me.lblNombreMedico.TabIndex = 20
        Me.lblNombreMedico.Text = "Nombre del Médico:"
        '
        'ListaNacionalidades
        '
        Me.ListaNacionalidades.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaNacionalidades.DataSource = Me.NacionalidadesBindingSource
        Me.ListaNacionalidades.DisplayMember = "nacionalidad_dsc"
        Me.ListaNacionalidades.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaNacionalidades.Location = New System.Drawing.Point(946, 55)
        Me.ListaNacionalidades.Name = "ListaNacionalidades"
        Me.ListaNacionalidades.Size = New System.Drawing.Size(240, 21)
        Me.ListaNacionalidades.TabIndex = 18
        Me.ListaNacionalidades.ValueMember = "nacionalidad_id"
        '
        'NacionalidadesBindingSource
        '
        Me.NacionalidadesBindingSource.DataMember = "Nacionalidades"
        Me.NacionalidadesBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblNacionalidad
        '
        Me.lblNacionalidad.Location = New System.Drawing.Point(870, 55)
        Me.lblNacionalidad.Name = "lblNacionalidad"
        Me.lblNacionalidad.Size = New System.Drawing.Size(78, 23)
        Me.lblNacionalidad.TabIndex = 17
        Me.lblNacionalidad.Text = "Nacionalidad:"
        '
        'ListaReligiones
        '
        Me.ListaReligiones.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaReligiones.DataSource = Me.ReligionesBindingSource
        Me.ListaReligiones.DisplayMember = "religion_dsc"
        Me.ListaReligiones.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaReligiones.Location = New System.Drawing.Point(946, 17)
        Me.ListaReligiones.Name = "ListaReligiones"
        Me.ListaReligiones.Size = New System.Drawing.Size(240, 21)
        Me.ListaReligiones.TabIndex = 16
        Me.ListaReligiones.ValueMember = "religion_id"
        '
        'ReligionesBindingSource
        '
        Me.ReligionesBindingSource.DataMember = "Religiones"
        Me.ReligionesBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'lblReligion
        '
        Me.lblReligion.Location = New System.Drawing.Point(870, 19)
        Me.lblReligion.Name = "lblReligion"
        Me.lblReligion.Size = New System.Drawing.Size(57, 23)
        Me.lblReligion.TabIndex = 15
        Me.lblReligion.Text = "Religión:"
        '
        'btnCargarFotografia
        '
        Me.btnCargarFotografia.Location = New System.Drawing.Point(23, 162)
        Me.btnCargarFotografia.Name = "btnCargarFotografia"
        Me.btnCargarFotografia.Size = New System.Drawing.Size(119, 23)
        Me.btnCargarFotografia.TabIndex = 39
        Me.btnCargarFotografia.Text = "Cargar Fotografía"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(602, 93)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(253, 21)
        Me.txtEmail.TabIndex = 12
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(528, 93)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(56, 23)
        Me.lblEmail.TabIndex = 11
        Me.lblEmail.Text = "Email:"
        '
        'txtResidencia
        '
        Me.txtResidencia.Location = New System.Drawing.Point(272, 129)
        Me.txtResidencia.Name = "txtResidencia"
        Me.txtResidencia.Size = New System.Drawing.Size(583, 21)
        Me.txtResidencia.TabIndex = 16
        '
        'lblRecidencia
        '
        Me.lblRecidencia.Location = New System.Drawing.Point(163, 129)
        Me.lblRecidencia.Name = "lblRecidencia"
        Me.lblRecidencia.Size = New System.Drawing.Size(68, 23)
        Me.lblRecidencia.TabIndex = 15
        Me.lblRecidencia.Text = "Residencia:"
        '
        'txtFechaNac
        '
        Me.txtFechaNac.DateButtons.Add(DateButton2)
        Me.txtFechaNac.Location = New System.Drawing.Point(272, 93)
        Me.txtFechaNac.Name = "txtFechaNac"
        Me.txtFechaNac.NonAutoSizeHeight = 21
        Me.txtFechaNac.Size = New System.Drawing.Size(121, 21)
        Me.txtFechaNac.TabIndex = 10
        Me.txtFechaNac.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'lblFechaNac
        '
        Me.lblFechaNac.Location = New System.Drawing.Point(163, 93)
        Me.lblFechaNac.Name = "lblFechaNac"
        Me.lblFechaNac.Size = New System.Drawing.Size(103, 23)
        Me.lblFechaNac.TabIndex = 9
        Me.lblFechaNac.Text = "Fecha Nacimiento:"
        '
        'txtFoto
        '
        Me.txtFoto.BorderShadowColor = System.Drawing.Color.Empty
        Me.txtFoto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtFoto.Location = New System.Drawing.Point(12, 12)
        Me.txtFoto.Name = "txtFoto"
        Me.txtFoto.Size = New System.Drawing.Size(145, 144)
        Me.txtFoto.TabIndex = 38
        '
        'txtApellidos
        '
        Me.txtApellidos.Location = New System.Drawing.Point(602, 57)
        Me.txtApellidos.Name = "txtApellidos"
        Me.txtApellidos.Size = New System.Drawing.Size(253, 21)
        Me.txtApellidos.TabIndex = 8
        '
        'lblApellidos
        '
        Me.lblApellidos.Location = New System.Drawing.Point(528, 57)
        Me.lblApellidos.Name = "lblApellidos"
        Me.lblApellidos.Size = New System.Drawing.Size(57, 23)
        Me.lblApellidos.TabIndex = 7
        Me.lblApellidos.Text = "Apellidos:"
        '
        'txtNombres
        '
        Me.txtNombres.Location = New System.Drawing.Point(272, 57)
        Me.txtNombres.Name = "txtNombres"
        Me.txtNombres.Size = New System.Drawing.Size(252, 21)
        Me.txtNombres.TabIndex = 6
        '
        'lblNombres
        '
        Me.lblNombres.Location = New System.Drawing.Point(163, 57)
        Me.lblNombres.Name = "lblNombres"
        Me.lblNombres.Size = New System.Drawing.Size(59, 23)
        Me.lblNombres.TabIndex = 5
        Me.lblNombres.Text = "Nombres:"
        '
        'txtCodFamilia
        '
        Me.txtCodFamilia.Enabled = False
        Me.txtCodFamilia.Location = New System.Drawing.Point(602, 21)
        Me.txtCodFamilia.Name = "txtCodFamilia"
        Me.txtCodFamilia.Size = New System.Drawing.Size(253, 21)
        Me.txtCodFamilia.TabIndex = 4
        '
        'lblCodFamilia
        '
        Me.lblCodFamilia.Location = New System.Drawing.Point(528, 21)
        Me.lblCodFamilia.Name = "lblCodFamilia"
        Me.lblCodFamilia.Size = New System.Drawing.Size(54, 15)
        Me.lblCodFamilia.TabIndex = 3
        Me.lblCodFamilia.Text = "Familia"
        '
        'txtCodigoAlterno
        '
        Me.txtCodigoAlterno.Location = New System.Drawing.Point(272, 21)
        Me.txtCodigoAlterno.Name = "txtCodigoAlterno"
        Me.txtCodigoAlterno.Size = New System.Drawing.Size(252, 21)
        Me.txtCodigoAlterno.TabIndex = 2
        '
        'lblCodigoAlterno
        '
        Me.lblCodigoAlterno.Location = New System.Drawing.Point(163, 21)
        Me.lblCodigoAlterno.Name = "lblCodigoAlterno"
        Me.lblCodigoAlterno.Size = New System.Drawing.Size(88, 15)
        Me.lblCodigoAlterno.TabIndex = 1
        Me.lblCodigoAlterno.Text = "Código Alterno"
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarFamilia)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 692)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(1211, 75)
        Me.cPanelAcciones.TabIndex = 40
        '
        'btnBuscarFamilia
        '
        Me.btnBuscarFamilia.Location = New System.Drawing.Point(174, 5)
        Me.btnBuscarFamilia.Name = "btnBuscarFamilia"
        Me.btnBuscarFamilia.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarFamilia.TabIndex = 43
        Me.btnBuscarFamilia.Text = "Familias (F3)"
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
        Me.btnSalir.TabIndex = 42
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 4)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 41
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'NacionalidadesTableAdapter
        '
        Me.NacionalidadesTableAdapter.ClearBeforeFill = True
        '
        'ReligionesTableAdapter
        '
        Me.ReligionesTableAdapter.ClearBeforeFill = True
        '
        'Soporte_Tipos_SangreTableAdapter
        '
        Me.Soporte_Tipos_SangreTableAdapter.ClearBeforeFill = True
        '
        'Soporte_ResponsablesTableAdapter
        '
        Me.Soporte_ResponsablesTableAdapter.ClearBeforeFill = True
        '
        'Soporte_GeneroTableAdapter
        '
        Me.Soporte_GeneroTableAdapter.ClearBeforeFill = True
        '
        'lblModalidad
        '
        Me.lblModalidad.Location = New System.Drawing.Point(23, 277)
        Me.lblModalidad.Name = "lblModalidad"
        Me.lblModalidad.Size = New System.Drawing.Size(123, 23)
        Me.lblModalidad.TabIndex = 40
        Me.lblModalidad.Text = "Modalidad"
        '
        'ListaModalidades
        '
        Me.ListaModalidades.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaModalidades.DataSource = Me.Soporte_ModalidadesBindingSource
        Me.ListaModalidades.DisplayMember = "modalidad_dsc"
        Me.ListaModalidades.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaModalidades.Location = New System.Drawing.Point(21, 302)
        Me.ListaModalidades.Name = "ListaModalidades"
        Me.ListaModalidades.Size = New System.Drawing.Size(136, 21)
        Me.ListaModalidades.TabIndex = 41
        Me.ListaModalidades.ValueMember = "modalidad_id"
        '
        'Soporte_ModalidadesTableAdapter
        '
        Me.Soporte_ModalidadesTableAdapter.ClearBeforeFill = True
        '
        'Soporte_ModalidadesBindingSource
        '
        Me.Soporte_ModalidadesBindingSource.DataMember = "Soporte_Modalidades"
        Me.Soporte_ModalidadesBindingSource.DataSource = Me.SoporteDS
        '
        'frmAlumnosAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1211, 767)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.Controls.Add(Me.cPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmAlumnosAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ALUMNOS"
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.ListaGenero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteGeneroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaResponsables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_ResponsablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaUltimaAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDatosMedicos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDatosMedicos.ResumeLayout(False)
        Me.grpDatosMedicos.PerformLayout()
        CType(Me.ListaMedicamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEnfermedades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoEmergencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAfiliacionEmergencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServicioEmergencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaTiposSangre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_Tipos_SangreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHospitalTraslado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccionMedico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoMedico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreMedico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaNacionalidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NacionalidadesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaReligiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReligionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResidencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaNac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApellidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoAlterno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        CType(Me.ListaModalidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_ModalidadesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtCodFamilia As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCodFamilia As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodigoAlterno As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCodigoAlterno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaNac As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaNac As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFoto As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents txtApellidos As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblApellidos As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNombres As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNombres As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarFamilia As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtResidencia As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblRecidencia As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmail As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEmail As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCargarFotografia As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ListaNacionalidades As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblNacionalidad As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaReligiones As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblReligion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpDatosMedicos As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtFechaUltimaAct As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaUltimaAct As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTelefonoEmergencia As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTelefonoEmergencia As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtAfiliacionEmergencia As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAfiliacionEmergencia As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtServicioEmergencia As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblServicioEmergencia As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaTiposSangre As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblTipoSangre As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtHospitalTraslado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblHospital As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDireccionMedico As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDireccionMedico As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTelefonoMedico As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTelefonoMedico As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNombreMedico As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNombreMedico As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Soporte_Tipos_SangreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents Soporte_Tipos_SangreTableAdapter As garsaza.soporteDSTableAdapters.Soporte_Tipos_SangreTableAdapter
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents NacionalidadesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NacionalidadesTableAdapter As garsaza.configuracionGeneralDSTableAdapters.NacionalidadesTableAdapter
    Friend WithEvents ReligionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReligionesTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ReligionesTableAdapter
    Friend WithEvents txtDocumentoEmergencia As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents btnCargarScanDocumento As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnVerDocumento As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEnfermedadesPadecidas As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaMedicamentos As Infragistics.Win.UltraWinListView.UltraListView
    Friend WithEvents ListaEnfermedades As Infragistics.Win.UltraWinListView.UltraListView
    Friend WithEvents lblGenero As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Soporte_ResponsablesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_ResponsablesTableAdapter As garsaza.soporteDSTableAdapters.Soporte_ResponsablesTableAdapter
    Friend WithEvents lblViveCon As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaResponsables As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ListaGenero As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents SoporteGeneroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_GeneroTableAdapter As garsaza.soporteDSTableAdapters.Soporte_GeneroTableAdapter
    Friend WithEvents ListaModalidades As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblModalidad As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Soporte_ModalidadesTableAdapter As garsaza.soporteDSTableAdapters.Soporte_ModalidadesTableAdapter
    Friend WithEvents Soporte_ModalidadesBindingSource As System.Windows.Forms.BindingSource
End Class
