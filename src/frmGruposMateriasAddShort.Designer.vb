<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposMateriasAddShort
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
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.txtPctFinal = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblPctFinal = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaMaterias = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.MateriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.lblMateria = New Infragistics.Win.Misc.UltraLabel()
        Me.txtPctP4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtPctP3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtPctP2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtPctP1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblPct4 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPct3 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPct2 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPct1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaGrupos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Vw_Consulta_GruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaCiclos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblCiclo = New Infragistics.Win.Misc.UltraLabel()
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.MateriasTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.MateriasTableAdapter()
        Me.Vw_Consulta_GruposTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_GruposTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.txtPctFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaMaterias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MateriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_GruposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 237)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(459, 85)
        Me.cPanelAcciones.TabIndex = 17
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(359, 27)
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
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.txtPctFinal)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPctFinal)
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
        Me.cPanel.ClientArea.Controls.Add(Me.ListaGrupos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblGrupo)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaCiclos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCiclo)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(459, 237)
        Me.cPanel.TabIndex = 0
        '
        'txtPctFinal
        '
        Me.txtPctFinal.Enabled = False
        Me.txtPctFinal.Location = New System.Drawing.Point(255, 198)
        Me.txtPctFinal.Name = "txtPctFinal"
        Me.txtPctFinal.Nullable = True
        Me.txtPctFinal.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txtPctFinal.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctFinal.Size = New System.Drawing.Size(94, 21)
        Me.txtPctFinal.TabIndex = 16
        '
        'lblPctFinal
        '
        Me.lblPctFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPctFinal.Location = New System.Drawing.Point(198, 198)
        Me.lblPctFinal.Name = "lblPctFinal"
        Me.lblPctFinal.Size = New System.Drawing.Size(51, 23)
        Me.lblPctFinal.TabIndex = 15
        Me.lblPctFinal.Text = "% FINAL"
        '
        'ListaMaterias
        '
        Me.ListaMaterias.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaMaterias.DataSource = Me.MateriasBindingSource
        Me.ListaMaterias.DisplayMember = "materia_dsc"
        Me.ListaMaterias.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaMaterias.Location = New System.Drawing.Point(77, 74)
        Me.ListaMaterias.Name = "ListaMaterias"
        Me.ListaMaterias.Size = New System.Drawing.Size(364, 21)
        Me.ListaMaterias.TabIndex = 6
        Me.ListaMaterias.ValueMember = "materia_id"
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
        'lblMateria
        '
        Me.lblMateria.Location = New System.Drawing.Point(12, 74)
        Me.lblMateria.Name = "lblMateria"
        Me.lblMateria.Size = New System.Drawing.Size(51, 23)
        Me.lblMateria.TabIndex = 5
        Me.lblMateria.Text = "Materia:"
        '
        'txtPctP4
        '
        Me.txtPctP4.Location = New System.Drawing.Point(77, 198)
        Me.txtPctP4.Name = "txtPctP4"
        Me.txtPctP4.Nullable = True
        Me.txtPctP4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txtPctP4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP4.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP4.TabIndex = 14
        '
        'txtPctP3
        '
        Me.txtPctP3.Location = New System.Drawing.Point(77, 167)
        Me.txtPctP3.Name = "txtPctP3"
        Me.txtPctP3.Nullable = True
        Me.txtPctP3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txtPctP3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP3.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP3.TabIndex = 12
        '
        'txtPctP2
        '
        Me.txtPctP2.Location = New System.Drawing.Point(77, 136)
        Me.txtPctP2.Name = "txtPctP2"
        Me.txtPctP2.Nullable = True
        Me.txtPctP2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txtPctP2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP2.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP2.TabIndex = 10
        '
        'txtPctP1
        '
        Me.txtPctP1.Location = New System.Drawing.Point(77, 105)
        Me.txtPctP1.Name = "txtPctP1"
        Me.txtPctP1.Nullable = True
        Me.txtPctP1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txtPctP1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP1.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP1.TabIndex = 8
        '
        'lblPct4
        '
        Me.lblPct4.Location = New System.Drawing.Point(12, 198)
        Me.lblPct4.Name = "lblPct4"
        Me.lblPct4.Size = New System.Drawing.Size(51, 23)
        Me.lblPct4.TabIndex = 13
        Me.lblPct4.Text = "% P4"
        '
        'lblPct3
        '
        Me.lblPct3.Location = New System.Drawing.Point(12, 167)
        Me.lblPct3.Name = "lblPct3"
        Me.lblPct3.Size = New System.Drawing.Size(51, 23)
        Me.lblPct3.TabIndex = 11
        Me.lblPct3.Text = "% P3"
        '
        'lblPct2
        '
        Me.lblPct2.Location = New System.Drawing.Point(12, 136)
        Me.lblPct2.Name = "lblPct2"
        Me.lblPct2.Size = New System.Drawing.Size(51, 23)
        Me.lblPct2.TabIndex = 9
        Me.lblPct2.Text = "% P2"
        '
        'lblPct1
        '
        Me.lblPct1.Location = New System.Drawing.Point(12, 105)
        Me.lblPct1.Name = "lblPct1"
        Me.lblPct1.Size = New System.Drawing.Size(51, 23)
        Me.lblPct1.TabIndex = 7
        Me.lblPct1.Text = "% P1"
        '
        'ListaGrupos
        '
        Me.ListaGrupos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaGrupos.DataSource = Me.Vw_Consulta_GruposBindingSource
        Me.ListaGrupos.DisplayMember = "grupo_dsc"
        Me.ListaGrupos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaGrupos.Location = New System.Drawing.Point(77, 43)
        Me.ListaGrupos.Name = "ListaGrupos"
        Me.ListaGrupos.Size = New System.Drawing.Size(364, 21)
        Me.ListaGrupos.TabIndex = 4
        Me.ListaGrupos.ValueMember = "grupo_id"
        '
        'Vw_Consulta_GruposBindingSource
        '
        Me.Vw_Consulta_GruposBindingSource.DataMember = "Vw_Consulta_Grupos"
        Me.Vw_Consulta_GruposBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(12, 43)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(41, 23)
        Me.lblGrupo.TabIndex = 3
        Me.lblGrupo.Text = "Grupo:"
        '
        'ListaCiclos
        '
        Me.ListaCiclos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaCiclos.DataSource = Me.CiclosBindingSource
        Me.ListaCiclos.DisplayMember = "ciclo_dsc"
        Me.ListaCiclos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaCiclos.Location = New System.Drawing.Point(77, 12)
        Me.ListaCiclos.Name = "ListaCiclos"
        Me.ListaCiclos.Size = New System.Drawing.Size(137, 21)
        Me.ListaCiclos.TabIndex = 2
        Me.ListaCiclos.ValueMember = "ciclo_id"
        '
        'CiclosBindingSource
        '
        Me.CiclosBindingSource.DataMember = "Ciclos"
        Me.CiclosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'lblCiclo
        '
        Me.lblCiclo.Location = New System.Drawing.Point(12, 12)
        Me.lblCiclo.Name = "lblCiclo"
        Me.lblCiclo.Size = New System.Drawing.Size(42, 23)
        Me.lblCiclo.TabIndex = 1
        Me.lblCiclo.Text = "Ciclo:"
        '
        'CiclosTableAdapter
        '
        Me.CiclosTableAdapter.ClearBeforeFill = True
        '
        'MateriasTableAdapter
        '
        Me.MateriasTableAdapter.ClearBeforeFill = True
        '
        'Vw_Consulta_GruposTableAdapter
        '
        Me.Vw_Consulta_GruposTableAdapter.ClearBeforeFill = True
        '
        'frmGruposMateriasAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 322)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmGruposMateriasAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ASIGNACIÓN DE MATERIAS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.txtPctFinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaMaterias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MateriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_GruposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents ListaGrupos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblGrupo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaCiclos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblCiclo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPct3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPct2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPct1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPct4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPctP4 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPctP3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPctP2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPctP1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents ListaMaterias As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblMateria As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents MateriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MateriasTableAdapter As garsaza.configuracionGeneralDSTableAdapters.MateriasTableAdapter
    Friend WithEvents Vw_Consulta_GruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_GruposTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_GruposTableAdapter
    Friend WithEvents txtPctFinal As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblPctFinal As Infragistics.Win.Misc.UltraLabel
End Class
