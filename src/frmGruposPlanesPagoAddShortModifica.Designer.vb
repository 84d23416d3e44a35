<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposPlanesPagoAddShortModifica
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
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.ListaGrupos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Vw_Consulta_GruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtDescripcion = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDescripcion = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFechaFin = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaFin = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaInicio = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.txtMonto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblPct1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaConceptos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.ConceptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.lblConcepto = New Infragistics.Win.Misc.UltraLabel()
        Me.Vw_Consulta_GruposTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_GruposTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        Me.ConceptosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_GruposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaConceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 196)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(489, 85)
        Me.cPanelAcciones.TabIndex = 12
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(378, 9)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(378, 3)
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
        Me.btnSalir.TabIndex = 14
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 13
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.ListaGrupos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblGrupo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtDescripcion)
        Me.cPanel.ClientArea.Controls.Add(Me.lblDescripcion)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaFin)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaFin)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaInicio)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaInicio)
        Me.cPanel.ClientArea.Controls.Add(Me.txtMonto)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPct1)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaConceptos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblConcepto)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(489, 196)
        Me.cPanel.TabIndex = 1
        '
        'ListaGrupos
        '
        Me.ListaGrupos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaGrupos.DataSource = Me.Vw_Consulta_GruposBindingSource
        Me.ListaGrupos.DisplayMember = "grupo_dsc"
        Me.ListaGrupos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaGrupos.Enabled = False
        Me.ListaGrupos.Location = New System.Drawing.Point(94, 14)
        Me.ListaGrupos.Name = "ListaGrupos"
        Me.ListaGrupos.Size = New System.Drawing.Size(364, 21)
        Me.ListaGrupos.TabIndex = 13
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
        Me.lblGrupo.Location = New System.Drawing.Point(12, 12)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(59, 23)
        Me.lblGrupo.TabIndex = 12
        Me.lblGrupo.Text = "Grupo:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Location = New System.Drawing.Point(94, 73)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(363, 21)
        Me.txtDescripcion.TabIndex = 5
        '
        'lblDescripcion
        '
        Me.lblDescripcion.Location = New System.Drawing.Point(12, 73)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(79, 23)
        Me.lblDescripcion.TabIndex = 4
        Me.lblDescripcion.Text = "Descripción:"
        '
        'lblFechaFin
        '
        Me.lblFechaFin.Location = New System.Drawing.Point(12, 158)
        Me.lblFechaFin.Name = "lblFechaFin"
        Me.lblFechaFin.Size = New System.Drawing.Size(59, 23)
        Me.lblFechaFin.TabIndex = 10
        Me.lblFechaFin.Text = "Al:"
        '
        'txtFechaFin
        '
        Me.txtFechaFin.DateButtons.Add(DateButton1)
        Me.txtFechaFin.Location = New System.Drawing.Point(94, 158)
        Me.txtFechaFin.Name = "txtFechaFin"
        Me.txtFechaFin.NonAutoSizeHeight = 21
        Me.txtFechaFin.Size = New System.Drawing.Size(121, 21)
        Me.txtFechaFin.TabIndex = 11
        Me.txtFechaFin.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'lblFechaInicio
        '
        Me.lblFechaInicio.Location = New System.Drawing.Point(12, 131)
        Me.lblFechaInicio.Name = "lblFechaInicio"
        Me.lblFechaInicio.Size = New System.Drawing.Size(59, 23)
        Me.lblFechaInicio.TabIndex = 8
        Me.lblFechaInicio.Text = "Del:"
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.DateButtons.Add(DateButton2)
        Me.txtFechaInicio.Location = New System.Drawing.Point(94, 131)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.NonAutoSizeHeight = 21
        Me.txtFechaInicio.Size = New System.Drawing.Size(121, 21)
        Me.txtFechaInicio.TabIndex = 9
        Me.txtFechaInicio.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'txtMonto
        '
        Me.txtMonto.Location = New System.Drawing.Point(94, 102)
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.Nullable = True
        Me.txtMonto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txtMonto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMonto.Size = New System.Drawing.Size(121, 21)
        Me.txtMonto.TabIndex = 7
        '
        'lblPct1
        '
        Me.lblPct1.Location = New System.Drawing.Point(12, 102)
        Me.lblPct1.Name = "lblPct1"
        Me.lblPct1.Size = New System.Drawing.Size(51, 23)
        Me.lblPct1.TabIndex = 6
        Me.lblPct1.Text = "Monto:"
        '
        'ListaConceptos
        '
        Me.ListaConceptos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaConceptos.DataSource = Me.ConceptosBindingSource
        Me.ListaConceptos.DisplayMember = "concepto_dsc"
        Me.ListaConceptos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaConceptos.Location = New System.Drawing.Point(94, 45)
        Me.ListaConceptos.Name = "ListaConceptos"
        Me.ListaConceptos.Size = New System.Drawing.Size(364, 21)
        Me.ListaConceptos.TabIndex = 3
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
        Me.lblConcepto.Location = New System.Drawing.Point(12, 45)
        Me.lblConcepto.Name = "lblConcepto"
        Me.lblConcepto.Size = New System.Drawing.Size(59, 23)
        Me.lblConcepto.TabIndex = 2
        Me.lblConcepto.Text = "Concepto:"
        '
        'Vw_Consulta_GruposTableAdapter
        '
        Me.Vw_Consulta_GruposTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ConceptosTableAdapter
        '
        Me.ConceptosTableAdapter.ClearBeforeFill = True
        '
        'frmGruposPlanesPagoAddShortModifica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 281)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmGruposPlanesPagoAddShortModifica"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PLANES DE PAGO"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.ListaGrupos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_GruposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaConceptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblFechaFin As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaFin As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaInicio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtMonto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblPct1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaConceptos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblConcepto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_GruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_GruposTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_GruposTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents ConceptosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConceptosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter
    Friend WithEvents txtDescripcion As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDescripcion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaGrupos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblGrupo As Infragistics.Win.Misc.UltraLabel
End Class
