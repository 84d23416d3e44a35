<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposMateriasAspectosUpdShort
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
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.MateriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.GruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.MateriasTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.MateriasTableAdapter()
        Me.GruposTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.GruposTableAdapter()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.ListaGrupos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaEstatus = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.lblEstatus = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaMaterias = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblMateria = New Infragistics.Win.Misc.UltraLabel()
        Me.txtPctP4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtPctP3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtPctP2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtPctP1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblPct4 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPct3 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPct2 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPct1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaAspectos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.AspectosEvaluacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblAspecto = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaCiclos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblCiclo = New Infragistics.Win.Misc.UltraLabel()
        Me.EstatusTableAdapter = New garsaza.soporteDSTableAdapters.EstatusTableAdapter()
        Me.Aspectos_EvaluacionTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.Aspectos_EvaluacionTableAdapter()
        Me.checkIncluirPromedio = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        CType(Me.MateriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GruposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaMaterias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaAspectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AspectosEvaluacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkIncluirPromedio, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 300)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(476, 85)
        Me.cPanelAcciones.TabIndex = 18
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(215, 46)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(215, 29)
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
        Me.btnSalir.TabIndex = 19
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 18
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'MateriasBindingSource
        '
        Me.MateriasBindingSource.DataMember = "Materias"
        Me.MateriasBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GruposBindingSource
        '
        Me.GruposBindingSource.DataMember = "Grupos"
        Me.GruposBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'CiclosBindingSource
        '
        Me.CiclosBindingSource.DataMember = "Ciclos"
        Me.CiclosBindingSource.DataSource = Me.ConfiguracionGeneralDS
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
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.checkIncluirPromedio)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaGrupos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblGrupo)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaEstatus)
        Me.cPanel.ClientArea.Controls.Add(Me.lblEstatus)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaMaterias)
        Me.cPanel.ClientArea.Controls.Add(Me.lblMateria)
        Me.cPanel.ClientArea.Controls.Add(Me.txtPctP4)
        Me.cPanel.ClientArea.Controls.Add(Me.txtPctP3)
        Me.cPanel.ClientArea.Controls.Add(Me.txtPctP2)
        Me.cPanel.ClientArea.Controls.Add(Me.txtPctP1)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPct4)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPct3)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPct2)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPct1)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaAspectos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblAspecto)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaCiclos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCiclo)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(476, 300)
        Me.cPanel.TabIndex = 0
        '
        'ListaGrupos
        '
        Me.ListaGrupos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaGrupos.DataSource = Me.GruposBindingSource
        Me.ListaGrupos.DisplayMember = "grupo_dsc"
        Me.ListaGrupos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaGrupos.Enabled = False
        Me.ListaGrupos.Location = New System.Drawing.Point(77, 41)
        Me.ListaGrupos.Name = "ListaGrupos"
        Me.ListaGrupos.Size = New System.Drawing.Size(364, 21)
        Me.ListaGrupos.TabIndex = 22
        Me.ListaGrupos.ValueMember = "grupo_id"
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(12, 41)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(51, 23)
        Me.lblGrupo.TabIndex = 21
        Me.lblGrupo.Text = "Grupo:"
        '
        'ListaEstatus
        '
        Me.ListaEstatus.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaEstatus.DataSource = Me.EstatusBindingSource
        Me.ListaEstatus.DisplayMember = "estatus_dsc"
        Me.ListaEstatus.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaEstatus.Location = New System.Drawing.Point(77, 244)
        Me.ListaEstatus.Name = "ListaEstatus"
        Me.ListaEstatus.Size = New System.Drawing.Size(137, 21)
        Me.ListaEstatus.TabIndex = 20
        Me.ListaEstatus.ValueMember = "estatus_id"
        '
        'EstatusBindingSource
        '
        Me.EstatusBindingSource.DataMember = "Estatus"
        Me.EstatusBindingSource.DataSource = Me.SoporteDS
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblEstatus
        '
        Me.lblEstatus.Location = New System.Drawing.Point(12, 249)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(51, 23)
        Me.lblEstatus.TabIndex = 19
        Me.lblEstatus.Text = "Estatus:"
        '
        'ListaMaterias
        '
        Me.ListaMaterias.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaMaterias.DataSource = Me.MateriasBindingSource
        Me.ListaMaterias.DisplayMember = "materia_dsc"
        Me.ListaMaterias.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaMaterias.Enabled = False
        Me.ListaMaterias.Location = New System.Drawing.Point(77, 70)
        Me.ListaMaterias.Name = "ListaMaterias"
        Me.ListaMaterias.Size = New System.Drawing.Size(364, 21)
        Me.ListaMaterias.TabIndex = 4
        Me.ListaMaterias.ValueMember = "materia_id"
        '
        'lblMateria
        '
        Me.lblMateria.Location = New System.Drawing.Point(12, 70)
        Me.lblMateria.Name = "lblMateria"
        Me.lblMateria.Size = New System.Drawing.Size(51, 23)
        Me.lblMateria.TabIndex = 3
        Me.lblMateria.Text = "Materia:"
        '
        'txtPctP4
        '
        Me.txtPctP4.Location = New System.Drawing.Point(77, 215)
        Me.txtPctP4.Name = "txtPctP4"
        Me.txtPctP4.Nullable = True
        Me.txtPctP4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txtPctP4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP4.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP4.TabIndex = 16
        '
        'txtPctP3
        '
        Me.txtPctP3.Location = New System.Drawing.Point(77, 186)
        Me.txtPctP3.Name = "txtPctP3"
        Me.txtPctP3.Nullable = True
        Me.txtPctP3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txtPctP3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP3.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP3.TabIndex = 14
        '
        'txtPctP2
        '
        Me.txtPctP2.Location = New System.Drawing.Point(77, 157)
        Me.txtPctP2.Name = "txtPctP2"
        Me.txtPctP2.Nullable = True
        Me.txtPctP2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txtPctP2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP2.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP2.TabIndex = 12
        '
        'txtPctP1
        '
        Me.txtPctP1.Location = New System.Drawing.Point(77, 128)
        Me.txtPctP1.Name = "txtPctP1"
        Me.txtPctP1.Nullable = True
        Me.txtPctP1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txtPctP1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP1.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP1.TabIndex = 10
        '
        'lblPct4
        '
        Me.lblPct4.Location = New System.Drawing.Point(12, 219)
        Me.lblPct4.Name = "lblPct4"
        Me.lblPct4.Size = New System.Drawing.Size(51, 23)
        Me.lblPct4.TabIndex = 15
        Me.lblPct4.Text = "Zona P4"
        '
        'lblPct3
        '
        Me.lblPct3.Location = New System.Drawing.Point(12, 189)
        Me.lblPct3.Name = "lblPct3"
        Me.lblPct3.Size = New System.Drawing.Size(51, 23)
        Me.lblPct3.TabIndex = 13
        Me.lblPct3.Text = "Zona P3"
        '
        'lblPct2
        '
        Me.lblPct2.Location = New System.Drawing.Point(12, 159)
        Me.lblPct2.Name = "lblPct2"
        Me.lblPct2.Size = New System.Drawing.Size(51, 23)
        Me.lblPct2.TabIndex = 11
        Me.lblPct2.Text = "Zona P2"
        '
        'lblPct1
        '
        Me.lblPct1.Location = New System.Drawing.Point(12, 129)
        Me.lblPct1.Name = "lblPct1"
        Me.lblPct1.Size = New System.Drawing.Size(51, 23)
        Me.lblPct1.TabIndex = 9
        Me.lblPct1.Text = "Zona P1"
        '
        'ListaAspectos
        '
        Me.ListaAspectos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaAspectos.DataSource = Me.AspectosEvaluacionBindingSource
        Me.ListaAspectos.DisplayMember = "aspecto_dsc"
        Me.ListaAspectos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaAspectos.Enabled = False
        Me.ListaAspectos.Location = New System.Drawing.Point(77, 99)
        Me.ListaAspectos.Name = "ListaAspectos"
        Me.ListaAspectos.Size = New System.Drawing.Size(364, 21)
        Me.ListaAspectos.TabIndex = 6
        Me.ListaAspectos.ValueMember = "aspecto_id"
        '
        'AspectosEvaluacionBindingSource
        '
        Me.AspectosEvaluacionBindingSource.DataMember = "Aspectos_Evaluacion"
        Me.AspectosEvaluacionBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'lblAspecto
        '
        Me.lblAspecto.Location = New System.Drawing.Point(12, 99)
        Me.lblAspecto.Name = "lblAspecto"
        Me.lblAspecto.Size = New System.Drawing.Size(51, 23)
        Me.lblAspecto.TabIndex = 5
        Me.lblAspecto.Text = "Aspecto:"
        '
        'ListaCiclos
        '
        Me.ListaCiclos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaCiclos.DataSource = Me.CiclosBindingSource
        Me.ListaCiclos.DisplayMember = "ciclo_dsc"
        Me.ListaCiclos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaCiclos.Enabled = False
        Me.ListaCiclos.Location = New System.Drawing.Point(77, 12)
        Me.ListaCiclos.Name = "ListaCiclos"
        Me.ListaCiclos.Size = New System.Drawing.Size(137, 21)
        Me.ListaCiclos.TabIndex = 2
        Me.ListaCiclos.ValueMember = "ciclo_id"
        '
        'lblCiclo
        '
        Me.lblCiclo.Location = New System.Drawing.Point(12, 12)
        Me.lblCiclo.Name = "lblCiclo"
        Me.lblCiclo.Size = New System.Drawing.Size(42, 23)
        Me.lblCiclo.TabIndex = 1
        Me.lblCiclo.Text = "Ciclo:"
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'Aspectos_EvaluacionTableAdapter
        '
        Me.Aspectos_EvaluacionTableAdapter.ClearBeforeFill = True
        '
        'checkIncluirPromedio
        '
        Me.checkIncluirPromedio.Location = New System.Drawing.Point(77, 272)
        Me.checkIncluirPromedio.Name = "checkIncluirPromedio"
        Me.checkIncluirPromedio.Size = New System.Drawing.Size(120, 20)
        Me.checkIncluirPromedio.TabIndex = 23
        Me.checkIncluirPromedio.Text = "Incluir en promedio"
        '
        'frmGruposMateriasAspectosUpdShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 385)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmGruposMateriasAspectosUpdShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ACTUALIZACIÓN DE ASPECTOS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        CType(Me.MateriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaMaterias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaAspectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AspectosEvaluacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkIncluirPromedio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents MateriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents GruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents MateriasTableAdapter As garsaza.configuracionGeneralDSTableAdapters.MateriasTableAdapter
    Friend WithEvents GruposTableAdapter As garsaza.configuracionGeneralDSTableAdapters.GruposTableAdapter
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents ListaMaterias As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblMateria As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPctP4 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPctP3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPctP2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPctP1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblPct4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPct3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPct2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPct1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaAspectos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblAspecto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaCiclos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblCiclo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaEstatus As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblEstatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaGrupos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblGrupo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstatusTableAdapter As garsaza.soporteDSTableAdapters.EstatusTableAdapter
    Friend WithEvents AspectosEvaluacionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Aspectos_EvaluacionTableAdapter As garsaza.configuracionGeneralDSTableAdapters.Aspectos_EvaluacionTableAdapter
    Friend WithEvents checkIncluirPromedio As Infragistics.Win.UltraWinEditors.UltraCheckEditor

End Class
