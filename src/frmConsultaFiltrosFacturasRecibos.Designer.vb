<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaFiltrosFacturasRecibos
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
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.btnBuscarFamilia = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarAlumno = New Infragistics.Win.Misc.UltraButton()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.ConceptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConceptosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter()
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.txtFechaFin = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.txtFechaInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaFinal = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFechaInicial = New Infragistics.Win.Misc.UltraLabel()
        Me.txtNoRecibo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtNoFactura = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaDocumentos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.DocumentosValidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CobrosDS = New garsaza.cobrosDS()
        Me.lblDocumento = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodFamilia = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtAlumno = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblAlumno = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFamiliaId = New Infragistics.Win.Misc.UltraLabel()
        Me.Documentos_ValidosTableAdapter = New garsaza.cobrosDSTableAdapters.Documentos_ValidosTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoRecibo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaDocumentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentosValidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CobrosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarFamilia)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarAlumno)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 163)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(430, 85)
        Me.cPanelAcciones.TabIndex = 15
        '
        'btnBuscarFamilia
        '
        Me.btnBuscarFamilia.Location = New System.Drawing.Point(255, 9)
        Me.btnBuscarFamilia.Name = "btnBuscarFamilia"
        Me.btnBuscarFamilia.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarFamilia.TabIndex = 19
        Me.btnBuscarFamilia.Text = "Familias (F4)"
        '
        'btnBuscarAlumno
        '
        Me.btnBuscarAlumno.Location = New System.Drawing.Point(174, 9)
        Me.btnBuscarAlumno.Name = "btnBuscarAlumno"
        Me.btnBuscarAlumno.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarAlumno.TabIndex = 18
        Me.btnBuscarAlumno.Text = "Alumnos (F3)"
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(570, 26)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(570, 9)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Text = "lblAccion"
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(93, 9)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 17
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 16
        Me.btnGuardar.Text = "Seleccionar (F2)"
        '
        'CiclosBindingSource
        '
        Me.CiclosBindingSource.DataMember = "Ciclos"
        Me.CiclosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConceptosBindingSource
        '
        Me.ConceptosBindingSource.DataMember = "Conceptos"
        Me.ConceptosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConceptosTableAdapter
        '
        Me.ConceptosTableAdapter.ClearBeforeFill = True
        '
        'CiclosTableAdapter
        '
        Me.CiclosTableAdapter.ClearBeforeFill = True
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaFin)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaInicio)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaFinal)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaInicial)
        Me.cPanel.ClientArea.Controls.Add(Me.txtNoRecibo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtNoFactura)
        Me.cPanel.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.cPanel.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaDocumentos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblDocumento)
        Me.cPanel.ClientArea.Controls.Add(Me.txtCodFamilia)
        Me.cPanel.ClientArea.Controls.Add(Me.txtAlumno)
        Me.cPanel.ClientArea.Controls.Add(Me.lblAlumno)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFamiliaId)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(430, 163)
        Me.cPanel.TabIndex = 0
        '
        'txtFechaFin
        '
        Me.txtFechaFin.DateButtons.Add(DateButton1)
        Me.txtFechaFin.Location = New System.Drawing.Point(274, 131)
        Me.txtFechaFin.Name = "txtFechaFin"
        Me.txtFechaFin.NonAutoSizeHeight = 21
        Me.txtFechaFin.Size = New System.Drawing.Size(122, 21)
        Me.txtFechaFin.TabIndex = 14
        Me.txtFechaFin.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.DateButtons.Add(DateButton2)
        Me.txtFechaInicio.Location = New System.Drawing.Point(76, 131)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.NonAutoSizeHeight = 21
        Me.txtFechaInicio.Size = New System.Drawing.Size(122, 21)
        Me.txtFechaInicio.TabIndex = 12
        Me.txtFechaInicio.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'lblFechaFinal
        '
        Me.lblFechaFinal.Location = New System.Drawing.Point(204, 134)
        Me.lblFechaFinal.Name = "lblFechaFinal"
        Me.lblFechaFinal.Size = New System.Drawing.Size(84, 23)
        Me.lblFechaFinal.TabIndex = 13
        Me.lblFechaFinal.Text = "Fecha Final:"
        '
        'lblFechaInicial
        '
        Me.lblFechaInicial.Location = New System.Drawing.Point(3, 134)
        Me.lblFechaInicial.Name = "lblFechaInicial"
        Me.lblFechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.lblFechaInicial.TabIndex = 11
        Me.lblFechaInicial.Text = "Fecha Inicial:"
        '
        'txtNoRecibo
        '
        Me.txtNoRecibo.Location = New System.Drawing.Point(274, 101)
        Me.txtNoRecibo.Name = "txtNoRecibo"
        Me.txtNoRecibo.Nullable = True
        Me.txtNoRecibo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtNoRecibo.Size = New System.Drawing.Size(122, 21)
        Me.txtNoRecibo.TabIndex = 10
        '
        'txtNoFactura
        '
        Me.txtNoFactura.Location = New System.Drawing.Point(76, 101)
        Me.txtNoFactura.Name = "txtNoFactura"
        Me.txtNoFactura.Nullable = True
        Me.txtNoFactura.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtNoFactura.Size = New System.Drawing.Size(122, 21)
        Me.txtNoFactura.TabIndex = 8
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(204, 102)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(68, 23)
        Me.UltraLabel2.TabIndex = 9
        Me.UltraLabel2.Text = "#Recibo:"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(3, 101)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(68, 23)
        Me.UltraLabel1.TabIndex = 7
        Me.UltraLabel1.Text = "#Factura:"
        '
        'ListaDocumentos
        '
        Me.ListaDocumentos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaDocumentos.DataSource = Me.DocumentosValidosBindingSource
        Me.ListaDocumentos.DisplayMember = "numero_documento"
        Me.ListaDocumentos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaDocumentos.Location = New System.Drawing.Point(76, 71)
        Me.ListaDocumentos.Name = "ListaDocumentos"
        Me.ListaDocumentos.Size = New System.Drawing.Size(320, 21)
        Me.ListaDocumentos.TabIndex = 6
        Me.ListaDocumentos.ValueMember = "documento_id"
        '
        'DocumentosValidosBindingSource
        '
        Me.DocumentosValidosBindingSource.DataMember = "Documentos_Validos"
        Me.DocumentosValidosBindingSource.DataSource = Me.CobrosDS
        '
        'CobrosDS
        '
        Me.CobrosDS.DataSetName = "cobrosDS"
        Me.CobrosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblDocumento
        '
        Me.lblDocumento.Location = New System.Drawing.Point(3, 71)
        Me.lblDocumento.Name = "lblDocumento"
        Me.lblDocumento.Size = New System.Drawing.Size(68, 23)
        Me.lblDocumento.TabIndex = 5
        Me.lblDocumento.Text = "Documento:"
        '
        'txtCodFamilia
        '
        Me.txtCodFamilia.Enabled = False
        Me.txtCodFamilia.Location = New System.Drawing.Point(76, 12)
        Me.txtCodFamilia.Name = "txtCodFamilia"
        Me.txtCodFamilia.ReadOnly = True
        Me.txtCodFamilia.Size = New System.Drawing.Size(320, 21)
        Me.txtCodFamilia.TabIndex = 2
        '
        'txtAlumno
        '
        Me.txtAlumno.Enabled = False
        Me.txtAlumno.Location = New System.Drawing.Point(76, 41)
        Me.txtAlumno.Name = "txtAlumno"
        Me.txtAlumno.ReadOnly = True
        Me.txtAlumno.Size = New System.Drawing.Size(320, 21)
        Me.txtAlumno.TabIndex = 4
        '
        'lblAlumno
        '
        Me.lblAlumno.Location = New System.Drawing.Point(3, 41)
        Me.lblAlumno.Name = "lblAlumno"
        Me.lblAlumno.Size = New System.Drawing.Size(53, 23)
        Me.lblAlumno.TabIndex = 3
        Me.lblAlumno.Text = "Alumno:"
        '
        'lblFamiliaId
        '
        Me.lblFamiliaId.Location = New System.Drawing.Point(3, 12)
        Me.lblFamiliaId.Name = "lblFamiliaId"
        Me.lblFamiliaId.Size = New System.Drawing.Size(53, 23)
        Me.lblFamiliaId.TabIndex = 1
        Me.lblFamiliaId.Text = "Familia:"
        '
        'Documentos_ValidosTableAdapter
        '
        Me.Documentos_ValidosTableAdapter.ClearBeforeFill = True
        '
        'frmConsultaFiltrosFacturasRecibos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 248)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "frmConsultaFiltrosFacturasRecibos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FILTROS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoRecibo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaDocumentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentosValidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CobrosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents btnBuscarAlumno As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents CiclosBindingSource As BindingSource
    Friend WithEvents ConfiguracionGeneralDS As configuracionGeneralDS
    Friend WithEvents ConceptosBindingSource As BindingSource
    Friend WithEvents ConceptosTableAdapter As configuracionGeneralDSTableAdapters.ConceptosTableAdapter
    Friend WithEvents CiclosTableAdapter As configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents btnBuscarFamilia As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents ListaDocumentos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblDocumento As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodFamilia As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtAlumno As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAlumno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFamiliaId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents CobrosDS As cobrosDS
    Friend WithEvents DocumentosValidosBindingSource As BindingSource
    Friend WithEvents Documentos_ValidosTableAdapter As cobrosDSTableAdapters.Documentos_ValidosTableAdapter
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNoRecibo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtNoFactura As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblFechaFinal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechaInicial As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaFin As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtFechaInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
End Class
