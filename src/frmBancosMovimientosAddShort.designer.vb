<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBancosMovimientosAddShort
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
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Cuentas_Contables", -1)
        Dim Cuentas_Contables_Band_0_Column_4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_contable_id")
        Dim Cuentas_Contables_Band_0_Column_5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_contable_dsc")
        Dim Cuentas_Contables_Band_0_Column_6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Bancos_Movimientos_Det_Temp", -1)
        Dim Bancos_Movimientos_Det_Temp_Band_0_Column_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("banco_movimiento_det_id")
        Dim Bancos_Movimientos_Det_Temp_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_contable_id", -1, "ListaCuentasContables")
        Dim Bancos_Movimientos_Det_Temp_Band_0_Column_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DEBE")
        Dim Bancos_Movimientos_Det_Temp_Band_0_Column_5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HABER")
        Dim Bancos_Movimientos_Det_Temp_Band_0_Column_4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("transaccion")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.txtSaldo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblSaldo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTotalHABER = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtTotalDEBE = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblTotalPagado = New Infragistics.Win.Misc.UltraLabel()
        Me.lblTotalAPagar = New Infragistics.Win.Misc.UltraLabel()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.grupoEstadodeCuenta = New Infragistics.Win.Misc.UltraGroupBox()
        Me.ListaCuentasContables = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.CuentasContablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GastosDS = New garsaza.gastosDS()
        Me.gDatosCuentasContables = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.BancosMovimientosDetTempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txtNoDocumento = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblNoDocumento = New Infragistics.Win.Misc.UltraLabel()
        Me.btnEliminarDetalle = New Infragistics.Win.Misc.UltraButton()
        Me.btnCargarCuenta = New Infragistics.Win.Misc.UltraButton()
        Me.txtObservaciones = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblObservaciones = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaCuentasBancarias = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.BancosCuentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListaBeneficiarios = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.BancosTercerosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblCuentaBancaria = New Infragistics.Win.Misc.UltraLabel()
        Me.lblBeneficiario = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMonto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblMonto = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFecha = New Infragistics.Win.Misc.UltraLabel()
        Me.Bancos_TercerosTableAdapter = New garsaza.gastosDSTableAdapters.Bancos_TercerosTableAdapter()
        Me.Bancos_CuentasTableAdapter = New garsaza.gastosDSTableAdapters.Bancos_CuentasTableAdapter()
        Me.Bancos_Movimientos_Det_TempTableAdapter = New garsaza.gastosDSTableAdapters.Bancos_Movimientos_Det_TempTableAdapter()
        Me.Cuentas_ContablesTableAdapter = New garsaza.gastosDSTableAdapters.Cuentas_ContablesTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        CType(Me.txtSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalHABER, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDEBE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.grupoEstadodeCuenta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grupoEstadodeCuenta.SuspendLayout()
        CType(Me.ListaCuentasContables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CuentasContablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GastosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gDatosCuentasContables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancosMovimientosDetTempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.txtNoDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaCuentasBancarias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancosCuentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaBeneficiarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancosTercerosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.txtSaldo)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblSaldo)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.txtTotalHABER)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.txtTotalDEBE)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblTotalPagado)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblTotalAPagar)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 444)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(891, 105)
        Me.cPanelAcciones.TabIndex = 18
        '
        'txtSaldo
        '
        Me.txtSaldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaldo.Location = New System.Drawing.Point(689, 67)
        Me.txtSaldo.Name = "txtSaldo"
        Me.txtSaldo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtSaldo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtSaldo.Size = New System.Drawing.Size(176, 28)
        Me.txtSaldo.TabIndex = 87
        '
        'lblSaldo
        '
        Me.lblSaldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldo.Location = New System.Drawing.Point(530, 66)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(153, 24)
        Me.lblSaldo.TabIndex = 86
        Me.lblSaldo.Text = "DIFERENCIA:"
        '
        'txtTotalHABER
        '
        Me.txtTotalHABER.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalHABER.Location = New System.Drawing.Point(689, 37)
        Me.txtTotalHABER.Name = "txtTotalHABER"
        Me.txtTotalHABER.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTotalHABER.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTotalHABER.Size = New System.Drawing.Size(176, 28)
        Me.txtTotalHABER.TabIndex = 85
        '
        'txtTotalDEBE
        '
        Me.txtTotalDEBE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDEBE.Location = New System.Drawing.Point(689, 7)
        Me.txtTotalDEBE.Name = "txtTotalDEBE"
        Me.txtTotalDEBE.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTotalDEBE.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTotalDEBE.Size = New System.Drawing.Size(176, 28)
        Me.txtTotalDEBE.TabIndex = 84
        '
        'lblTotalPagado
        '
        Me.lblTotalPagado.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPagado.Location = New System.Drawing.Point(530, 36)
        Me.lblTotalPagado.Name = "lblTotalPagado"
        Me.lblTotalPagado.Size = New System.Drawing.Size(153, 24)
        Me.lblTotalPagado.TabIndex = 83
        Me.lblTotalPagado.Text = "TOTAL HABER:"
        '
        'lblTotalAPagar
        '
        Me.lblTotalAPagar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAPagar.Location = New System.Drawing.Point(530, 6)
        Me.lblTotalAPagar.Name = "lblTotalAPagar"
        Me.lblTotalAPagar.Size = New System.Drawing.Size(153, 24)
        Me.lblTotalAPagar.TabIndex = 82
        Me.lblTotalAPagar.Text = "TOTAL DEBE:"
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
        Me.btnSalir.TabIndex = 20
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 6)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 19
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.grupoEstadodeCuenta)
        Me.cPanel.ClientArea.Controls.Add(Me.grpEncabezado)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(891, 444)
        Me.cPanel.TabIndex = 0
        '
        'grupoEstadodeCuenta
        '
        Me.grupoEstadodeCuenta.Controls.Add(Me.ListaCuentasContables)
        Me.grupoEstadodeCuenta.Controls.Add(Me.gDatosCuentasContables)
        Me.grupoEstadodeCuenta.Location = New System.Drawing.Point(10, 129)
        Me.grupoEstadodeCuenta.Name = "grupoEstadodeCuenta"
        Me.grupoEstadodeCuenta.Size = New System.Drawing.Size(869, 309)
        Me.grupoEstadodeCuenta.TabIndex = 16
        Me.grupoEstadodeCuenta.Text = "Cuentas Contables"
        '
        'ListaCuentasContables
        '
        Me.ListaCuentasContables.DataSource = Me.CuentasContablesBindingSource
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaCuentasContables.DisplayLayout.Appearance = Appearance10
        Cuentas_Contables_Band_0_Column_4.Header.Caption = "Código"
        Cuentas_Contables_Band_0_Column_4.Header.VisiblePosition = 0
        Cuentas_Contables_Band_0_Column_4.Width = 131
        Cuentas_Contables_Band_0_Column_5.Header.Caption = "Descripción"
        Cuentas_Contables_Band_0_Column_5.Header.VisiblePosition = 1
        Cuentas_Contables_Band_0_Column_5.Width = 277
        Cuentas_Contables_Band_0_Column_6.Header.VisiblePosition = 2
        Cuentas_Contables_Band_0_Column_6.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {Cuentas_Contables_Band_0_Column_4, Cuentas_Contables_Band_0_Column_5, Cuentas_Contables_Band_0_Column_6})
        Me.ListaCuentasContables.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ListaCuentasContables.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaCuentasContables.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaCuentasContables.DisplayLayout.GroupByBox.Appearance = Appearance13
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaCuentasContables.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance11
        Me.ListaCuentasContables.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaCuentasContables.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.ListaCuentasContables.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaCuentasContables.DisplayLayout.MaxRowScrollRegions = 1
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaCuentasContables.DisplayLayout.Override.ActiveCellAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.SystemColors.Highlight
        Appearance2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaCuentasContables.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Me.ListaCuentasContables.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaCuentasContables.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Me.ListaCuentasContables.DisplayLayout.Override.CardAreaAppearance = Appearance3
        Appearance4.BorderColor = System.Drawing.Color.Silver
        Appearance4.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaCuentasContables.DisplayLayout.Override.CellAppearance = Appearance4
        Me.ListaCuentasContables.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaCuentasContables.DisplayLayout.Override.CellPadding = 0
        Appearance6.BackColor = System.Drawing.SystemColors.Control
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaCuentasContables.DisplayLayout.Override.GroupByRowAppearance = Appearance6
        Appearance24.TextHAlignAsString = "Left"
        Me.ListaCuentasContables.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.ListaCuentasContables.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaCuentasContables.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Me.ListaCuentasContables.DisplayLayout.Override.RowAppearance = Appearance7
        Me.ListaCuentasContables.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaCuentasContables.DisplayLayout.Override.TemplateAddRowAppearance = Appearance8
        Me.ListaCuentasContables.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ListaCuentasContables.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaCuentasContables.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaCuentasContables.DisplayMember = "cuenta_contable_dsc"
        Me.ListaCuentasContables.Location = New System.Drawing.Point(99, 109)
        Me.ListaCuentasContables.Name = "ListaCuentasContables"
        Me.ListaCuentasContables.Size = New System.Drawing.Size(424, 97)
        Me.ListaCuentasContables.TabIndex = 16
        Me.ListaCuentasContables.ValueMember = "cuenta_contable_id"
        Me.ListaCuentasContables.Visible = False
        '
        'CuentasContablesBindingSource
        '
        Me.CuentasContablesBindingSource.DataMember = "Cuentas_Contables"
        Me.CuentasContablesBindingSource.DataSource = Me.GastosDS
        '
        'GastosDS
        '
        Me.GastosDS.DataSetName = "gastosDS"
        Me.GastosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gDatosCuentasContables
        '
        Me.gDatosCuentasContables.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gDatosCuentasContables.DataSource = Me.BancosMovimientosDetTempBindingSource
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gDatosCuentasContables.DisplayLayout.Appearance = Appearance9
        Bancos_Movimientos_Det_Temp_Band_0_Column_3.Header.VisiblePosition = 0
        Bancos_Movimientos_Det_Temp_Band_0_Column_3.Hidden = True
        Bancos_Movimientos_Det_Temp_Band_0_Column_1.Header.Caption = "Cuenta Contable"
        Bancos_Movimientos_Det_Temp_Band_0_Column_1.Header.VisiblePosition = 1
        Bancos_Movimientos_Det_Temp_Band_0_Column_1.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        Bancos_Movimientos_Det_Temp_Band_0_Column_1.Width = 371
        Bancos_Movimientos_Det_Temp_Band_0_Column_2.Format = "c"
        Bancos_Movimientos_Det_Temp_Band_0_Column_2.Header.VisiblePosition = 2
        Bancos_Movimientos_Det_Temp_Band_0_Column_2.Width = 162
        Bancos_Movimientos_Det_Temp_Band_0_Column_5.Format = "c"
        Bancos_Movimientos_Det_Temp_Band_0_Column_5.Header.VisiblePosition = 3
        Bancos_Movimientos_Det_Temp_Band_0_Column_5.Width = 152
        Bancos_Movimientos_Det_Temp_Band_0_Column_4.Header.VisiblePosition = 4
        Bancos_Movimientos_Det_Temp_Band_0_Column_4.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {Bancos_Movimientos_Det_Temp_Band_0_Column_3, Bancos_Movimientos_Det_Temp_Band_0_Column_1, Bancos_Movimientos_Det_Temp_Band_0_Column_2, Bancos_Movimientos_Det_Temp_Band_0_Column_5, Bancos_Movimientos_Det_Temp_Band_0_Column_4})
        Me.gDatosCuentasContables.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.gDatosCuentasContables.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gDatosCuentasContables.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance18.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.BorderColor = System.Drawing.SystemColors.Window
        Me.gDatosCuentasContables.DisplayLayout.GroupByBox.Appearance = Appearance18
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gDatosCuentasContables.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance19
        Me.gDatosCuentasContables.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gDatosCuentasContables.DisplayLayout.GroupByBox.PromptAppearance = Appearance16
        Me.gDatosCuentasContables.DisplayLayout.MaxColScrollRegions = 1
        Me.gDatosCuentasContables.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gDatosCuentasContables.DisplayLayout.Override.ActiveCellAppearance = Appearance12
        Appearance14.BackColor = System.Drawing.SystemColors.Highlight
        Appearance14.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gDatosCuentasContables.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Me.gDatosCuentasContables.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnBottom
        Me.gDatosCuentasContables.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gDatosCuentasContables.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Me.gDatosCuentasContables.DisplayLayout.Override.CardAreaAppearance = Appearance15
        Appearance17.BorderColor = System.Drawing.Color.Silver
        Appearance17.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gDatosCuentasContables.DisplayLayout.Override.CellAppearance = Appearance17
        Me.gDatosCuentasContables.DisplayLayout.Override.CellPadding = 0
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.gDatosCuentasContables.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        Appearance22.TextHAlignAsString = "Left"
        Me.gDatosCuentasContables.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.gDatosCuentasContables.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gDatosCuentasContables.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.gDatosCuentasContables.DisplayLayout.Override.RowAppearance = Appearance23
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gDatosCuentasContables.DisplayLayout.Override.TemplateAddRowAppearance = Appearance20
        Me.gDatosCuentasContables.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.gDatosCuentasContables.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gDatosCuentasContables.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.gDatosCuentasContables.Enabled = False
        Me.gDatosCuentasContables.Location = New System.Drawing.Point(14, 19)
        Me.gDatosCuentasContables.Name = "gDatosCuentasContables"
        Me.gDatosCuentasContables.Size = New System.Drawing.Size(841, 278)
        Me.gDatosCuentasContables.TabIndex = 17
        Me.gDatosCuentasContables.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'BancosMovimientosDetTempBindingSource
        '
        Me.BancosMovimientosDetTempBindingSource.DataMember = "Bancos_Movimientos_Det_Temp"
        Me.BancosMovimientosDetTempBindingSource.DataSource = Me.GastosDS
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.txtNoDocumento)
        Me.grpEncabezado.Controls.Add(Me.lblNoDocumento)
        Me.grpEncabezado.Controls.Add(Me.btnEliminarDetalle)
        Me.grpEncabezado.Controls.Add(Me.btnCargarCuenta)
        Me.grpEncabezado.Controls.Add(Me.txtObservaciones)
        Me.grpEncabezado.Controls.Add(Me.lblObservaciones)
        Me.grpEncabezado.Controls.Add(Me.ListaCuentasBancarias)
        Me.grpEncabezado.Controls.Add(Me.ListaBeneficiarios)
        Me.grpEncabezado.Controls.Add(Me.lblCuentaBancaria)
        Me.grpEncabezado.Controls.Add(Me.lblBeneficiario)
        Me.grpEncabezado.Controls.Add(Me.txtMonto)
        Me.grpEncabezado.Controls.Add(Me.lblMonto)
        Me.grpEncabezado.Controls.Add(Me.txtFechaInicio)
        Me.grpEncabezado.Controls.Add(Me.lblFecha)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 12)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(867, 110)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.Text = "Encabezado"
        '
        'txtNoDocumento
        '
        Me.txtNoDocumento.Location = New System.Drawing.Point(619, 46)
        Me.txtNoDocumento.Name = "txtNoDocumento"
        Me.txtNoDocumento.Nullable = True
        Me.txtNoDocumento.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtNoDocumento.Size = New System.Drawing.Size(94, 21)
        Me.txtNoDocumento.TabIndex = 11
        '
        'lblNoDocumento
        '
        Me.lblNoDocumento.Location = New System.Drawing.Point(547, 46)
        Me.lblNoDocumento.Name = "lblNoDocumento"
        Me.lblNoDocumento.Size = New System.Drawing.Size(66, 23)
        Me.lblNoDocumento.TabIndex = 10
        Me.lblNoDocumento.Text = "#CHEQUE:"
        '
        'btnEliminarDetalle
        '
        Me.btnEliminarDetalle.Location = New System.Drawing.Point(764, 73)
        Me.btnEliminarDetalle.Name = "btnEliminarDetalle"
        Me.btnEliminarDetalle.Size = New System.Drawing.Size(89, 26)
        Me.btnEliminarDetalle.TabIndex = 15
        Me.btnEliminarDetalle.Text = "Eliminar"
        '
        'btnCargarCuenta
        '
        Me.btnCargarCuenta.Location = New System.Drawing.Point(663, 73)
        Me.btnCargarCuenta.Name = "btnCargarCuenta"
        Me.btnCargarCuenta.Size = New System.Drawing.Size(95, 26)
        Me.btnCargarCuenta.TabIndex = 14
        Me.btnCargarCuenta.Text = "Cargar Cuentas"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(109, 75)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(539, 21)
        Me.txtObservaciones.TabIndex = 13
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Location = New System.Drawing.Point(13, 75)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.Size = New System.Drawing.Size(118, 21)
        Me.lblObservaciones.TabIndex = 12
        Me.lblObservaciones.Text = "Observaciones:"
        '
        'ListaCuentasBancarias
        '
        Me.ListaCuentasBancarias.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaCuentasBancarias.DataSource = Me.BancosCuentasBindingSource
        Me.ListaCuentasBancarias.DisplayMember = "cuenta_no"
        Me.ListaCuentasBancarias.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaCuentasBancarias.Location = New System.Drawing.Point(288, 46)
        Me.ListaCuentasBancarias.Name = "ListaCuentasBancarias"
        Me.ListaCuentasBancarias.Size = New System.Drawing.Size(253, 21)
        Me.ListaCuentasBancarias.TabIndex = 9
        Me.ListaCuentasBancarias.ValueMember = "cuenta_id"
        '
        'BancosCuentasBindingSource
        '
        Me.BancosCuentasBindingSource.DataMember = "Bancos_Cuentas"
        Me.BancosCuentasBindingSource.DataSource = Me.GastosDS
        '
        'ListaBeneficiarios
        '
        Me.ListaBeneficiarios.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaBeneficiarios.DataSource = Me.BancosTercerosBindingSource
        Me.ListaBeneficiarios.DisplayMember = "tercero_dsc"
        Me.ListaBeneficiarios.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaBeneficiarios.Location = New System.Drawing.Point(288, 19)
        Me.ListaBeneficiarios.Name = "ListaBeneficiarios"
        Me.ListaBeneficiarios.Size = New System.Drawing.Size(565, 21)
        Me.ListaBeneficiarios.TabIndex = 5
        Me.ListaBeneficiarios.ValueMember = "tercero_id"
        '
        'BancosTercerosBindingSource
        '
        Me.BancosTercerosBindingSource.DataMember = "Bancos_Terceros"
        Me.BancosTercerosBindingSource.DataSource = Me.GastosDS
        '
        'lblCuentaBancaria
        '
        Me.lblCuentaBancaria.Location = New System.Drawing.Point(171, 46)
        Me.lblCuentaBancaria.Name = "lblCuentaBancaria"
        Me.lblCuentaBancaria.Size = New System.Drawing.Size(118, 21)
        Me.lblCuentaBancaria.TabIndex = 8
        Me.lblCuentaBancaria.Text = "Cuenta Bancaria:"
        '
        'lblBeneficiario
        '
        Me.lblBeneficiario.Location = New System.Drawing.Point(171, 19)
        Me.lblBeneficiario.Name = "lblBeneficiario"
        Me.lblBeneficiario.Size = New System.Drawing.Size(118, 21)
        Me.lblBeneficiario.TabIndex = 4
        Me.lblBeneficiario.Text = "Tercero/Beneficiario:"
        '
        'txtMonto
        '
        Me.txtMonto.Location = New System.Drawing.Point(57, 46)
        Me.txtMonto.MaskInput = "{double:-9.2}"
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.Nullable = True
        Me.txtMonto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtMonto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMonto.Size = New System.Drawing.Size(94, 21)
        Me.txtMonto.TabIndex = 7
        '
        'lblMonto
        '
        Me.lblMonto.Location = New System.Drawing.Point(13, 46)
        Me.lblMonto.Name = "lblMonto"
        Me.lblMonto.Size = New System.Drawing.Size(51, 23)
        Me.lblMonto.TabIndex = 6
        Me.lblMonto.Text = "Monto:"
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.DateButtons.Add(DateButton1)
        Me.txtFechaInicio.Location = New System.Drawing.Point(57, 19)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.NonAutoSizeHeight = 21
        Me.txtFechaInicio.Size = New System.Drawing.Size(94, 21)
        Me.txtFechaInicio.TabIndex = 3
        Me.txtFechaInicio.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'lblFecha
        '
        Me.lblFecha.Location = New System.Drawing.Point(12, 19)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(39, 17)
        Me.lblFecha.TabIndex = 2
        Me.lblFecha.Text = "Fecha:"
        '
        'Bancos_TercerosTableAdapter
        '
        Me.Bancos_TercerosTableAdapter.ClearBeforeFill = True
        '
        'Bancos_CuentasTableAdapter
        '
        Me.Bancos_CuentasTableAdapter.ClearBeforeFill = True
        '
        'Bancos_Movimientos_Det_TempTableAdapter
        '
        Me.Bancos_Movimientos_Det_TempTableAdapter.ClearBeforeFill = True
        '
        'Cuentas_ContablesTableAdapter
        '
        Me.Cuentas_ContablesTableAdapter.ClearBeforeFill = True
        '
        'frmBancosMovimientosAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 549)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmBancosMovimientosAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CHEQUES"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ClientArea.PerformLayout()
        Me.cPanelAcciones.ResumeLayout(False)
        CType(Me.txtSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalHABER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDEBE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ResumeLayout(False)
        CType(Me.grupoEstadodeCuenta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grupoEstadodeCuenta.ResumeLayout(False)
        CType(Me.ListaCuentasContables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CuentasContablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GastosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gDatosCuentasContables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancosMovimientosDetTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.txtNoDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaCuentasBancarias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancosCuentasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaBeneficiarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancosTercerosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents grpEncabezado As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtFechaInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFecha As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMonto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblMonto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCuentaBancaria As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblBeneficiario As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtObservaciones As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblObservaciones As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaCuentasBancarias As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ListaBeneficiarios As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents grupoEstadodeCuenta As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents gDatosCuentasContables As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnCargarCuenta As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEliminarDetalle As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GastosDS As garsaza.gastosDS
    Friend WithEvents BancosTercerosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bancos_TercerosTableAdapter As garsaza.gastosDSTableAdapters.Bancos_TercerosTableAdapter
    Friend WithEvents BancosCuentasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bancos_CuentasTableAdapter As garsaza.gastosDSTableAdapters.Bancos_CuentasTableAdapter
    Friend WithEvents BancosMovimientosDetTempBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bancos_Movimientos_Det_TempTableAdapter As garsaza.gastosDSTableAdapters.Bancos_Movimientos_Det_TempTableAdapter
    Friend WithEvents txtSaldo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblSaldo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTotalHABER As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtTotalDEBE As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblTotalPagado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotalAPagar As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaCuentasContables As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents CuentasContablesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cuentas_ContablesTableAdapter As garsaza.gastosDSTableAdapters.Cuentas_ContablesTableAdapter
    Friend WithEvents txtNoDocumento As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblNoDocumento As Infragistics.Win.Misc.UltraLabel
End Class
