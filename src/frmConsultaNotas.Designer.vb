<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaNotas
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.btnExportar = New Infragistics.Win.Misc.UltraButton()
        Me.ListaPeriodos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.SoportePeriodosAcademicosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.btnGenerar = New Infragistics.Win.Misc.UltraButton()
        Me.ListaSecciones = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.SoporteSeccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblPeriodo = New Infragistics.Win.Misc.UltraLabel()
        Me.lblSeccion = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaGrupos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.GruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaCiclos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblCiclo = New Infragistics.Win.Misc.UltraLabel()
        Me.Soporte_SeccionesTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_SeccionesTableAdapter()
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.GruposTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.GruposTableAdapter()
        Me.gdatos = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Soporte_Periodos_AcademicosTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_Periodos_AcademicosTableAdapter()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.checkPromedioAnual = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.ListaPeriodos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoportePeriodosAcademicosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaSecciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteSeccionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GruposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gdatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkPromedioAnual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.checkPromedioAnual)
        Me.cPanel.ClientArea.Controls.Add(Me.btnExportar)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaPeriodos)
        Me.cPanel.ClientArea.Controls.Add(Me.btnGenerar)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaSecciones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPeriodo)
        Me.cPanel.ClientArea.Controls.Add(Me.lblSeccion)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaGrupos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblGrupo)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaCiclos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCiclo)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(1099, 41)
        Me.cPanel.TabIndex = 0
        '
        'btnExportar
        '
        Me.btnExportar.Location = New System.Drawing.Point(991, 7)
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(67, 23)
        Me.btnExportar.TabIndex = 45
        Me.btnExportar.Text = "Exportar"
        '
        'ListaPeriodos
        '
        Me.ListaPeriodos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaPeriodos.DataSource = Me.SoportePeriodosAcademicosBindingSource
        Me.ListaPeriodos.DisplayMember = "periodo_dsc"
        Me.ListaPeriodos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaPeriodos.Location = New System.Drawing.Point(682, 7)
        Me.ListaPeriodos.Name = "ListaPeriodos"
        Me.ListaPeriodos.Size = New System.Drawing.Size(122, 21)
        Me.ListaPeriodos.TabIndex = 44
        Me.ListaPeriodos.ValueMember = "periodo_id"
        '
        'SoportePeriodosAcademicosBindingSource
        '
        Me.SoportePeriodosAcademicosBindingSource.DataMember = "Soporte_Periodos_Academicos"
        Me.SoportePeriodosAcademicosBindingSource.DataSource = Me.SoporteDS
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnGenerar
        '
        Me.btnGenerar.Location = New System.Drawing.Point(919, 7)
        Me.btnGenerar.Name = "btnGenerar"
        Me.btnGenerar.Size = New System.Drawing.Size(67, 23)
        Me.btnGenerar.TabIndex = 43
        Me.btnGenerar.Text = "Consultar"
        '
        'ListaSecciones
        '
        Me.ListaSecciones.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaSecciones.DataSource = Me.SoporteSeccionesBindingSource
        Me.ListaSecciones.DisplayMember = "seccion"
        Me.ListaSecciones.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaSecciones.Location = New System.Drawing.Point(503, 7)
        Me.ListaSecciones.Name = "ListaSecciones"
        Me.ListaSecciones.Size = New System.Drawing.Size(122, 21)
        Me.ListaSecciones.TabIndex = 41
        Me.ListaSecciones.ValueMember = "seccion"
        '
        'SoporteSeccionesBindingSource
        '
        Me.SoporteSeccionesBindingSource.DataMember = "Soporte_Secciones"
        Me.SoporteSeccionesBindingSource.DataSource = Me.SoporteDS
        '
        'lblPeriodo
        '
        Me.lblPeriodo.Location = New System.Drawing.Point(634, 7)
        Me.lblPeriodo.Name = "lblPeriodo"
        Me.lblPeriodo.Size = New System.Drawing.Size(51, 23)
        Me.lblPeriodo.TabIndex = 40
        Me.lblPeriodo.Text = "Período:"
        '
        'lblSeccion
        '
        Me.lblSeccion.Location = New System.Drawing.Point(447, 7)
        Me.lblSeccion.Name = "lblSeccion"
        Me.lblSeccion.Size = New System.Drawing.Size(51, 23)
        Me.lblSeccion.TabIndex = 39
        Me.lblSeccion.Text = "Sección:"
        '
        'ListaGrupos
        '
        Me.ListaGrupos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaGrupos.DataSource = Me.GruposBindingSource
        Me.ListaGrupos.DisplayMember = "grupo_dsc"
        Me.ListaGrupos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaGrupos.Location = New System.Drawing.Point(267, 7)
        Me.ListaGrupos.Name = "ListaGrupos"
        Me.ListaGrupos.Size = New System.Drawing.Size(171, 21)
        Me.ListaGrupos.TabIndex = 38
        Me.ListaGrupos.ValueMember = "grupo_id"
        '
        'GruposBindingSource
        '
        Me.GruposBindingSource.DataMember = "Grupos"
        Me.GruposBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(224, 7)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(51, 23)
        Me.lblGrupo.TabIndex = 37
        Me.lblGrupo.Text = "Grupo:"
        '
        'ListaCiclos
        '
        Me.ListaCiclos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaCiclos.DataSource = Me.CiclosBindingSource
        Me.ListaCiclos.DisplayMember = "ciclo_dsc"
        Me.ListaCiclos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaCiclos.Location = New System.Drawing.Point(74, 7)
        Me.ListaCiclos.Name = "ListaCiclos"
        Me.ListaCiclos.Size = New System.Drawing.Size(137, 21)
        Me.ListaCiclos.TabIndex = 36
        Me.ListaCiclos.ValueMember = "ciclo_id"
        '
        'CiclosBindingSource
        '
        Me.CiclosBindingSource.DataMember = "Ciclos"
        Me.CiclosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'lblCiclo
        '
        Me.lblCiclo.Location = New System.Drawing.Point(9, 7)
        Me.lblCiclo.Name = "lblCiclo"
        Me.lblCiclo.Size = New System.Drawing.Size(42, 23)
        Me.lblCiclo.TabIndex = 35
        Me.lblCiclo.Text = "Ciclo:"
        '
        'Soporte_SeccionesTableAdapter
        '
        Me.Soporte_SeccionesTableAdapter.ClearBeforeFill = True
        '
        'CiclosTableAdapter
        '
        Me.CiclosTableAdapter.ClearBeforeFill = True
        '
        'GruposTableAdapter
        '
        Me.GruposTableAdapter.ClearBeforeFill = True
        '
        'gdatos
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gdatos.DisplayLayout.Appearance = Appearance1
        Me.gdatos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gdatos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.gdatos.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gdatos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.gdatos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gdatos.DisplayLayout.GroupByBox.Hidden = True
        Appearance2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance2.BackColor2 = System.Drawing.SystemColors.Control
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gdatos.DisplayLayout.GroupByBox.PromptAppearance = Appearance2
        Me.gdatos.DisplayLayout.MaxColScrollRegions = 1
        Me.gdatos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gdatos.DisplayLayout.Override.ActiveCellAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.SystemColors.Highlight
        Appearance4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gdatos.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.gdatos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gdatos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gdatos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gdatos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gdatos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Me.gdatos.DisplayLayout.Override.CardAreaAppearance = Appearance5
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gdatos.DisplayLayout.Override.CellAppearance = Appearance8
        Me.gdatos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gdatos.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.gdatos.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance17.TextHAlignAsString = "Left"
        Me.gdatos.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.gdatos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.gdatos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Me.gdatos.DisplayLayout.Override.RowAppearance = Appearance18
        Me.gdatos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gdatos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance10
        Me.gdatos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gdatos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gdatos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gdatos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gdatos.Location = New System.Drawing.Point(0, 41)
        Me.gdatos.Name = "gdatos"
        Me.gdatos.Size = New System.Drawing.Size(1099, 353)
        Me.gdatos.TabIndex = 1
        Me.gdatos.Text = "UltraGrid1"
        '
        'Soporte_Periodos_AcademicosTableAdapter
        '
        Me.Soporte_Periodos_AcademicosTableAdapter.ClearBeforeFill = True
        '
        'checkPromedioAnual
        '
        Me.checkPromedioAnual.Location = New System.Drawing.Point(811, 7)
        Me.checkPromedioAnual.Name = "checkPromedioAnual"
        Me.checkPromedioAnual.Size = New System.Drawing.Size(100, 20)
        Me.checkPromedioAnual.TabIndex = 46
        Me.checkPromedioAnual.Text = "Ver Nota Anual"
        '
        'frmConsultaNotas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1099, 394)
        Me.Controls.Add(Me.gdatos)
        Me.Controls.Add(Me.cPanel)
        Me.Name = "frmConsultaNotas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CONSULTA NOTAS"
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.ListaPeriodos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoportePeriodosAcademicosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaSecciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteSeccionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gdatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkPromedioAnual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents SoporteSeccionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents Soporte_SeccionesTableAdapter As garsaza.soporteDSTableAdapters.Soporte_SeccionesTableAdapter
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents GruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents GruposTableAdapter As garsaza.configuracionGeneralDSTableAdapters.GruposTableAdapter
    Friend WithEvents btnGenerar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ListaSecciones As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblPeriodo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSeccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaGrupos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblGrupo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaCiclos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblCiclo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents gdatos As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents SoportePeriodosAcademicosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_Periodos_AcademicosTableAdapter As garsaza.soporteDSTableAdapters.Soporte_Periodos_AcademicosTableAdapter
    Friend WithEvents ListaPeriodos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents btnExportar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents checkPromedioAnual As Infragistics.Win.UltraWinEditors.UltraCheckEditor
End Class
