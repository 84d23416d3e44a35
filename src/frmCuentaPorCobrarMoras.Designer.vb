<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCuentaPorCobrarMoras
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
        Me.lblFechaPago = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaPago = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.txtObservaciones = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblObservaciones = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFechaFin = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaGeneracion = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.ListaConceptos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.ConceptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.lblConcepto = New Infragistics.Win.Misc.UltraLabel()
        Me.ConceptosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.txtFechaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaGeneracion, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 175)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(481, 85)
        Me.cPanelAcciones.TabIndex = 9
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(189, 45)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(189, 19)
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
        Me.btnSalir.TabIndex = 11
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(7, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 10
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaPago)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaPago)
        Me.cPanel.ClientArea.Controls.Add(Me.txtObservaciones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblObservaciones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaFin)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaGeneracion)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaConceptos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblConcepto)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(481, 175)
        Me.cPanel.TabIndex = 0
        '
        'lblFechaPago
        '
        Me.lblFechaPago.Location = New System.Drawing.Point(12, 85)
        Me.lblFechaPago.Name = "lblFechaPago"
        Me.lblFechaPago.Size = New System.Drawing.Size(94, 23)
        Me.lblFechaPago.TabIndex = 5
        Me.lblFechaPago.Text = "Fecha de Pago:"
        '
        'txtFechaPago
        '
        Me.txtFechaPago.DateButtons.Add(DateButton1)
        Me.txtFechaPago.Location = New System.Drawing.Point(112, 85)
        Me.txtFechaPago.Name = "txtFechaPago"
        Me.txtFechaPago.NonAutoSizeHeight = 21
        Me.txtFechaPago.Size = New System.Drawing.Size(116, 21)
        Me.txtFechaPago.TabIndex = 6
        Me.txtFechaPago.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(112, 121)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(337, 21)
        Me.txtObservaciones.TabIndex = 8
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Location = New System.Drawing.Point(12, 121)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.Size = New System.Drawing.Size(90, 23)
        Me.lblObservaciones.TabIndex = 7
        Me.lblObservaciones.Text = "Observaciones:"
        '
        'lblFechaFin
        '
        Me.lblFechaFin.Location = New System.Drawing.Point(12, 49)
        Me.lblFechaFin.Name = "lblFechaFin"
        Me.lblFechaFin.Size = New System.Drawing.Size(94, 23)
        Me.lblFechaFin.TabIndex = 3
        Me.lblFechaFin.Text = "Generar Mora al:"
        '
        'txtFechaGeneracion
        '
        Me.txtFechaGeneracion.DateButtons.Add(DateButton2)
        Me.txtFechaGeneracion.Location = New System.Drawing.Point(112, 49)
        Me.txtFechaGeneracion.Name = "txtFechaGeneracion"
        Me.txtFechaGeneracion.NonAutoSizeHeight = 21
        Me.txtFechaGeneracion.Size = New System.Drawing.Size(116, 21)
        Me.txtFechaGeneracion.TabIndex = 4
        Me.txtFechaGeneracion.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'ListaConceptos
        '
        Me.ListaConceptos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaConceptos.DataSource = Me.ConceptosBindingSource
        Me.ListaConceptos.DisplayMember = "concepto_dsc"
        Me.ListaConceptos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaConceptos.Location = New System.Drawing.Point(112, 12)
        Me.ListaConceptos.Name = "ListaConceptos"
        Me.ListaConceptos.Size = New System.Drawing.Size(337, 21)
        Me.ListaConceptos.TabIndex = 2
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
        Me.lblConcepto.Location = New System.Drawing.Point(12, 12)
        Me.lblConcepto.Name = "lblConcepto"
        Me.lblConcepto.Size = New System.Drawing.Size(59, 23)
        Me.lblConcepto.TabIndex = 1
        Me.lblConcepto.Text = "Concepto:"
        '
        'ConceptosTableAdapter
        '
        Me.ConceptosTableAdapter.ClearBeforeFill = True
        '
        'frmCuentaPorCobrarMoras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(481, 260)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmCuentaPorCobrarMoras"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GENERACIÓN DE MORAS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.txtFechaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaGeneracion, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblFechaPago As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaPago As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtObservaciones As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblObservaciones As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechaFin As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaGeneracion As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents ListaConceptos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblConcepto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ConceptosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents ConceptosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter
End Class
