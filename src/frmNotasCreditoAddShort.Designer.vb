<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotasCreditoAddShort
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
        Dim Empresas_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Empresas", -1)
        Dim empresa_id_Col_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_id")
        Dim empresa_dsc_Col_4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_dsc")
        Dim empresa_nit_Col_5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_nit")
        Dim empresa_direccion_Col_6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_direccion")
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnAgregar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraGroupBox()
        Me.cmbEmpresas = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.EmpresasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.txtMontoFactura = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblMontoFactura = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEmpresa = New Infragistics.Win.Misc.UltraLabel()
        Me.txtSerieFactura = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtNoFactura = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblObservaciones = New Infragistics.Win.Misc.UltraLabel()
        Me.txtObservaciones = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtMontoNota = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtFechaNota = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblMontoNota = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFechaNota = New Infragistics.Win.Misc.UltraLabel()
        Me.lblSerieFactura = New Infragistics.Win.Misc.UltraLabel()
        Me.lblNoFactura = New Infragistics.Win.Misc.UltraLabel()
        Me.EmpresasTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.EmpresasTableAdapter()
        Me.btnFacturas = New Infragistics.Win.Misc.UltraButton()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.cPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanel.SuspendLayout()
        CType(Me.cmbEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontoFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerieFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontoNota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaNota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.btnFacturas)
        Me.UltraGroupBox1.Controls.Add(Me.lblId)
        Me.UltraGroupBox1.Controls.Add(Me.lblAccion)
        Me.UltraGroupBox1.Controls.Add(Me.btnSalir)
        Me.UltraGroupBox1.Controls.Add(Me.btnAgregar)
        Me.UltraGroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraGroupBox1.Location = New System.Drawing.Point(0, 200)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(514, 59)
        Me.UltraGroupBox1.TabIndex = 15
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(393, 30)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 77
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(408, 6)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 76
        Me.lblAccion.Text = "lblAccion"
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(87, 6)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 47)
        Me.btnSalir.TabIndex = 17
        Me.btnSalir.Text = "Salir"
        '
        'btnAgregar
        '
        Me.btnAgregar.Location = New System.Drawing.Point(6, 6)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(75, 47)
        Me.btnAgregar.TabIndex = 16
        Me.btnAgregar.Text = "Guardar"
        '
        'cPanel
        '
        Me.cPanel.Controls.Add(Me.cmbEmpresas)
        Me.cPanel.Controls.Add(Me.txtMontoFactura)
        Me.cPanel.Controls.Add(Me.lblMontoFactura)
        Me.cPanel.Controls.Add(Me.lblEmpresa)
        Me.cPanel.Controls.Add(Me.txtSerieFactura)
        Me.cPanel.Controls.Add(Me.txtNoFactura)
        Me.cPanel.Controls.Add(Me.lblObservaciones)
        Me.cPanel.Controls.Add(Me.txtObservaciones)
        Me.cPanel.Controls.Add(Me.txtMontoNota)
        Me.cPanel.Controls.Add(Me.txtFechaNota)
        Me.cPanel.Controls.Add(Me.lblMontoNota)
        Me.cPanel.Controls.Add(Me.lblFechaNota)
        Me.cPanel.Controls.Add(Me.lblSerieFactura)
        Me.cPanel.Controls.Add(Me.lblNoFactura)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(514, 200)
        Me.cPanel.TabIndex = 0
        '
        'cmbEmpresas
        '
        Me.cmbEmpresas.DataSource = Me.EmpresasBindingSource
        empresa_id_Col_3.Header.VisiblePosition = 0
        empresa_id_Col_3.Hidden = True
        empresa_dsc_Col_4.Header.Caption = "Empresa"
        empresa_dsc_Col_4.Header.VisiblePosition = 1
        empresa_nit_Col_5.Header.VisiblePosition = 2
        empresa_nit_Col_5.Hidden = True
        empresa_direccion_Col_6.Header.VisiblePosition = 3
        empresa_direccion_Col_6.Hidden = True
        Empresas_Band_0.Columns.AddRange(New Object() {empresa_id_Col_3, empresa_dsc_Col_4, empresa_nit_Col_5, empresa_direccion_Col_6})
        Me.cmbEmpresas.DisplayLayout.BandsSerializer.Add(Empresas_Band_0)
        Me.cmbEmpresas.DisplayMember = "empresa_dsc"
        Me.cmbEmpresas.Location = New System.Drawing.Point(320, 8)
        Me.cmbEmpresas.Name = "cmbEmpresas"
        Me.cmbEmpresas.Size = New System.Drawing.Size(135, 22)
        Me.cmbEmpresas.TabIndex = 4
        Me.cmbEmpresas.ValueMember = "empresa_id"
        '
        'EmpresasBindingSource
        '
        Me.EmpresasBindingSource.DataMember = "Empresas"
        Me.EmpresasBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtMontoFactura
        '
        Me.txtMontoFactura.Location = New System.Drawing.Point(320, 39)
        Me.txtMontoFactura.MinValue = 0
        Me.txtMontoFactura.Name = "txtMontoFactura"
        Me.txtMontoFactura.Nullable = True
        Me.txtMontoFactura.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtMontoFactura.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMontoFactura.Size = New System.Drawing.Size(135, 21)
        Me.txtMontoFactura.TabIndex = 8
        Me.txtMontoFactura.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextSection
        '
        'lblMontoFactura
        '
        Me.lblMontoFactura.Location = New System.Drawing.Point(224, 39)
        Me.lblMontoFactura.Name = "lblMontoFactura"
        Me.lblMontoFactura.Size = New System.Drawing.Size(90, 18)
        Me.lblMontoFactura.TabIndex = 7
        Me.lblMontoFactura.Text = "Monto Factura:"
        '
        'lblEmpresa
        '
        Me.lblEmpresa.Location = New System.Drawing.Point(226, 8)
        Me.lblEmpresa.Name = "lblEmpresa"
        Me.lblEmpresa.Size = New System.Drawing.Size(72, 18)
        Me.lblEmpresa.TabIndex = 3
        Me.lblEmpresa.Text = "Empresa:"
        '
        'txtSerieFactura
        '
        Me.txtSerieFactura.Location = New System.Drawing.Point(106, 39)
        Me.txtSerieFactura.Name = "txtSerieFactura"
        Me.txtSerieFactura.Size = New System.Drawing.Size(112, 21)
        Me.txtSerieFactura.TabIndex = 6
        '
        'txtNoFactura
        '
        Me.txtNoFactura.Location = New System.Drawing.Point(106, 8)
        Me.txtNoFactura.Name = "txtNoFactura"
        Me.txtNoFactura.Size = New System.Drawing.Size(112, 21)
        Me.txtNoFactura.TabIndex = 2
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Location = New System.Drawing.Point(12, 120)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.Size = New System.Drawing.Size(88, 18)
        Me.lblObservaciones.TabIndex = 13
        Me.lblObservaciones.Text = "Observaciones:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(106, 120)
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(349, 60)
        Me.txtObservaciones.TabIndex = 14
        '
        'txtMontoNota
        '
        Me.txtMontoNota.Location = New System.Drawing.Point(320, 73)
        Me.txtMontoNota.MinValue = 0
        Me.txtMontoNota.Name = "txtMontoNota"
        Me.txtMontoNota.Nullable = True
        Me.txtMontoNota.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtMontoNota.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMontoNota.Size = New System.Drawing.Size(135, 21)
        Me.txtMontoNota.TabIndex = 12
        Me.txtMontoNota.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextSection
        '
        'txtFechaNota
        '
        Me.txtFechaNota.DateButtons.Add(DateButton1)
        Me.txtFechaNota.Location = New System.Drawing.Point(106, 73)
        Me.txtFechaNota.Name = "txtFechaNota"
        Me.txtFechaNota.NonAutoSizeHeight = 21
        Me.txtFechaNota.Size = New System.Drawing.Size(112, 21)
        Me.txtFechaNota.TabIndex = 10
        Me.txtFechaNota.Value = New Date(2010, 1, 15, 0, 0, 0, 0)
        '
        'lblMontoNota
        '
        Me.lblMontoNota.Location = New System.Drawing.Point(224, 73)
        Me.lblMontoNota.Name = "lblMontoNota"
        Me.lblMontoNota.Size = New System.Drawing.Size(74, 18)
        Me.lblMontoNota.TabIndex = 11
        Me.lblMontoNota.Text = "Monto Nota:"
        '
        'lblFechaNota
        '
        Me.lblFechaNota.Location = New System.Drawing.Point(11, 73)
        Me.lblFechaNota.Name = "lblFechaNota"
        Me.lblFechaNota.Size = New System.Drawing.Size(73, 18)
        Me.lblFechaNota.TabIndex = 9
        Me.lblFechaNota.Text = "Fecha Nota:"
        '
        'lblSerieFactura
        '
        Me.lblSerieFactura.Location = New System.Drawing.Point(12, 39)
        Me.lblSerieFactura.Name = "lblSerieFactura"
        Me.lblSerieFactura.Size = New System.Drawing.Size(48, 18)
        Me.lblSerieFactura.TabIndex = 5
        Me.lblSerieFactura.Text = "Serie:"
        '
        'lblNoFactura
        '
        Me.lblNoFactura.Location = New System.Drawing.Point(12, 8)
        Me.lblNoFactura.Name = "lblNoFactura"
        Me.lblNoFactura.Size = New System.Drawing.Size(72, 18)
        Me.lblNoFactura.TabIndex = 1
        Me.lblNoFactura.Text = "No Factura:"
        '
        'EmpresasTableAdapter
        '
        Me.EmpresasTableAdapter.ClearBeforeFill = True
        '
        'btnFacturas
        '
        Me.btnFacturas.Location = New System.Drawing.Point(168, 6)
        Me.btnFacturas.Name = "btnFacturas"
        Me.btnFacturas.Size = New System.Drawing.Size(75, 47)
        Me.btnFacturas.TabIndex = 78
        Me.btnFacturas.Text = "Facturas"
        '
        'frmNotasCreditoAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 259)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmNotasCreditoAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INGRESO NOTAS DE CRÉDITO"
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        CType(Me.cPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanel.ResumeLayout(False)
        Me.cPanel.PerformLayout()
        CType(Me.cmbEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontoFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerieFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontoNota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaNota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtMontoFactura As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblMontoFactura As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEmpresa As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtSerieFactura As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtNoFactura As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblObservaciones As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtObservaciones As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtMontoNota As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtFechaNota As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblMontoNota As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechaNota As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSerieFactura As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblNoFactura As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbEmpresas As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents EmpresasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents EmpresasTableAdapter As garsaza.configuracionGeneralDSTableAdapters.EmpresasTableAdapter
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnFacturas As Infragistics.Win.Misc.UltraButton
End Class
