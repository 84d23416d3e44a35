<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaFiltrosBoletas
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
        Me.btnGenerarArchivos = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarGrupo = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarAlumno = New Infragistics.Win.Misc.UltraButton()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.ListaPeriodos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.SoportePeriodosAcademicosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.lblPeriodo = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaCiclos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.lblCiclo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtGrupoId = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtAlumno = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblAlumno = New Infragistics.Win.Misc.UltraLabel()
        Me.ConceptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConceptosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter()
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.Soporte_Periodos_AcademicosTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_Periodos_AcademicosTableAdapter()
        Me.btnProcesarBoletas = New Infragistics.Win.Misc.UltraButton()
        Me.btnQuitarNotas = New Infragistics.Win.Misc.UltraButton()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.ListaPeriodos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoportePeriodosAcademicosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrupoId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnQuitarNotas)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnProcesarBoletas)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGenerarArchivos)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarGrupo)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarAlumno)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 137)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(640, 85)
        Me.cPanelAcciones.TabIndex = 9
        '
        'btnGenerarArchivos
        '
        Me.btnGenerarArchivos.Location = New System.Drawing.Point(337, 9)
        Me.btnGenerarArchivos.Name = "btnGenerarArchivos"
        Me.btnGenerarArchivos.Size = New System.Drawing.Size(75, 67)
        Me.btnGenerarArchivos.TabIndex = 76
        Me.btnGenerarArchivos.Text = "Archivos"
        '
        'btnBuscarGrupo
        '
        Me.btnBuscarGrupo.Location = New System.Drawing.Point(256, 9)
        Me.btnBuscarGrupo.Name = "btnBuscarGrupo"
        Me.btnBuscarGrupo.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarGrupo.TabIndex = 13
        Me.btnBuscarGrupo.Text = "Grupos (F5)"
        '
        'btnBuscarAlumno
        '
        Me.btnBuscarAlumno.Location = New System.Drawing.Point(174, 9)
        Me.btnBuscarAlumno.Name = "btnBuscarAlumno"
        Me.btnBuscarAlumno.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarAlumno.TabIndex = 12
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
        Me.btnSalir.TabIndex = 11
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 10
        Me.btnGuardar.Text = "Generar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.ListaPeriodos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPeriodo)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaCiclos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCiclo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtGrupoId)
        Me.cPanel.ClientArea.Controls.Add(Me.lblGrupo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtAlumno)
        Me.cPanel.ClientArea.Controls.Add(Me.lblAlumno)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(640, 137)
        Me.cPanel.TabIndex = 0
        '
        'ListaPeriodos
        '
        Me.ListaPeriodos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaPeriodos.DataSource = Me.SoportePeriodosAcademicosBindingSource
        Me.ListaPeriodos.DisplayMember = "periodo_dsc"
        Me.ListaPeriodos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaPeriodos.Location = New System.Drawing.Point(77, 41)
        Me.ListaPeriodos.Name = "ListaPeriodos"
        Me.ListaPeriodos.Size = New System.Drawing.Size(253, 21)
        Me.ListaPeriodos.TabIndex = 4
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
        'lblPeriodo
        '
        Me.lblPeriodo.Location = New System.Drawing.Point(15, 40)
        Me.lblPeriodo.Name = "lblPeriodo"
        Me.lblPeriodo.Size = New System.Drawing.Size(53, 23)
        Me.lblPeriodo.TabIndex = 3
        Me.lblPeriodo.Text = "Período:"
        '
        'ListaCiclos
        '
        Me.ListaCiclos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaCiclos.DataSource = Me.CiclosBindingSource
        Me.ListaCiclos.DisplayMember = "ciclo_dsc"
        Me.ListaCiclos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaCiclos.Location = New System.Drawing.Point(77, 12)
        Me.ListaCiclos.Name = "ListaCiclos"
        Me.ListaCiclos.Size = New System.Drawing.Size(253, 21)
        Me.ListaCiclos.TabIndex = 2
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
        'lblCiclo
        '
        Me.lblCiclo.Location = New System.Drawing.Point(15, 10)
        Me.lblCiclo.Name = "lblCiclo"
        Me.lblCiclo.Size = New System.Drawing.Size(53, 23)
        Me.lblCiclo.TabIndex = 1
        Me.lblCiclo.Text = "Ciclo:"
        '
        'txtGrupoId
        '
        Me.txtGrupoId.Enabled = False
        Me.txtGrupoId.Location = New System.Drawing.Point(77, 99)
        Me.txtGrupoId.Name = "txtGrupoId"
        Me.txtGrupoId.ReadOnly = True
        Me.txtGrupoId.Size = New System.Drawing.Size(253, 21)
        Me.txtGrupoId.TabIndex = 8
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(15, 100)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(53, 23)
        Me.lblGrupo.TabIndex = 7
        Me.lblGrupo.Text = "Grupo:"
        '
        'txtAlumno
        '
        Me.txtAlumno.Enabled = False
        Me.txtAlumno.Location = New System.Drawing.Point(77, 70)
        Me.txtAlumno.Name = "txtAlumno"
        Me.txtAlumno.ReadOnly = True
        Me.txtAlumno.Size = New System.Drawing.Size(391, 21)
        Me.txtAlumno.TabIndex = 6
        '
        'lblAlumno
        '
        Me.lblAlumno.Location = New System.Drawing.Point(15, 70)
        Me.lblAlumno.Name = "lblAlumno"
        Me.lblAlumno.Size = New System.Drawing.Size(53, 23)
        Me.lblAlumno.TabIndex = 5
        Me.lblAlumno.Text = "Alumno:"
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
        'Soporte_Periodos_AcademicosTableAdapter
        '
        Me.Soporte_Periodos_AcademicosTableAdapter.ClearBeforeFill = True
        '
        'btnProcesarBoletas
        '
        Me.btnProcesarBoletas.Location = New System.Drawing.Point(418, 9)
        Me.btnProcesarBoletas.Name = "btnProcesarBoletas"
        Me.btnProcesarBoletas.Size = New System.Drawing.Size(75, 67)
        Me.btnProcesarBoletas.TabIndex = 77
        Me.btnProcesarBoletas.Text = "Activar Notas LO"
        '
        'btnQuitarNotas
        '
        Me.btnQuitarNotas.Location = New System.Drawing.Point(499, 9)
        Me.btnQuitarNotas.Name = "btnQuitarNotas"
        Me.btnQuitarNotas.Size = New System.Drawing.Size(75, 67)
        Me.btnQuitarNotas.TabIndex = 78
        Me.btnQuitarNotas.Text = "Deshabilitar Notas LO"
        '
        'frmConsultaFiltrosBoletas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 222)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmConsultaFiltrosBoletas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FILTROS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.ListaPeriodos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoportePeriodosAcademicosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrupoId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents btnBuscarGrupo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarAlumno As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents ListaPeriodos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblPeriodo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaCiclos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblCiclo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtGrupoId As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblGrupo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtAlumno As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAlumno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ConfiguracionGeneralDS As configuracionGeneralDS
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConceptosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConceptosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents SoporteDS As soporteDS
    Friend WithEvents SoportePeriodosAcademicosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_Periodos_AcademicosTableAdapter As garsaza.soporteDSTableAdapters.Soporte_Periodos_AcademicosTableAdapter
    Friend WithEvents btnGenerarArchivos As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnProcesarBoletas As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnQuitarNotas As Infragistics.Win.Misc.UltraButton
End Class
