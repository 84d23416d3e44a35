Partial Class frmFacturasRecibosAddShort
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Facturas_Recibos_CxC", -1)
        Dim cuenta_por_cobrar_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_por_cobrar_id")
        Dim concepto_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_dsc")
        Dim concepto_caja As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_caja")
        Dim monto As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("monto")
        Dim fecha_inicio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_inicio")
        Dim fecha_vencimiento As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_vencimiento")
        Dim familia_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("familia_id")
        Dim cod_fam As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cod_fam")
        Dim estatus_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim estatus_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim observaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("observaciones")
        Dim usuario As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("usuario")
        Dim concepto_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_id")
        Dim fecha_pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_pago")
        Dim documento_pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("documento_pago")
        Dim empresa_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_id")
        Dim emite_documento As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("emite_documento")
        Dim tipo_doc_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_doc_id")
        Dim numero_documento As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("numero_documento")
        Dim cajero As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cajero")
        Dim sesion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sesion")
        Dim inscripcion_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("inscripcion_id")
        Dim alumno_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_id")
        Dim cod_alumno As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cod_alumno")
        Dim Alumno_Nombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alumno_Nombre")
        Dim grupo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim grupo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim ciclo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
        Dim ciclo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.btnImprimirEC = New Infragistics.Win.Misc.UltraButton()
        Me.txtSaldo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblSaldo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTotalPagado = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtTotalaPagar = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblTotalPagado = New Infragistics.Win.Misc.UltraLabel()
        Me.lblTotalAPagar = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarFamilia = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarAlumno = New Infragistics.Win.Misc.UltraButton()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.grupoEstadodeCuenta = New Infragistics.Win.Misc.UltraGroupBox()
        Me.gDatosCuentaPorCobrar = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.FacturasRecibosCxCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CobrosDS = New garsaza.cobrosDS()
        Me.grupoEncabezado = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txtEmail = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmailDocumento = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMonto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblPct1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaConceptos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.ConceptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.lblConcepto = New Infragistics.Win.Misc.UltraLabel()
        Me.checkCobrarTercero = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.btnEliminarDetalle = New Infragistics.Win.Misc.UltraButton()
        Me.txtFechaInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFecha = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAlumnoFamilia = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaDocumentosValidos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.DocumentosValidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblDocumentoValido = New Infragistics.Win.Misc.UltraLabel()
        Me.txtAlumnoId = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblAlumnoId = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFamiliaId = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblFamiliaId = New Infragistics.Win.Misc.UltraLabel()
        Me.btnCargarCuenta = New Infragistics.Win.Misc.UltraButton()
        Me.txtDireccion = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtNit = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtEncargadoCuenta = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDireccion = New Infragistics.Win.Misc.UltraLabel()
        Me.lblNit = New Infragistics.Win.Misc.UltraLabel()
        Me.lblNombreEncargadoCuenta = New Infragistics.Win.Misc.UltraLabel()
        Me.grupoFormadePago = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txtObservaciones4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtReferencia4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMontoPago4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaFormaPago4 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.SoporteFormasPagoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtObservaciones3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtReferencia3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMontoPago3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaFormaPago3 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtObservaciones2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtReferencia2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMontoPago2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaFormaPago2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtObservaciones1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblObservaciones1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtReferencia1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblReferencia1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMontoPago1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblMonto1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaFormaPago1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblFormaPago1 = New Infragistics.Win.Misc.UltraLabel()
        Me.VwConsultaCuentaPorCobrarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.Soporte_Formas_PagoTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_Formas_PagoTableAdapter()
        Me.Vw_Consulta_Cuenta_Por_CobrarTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Cuenta_Por_CobrarTableAdapter()
        Me.Documentos_ValidosTableAdapter = New garsaza.cobrosDSTableAdapters.Documentos_ValidosTableAdapter()
        Me.Facturas_Recibos_CxCTableAdapter = New garsaza.cobrosDSTableAdapters.Facturas_Recibos_CxCTableAdapter()
        Me.ConceptosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        CType(Me.txtSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalPagado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalaPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.grupoEstadodeCuenta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grupoEstadodeCuenta.SuspendLayout()
        CType(Me.gDatosCuentaPorCobrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturasRecibosCxCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CobrosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grupoEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grupoEncabezado.SuspendLayout()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaConceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkCobrarTercero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaDocumentosValidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentosValidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlumnoId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamiliaId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEncargadoCuenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grupoFormadePago, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grupoFormadePago.SuspendLayout()
        CType(Me.txtObservaciones4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontoPago4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaFormaPago4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteFormasPagoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontoPago3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaFormaPago3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontoPago2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaFormaPago2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontoPago1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaFormaPago1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwConsultaCuentaPorCobrarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnImprimirEC)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.txtSaldo)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblSaldo)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.txtTotalPagado)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.txtTotalaPagar)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblTotalPagado)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblTotalAPagar)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarFamilia)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarAlumno)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 464)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(1074, 101)
        Me.cPanelAcciones.TabIndex = 27
        '
        'btnImprimirEC
        '
        Me.btnImprimirEC.Location = New System.Drawing.Point(331, 9)
        Me.btnImprimirEC.Name = "btnImprimirEC"
        Me.btnImprimirEC.Size = New System.Drawing.Size(75, 67)
        Me.btnImprimirEC.TabIndex = 32
        Me.btnImprimirEC.Text = "Imprimir Estado de Cuenta (F5)"
        '
        'txtSaldo
        '
        Me.txtSaldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaldo.Location = New System.Drawing.Point(871, 69)
        Me.txtSaldo.Name = "txtSaldo"
        Me.txtSaldo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtSaldo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtSaldo.Size = New System.Drawing.Size(176, 28)
        Me.txtSaldo.TabIndex = 81
        Me.txtSaldo.Visible = False
        '
        'lblSaldo
        '
        Me.lblSaldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldo.Location = New System.Drawing.Point(712, 68)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(153, 24)
        Me.lblSaldo.TabIndex = 80
        Me.lblSaldo.Text = "SALDO:"
        Me.lblSaldo.Visible = False
        '
        'txtTotalPagado
        '
        Me.txtTotalPagado.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalPagado.Location = New System.Drawing.Point(871, 39)
        Me.txtTotalPagado.Name = "txtTotalPagado"
        Me.txtTotalPagado.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTotalPagado.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTotalPagado.Size = New System.Drawing.Size(176, 28)
        Me.txtTotalPagado.TabIndex = 79
        Me.txtTotalPagado.Visible = False
        '
        'txtTotalaPagar
        '
        Me.txtTotalaPagar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalaPagar.Location = New System.Drawing.Point(871, 9)
        Me.txtTotalaPagar.Name = "txtTotalaPagar"
        Me.txtTotalaPagar.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTotalaPagar.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTotalaPagar.Size = New System.Drawing.Size(176, 28)
        Me.txtTotalaPagar.TabIndex = 78
        '
        'lblTotalPagado
        '
        Me.lblTotalPagado.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPagado.Location = New System.Drawing.Point(712, 38)
        Me.lblTotalPagado.Name = "lblTotalPagado"
        Me.lblTotalPagado.Size = New System.Drawing.Size(153, 24)
        Me.lblTotalPagado.TabIndex = 77
        Me.lblTotalPagado.Text = "TOTAL PAGADO:"
        Me.lblTotalPagado.Visible = False
        '
        'lblTotalAPagar
        '
        Me.lblTotalAPagar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAPagar.Location = New System.Drawing.Point(712, 8)
        Me.lblTotalAPagar.Name = "lblTotalAPagar"
        Me.lblTotalAPagar.Size = New System.Drawing.Size(153, 24)
        Me.lblTotalAPagar.TabIndex = 76
        Me.lblTotalAPagar.Text = "TOTAL A PAGAR:"
        '
        'btnBuscarFamilia
        '
        Me.btnBuscarFamilia.Location = New System.Drawing.Point(250, 9)
        Me.btnBuscarFamilia.Name = "btnBuscarFamilia"
        Me.btnBuscarFamilia.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarFamilia.TabIndex = 31
        Me.btnBuscarFamilia.Text = "Familias (F4)"
        '
        'btnBuscarAlumno
        '
        Me.btnBuscarAlumno.Location = New System.Drawing.Point(169, 9)
        Me.btnBuscarAlumno.Name = "btnBuscarAlumno"
        Me.btnBuscarAlumno.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarAlumno.TabIndex = 30
        Me.btnBuscarAlumno.Text = "Alumnos (F3)"
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(579, 35)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(579, 9)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Text = "lblAccion"
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(88, 9)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 29
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(7, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 28
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.grupoEstadodeCuenta)
        Me.cPanel.ClientArea.Controls.Add(Me.grupoEncabezado)
        Me.cPanel.ClientArea.Controls.Add(Me.grupoFormadePago)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(1074, 464)
        Me.cPanel.TabIndex = 0
        '
        'grupoEstadodeCuenta
        '
        Me.grupoEstadodeCuenta.Controls.Add(Me.gDatosCuentaPorCobrar)
        Me.grupoEstadodeCuenta.Location = New System.Drawing.Point(12, 118)
        Me.grupoEstadodeCuenta.Name = "grupoEstadodeCuenta"
        Me.grupoEstadodeCuenta.Size = New System.Drawing.Size(1050, 339)
        Me.grupoEstadodeCuenta.TabIndex = 25
        Me.grupoEstadodeCuenta.Text = "Estado de Cuenta"
        '
        'gDatosCuentaPorCobrar
        '
        Me.gDatosCuentaPorCobrar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gDatosCuentaPorCobrar.DataSource = Me.FacturasRecibosCxCBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gDatosCuentaPorCobrar.DisplayLayout.Appearance = Appearance1
        cuenta_por_cobrar_id.Header.VisiblePosition = 0
        cuenta_por_cobrar_id.Hidden = True
        inscripcion_id.Header.VisiblePosition = 1
        inscripcion_id.Hidden = True
        alumno_id.Header.VisiblePosition = 2
        alumno_id.Hidden = True
        cod_alumno.Header.Caption = "Código Alumno"
        cod_alumno.Header.VisiblePosition = 3
        Alumno_Nombre.Header.Caption = "Nombre"
        Alumno_Nombre.Header.VisiblePosition = 4
        Alumno_Nombre.Width = 195
        grupo_id.Header.VisiblePosition = 5
        grupo_id.Hidden = True
        grupo_dsc.Header.Caption = "Grupo"
        grupo_dsc.Header.VisiblePosition = 6
        grupo_dsc.Width = 128
        ciclo_dsc.Header.VisiblePosition = 7
        ciclo_dsc.Hidden = True
        ciclo_id.Header.VisiblePosition = 20
        ciclo_id.Hidden = True
        concepto_dsc.Header.Caption = "Concepto"
        concepto_dsc.Header.VisiblePosition = 8
        concepto_dsc.Hidden = True
        concepto_caja.Header.Caption = "Concepto"
        concepto_caja.Header.VisiblePosition = 9
        concepto_caja.Width = 224
        monto.Header.Caption = "Monto"
        monto.Header.VisiblePosition = 10
        monto.Width = 100
        fecha_inicio.Header.Caption = "Fecha Inicio"
        fecha_inicio.Header.VisiblePosition = 11
        fecha_inicio.Width = 106
        fecha_vencimiento.Header.Caption = "Fecha Vencimiento"
        fecha_vencimiento.Header.VisiblePosition = 12
        familia_id.Header.VisiblePosition = 13
        familia_id.Hidden = True
        cod_fam.Header.VisiblePosition = 14
        cod_fam.Hidden = True
        estatus_id.Header.VisiblePosition = 15
        estatus_id.Hidden = True
        estatus_dsc.Header.VisiblePosition = 16
        estatus_dsc.Hidden = True
        observaciones.Header.VisiblePosition = 17
        observaciones.Hidden = True
        usuario.Header.VisiblePosition = 18
        usuario.Hidden = True
        concepto_id.Header.VisiblePosition = 19
        concepto_id.Hidden = True
        fecha_pago.Header.VisiblePosition = 21
        fecha_pago.Hidden = True
        documento_pago.Header.VisiblePosition = 22
        documento_pago.Hidden = True
        empresa_id.Header.VisiblePosition = 23
        empresa_id.Hidden = True
        emite_documento.Header.VisiblePosition = 25
        emite_documento.Hidden = True
        tipo_doc_id.Header.VisiblePosition = 26
        tipo_doc_id.Hidden = True
        numero_documento.Header.VisiblePosition = 24
        numero_documento.Hidden = True
        cajero.Header.VisiblePosition = 27
        cajero.Hidden = True
        sesion.Header.VisiblePosition = 28
        sesion.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {cuenta_por_cobrar_id, inscripcion_id, alumno_id, cod_alumno, Alumno_Nombre, grupo_id, grupo_dsc, ciclo_dsc, ciclo_id, concepto_dsc, concepto_caja, monto, fecha_inicio, fecha_vencimiento, familia_id, cod_fam, estatus_id, estatus_dsc, observaciones, usuario, concepto_id, fecha_pago, documento_pago, empresa_id, emite_documento, tipo_doc_id, numero_documento, cajero, sesion})
        Me.gDatosCuentaPorCobrar.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gDatosCuentaPorCobrar.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gDatosCuentaPorCobrar.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.gDatosCuentaPorCobrar.DisplayLayout.GroupByBox.Appearance = Appearance12
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gDatosCuentaPorCobrar.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance2
        Me.gDatosCuentaPorCobrar.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gDatosCuentaPorCobrar.DisplayLayout.GroupByBox.PromptAppearance = Appearance3
        Me.gDatosCuentaPorCobrar.DisplayLayout.MaxColScrollRegions = 1
        Me.gDatosCuentaPorCobrar.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.ActiveCellAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.SystemColors.Highlight
        Appearance5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.CellAppearance = Appearance7
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.CellPadding = 0
        Appearance8.BackColor = System.Drawing.SystemColors.Control
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.GroupByRowAppearance = Appearance8
        Appearance10.TextHAlignAsString = "Left"
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.RowAppearance = Appearance11
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gDatosCuentaPorCobrar.DisplayLayout.Override.TemplateAddRowAppearance = Appearance9
        Me.gDatosCuentaPorCobrar.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gDatosCuentaPorCobrar.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gDatosCuentaPorCobrar.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.gDatosCuentaPorCobrar.Location = New System.Drawing.Point(6, 19)
        Me.gDatosCuentaPorCobrar.Name = "gDatosCuentaPorCobrar"
        Me.gDatosCuentaPorCobrar.Size = New System.Drawing.Size(1029, 308)
        Me.gDatosCuentaPorCobrar.TabIndex = 26
        Me.gDatosCuentaPorCobrar.Text = "UltraGrid1"
        '
        'FacturasRecibosCxCBindingSource
        '
        Me.FacturasRecibosCxCBindingSource.DataMember = "Facturas_Recibos_CxC"
        Me.FacturasRecibosCxCBindingSource.DataSource = Me.CobrosDS
        '
        'CobrosDS
        '
        Me.CobrosDS.DataSetName = "cobrosDS"
        Me.CobrosDS.EnforceConstraints = False
        Me.CobrosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grupoEncabezado
        '
        Me.grupoEncabezado.Controls.Add(Me.txtEmail)
        Me.grupoEncabezado.Controls.Add(Me.lblEmailDocumento)
        Me.grupoEncabezado.Controls.Add(Me.txtMonto)
        Me.grupoEncabezado.Controls.Add(Me.lblPct1)
        Me.grupoEncabezado.Controls.Add(Me.ListaConceptos)
        Me.grupoEncabezado.Controls.Add(Me.lblConcepto)
        Me.grupoEncabezado.Controls.Add(Me.checkCobrarTercero)
        Me.grupoEncabezado.Controls.Add(Me.btnEliminarDetalle)
        Me.grupoEncabezado.Controls.Add(Me.txtFechaInicio)
        Me.grupoEncabezado.Controls.Add(Me.lblFecha)
        Me.grupoEncabezado.Controls.Add(Me.lblAlumnoFamilia)
        Me.grupoEncabezado.Controls.Add(Me.ListaDocumentosValidos)
        Me.grupoEncabezado.Controls.Add(Me.lblDocumentoValido)
        Me.grupoEncabezado.Controls.Add(Me.txtAlumnoId)
        Me.grupoEncabezado.Controls.Add(Me.lblAlumnoId)
        Me.grupoEncabezado.Controls.Add(Me.txtFamiliaId)
        Me.grupoEncabezado.Controls.Add(Me.lblFamiliaId)
        Me.grupoEncabezado.Controls.Add(Me.btnCargarCuenta)
        Me.grupoEncabezado.Controls.Add(Me.txtDireccion)
        Me.grupoEncabezado.Controls.Add(Me.txtNit)
        Me.grupoEncabezado.Controls.Add(Me.txtEncargadoCuenta)
        Me.grupoEncabezado.Controls.Add(Me.lblDireccion)
        Me.grupoEncabezado.Controls.Add(Me.lblNit)
        Me.grupoEncabezado.Controls.Add(Me.lblNombreEncargadoCuenta)
        Me.grupoEncabezado.Location = New System.Drawing.Point(12, 12)
        Me.grupoEncabezado.Name = "grupoEncabezado"
        Me.grupoEncabezado.Size = New System.Drawing.Size(1050, 100)
        Me.grupoEncabezado.TabIndex = 1
        Me.grupoEncabezado.Text = "Encabezado"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(467, 69)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(236, 21)
        Me.txtEmail.TabIndex = 15
        '
        'lblEmailDocumento
        '
        Me.lblEmailDocumento.Location = New System.Drawing.Point(421, 71)
        Me.lblEmailDocumento.Name = "lblEmailDocumento"
        Me.lblEmailDocumento.Size = New System.Drawing.Size(51, 23)
        Me.lblEmailDocumento.TabIndex = 14
        Me.lblEmailDocumento.Text = "Email:"
        '
        'txtMonto
        '
        Me.txtMonto.Location = New System.Drawing.Point(941, 40)
        Me.txtMonto.MaskInput = "{double:-9.2}"
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.Nullable = True
        Me.txtMonto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtMonto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMonto.ReadOnly = True
        Me.txtMonto.Size = New System.Drawing.Size(94, 21)
        Me.txtMonto.TabIndex = 20
        '
        'lblPct1
        '
        Me.lblPct1.Location = New System.Drawing.Point(897, 40)
        Me.lblPct1.Name = "lblPct1"
        Me.lblPct1.Size = New System.Drawing.Size(51, 23)
        Me.lblPct1.TabIndex = 19
        Me.lblPct1.Text = "Monto:"
        '
        'ListaConceptos
        '
        Me.ListaConceptos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaConceptos.DataSource = Me.ConceptosBindingSource
        Me.ListaConceptos.DisplayMember = "concepto_dsc"
        Me.ListaConceptos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaConceptos.Location = New System.Drawing.Point(658, 40)
        Me.ListaConceptos.Name = "ListaConceptos"
        Me.ListaConceptos.ReadOnly = True
        Me.ListaConceptos.Size = New System.Drawing.Size(233, 21)
        Me.ListaConceptos.TabIndex = 18
        Me.ListaConceptos.ValueMember = "concepto_id"
        '
        'ConceptosBindingSource
        '
        Me.ConceptosBindingSource.DataMember = "Conceptos"
        Me.ConceptosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblConcepto
        '
        Me.lblConcepto.Location = New System.Drawing.Point(593, 40)
        Me.lblConcepto.Name = "lblConcepto"
        Me.lblConcepto.Size = New System.Drawing.Size(59, 23)
        Me.lblConcepto.TabIndex = 17
        Me.lblConcepto.Text = "Concepto:"
        '
        'checkCobrarTercero
        '
        Me.checkCobrarTercero.Location = New System.Drawing.Point(593, 16)
        Me.checkCobrarTercero.Name = "checkCobrarTercero"
        Me.checkCobrarTercero.Size = New System.Drawing.Size(120, 20)
        Me.checkCobrarTercero.TabIndex = 16
        Me.checkCobrarTercero.Text = "Cobrar a Tercero"
        '
        'btnEliminarDetalle
        '
        Me.btnEliminarDetalle.Location = New System.Drawing.Point(950, 69)
        Me.btnEliminarDetalle.Name = "btnEliminarDetalle"
        Me.btnEliminarDetalle.Size = New System.Drawing.Size(89, 26)
        Me.btnEliminarDetalle.TabIndex = 24
        Me.btnEliminarDetalle.Text = "Eliminar"
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.DateButtons.Add(DateButton1)
        Me.txtFechaInicio.Location = New System.Drawing.Point(754, 70)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.NonAutoSizeHeight = 21
        Me.txtFechaInicio.Size = New System.Drawing.Size(90, 21)
        Me.txtFechaInicio.TabIndex = 22
        Me.txtFechaInicio.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'lblFecha
        '
        Me.lblFecha.Location = New System.Drawing.Point(709, 70)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(39, 17)
        Me.lblFecha.TabIndex = 21
        Me.lblFecha.Text = "Fecha:"
        '
        'lblAlumnoFamilia
        '
        Me.lblAlumnoFamilia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlumnoFamilia.Location = New System.Drawing.Point(589, 15)
        Me.lblAlumnoFamilia.Name = "lblAlumnoFamilia"
        Me.lblAlumnoFamilia.Size = New System.Drawing.Size(446, 23)
        Me.lblAlumnoFamilia.TabIndex = 15
        '
        'ListaDocumentosValidos
        '
        Me.ListaDocumentosValidos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaDocumentosValidos.DataSource = Me.DocumentosValidosBindingSource
        Me.ListaDocumentosValidos.DisplayMember = "numero_documento"
        Me.ListaDocumentosValidos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaDocumentosValidos.Location = New System.Drawing.Point(76, 15)
        Me.ListaDocumentosValidos.Name = "ListaDocumentosValidos"
        Me.ListaDocumentosValidos.Size = New System.Drawing.Size(171, 21)
        Me.ListaDocumentosValidos.TabIndex = 3
        Me.ListaDocumentosValidos.ValueMember = "documento_id"
        '
        'DocumentosValidosBindingSource
        '
        Me.DocumentosValidosBindingSource.DataMember = "Documentos_Validos"
        Me.DocumentosValidosBindingSource.DataSource = Me.CobrosDS
        '
        'lblDocumentoValido
        '
        Me.lblDocumentoValido.Location = New System.Drawing.Point(6, 19)
        Me.lblDocumentoValido.Name = "lblDocumentoValido"
        Me.lblDocumentoValido.Size = New System.Drawing.Size(64, 17)
        Me.lblDocumentoValido.TabIndex = 2
        Me.lblDocumentoValido.Text = "Documento"
        '
        'txtAlumnoId
        '
        Me.txtAlumnoId.Location = New System.Drawing.Point(467, 15)
        Me.txtAlumnoId.Name = "txtAlumnoId"
        Me.txtAlumnoId.ReadOnly = True
        Me.txtAlumnoId.Size = New System.Drawing.Size(116, 21)
        Me.txtAlumnoId.TabIndex = 7
        '
        'lblAlumnoId
        '
        Me.lblAlumnoId.Location = New System.Drawing.Point(421, 17)
        Me.lblAlumnoId.Name = "lblAlumnoId"
        Me.lblAlumnoId.Size = New System.Drawing.Size(51, 23)
        Me.lblAlumnoId.TabIndex = 6
        Me.lblAlumnoId.Text = "Alumno:"
        '
        'txtFamiliaId
        '
        Me.txtFamiliaId.Location = New System.Drawing.Point(297, 17)
        Me.txtFamiliaId.Name = "txtFamiliaId"
        Me.txtFamiliaId.ReadOnly = True
        Me.txtFamiliaId.Size = New System.Drawing.Size(120, 21)
        Me.txtFamiliaId.TabIndex = 5
        '
        'lblFamiliaId
        '
        Me.lblFamiliaId.Location = New System.Drawing.Point(253, 15)
        Me.lblFamiliaId.Name = "lblFamiliaId"
        Me.lblFamiliaId.Size = New System.Drawing.Size(48, 23)
        Me.lblFamiliaId.TabIndex = 4
        Me.lblFamiliaId.Text = "Familia:"
        '
        'btnCargarCuenta
        '
        Me.btnCargarCuenta.Location = New System.Drawing.Point(855, 68)
        Me.btnCargarCuenta.Name = "btnCargarCuenta"
        Me.btnCargarCuenta.Size = New System.Drawing.Size(89, 26)
        Me.btnCargarCuenta.TabIndex = 23
        Me.btnCargarCuenta.Text = "Cargar Cuenta"
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New System.Drawing.Point(76, 71)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.ReadOnly = True
        Me.txtDireccion.Size = New System.Drawing.Size(341, 21)
        Me.txtDireccion.TabIndex = 13
        '
        'txtNit
        '
        Me.txtNit.Location = New System.Drawing.Point(467, 40)
        Me.txtNit.Name = "txtNit"
        Me.txtNit.ReadOnly = True
        Me.txtNit.Size = New System.Drawing.Size(116, 21)
        Me.txtNit.TabIndex = 11
        '
        'txtEncargadoCuenta
        '
        Me.txtEncargadoCuenta.Location = New System.Drawing.Point(76, 40)
        Me.txtEncargadoCuenta.Name = "txtEncargadoCuenta"
        Me.txtEncargadoCuenta.ReadOnly = True
        Me.txtEncargadoCuenta.Size = New System.Drawing.Size(341, 21)
        Me.txtEncargadoCuenta.TabIndex = 9
        '
        'lblDireccion
        '
        Me.lblDireccion.Location = New System.Drawing.Point(6, 71)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(59, 23)
        Me.lblDireccion.TabIndex = 12
        Me.lblDireccion.Text = "Dirección:"
        '
        'lblNit
        '
        Me.lblNit.Location = New System.Drawing.Point(421, 40)
        Me.lblNit.Name = "lblNit"
        Me.lblNit.Size = New System.Drawing.Size(29, 23)
        Me.lblNit.TabIndex = 10
        Me.lblNit.Text = "Nit:"
        '
        'lblNombreEncargadoCuenta
        '
        Me.lblNombreEncargadoCuenta.Location = New System.Drawing.Point(6, 40)
        Me.lblNombreEncargadoCuenta.Name = "lblNombreEncargadoCuenta"
        Me.lblNombreEncargadoCuenta.Size = New System.Drawing.Size(64, 23)
        Me.lblNombreEncargadoCuenta.TabIndex = 8
        Me.lblNombreEncargadoCuenta.Text = "Nombre:"
        '
        'grupoFormadePago
        '
        Me.grupoFormadePago.Controls.Add(Me.txtObservaciones4)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel13)
        Me.grupoFormadePago.Controls.Add(Me.txtReferencia4)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel14)
        Me.grupoFormadePago.Controls.Add(Me.txtMontoPago4)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel15)
        Me.grupoFormadePago.Controls.Add(Me.ListaFormaPago4)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel16)
        Me.grupoFormadePago.Controls.Add(Me.txtObservaciones3)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel9)
        Me.grupoFormadePago.Controls.Add(Me.txtReferencia3)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel10)
        Me.grupoFormadePago.Controls.Add(Me.txtMontoPago3)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel11)
        Me.grupoFormadePago.Controls.Add(Me.ListaFormaPago3)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel12)
        Me.grupoFormadePago.Controls.Add(Me.txtObservaciones2)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel1)
        Me.grupoFormadePago.Controls.Add(Me.txtReferencia2)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel2)
        Me.grupoFormadePago.Controls.Add(Me.txtMontoPago2)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel3)
        Me.grupoFormadePago.Controls.Add(Me.ListaFormaPago2)
        Me.grupoFormadePago.Controls.Add(Me.UltraLabel4)
        Me.grupoFormadePago.Controls.Add(Me.txtObservaciones1)
        Me.grupoFormadePago.Controls.Add(Me.lblObservaciones1)
        Me.grupoFormadePago.Controls.Add(Me.txtReferencia1)
        Me.grupoFormadePago.Controls.Add(Me.lblReferencia1)
        Me.grupoFormadePago.Controls.Add(Me.txtMontoPago1)
        Me.grupoFormadePago.Controls.Add(Me.lblMonto1)
        Me.grupoFormadePago.Controls.Add(Me.ListaFormaPago1)
        Me.grupoFormadePago.Controls.Add(Me.lblFormaPago1)
        Me.grupoFormadePago.Location = New System.Drawing.Point(12, 320)
        Me.grupoFormadePago.Name = "grupoFormadePago"
        Me.grupoFormadePago.Size = New System.Drawing.Size(1050, 137)
        Me.grupoFormadePago.TabIndex = 17
        Me.grupoFormadePago.Text = "Forma de Pago"
        Me.grupoFormadePago.Visible = False
        '
        'txtObservaciones4
        '
        Me.txtObservaciones4.Location = New System.Drawing.Point(754, 103)
        Me.txtObservaciones4.Name = "txtObservaciones4"
        Me.txtObservaciones4.Size = New System.Drawing.Size(281, 21)
        Me.txtObservaciones4.TabIndex = 49
        '
        'UltraLabel13
        '
        Me.UltraLabel13.Location = New System.Drawing.Point(663, 105)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(85, 23)
        Me.UltraLabel13.TabIndex = 48
        Me.UltraLabel13.Text = "Observaciones:"
        '
        'txtReferencia4
        '
        Me.txtReferencia4.Location = New System.Drawing.Point(499, 104)
        Me.txtReferencia4.Name = "txtReferencia4"
        Me.txtReferencia4.Size = New System.Drawing.Size(158, 21)
        Me.txtReferencia4.TabIndex = 47
        '
        'UltraLabel14
        '
        Me.UltraLabel14.Location = New System.Drawing.Point(434, 104)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(73, 23)
        Me.UltraLabel14.TabIndex = 46
        Me.UltraLabel14.Text = "Referencia:"
        '
        'txtMontoPago4
        '
        Me.txtMontoPago4.Location = New System.Drawing.Point(327, 103)
        Me.txtMontoPago4.Name = "txtMontoPago4"
        Me.txtMontoPago4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtMontoPago4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMontoPago4.Size = New System.Drawing.Size(100, 21)
        Me.txtMontoPago4.TabIndex = 45
        '
        'UltraLabel15
        '
        Me.UltraLabel15.Location = New System.Drawing.Point(288, 102)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(48, 23)
        Me.UltraLabel15.TabIndex = 44
        Me.UltraLabel15.Text = "Monto"
        '
        'ListaFormaPago4
        '
        Me.ListaFormaPago4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaFormaPago4.DataSource = Me.SoporteFormasPagoBindingSource
        Me.ListaFormaPago4.DisplayMember = "forma_pago_dsc"
        Me.ListaFormaPago4.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaFormaPago4.Location = New System.Drawing.Point(111, 103)
        Me.ListaFormaPago4.Name = "ListaFormaPago4"
        Me.ListaFormaPago4.Size = New System.Drawing.Size(171, 21)
        Me.ListaFormaPago4.TabIndex = 43
        Me.ListaFormaPago4.ValueMember = "forma_pago_id"
        '
        'SoporteFormasPagoBindingSource
        '
        Me.SoporteFormasPagoBindingSource.DataMember = "Soporte_Formas_Pago"
        Me.SoporteFormasPagoBindingSource.DataSource = Me.SoporteDS
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel16
        '
        Me.UltraLabel16.Location = New System.Drawing.Point(16, 102)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(92, 23)
        Me.UltraLabel16.TabIndex = 42
        Me.UltraLabel16.Text = "Forma de Pago"
        '
        'txtObservaciones3
        '
        Me.txtObservaciones3.Location = New System.Drawing.Point(754, 75)
        Me.txtObservaciones3.Name = "txtObservaciones3"
        Me.txtObservaciones3.Size = New System.Drawing.Size(281, 21)
        Me.txtObservaciones3.TabIndex = 41
        '
        'UltraLabel9
        '
        Me.UltraLabel9.Location = New System.Drawing.Point(663, 77)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(85, 23)
        Me.UltraLabel9.TabIndex = 40
        Me.UltraLabel9.Text = "Observaciones:"
        '
        'txtReferencia3
        '
        Me.txtReferencia3.Location = New System.Drawing.Point(499, 76)
        Me.txtReferencia3.Name = "txtReferencia3"
        Me.txtReferencia3.Size = New System.Drawing.Size(158, 21)
        Me.txtReferencia3.TabIndex = 39
        '
        'UltraLabel10
        '
        Me.UltraLabel10.Location = New System.Drawing.Point(434, 76)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(73, 23)
        Me.UltraLabel10.TabIndex = 38
        Me.UltraLabel10.Text = "Referencia:"
        '
        'txtMontoPago3
        '
        Me.txtMontoPago3.Location = New System.Drawing.Point(327, 75)
        Me.txtMontoPago3.Name = "txtMontoPago3"
        Me.txtMontoPago3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtMontoPago3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMontoPago3.Size = New System.Drawing.Size(100, 21)
        Me.txtMontoPago3.TabIndex = 37
        '
        'UltraLabel11
        '
        Me.UltraLabel11.Location = New System.Drawing.Point(288, 74)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(48, 23)
        Me.UltraLabel11.TabIndex = 36
        Me.UltraLabel11.Text = "Monto"
        '
        'ListaFormaPago3
        '
        Me.ListaFormaPago3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaFormaPago3.DataSource = Me.SoporteFormasPagoBindingSource
        Me.ListaFormaPago3.DisplayMember = "forma_pago_dsc"
        Me.ListaFormaPago3.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaFormaPago3.Location = New System.Drawing.Point(111, 75)
        Me.ListaFormaPago3.Name = "ListaFormaPago3"
        Me.ListaFormaPago3.Size = New System.Drawing.Size(171, 21)
        Me.ListaFormaPago3.TabIndex = 35
        Me.ListaFormaPago3.ValueMember = "forma_pago_id"
        '
        'UltraLabel12
        '
        Me.UltraLabel12.Location = New System.Drawing.Point(16, 74)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(92, 23)
        Me.UltraLabel12.TabIndex = 34
        Me.UltraLabel12.Text = "Forma de Pago"
        '
        'txtObservaciones2
        '
        Me.txtObservaciones2.Location = New System.Drawing.Point(754, 47)
        Me.txtObservaciones2.Name = "txtObservaciones2"
        Me.txtObservaciones2.Size = New System.Drawing.Size(281, 21)
        Me.txtObservaciones2.TabIndex = 33
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(663, 49)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(85, 23)
        Me.UltraLabel1.TabIndex = 32
        Me.UltraLabel1.Text = "Observaciones:"
        '
        'txtReferencia2
        '
        Me.txtReferencia2.Location = New System.Drawing.Point(499, 48)
        Me.txtReferencia2.Name = "txtReferencia2"
        Me.txtReferencia2.Size = New System.Drawing.Size(158, 21)
        Me.txtReferencia2.TabIndex = 31
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(434, 48)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(73, 23)
        Me.UltraLabel2.TabIndex = 30
        Me.UltraLabel2.Text = "Referencia:"
        '
        'txtMontoPago2
        '
        Me.txtMontoPago2.Location = New System.Drawing.Point(327, 47)
        Me.txtMontoPago2.Name = "txtMontoPago2"
        Me.txtMontoPago2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtMontoPago2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMontoPago2.Size = New System.Drawing.Size(100, 21)
        Me.txtMontoPago2.TabIndex = 29
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(288, 46)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(48, 23)
        Me.UltraLabel3.TabIndex = 28
        Me.UltraLabel3.Text = "Monto"
        '
        'ListaFormaPago2
        '
        Me.ListaFormaPago2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaFormaPago2.DataSource = Me.SoporteFormasPagoBindingSource
        Me.ListaFormaPago2.DisplayMember = "forma_pago_dsc"
        Me.ListaFormaPago2.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaFormaPago2.Location = New System.Drawing.Point(111, 47)
        Me.ListaFormaPago2.Name = "ListaFormaPago2"
        Me.ListaFormaPago2.Size = New System.Drawing.Size(171, 21)
        Me.ListaFormaPago2.TabIndex = 27
        Me.ListaFormaPago2.ValueMember = "forma_pago_id"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(16, 46)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(92, 23)
        Me.UltraLabel4.TabIndex = 26
        Me.UltraLabel4.Text = "Forma de Pago"
        '
        'txtObservaciones1
        '
        Me.txtObservaciones1.Location = New System.Drawing.Point(754, 19)
        Me.txtObservaciones1.Name = "txtObservaciones1"
        Me.txtObservaciones1.Size = New System.Drawing.Size(281, 21)
        Me.txtObservaciones1.TabIndex = 25
        '
        'lblObservaciones1
        '
        Me.lblObservaciones1.Location = New System.Drawing.Point(663, 21)
        Me.lblObservaciones1.Name = "lblObservaciones1"
        Me.lblObservaciones1.Size = New System.Drawing.Size(85, 23)
        Me.lblObservaciones1.TabIndex = 24
        Me.lblObservaciones1.Text = "Observaciones:"
        '
        'txtReferencia1
        '
        Me.txtReferencia1.Location = New System.Drawing.Point(499, 20)
        Me.txtReferencia1.Name = "txtReferencia1"
        Me.txtReferencia1.Size = New System.Drawing.Size(158, 21)
        Me.txtReferencia1.TabIndex = 23
        '
        'lblReferencia1
        '
        Me.lblReferencia1.Location = New System.Drawing.Point(434, 20)
        Me.lblReferencia1.Name = "lblReferencia1"
        Me.lblReferencia1.Size = New System.Drawing.Size(73, 23)
        Me.lblReferencia1.TabIndex = 22
        Me.lblReferencia1.Text = "Referencia:"
        '
        'txtMontoPago1
        '
        Me.txtMontoPago1.Location = New System.Drawing.Point(327, 19)
        Me.txtMontoPago1.Name = "txtMontoPago1"
        Me.txtMontoPago1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtMontoPago1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMontoPago1.Size = New System.Drawing.Size(100, 21)
        Me.txtMontoPago1.TabIndex = 21
        '
        'lblMonto1
        '
        Me.lblMonto1.Location = New System.Drawing.Point(288, 18)
        Me.lblMonto1.Name = "lblMonto1"
        Me.lblMonto1.Size = New System.Drawing.Size(48, 23)
        Me.lblMonto1.TabIndex = 20
        Me.lblMonto1.Text = "Monto"
        '
        'ListaFormaPago1
        '
        Me.ListaFormaPago1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaFormaPago1.DataSource = Me.SoporteFormasPagoBindingSource
        Me.ListaFormaPago1.DisplayMember = "forma_pago_dsc"
        Me.ListaFormaPago1.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaFormaPago1.Location = New System.Drawing.Point(111, 19)
        Me.ListaFormaPago1.Name = "ListaFormaPago1"
        Me.ListaFormaPago1.Size = New System.Drawing.Size(171, 21)
        Me.ListaFormaPago1.TabIndex = 19
        Me.ListaFormaPago1.ValueMember = "forma_pago_id"
        '
        'lblFormaPago1
        '
        Me.lblFormaPago1.Location = New System.Drawing.Point(16, 18)
        Me.lblFormaPago1.Name = "lblFormaPago1"
        Me.lblFormaPago1.Size = New System.Drawing.Size(92, 23)
        Me.lblFormaPago1.TabIndex = 18
        Me.lblFormaPago1.Text = "Forma de Pago"
        '
        'VwConsultaCuentaPorCobrarBindingSource
        '
        Me.VwConsultaCuentaPorCobrarBindingSource.DataMember = "Vw_Consulta_Cuenta_Por_Cobrar"
        Me.VwConsultaCuentaPorCobrarBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Soporte_Formas_PagoTableAdapter
        '
        Me.Soporte_Formas_PagoTableAdapter.ClearBeforeFill = True
        '
        'Vw_Consulta_Cuenta_Por_CobrarTableAdapter
        '
        Me.Vw_Consulta_Cuenta_Por_CobrarTableAdapter.ClearBeforeFill = True
        '
        'Documentos_ValidosTableAdapter
        '
        Me.Documentos_ValidosTableAdapter.ClearBeforeFill = True
        '
        'Facturas_Recibos_CxCTableAdapter
        '
        Me.Facturas_Recibos_CxCTableAdapter.ClearBeforeFill = True
        '
        'ConceptosTableAdapter
        '
        Me.ConceptosTableAdapter.ClearBeforeFill = True
        '
        'frmFacturasRecibosAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1074, 565)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "frmFacturasRecibosAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FACTURAS Y RECIBOS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ClientArea.PerformLayout()
        Me.cPanelAcciones.ResumeLayout(False)
        CType(Me.txtSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalPagado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalaPagar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ResumeLayout(False)
        CType(Me.grupoEstadodeCuenta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grupoEstadodeCuenta.ResumeLayout(False)
        CType(Me.gDatosCuentaPorCobrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturasRecibosCxCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CobrosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grupoEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grupoEncabezado.ResumeLayout(False)
        Me.grupoEncabezado.PerformLayout()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaConceptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkCobrarTercero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaDocumentosValidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentosValidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlumnoId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamiliaId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEncargadoCuenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grupoFormadePago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grupoFormadePago.ResumeLayout(False)
        Me.grupoFormadePago.PerformLayout()
        CType(Me.txtObservaciones4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontoPago4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaFormaPago4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteFormasPagoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontoPago3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaFormaPago3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontoPago2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaFormaPago2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontoPago1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaFormaPago1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwConsultaCuentaPorCobrarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
