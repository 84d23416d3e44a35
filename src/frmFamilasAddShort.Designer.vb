Partial Class frmFamilasAddShort
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.ListaResponsables = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Soporte_ResponsablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.lblResponsable = New Infragistics.Win.Misc.UltraLabel()
        Me.txtDireccionFactura = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDireccionFactura = New Infragistics.Win.Misc.UltraLabel()
        Me.txtNit = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblNit = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFacturaNombre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblFacturaNombre = New Infragistics.Win.Misc.UltraLabel()
        Me.grpEncargado = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txtDPIEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDPIEncargado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTelefonoCasaEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTelefonoCasaEncargado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmpresaDireccionEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmpresaDireccionEncargado = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaEstadosCivilesEncargado = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Soporte_Estados_CivilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListaProfesionesEncargado = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.ProfesionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.txtEmailEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmailEncargado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtResidenciaEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblResidenciaEncargado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTelefonoEmpresaEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTelefonoEmpresaEncargado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmpresaEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmpresaEncargado = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEstadoCivilEncargado = New Infragistics.Win.Misc.UltraLabel()
        Me.lblProfesionEncargado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCelularEncargado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCelularEncargado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEncargadoNombres = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEncargadoNombres = New Infragistics.Win.Misc.UltraLabel()
        Me.grpMadre = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txtDPIMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDPIMadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmpresaDireccionMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmpresaDireccionMadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTelefonoCasaMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTelefonoCasaMadre = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaEstadosCivilesMadre = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.ListaProfesionesMadre = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.txtEmailMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmailMadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtResidenciaMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblResidenciaMadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTelefonoEmpresaMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTelefonoEmpresaMadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmpresaMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmpresaMadre = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEstadoCivilMadre = New Infragistics.Win.Misc.UltraLabel()
        Me.lblProfesionMadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCelularMadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCelularMadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMadreNombres = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblMadreNombres = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodigoAlterno = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.grpPadre = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txtDPIPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDPIPadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmpresaDireccionPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmpresaDireccionPadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTelefonoCasaPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTelefonoCasaPadre = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaEstadosCivilesPadre = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.ListaProfesionesPadre = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.txtEmailPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmailPadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtResidenciaPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblResidenciaPadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTelefonoEmpresaPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTelefonoEmpresaPadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmpresaPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmpresaPadre = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEstadoCivilPadre = New Infragistics.Win.Misc.UltraLabel()
        Me.lblProfesionPadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCelularPadre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCelularPadre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtPadreNombres = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblPadreNombres = New Infragistics.Win.Misc.UltraLabel()
        Me.lblCodigoAlterno = New Infragistics.Win.Misc.UltraLabel()
        Me.Soporte_Estados_CivilesTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_Estados_CivilesTableAdapter()
        Me.Soporte_ResponsablesTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_ResponsablesTableAdapter()
        Me.ProfesionesTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ProfesionesTableAdapter()
        Me.checkNoMostrarNotas = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.ListaResponsables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_ResponsablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccionFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFacturaNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncargado.SuspendLayout()
        CType(Me.txtDPIEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoCasaEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresaDireccionEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstadosCivilesEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_Estados_CivilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaProfesionesEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfesionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtResidenciaEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoEmpresaEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresaEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelularEncargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEncargadoNombres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMadre.SuspendLayout()
        CType(Me.txtDPIMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresaDireccionMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoCasaMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstadosCivilesMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaProfesionesMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtResidenciaMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoEmpresaMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresaMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelularMadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMadreNombres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoAlterno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPadre.SuspendLayout()
        CType(Me.txtDPIPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresaDireccionPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoCasaPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstadosCivilesPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaProfesionesPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtResidenciaPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoEmpresaPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresaPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelularPadre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPadreNombres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkNoMostrarNotas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 586)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(966, 81)
        Me.cPanelAcciones.TabIndex = 67
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(433, 37)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 71
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(433, 20)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 70
        Me.lblAccion.Text = "lblAccion"
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(93, 6)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 69
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 6)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 68
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.checkNoMostrarNotas)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaResponsables)
        Me.cPanel.ClientArea.Controls.Add(Me.lblResponsable)
        Me.cPanel.ClientArea.Controls.Add(Me.txtDireccionFactura)
        Me.cPanel.ClientArea.Controls.Add(Me.lblDireccionFactura)
        Me.cPanel.ClientArea.Controls.Add(Me.txtNit)
        Me.cPanel.ClientArea.Controls.Add(Me.lblNit)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFacturaNombre)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFacturaNombre)
        Me.cPanel.ClientArea.Controls.Add(Me.grpEncargado)
        Me.cPanel.ClientArea.Controls.Add(Me.grpMadre)
        Me.cPanel.ClientArea.Controls.Add(Me.txtCodigoAlterno)
        Me.cPanel.ClientArea.Controls.Add(Me.grpPadre)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCodigoAlterno)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(966, 586)
        Me.cPanel.TabIndex = 0
        '
        'ListaResponsables
        '
        Me.ListaResponsables.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaResponsables.DataSource = Me.Soporte_ResponsablesBindingSource
        Me.ListaResponsables.DisplayMember = "responable_dsc"
        Me.ListaResponsables.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaResponsables.Location = New System.Drawing.Point(442, 9)
        Me.ListaResponsables.Name = "ListaResponsables"
        Me.ListaResponsables.Size = New System.Drawing.Size(239, 21)
        Me.ListaResponsables.TabIndex = 3
        Me.ListaResponsables.ValueMember = "id_responsable"
        '
        'Soporte_ResponsablesBindingSource
        '
        Me.Soporte_ResponsablesBindingSource.DataMember = "Soporte_Responsables"
        Me.Soporte_ResponsablesBindingSource.DataSource = Me.SoporteDS
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblResponsable
        '
        Me.lblResponsable.Location = New System.Drawing.Point(320, 7)
        Me.lblResponsable.Name = "lblResponsable"
        Me.lblResponsable.Size = New System.Drawing.Size(116, 23)
        Me.lblResponsable.TabIndex = 2
        Me.lblResponsable.Text = "Responsable Cuenta:"
        '
        'txtDireccionFactura
        '
        Me.txtDireccionFactura.Location = New System.Drawing.Point(420, 532)
        Me.txtDireccionFactura.Name = "txtDireccionFactura"
        Me.txtDireccionFactura.Size = New System.Drawing.Size(528, 21)
        Me.txtDireccionFactura.TabIndex = 64
        '
        'lblDireccionFactura
        '
        Me.lblDireccionFactura.Location = New System.Drawing.Point(359, 532)
        Me.lblDireccionFactura.Name = "lblDireccionFactura"
        Me.lblDireccionFactura.Size = New System.Drawing.Size(66, 15)
        Me.lblDireccionFactura.TabIndex = 63
        Me.lblDireccionFactura.Text = "Dirección:"
        '
        'txtNit
        '
        Me.txtNit.Location = New System.Drawing.Point(107, 559)
        Me.txtNit.Name = "txtNit"
        Me.txtNit.Size = New System.Drawing.Size(244, 21)
        Me.txtNit.TabIndex = 66
        '
        'lblNit
        '
        Me.lblNit.Location = New System.Drawing.Point(13, 559)
        Me.lblNit.Name = "lblNit"
        Me.lblNit.Size = New System.Drawing.Size(39, 15)
        Me.lblNit.TabIndex = 65
        Me.lblNit.Text = "Nit:"
        '
        'txtFacturaNombre
        '
        Me.txtFacturaNombre.Location = New System.Drawing.Point(107, 532)
        Me.txtFacturaNombre.Name = "txtFacturaNombre"
        Me.txtFacturaNombre.Size = New System.Drawing.Size(244, 21)
        Me.txtFacturaNombre.TabIndex = 62
        '
        'lblFacturaNombre
        '
        Me.lblFacturaNombre.Location = New System.Drawing.Point(13, 532)
        Me.lblFacturaNombre.Name = "lblFacturaNombre"
        Me.lblFacturaNombre.Size = New System.Drawing.Size(99, 15)
        Me.lblFacturaNombre.TabIndex = 61
        Me.lblFacturaNombre.Text = "Factura Nombre:"
        '
        'grpEncargado
        '
        Me.grpEncargado.Controls.Add(Me.txtDPIEncargado)
        Me.grpEncargado.Controls.Add(Me.lblDPIEncargado)
        Me.grpEncargado.Controls.Add(Me.txtTelefonoCasaEncargado)
        Me.grpEncargado.Controls.Add(Me.lblTelefonoCasaEncargado)
        Me.grpEncargado.Controls.Add(Me.txtEmpresaDireccionEncargado)
        Me.grpEncargado.Controls.Add(Me.lblEmpresaDireccionEncargado)
        Me.grpEncargado.Controls.Add(Me.ListaEstadosCivilesEncargado)
        Me.grpEncargado.Controls.Add(Me.ListaProfesionesEncargado)
        Me.grpEncargado.Controls.Add(Me.txtEmailEncargado)
        Me.grpEncargado.Controls.Add(Me.lblEmailEncargado)
        Me.grpEncargado.Controls.Add(Me.txtResidenciaEncargado)
        Me.grpEncargado.Controls.Add(Me.lblResidenciaEncargado)
        Me.grpEncargado.Controls.Add(Me.txtTelefonoEmpresaEncargado)
        Me.grpEncargado.Controls.Add(Me.lblTelefonoEmpresaEncargado)
        Me.grpEncargado.Controls.Add(Me.txtEmpresaEncargado)
        Me.grpEncargado.Controls.Add(Me.lblEmpresaEncargado)
        Me.grpEncargado.Controls.Add(Me.lblEstadoCivilEncargado)
        Me.grpEncargado.Controls.Add(Me.lblProfesionEncargado)
        Me.grpEncargado.Controls.Add(Me.txtCelularEncargado)
        Me.grpEncargado.Controls.Add(Me.lblCelularEncargado)
        Me.grpEncargado.Controls.Add(Me.txtEncargadoNombres)
        Me.grpEncargado.Controls.Add(Me.lblEncargadoNombres)
        Me.grpEncargado.Location = New System.Drawing.Point(13, 358)
        Me.grpEncargado.Name = "grpEncargado"
        Me.grpEncargado.Size = New System.Drawing.Size(941, 164)
        Me.grpEncargado.TabIndex = 42
        Me.grpEncargado.Text = "ENCARGADO"
        '
        'txtDPIEncargado
        '
        Me.txtDPIEncargado.Location = New System.Drawing.Point(725, 47)
        Me.txtDPIEncargado.Name = "txtDPIEncargado"
        Me.txtDPIEncargado.Size = New System.Drawing.Size(210, 21)
        Me.txtDPIEncargado.TabIndex = 52
        '
        'lblDPIEncargado
        '
        Me.lblDPIEncargado.Location = New System.Drawing.Point(681, 46)
        Me.lblDPIEncargado.Name = "lblDPIEncargado"
        Me.lblDPIEncargado.Size = New System.Drawing.Size(42, 23)
        Me.lblDPIEncargado.TabIndex = 51
        Me.lblDPIEncargado.Text = "DPI:"
        '
        'txtTelefonoCasaEncargado
        '
        Me.txtTelefonoCasaEncargado.Location = New System.Drawing.Point(429, 47)
        Me.txtTelefonoCasaEncargado.Name = "txtTelefonoCasaEncargado"
        Me.txtTelefonoCasaEncargado.Size = New System.Drawing.Size(239, 21)
        Me.txtTelefonoCasaEncargado.TabIndex = 50
        '
        'lblTelefonoCasaEncargado
        '
        Me.lblTelefonoCasaEncargado.Location = New System.Drawing.Point(344, 47)
        Me.lblTelefonoCasaEncargado.Name = "lblTelefonoCasaEncargado"
        Me.lblTelefonoCasaEncargado.Size = New System.Drawing.Size(87, 23)
        Me.lblTelefonoCasaEncargado.TabIndex = 49
        Me.lblTelefonoCasaEncargado.Text = "Teléfono Casa:"
        '
        'txtEmpresaDireccionEncargado
        '
        Me.txtEmpresaDireccionEncargado.Location = New System.Drawing.Point(80, 132)
        Me.txtEmpresaDireccionEncargado.Name = "txtEmpresaDireccionEncargado"
        Me.txtEmpresaDireccionEncargado.Size = New System.Drawing.Size(855, 21)
        Me.txtEmpresaDireccionEncargado.TabIndex = 60
        '
        'lblEmpresaDireccionEncargado
        '
        Me.lblEmpresaDireccionEncargado.Location = New System.Drawing.Point(6, 130)
        Me.lblEmpresaDireccionEncargado.Name = "lblEmpresaDireccionEncargado"
        Me.lblEmpresaDireccionEncargado.Size = New System.Drawing.Size(82, 23)
        Me.lblEmpresaDireccionEncargado.TabIndex = 59
        Me.lblEmpresaDireccionEncargado.Text = "Dir. Empresa:"
        '
        'ListaEstadosCivilesEncargado
        '
        Me.ListaEstadosCivilesEncargado.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaEstadosCivilesEncargado.DataSource = Me.Soporte_Estados_CivilesBindingSource
        Me.ListaEstadosCivilesEncargado.DisplayMember = "estado_civil_dsc"
        Me.ListaEstadosCivilesEncargado.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaEstadosCivilesEncargado.Location = New System.Drawing.Point(738, 162)
        Me.ListaEstadosCivilesEncargado.Name = "ListaEstadosCivilesEncargado"
        Me.ListaEstadosCivilesEncargado.Size = New System.Drawing.Size(174, 21)
        Me.ListaEstadosCivilesEncargado.TabIndex = 54
        Me.ListaEstadosCivilesEncargado.ValueMember = "estado_civil_id"
        Me.ListaEstadosCivilesEncargado.Visible = False
        '
        'Soporte_Estados_CivilesBindingSource
        '
        Me.Soporte_Estados_CivilesBindingSource.DataMember = "Soporte_Estados_Civiles"
        Me.Soporte_Estados_CivilesBindingSource.DataSource = Me.SoporteDS
        '
        'ListaProfesionesEncargado
        '
        Me.ListaProfesionesEncargado.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaProfesionesEncargado.DataSource = Me.ProfesionesBindingSource
        Me.ListaProfesionesEncargado.DisplayMember = "profesion_dsc"
        Me.ListaProfesionesEncargado.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaProfesionesEncargado.Location = New System.Drawing.Point(407, 156)
        Me.ListaProfesionesEncargado.Name = "ListaProfesionesEncargado"
        Me.ListaProfesionesEncargado.Size = New System.Drawing.Size(261, 21)
        Me.ListaProfesionesEncargado.TabIndex = 52
        Me.ListaProfesionesEncargado.ValueMember = "profesion_id"
        Me.ListaProfesionesEncargado.Visible = False
        '
        'ProfesionesBindingSource
        '
        Me.ProfesionesBindingSource.DataMember = "Profesiones"
        Me.ProfesionesBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtEmailEncargado
        '
        Me.txtEmailEncargado.Location = New System.Drawing.Point(725, 21)
        Me.txtEmailEncargado.Name = "txtEmailEncargado"
        Me.txtEmailEncargado.Size = New System.Drawing.Size(210, 21)
        Me.txtEmailEncargado.TabIndex = 46
        '
        'lblEmailEncargado
        '
        Me.lblEmailEncargado.Location = New System.Drawing.Point(681, 21)
        Me.lblEmailEncargado.Name = "lblEmailEncargado"
        Me.lblEmailEncargado.Size = New System.Drawing.Size(56, 23)
        Me.lblEmailEncargado.TabIndex = 45
        Me.lblEmailEncargado.Text = "Email:"
        '
        'txtResidenciaEncargado
        '
        Me.txtResidenciaEncargado.Location = New System.Drawing.Point(80, 76)
        Me.txtResidenciaEncargado.Name = "txtResidenciaEncargado"
        Me.txtResidenciaEncargado.Size = New System.Drawing.Size(855, 21)
        Me.txtResidenciaEncargado.TabIndex = 54
        '
        'lblResidenciaEncargado
        '
        Me.lblResidenciaEncargado.Location = New System.Drawing.Point(6, 76)
        Me.lblResidenciaEncargado.Name = "lblResidenciaEncargado"
        Me.lblResidenciaEncargado.Size = New System.Drawing.Size(68, 23)
        Me.lblResidenciaEncargado.TabIndex = 53
        Me.lblResidenciaEncargado.Text = "Residencia:"
        '
        'txtTelefonoEmpresaEncargado
        '
        Me.txtTelefonoEmpresaEncargado.Location = New System.Drawing.Point(429, 103)
        Me.txtTelefonoEmpresaEncargado.Name = "txtTelefonoEmpresaEncargado"
        Me.txtTelefonoEmpresaEncargado.Size = New System.Drawing.Size(239, 21)
        Me.txtTelefonoEmpresaEncargado.TabIndex = 58
        '
        'lblTelefonoEmpresaEncargado
        '
        Me.lblTelefonoEmpresaEncargado.Location = New System.Drawing.Point(344, 103)
        Me.lblTelefonoEmpresaEncargado.Name = "lblTelefonoEmpresaEncargado"
        Me.lblTelefonoEmpresaEncargado.Size = New System.Drawing.Size(57, 23)
        Me.lblTelefonoEmpresaEncargado.TabIndex = 57
        Me.lblTelefonoEmpresaEncargado.Text = "Teléfono:"
        '
        'txtEmpresaEncargado
        '
        Me.txtEmpresaEncargado.Location = New System.Drawing.Point(80, 103)
        Me.txtEmpresaEncargado.Name = "txtEmpresaEncargado"
        Me.txtEmpresaEncargado.Size = New System.Drawing.Size(258, 21)
        Me.txtEmpresaEncargado.TabIndex = 56
        '
        'lblEmpresaEncargado
        '
        Me.lblEmpresaEncargado.Location = New System.Drawing.Point(6, 103)
        Me.lblEmpresaEncargado.Name = "lblEmpresaEncargado"
        Me.lblEmpresaEncargado.Size = New System.Drawing.Size(59, 23)
        Me.lblEmpresaEncargado.TabIndex = 55
        Me.lblEmpresaEncargado.Text = "Empresa:"
        '
        'lblEstadoCivilEncargado
        '
        Me.lblEstadoCivilEncargado.Location = New System.Drawing.Point(658, 160)
        Me.lblEstadoCivilEncargado.Name = "lblEstadoCivilEncargado"
        Me.lblEstadoCivilEncargado.Size = New System.Drawing.Size(74, 23)
        Me.lblEstadoCivilEncargado.TabIndex = 53
        Me.lblEstadoCivilEncargado.Text = "Estado Civil:"
        Me.lblEstadoCivilEncargado.Visible = False
        '
        'lblProfesionEncargado
        '
        Me.lblProfesionEncargado.Location = New System.Drawing.Point(344, 156)
        Me.lblProfesionEncargado.Name = "lblProfesionEncargado"
        Me.lblProfesionEncargado.Size = New System.Drawing.Size(57, 23)
        Me.lblProfesionEncargado.TabIndex = 51
        Me.lblProfesionEncargado.Text = "Profesión:"
        Me.lblProfesionEncargado.Visible = False
        '
        'txtCelularEncargado
        '
        Me.txtCelularEncargado.Location = New System.Drawing.Point(80, 49)
        Me.txtCelularEncargado.Name = "txtCelularEncargado"
        Me.txtCelularEncargado.Size = New System.Drawing.Size(258, 21)
        Me.txtCelularEncargado.TabIndex = 48
        '
        'lblCelularEncargado
        '
        Me.lblCelularEncargado.Location = New System.Drawing.Point(6, 49)
        Me.lblCelularEncargado.Name = "lblCelularEncargado"
        Me.lblCelularEncargado.Size = New System.Drawing.Size(59, 23)
        Me.lblCelularEncargado.TabIndex = 47
        Me.lblCelularEncargado.Text = "Celular:"
        '
        'txtEncargadoNombres
        '
        Me.txtEncargadoNombres.Location = New System.Drawing.Point(80, 21)
        Me.txtEncargadoNombres.Name = "txtEncargadoNombres"
        Me.txtEncargadoNombres.Size = New System.Drawing.Size(588, 21)
        Me.txtEncargadoNombres.TabIndex = 44
        '
        'lblEncargadoNombres
        '
        Me.lblEncargadoNombres.Location = New System.Drawing.Point(6, 21)
        Me.lblEncargadoNombres.Name = "lblEncargadoNombres"
        Me.lblEncargadoNombres.Size = New System.Drawing.Size(59, 23)
        Me.lblEncargadoNombres.TabIndex = 43
        Me.lblEncargadoNombres.Text = "Nombres:"
        '
        'grpMadre
        '
        Me.grpMadre.Controls.Add(Me.txtDPIMadre)
        Me.grpMadre.Controls.Add(Me.lblDPIMadre)
        Me.grpMadre.Controls.Add(Me.txtEmpresaDireccionMadre)
        Me.grpMadre.Controls.Add(Me.lblEmpresaDireccionMadre)
        Me.grpMadre.Controls.Add(Me.txtTelefonoCasaMadre)
        Me.grpMadre.Controls.Add(Me.lblTelefonoCasaMadre)
        Me.grpMadre.Controls.Add(Me.ListaEstadosCivilesMadre)
        Me.grpMadre.Controls.Add(Me.ListaProfesionesMadre)
        Me.grpMadre.Controls.Add(Me.txtEmailMadre)
        Me.grpMadre.Controls.Add(Me.lblEmailMadre)
        Me.grpMadre.Controls.Add(Me.txtResidenciaMadre)
        Me.grpMadre.Controls.Add(Me.lblResidenciaMadre)
        Me.grpMadre.Controls.Add(Me.txtTelefonoEmpresaMadre)
        Me.grpMadre.Controls.Add(Me.lblTelefonoEmpresaMadre)
        Me.grpMadre.Controls.Add(Me.txtEmpresaMadre)
        Me.grpMadre.Controls.Add(Me.lblEmpresaMadre)
        Me.grpMadre.Controls.Add(Me.lblEstadoCivilMadre)
        Me.grpMadre.Controls.Add(Me.lblProfesionMadre)
        Me.grpMadre.Controls.Add(Me.txtCelularMadre)
        Me.grpMadre.Controls.Add(Me.lblCelularMadre)
        Me.grpMadre.Controls.Add(Me.txtMadreNombres)
        Me.grpMadre.Controls.Add(Me.lblMadreNombres)
        Me.grpMadre.Location = New System.Drawing.Point(13, 193)
        Me.grpMadre.Name = "grpMadre"
        Me.grpMadre.Size = New System.Drawing.Size(941, 159)
        Me.grpMadre.TabIndex = 23
        Me.grpMadre.Text = "MADRE"
        '
        'txtDPIMadre
        '
        Me.txtDPIMadre.Location = New System.Drawing.Point(725, 39)
        Me.txtDPIMadre.Name = "txtDPIMadre"
        Me.txtDPIMadre.Size = New System.Drawing.Size(210, 21)
        Me.txtDPIMadre.TabIndex = 33
        '
        'lblDPIMadre
        '
        Me.lblDPIMadre.Location = New System.Drawing.Point(681, 38)
        Me.lblDPIMadre.Name = "lblDPIMadre"
        Me.lblDPIMadre.Size = New System.Drawing.Size(42, 23)
        Me.lblDPIMadre.TabIndex = 32
        Me.lblDPIMadre.Text = "DPI:"
        '
        'txtEmpresaDireccionMadre
        '
        Me.txtEmpresaDireccionMadre.Location = New System.Drawing.Point(80, 128)
        Me.txtEmpresaDireccionMadre.Name = "txtEmpresaDireccionMadre"
        Me.txtEmpresaDireccionMadre.Size = New System.Drawing.Size(855, 21)
        Me.txtEmpresaDireccionMadre.TabIndex = 41
        '
        'lblEmpresaDireccionMadre
        '
        Me.lblEmpresaDireccionMadre.Location = New System.Drawing.Point(6, 126)
        Me.lblEmpresaDireccionMadre.Name = "lblEmpresaDireccionMadre"
        Me.lblEmpresaDireccionMadre.Size = New System.Drawing.Size(82, 23)
        Me.lblEmpresaDireccionMadre.TabIndex = 40
        Me.lblEmpresaDireccionMadre.Text = "Dir. Empresa:"
        '
        'txtTelefonoCasaMadre
        '
        Me.txtTelefonoCasaMadre.Location = New System.Drawing.Point(429, 42)
        Me.txtTelefonoCasaMadre.Name = "txtTelefonoCasaMadre"
        Me.txtTelefonoCasaMadre.Size = New System.Drawing.Size(239, 21)
        Me.txtTelefonoCasaMadre.TabIndex = 31
        '
        'lblTelefonoCasaMadre
        '
        Me.lblTelefonoCasaMadre.Location = New System.Drawing.Point(344, 42)
        Me.lblTelefonoCasaMadre.Name = "lblTelefonoCasaMadre"
        Me.lblTelefonoCasaMadre.Size = New System.Drawing.Size(87, 23)
        Me.lblTelefonoCasaMadre.TabIndex = 30
        Me.lblTelefonoCasaMadre.Text = "Teléfono Casa:"
        '
        'ListaEstadosCivilesMadre
        '
        Me.ListaEstadosCivilesMadre.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaEstadosCivilesMadre.DataSource = Me.Soporte_Estados_CivilesBindingSource
        Me.ListaEstadosCivilesMadre.DisplayMember = "estado_civil_dsc"
        Me.ListaEstadosCivilesMadre.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaEstadosCivilesMadre.Location = New System.Drawing.Point(761, 136)
        Me.ListaEstadosCivilesMadre.Name = "ListaEstadosCivilesMadre"
        Me.ListaEstadosCivilesMadre.Size = New System.Drawing.Size(174, 21)
        Me.ListaEstadosCivilesMadre.TabIndex = 35
        Me.ListaEstadosCivilesMadre.ValueMember = "estado_civil_id"
        Me.ListaEstadosCivilesMadre.Visible = False
        '
        'ListaProfesionesMadre
        '
        Me.ListaProfesionesMadre.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaProfesionesMadre.DataSource = Me.ProfesionesBindingSource
        Me.ListaProfesionesMadre.DisplayMember = "profesion_dsc"
        Me.ListaProfesionesMadre.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaProfesionesMadre.Location = New System.Drawing.Point(407, 135)
        Me.ListaProfesionesMadre.Name = "ListaProfesionesMadre"
        Me.ListaProfesionesMadre.Size = New System.Drawing.Size(261, 21)
        Me.ListaProfesionesMadre.TabIndex = 33
        Me.ListaProfesionesMadre.ValueMember = "profesion_id"
        Me.ListaProfesionesMadre.Visible = False
        '
        'txtEmailMadre
        '
        Me.txtEmailMadre.Location = New System.Drawing.Point(725, 15)
        Me.txtEmailMadre.Name = "txtEmailMadre"
        Me.txtEmailMadre.Size = New System.Drawing.Size(210, 21)
        Me.txtEmailMadre.TabIndex = 27
        '
        'lblEmailMadre
        '
        Me.lblEmailMadre.Location = New System.Drawing.Point(681, 15)
        Me.lblEmailMadre.Name = "lblEmailMadre"
        Me.lblEmailMadre.Size = New System.Drawing.Size(56, 23)
        Me.lblEmailMadre.TabIndex = 26
        Me.lblEmailMadre.Text = "Email:"
        '
        'txtResidenciaMadre
        '
        Me.txtResidenciaMadre.Location = New System.Drawing.Point(80, 71)
        Me.txtResidenciaMadre.Name = "txtResidenciaMadre"
        Me.txtResidenciaMadre.Size = New System.Drawing.Size(855, 21)
        Me.txtResidenciaMadre.TabIndex = 35
        '
        'lblResidenciaMadre
        '
        Me.lblResidenciaMadre.Location = New System.Drawing.Point(6, 71)
        Me.lblResidenciaMadre.Name = "lblResidenciaMadre"
        Me.lblResidenciaMadre.Size = New System.Drawing.Size(68, 23)
        Me.lblResidenciaMadre.TabIndex = 34
        Me.lblResidenciaMadre.Text = "Residencia:"
        '
        'txtTelefonoEmpresaMadre
        '
        Me.txtTelefonoEmpresaMadre.Location = New System.Drawing.Point(429, 98)
        Me.txtTelefonoEmpresaMadre.Name = "txtTelefonoEmpresaMadre"
        Me.txtTelefonoEmpresaMadre.Size = New System.Drawing.Size(239, 21)
        Me.txtTelefonoEmpresaMadre.TabIndex = 39
        '
        'lblTelefonoEmpresaMadre
        '
        Me.lblTelefonoEmpresaMadre.Location = New System.Drawing.Point(344, 100)
        Me.lblTelefonoEmpresaMadre.Name = "lblTelefonoEmpresaMadre"
        Me.lblTelefonoEmpresaMadre.Size = New System.Drawing.Size(57, 23)
        Me.lblTelefonoEmpresaMadre.TabIndex = 38
        Me.lblTelefonoEmpresaMadre.Text = "Teléfono:"
        '
        'txtEmpresaMadre
        '
        Me.txtEmpresaMadre.Location = New System.Drawing.Point(80, 100)
        Me.txtEmpresaMadre.Name = "txtEmpresaMadre"
        Me.txtEmpresaMadre.Size = New System.Drawing.Size(258, 21)
        Me.txtEmpresaMadre.TabIndex = 37
        '
        'lblEmpresaMadre
        '
        Me.lblEmpresaMadre.Location = New System.Drawing.Point(6, 100)
        Me.lblEmpresaMadre.Name = "lblEmpresaMadre"
        Me.lblEmpresaMadre.Size = New System.Drawing.Size(59, 23)
        Me.lblEmpresaMadre.TabIndex = 36
        Me.lblEmpresaMadre.Text = "Empresa:"
        '
        'lblEstadoCivilMadre
        '
        Me.lblEstadoCivilMadre.Location = New System.Drawing.Point(681, 134)
        Me.lblEstadoCivilMadre.Name = "lblEstadoCivilMadre"
        Me.lblEstadoCivilMadre.Size = New System.Drawing.Size(74, 23)
        Me.lblEstadoCivilMadre.TabIndex = 34
        Me.lblEstadoCivilMadre.Text = "Estado Civil:"
        Me.lblEstadoCivilMadre.Visible = False
        '
        'lblProfesionMadre
        '
        Me.lblProfesionMadre.Location = New System.Drawing.Point(344, 134)
        Me.lblProfesionMadre.Name = "lblProfesionMadre"
        Me.lblProfesionMadre.Size = New System.Drawing.Size(57, 23)
        Me.lblProfesionMadre.TabIndex = 32
        Me.lblProfesionMadre.Text = "Profesión:"
        Me.lblProfesionMadre.Visible = False
        '
        'txtCelularMadre
        '
        Me.txtCelularMadre.Location = New System.Drawing.Point(80, 43)
        Me.txtCelularMadre.Name = "txtCelularMadre"
        Me.txtCelularMadre.Size = New System.Drawing.Size(258, 21)
        Me.txtCelularMadre.TabIndex = 29
        '
        'lblCelularMadre
        '
        Me.lblCelularMadre.Location = New System.Drawing.Point(6, 43)
        Me.lblCelularMadre.Name = "lblCelularMadre"
        Me.lblCelularMadre.Size = New System.Drawing.Size(59, 23)
        Me.lblCelularMadre.TabIndex = 28
        Me.lblCelularMadre.Text = "Celular:"
        '
        'txtMadreNombres
        '
        Me.txtMadreNombres.Location = New System.Drawing.Point(80, 15)
        Me.txtMadreNombres.Name = "txtMadreNombres"
        Me.txtMadreNombres.Size = New System.Drawing.Size(588, 21)
        Me.txtMadreNombres.TabIndex = 25
        '
        'lblMadreNombres
        '
        Me.lblMadreNombres.Location = New System.Drawing.Point(6, 15)
        Me.lblMadreNombres.Name = "lblMadreNombres"
        Me.lblMadreNombres.Size = New System.Drawing.Size(59, 23)
        Me.lblMadreNombres.TabIndex = 24
        Me.lblMadreNombres.Text = "Nombres:"
        '
        'txtCodigoAlterno
        '
        Me.txtCodigoAlterno.Location = New System.Drawing.Point(93, 7)
        Me.txtCodigoAlterno.Name = "txtCodigoAlterno"
        Me.txtCodigoAlterno.Size = New System.Drawing.Size(199, 21)
        Me.txtCodigoAlterno.TabIndex = 1
        '
        'grpPadre
        '
        Me.grpPadre.Controls.Add(Me.txtDPIPadre)
        Me.grpPadre.Controls.Add(Me.lblDPIPadre)
        Me.grpPadre.Controls.Add(Me.txtEmpresaDireccionPadre)
        Me.grpPadre.Controls.Add(Me.lblEmpresaDireccionPadre)
        Me.grpPadre.Controls.Add(Me.txtTelefonoCasaPadre)
        Me.grpPadre.Controls.Add(Me.lblTelefonoCasaPadre)
        Me.grpPadre.Controls.Add(Me.ListaEstadosCivilesPadre)
        Me.grpPadre.Controls.Add(Me.ListaProfesionesPadre)
        Me.grpPadre.Controls.Add(Me.txtEmailPadre)
        Me.grpPadre.Controls.Add(Me.lblEmailPadre)
        Me.grpPadre.Controls.Add(Me.txtResidenciaPadre)
        Me.grpPadre.Controls.Add(Me.lblResidenciaPadre)
        Me.grpPadre.Controls.Add(Me.txtTelefonoEmpresaPadre)
        Me.grpPadre.Controls.Add(Me.lblTelefonoEmpresaPadre)
        Me.grpPadre.Controls.Add(Me.txtEmpresaPadre)
        Me.grpPadre.Controls.Add(Me.lblEmpresaPadre)
        Me.grpPadre.Controls.Add(Me.lblEstadoCivilPadre)
        Me.grpPadre.Controls.Add(Me.lblProfesionPadre)
        Me.grpPadre.Controls.Add(Me.txtCelularPadre)
        Me.grpPadre.Controls.Add(Me.lblCelularPadre)
        Me.grpPadre.Controls.Add(Me.txtPadreNombres)
        Me.grpPadre.Controls.Add(Me.lblPadreNombres)
        Me.grpPadre.Location = New System.Drawing.Point(13, 31)
        Me.grpPadre.Name = "grpPadre"
        Me.grpPadre.Size = New System.Drawing.Size(941, 156)
        Me.grpPadre.TabIndex = 4
        Me.grpPadre.Text = "PADRE"
        '
        'txtDPIPadre
        '
        Me.txtDPIPadre.Location = New System.Drawing.Point(725, 44)
        Me.txtDPIPadre.Name = "txtDPIPadre"
        Me.txtDPIPadre.Size = New System.Drawing.Size(210, 21)
        Me.txtDPIPadre.TabIndex = 14
        '
        'lblDPIPadre
        '
        Me.lblDPIPadre.Location = New System.Drawing.Point(681, 43)
        Me.lblDPIPadre.Name = "lblDPIPadre"
        Me.lblDPIPadre.Size = New System.Drawing.Size(42, 23)
        Me.lblDPIPadre.TabIndex = 13
        Me.lblDPIPadre.Text = "DPI:"
        '
        'txtEmpresaDireccionPadre
        '
        Me.txtEmpresaDireccionPadre.Location = New System.Drawing.Point(80, 130)
        Me.txtEmpresaDireccionPadre.Name = "txtEmpresaDireccionPadre"
        Me.txtEmpresaDireccionPadre.Size = New System.Drawing.Size(855, 21)
        Me.txtEmpresaDireccionPadre.TabIndex = 22
        '
        'lblEmpresaDireccionPadre
        '
        Me.lblEmpresaDireccionPadre.Location = New System.Drawing.Point(6, 128)
        Me.lblEmpresaDireccionPadre.Name = "lblEmpresaDireccionPadre"
        Me.lblEmpresaDireccionPadre.Size = New System.Drawing.Size(82, 23)
        Me.lblEmpresaDireccionPadre.TabIndex = 21
        Me.lblEmpresaDireccionPadre.Text = "Dir. Empresa:"
        '
        'txtTelefonoCasaPadre
        '
        Me.txtTelefonoCasaPadre.Location = New System.Drawing.Point(429, 44)
        Me.txtTelefonoCasaPadre.Name = "txtTelefonoCasaPadre"
        Me.txtTelefonoCasaPadre.Size = New System.Drawing.Size(239, 21)
        Me.txtTelefonoCasaPadre.TabIndex = 12
        '
        'lblTelefonoCasaPadre
        '
        Me.lblTelefonoCasaPadre.Location = New System.Drawing.Point(344, 44)
        Me.lblTelefonoCasaPadre.Name = "lblTelefonoCasaPadre"
        Me.lblTelefonoCasaPadre.Size = New System.Drawing.Size(87, 23)
        Me.lblTelefonoCasaPadre.TabIndex = 11
        Me.lblTelefonoCasaPadre.Text = "Teléfono Casa:"
        '
        'ListaEstadosCivilesPadre
        '
        Me.ListaEstadosCivilesPadre.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaEstadosCivilesPadre.DataSource = Me.Soporte_Estados_CivilesBindingSource
        Me.ListaEstadosCivilesPadre.DisplayMember = "estado_civil_dsc"
        Me.ListaEstadosCivilesPadre.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaEstadosCivilesPadre.Location = New System.Drawing.Point(807, 103)
        Me.ListaEstadosCivilesPadre.Name = "ListaEstadosCivilesPadre"
        Me.ListaEstadosCivilesPadre.Size = New System.Drawing.Size(134, 21)
        Me.ListaEstadosCivilesPadre.TabIndex = 16
        Me.ListaEstadosCivilesPadre.ValueMember = "estado_civil_id"
        Me.ListaEstadosCivilesPadre.Visible = False
        '
        'ListaProfesionesPadre
        '
        Me.ListaProfesionesPadre.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaProfesionesPadre.DataSource = Me.ProfesionesBindingSource
        Me.ListaProfesionesPadre.DisplayMember = "profesion_dsc"
        Me.ListaProfesionesPadre.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaProfesionesPadre.Location = New System.Drawing.Point(807, 101)
        Me.ListaProfesionesPadre.Name = "ListaProfesionesPadre"
        Me.ListaProfesionesPadre.Size = New System.Drawing.Size(128, 21)
        Me.ListaProfesionesPadre.TabIndex = 14
        Me.ListaProfesionesPadre.ValueMember = "profesion_id"
        Me.ListaProfesionesPadre.Visible = False
        '
        'txtEmailPadre
        '
        Me.txtEmailPadre.Location = New System.Drawing.Point(725, 17)
        Me.txtEmailPadre.Name = "txtEmailPadre"
        Me.txtEmailPadre.Size = New System.Drawing.Size(210, 21)
        Me.txtEmailPadre.TabIndex = 8
        '
        'lblEmailPadre
        '
        Me.lblEmailPadre.Location = New System.Drawing.Point(681, 17)
        Me.lblEmailPadre.Name = "lblEmailPadre"
        Me.lblEmailPadre.Size = New System.Drawing.Size(56, 23)
        Me.lblEmailPadre.TabIndex = 7
        Me.lblEmailPadre.Text = "Email:"
        '
        'txtResidenciaPadre
        '
        Me.txtResidenciaPadre.Location = New System.Drawing.Point(80, 74)
        Me.txtResidenciaPadre.Name = "txtResidenciaPadre"
        Me.txtResidenciaPadre.Size = New System.Drawing.Size(855, 21)
        Me.txtResidenciaPadre.TabIndex = 16
        '
        'lblResidenciaPadre
        '
        Me.lblResidenciaPadre.Location = New System.Drawing.Point(6, 74)
        Me.lblResidenciaPadre.Name = "lblResidenciaPadre"
        Me.lblResidenciaPadre.Size = New System.Drawing.Size(68, 23)
        Me.lblResidenciaPadre.TabIndex = 15
        Me.lblResidenciaPadre.Text = "Residencia:"
        '
        'txtTelefonoEmpresaPadre
        '
        Me.txtTelefonoEmpresaPadre.Location = New System.Drawing.Point(429, 101)
        Me.txtTelefonoEmpresaPadre.Name = "txtTelefonoEmpresaPadre"
        Me.txtTelefonoEmpresaPadre.Size = New System.Drawing.Size(239, 21)
        Me.txtTelefonoEmpresaPadre.TabIndex = 20
        '
        'lblTelefonoEmpresaPadre
        '
        Me.lblTelefonoEmpresaPadre.Location = New System.Drawing.Point(344, 101)
        Me.lblTelefonoEmpresaPadre.Name = "lblTelefonoEmpresaPadre"
        Me.lblTelefonoEmpresaPadre.Size = New System.Drawing.Size(57, 23)
        Me.lblTelefonoEmpresaPadre.TabIndex = 19
        Me.lblTelefonoEmpresaPadre.Text = "Teléfono:"
        '
        'txtEmpresaPadre
        '
        Me.txtEmpresaPadre.Location = New System.Drawing.Point(80, 101)
        Me.txtEmpresaPadre.Name = "txtEmpresaPadre"
        Me.txtEmpresaPadre.Size = New System.Drawing.Size(258, 21)
        Me.txtEmpresaPadre.TabIndex = 18
        '
        'lblEmpresaPadre
        '
        Me.lblEmpresaPadre.Location = New System.Drawing.Point(6, 101)
        Me.lblEmpresaPadre.Name = "lblEmpresaPadre"
        Me.lblEmpresaPadre.Size = New System.Drawing.Size(59, 23)
        Me.lblEmpresaPadre.TabIndex = 17
        Me.lblEmpresaPadre.Text = "Empresa:"
        '
        'lblEstadoCivilPadre
        '
        Me.lblEstadoCivilPadre.Location = New System.Drawing.Point(818, 101)
        Me.lblEstadoCivilPadre.Name = "lblEstadoCivilPadre"
        Me.lblEstadoCivilPadre.Size = New System.Drawing.Size(74, 23)
        Me.lblEstadoCivilPadre.TabIndex = 15
        Me.lblEstadoCivilPadre.Text = "Estado Civil:"
        Me.lblEstadoCivilPadre.Visible = False
        '
        'lblProfesionPadre
        '
        Me.lblProfesionPadre.Location = New System.Drawing.Point(855, 109)
        Me.lblProfesionPadre.Name = "lblProfesionPadre"
        Me.lblProfesionPadre.Size = New System.Drawing.Size(57, 23)
        Me.lblProfesionPadre.TabIndex = 13
        Me.lblProfesionPadre.Text = "Profesión:"
        Me.lblProfesionPadre.Visible = False
        '
        'txtCelularPadre
        '
        Me.txtCelularPadre.Location = New System.Drawing.Point(80, 45)
        Me.txtCelularPadre.Name = "txtCelularPadre"
        Me.txtCelularPadre.Size = New System.Drawing.Size(258, 21)
        Me.txtCelularPadre.TabIndex = 10
        '
        'lblCelularPadre
        '
        Me.lblCelularPadre.Location = New System.Drawing.Point(6, 45)
        Me.lblCelularPadre.Name = "lblCelularPadre"
        Me.lblCelularPadre.Size = New System.Drawing.Size(59, 23)
        Me.lblCelularPadre.TabIndex = 9
        Me.lblCelularPadre.Text = "Celular:"
        '
        'txtPadreNombres
        '
        Me.txtPadreNombres.Location = New System.Drawing.Point(80, 17)
        Me.txtPadreNombres.Name = "txtPadreNombres"
        Me.txtPadreNombres.Size = New System.Drawing.Size(588, 21)
        Me.txtPadreNombres.TabIndex = 6
        '
        'lblPadreNombres
        '
        Me.lblPadreNombres.Location = New System.Drawing.Point(6, 17)
        Me.lblPadreNombres.Name = "lblPadreNombres"
        Me.lblPadreNombres.Size = New System.Drawing.Size(59, 23)
        Me.lblPadreNombres.TabIndex = 5
        Me.lblPadreNombres.Text = "Nombres:"
        '
        'lblCodigoAlterno
        '
        Me.lblCodigoAlterno.Location = New System.Drawing.Point(13, 7)
        Me.lblCodigoAlterno.Name = "lblCodigoAlterno"
        Me.lblCodigoAlterno.Size = New System.Drawing.Size(88, 15)
        Me.lblCodigoAlterno.TabIndex = 0
        Me.lblCodigoAlterno.Text = "Código Alterno"
        '
        'Soporte_Estados_CivilesTableAdapter
        '
        Me.Soporte_Estados_CivilesTableAdapter.ClearBeforeFill = True
        '
        'Soporte_ResponsablesTableAdapter
        '
        Me.Soporte_ResponsablesTableAdapter.ClearBeforeFill = True
        '
        'ProfesionesTableAdapter
        '
        Me.ProfesionesTableAdapter.ClearBeforeFill = True
        '
        'checkNoMostrarNotas
        '
        Me.checkNoMostrarNotas.Location = New System.Drawing.Point(359, 559)
        Me.checkNoMostrarNotas.Name = "checkNoMostrarNotas"
        Me.checkNoMostrarNotas.Size = New System.Drawing.Size(120, 20)
        Me.checkNoMostrarNotas.TabIndex = 67
        Me.checkNoMostrarNotas.Text = "No Mostrar Notas"
        '
        'frmFamilasAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(966, 667)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmFamilasAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MANTENIMIENTO FAMILIAS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.ListaResponsables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_ResponsablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccionFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFacturaNombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncargado.ResumeLayout(False)
        Me.grpEncargado.PerformLayout()
        CType(Me.txtDPIEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoCasaEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresaDireccionEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstadosCivilesEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_Estados_CivilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaProfesionesEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfesionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResidenciaEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoEmpresaEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresaEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelularEncargado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEncargadoNombres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpMadre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMadre.ResumeLayout(False)
        Me.grpMadre.PerformLayout()
        CType(Me.txtDPIMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresaDireccionMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoCasaMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstadosCivilesMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaProfesionesMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResidenciaMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoEmpresaMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresaMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelularMadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMadreNombres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoAlterno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpPadre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPadre.ResumeLayout(False)
        Me.grpPadre.PerformLayout()
        CType(Me.txtDPIPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresaDireccionPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoCasaPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstadosCivilesPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaProfesionesPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResidenciaPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonoEmpresaPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresaPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelularPadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPadreNombres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkNoMostrarNotas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
