<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaFiltros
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
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.btnBuscarGrupo = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarFamilia = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarAlumno = New Infragistics.Win.Misc.UltraButton()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.ListaCiclos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaConceptos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.ConceptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblConcepto = New Infragistics.Win.Misc.UltraLabel()
        Me.txtGrupoId = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodFamilia = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtAlumno = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblAlumno = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFamiliaId = New Infragistics.Win.Misc.UltraLabel()
        Me.ConceptosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter()
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.txtFechaFin = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.txtFechaInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaFinal = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFechaInicial = New Infragistics.Win.Misc.UltraLabel()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaConceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrupoId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarGrupo)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarFamilia)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarAlumno)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 183)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(479, 85)
        Me.cPanelAcciones.TabIndex = 11
        '
        'btnBuscarGrupo
        '
        Me.btnBuscarGrupo.Location = New System.Drawing.Point(336, 9)
        Me.btnBuscarGrupo.Name = "btnBuscarGrupo"
        Me.btnBuscarGrupo.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarGrupo.TabIndex = 16
        Me.btnBuscarGrupo.Text = "Grupos (F5)"
        '
        'btnBuscarFamilia
        '
        Me.btnBuscarFamilia.Location = New System.Drawing.Point(255, 9)
        Me.btnBuscarFamilia.Name = "btnBuscarFamilia"
        Me.btnBuscarFamilia.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarFamilia.TabIndex = 15
        Me.btnBuscarFamilia.Text = "Familias (F4)"
        '
        'btnBuscarAlumno
        '
        Me.btnBuscarAlumno.Location = New System.Drawing.Point(174, 9)
        Me.btnBuscarAlumno.Name = "btnBuscarAlumno"
        Me.btnBuscarAlumno.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarAlumno.TabIndex = 14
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
        Me.btnSalir.TabIndex = 13
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 12
        Me.btnGuardar.Text = "Seleccionar (F2)"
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
        Me.cPanel.ClientArea.Controls.Add(Me.ListaCiclos)
        Me.cPanel.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaConceptos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblConcepto)
        Me.cPanel.ClientArea.Controls.Add(Me.txtGrupoId)
        Me.cPanel.ClientArea.Controls.Add(Me.lblGrupo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtCodFamilia)
        Me.cPanel.ClientArea.Controls.Add(Me.txtAlumno)
        Me.cPanel.ClientArea.Controls.Add(Me.lblAlumno)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFamiliaId)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(479, 183)
        Me.cPanel.TabIndex = 0
        '
        'ListaCiclos
        '
        Me.ListaCiclos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaCiclos.DataSource = Me.CiclosBindingSource
        Me.ListaCiclos.DisplayMember = "ciclo_dsc"
        Me.ListaCiclos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaCiclos.Location = New System.Drawing.Point(93, 122)
        Me.ListaCiclos.Name = "ListaCiclos"
        Me.ListaCiclos.Size = New System.Drawing.Size(237, 21)
        Me.ListaCiclos.TabIndex = 10
        Me.ListaCiclos.ValueMember = "ciclo_id"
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
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(15, 120)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(53, 23)
        Me.UltraLabel1.TabIndex = 9
        Me.UltraLabel1.Text = "Ciclo:"
        '
        'ListaConceptos
        '
        Me.ListaConceptos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaConceptos.DataSource = Me.ConceptosBindingSource
        Me.ListaConceptos.DisplayMember = "concepto_dsc"
        Me.ListaConceptos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaConceptos.Location = New System.Drawing.Point(93, 94)
        Me.ListaConceptos.Name = "ListaConceptos"
        Me.ListaConceptos.Size = New System.Drawing.Size(375, 21)
        Me.ListaConceptos.TabIndex = 8
        Me.ListaConceptos.ValueMember = "concepto_id"
        '
        'ConceptosBindingSource
        '
        Me.ConceptosBindingSource.DataMember = "Conceptos"
        Me.ConceptosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'lblConcepto
        '
        Me.lblConcepto.Location = New System.Drawing.Point(15, 94)
        Me.lblConcepto.Name = "lblConcepto"
        Me.lblConcepto.Size = New System.Drawing.Size(60, 23)
        Me.lblConcepto.TabIndex = 7
        Me.lblConcepto.Text = "Concepto:"
        '
        'txtGrupoId
        '
        Me.txtGrupoId.Enabled = False
        Me.txtGrupoId.Location = New System.Drawing.Point(93, 68)
        Me.txtGrupoId.Name = "txtGrupoId"
        Me.txtGrupoId.ReadOnly = True
        Me.txtGrupoId.Size = New System.Drawing.Size(237, 21)
        Me.txtGrupoId.TabIndex = 6
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(15, 68)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(53, 23)
        Me.lblGrupo.TabIndex = 5
        Me.lblGrupo.Text = "Grupo:"
        '
        'txtCodFamilia
        '
        Me.txtCodFamilia.Enabled = False
        Me.txtCodFamilia.Location = New System.Drawing.Point(93, 12)
        Me.txtCodFamilia.Name = "txtCodFamilia"
        Me.txtCodFamilia.ReadOnly = True
        Me.txtCodFamilia.Size = New System.Drawing.Size(237, 21)
        Me.txtCodFamilia.TabIndex = 2
        '
        'txtAlumno
        '
        Me.txtAlumno.Enabled = False
        Me.txtAlumno.Location = New System.Drawing.Point(93, 41)
        Me.txtAlumno.Name = "txtAlumno"
        Me.txtAlumno.ReadOnly = True
        Me.txtAlumno.Size = New System.Drawing.Size(375, 21)
        Me.txtAlumno.TabIndex = 4
        '
        'lblAlumno
        '
        Me.lblAlumno.Location = New System.Drawing.Point(15, 41)
        Me.lblAlumno.Name = "lblAlumno"
        Me.lblAlumno.Size = New System.Drawing.Size(53, 23)
        Me.lblAlumno.TabIndex = 3
        Me.lblAlumno.Text = "Alumno:"
        '
        'lblFamiliaId
        '
        Me.lblFamiliaId.Location = New System.Drawing.Point(15, 12)
        Me.lblFamiliaId.Name = "lblFamiliaId"
        Me.lblFamiliaId.Size = New System.Drawing.Size(53, 23)
        Me.lblFamiliaId.TabIndex = 1
        Me.lblFamiliaId.Text = "Familia:"
        '
        'ConceptosTableAdapter
        '
        Me.ConceptosTableAdapter.ClearBeforeFill = True
        '
        'CiclosTableAdapter
        '
        Me.CiclosTableAdapter.ClearBeforeFill = True
        '
        'txtFechaFin
        '
        Me.txtFechaFin.DateButtons.Add(DateButton1)
        Me.txtFechaFin.Location = New System.Drawing.Point(291, 149)
        Me.txtFechaFin.Name = "txtFechaFin"
        Me.txtFechaFin.NonAutoSizeHeight = 21
        Me.txtFechaFin.Size = New System.Drawing.Size(122, 21)
        Me.txtFechaFin.TabIndex = 18
        Me.txtFechaFin.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.DateButtons.Add(DateButton2)
        Me.txtFechaInicio.Location = New System.Drawing.Point(93, 149)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.NonAutoSizeHeight = 21
        Me.txtFechaInicio.Size = New System.Drawing.Size(122, 21)
        Me.txtFechaInicio.TabIndex = 16
        Me.txtFechaInicio.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'lblFechaFinal
        '
        Me.lblFechaFinal.Location = New System.Drawing.Point(221, 152)
        Me.lblFechaFinal.Name = "lblFechaFinal"
        Me.lblFechaFinal.Size = New System.Drawing.Size(84, 23)
        Me.lblFechaFinal.TabIndex = 17
        Me.lblFechaFinal.Text = "Fecha Final:"
        '
        'lblFechaInicial
        '
        Me.lblFechaInicial.Location = New System.Drawing.Point(15, 152)
        Me.lblFechaInicial.Name = "lblFechaInicial"
        Me.lblFechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.lblFechaInicial.TabIndex = 15
        Me.lblFechaInicial.Text = "Fecha Inicial:"
        '
        'frmConsultaFiltros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(479, 268)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmConsultaFiltros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FILTROS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaConceptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrupoId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents btnBuscarGrupo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarFamilia As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarAlumno As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents txtGrupoId As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblGrupo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodFamilia As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtAlumno As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAlumno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFamiliaId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblConcepto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents ConceptosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConceptosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter
    Friend WithEvents ListaConceptos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ListaCiclos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents txtFechaFin As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtFechaInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaFinal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechaInicial As Infragistics.Win.Misc.UltraLabel
End Class
