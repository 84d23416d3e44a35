<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposMateriasAspectosMaestrosPlanificacionesAddShort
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
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.lblaspectomatid = New Infragistics.Win.Misc.UltraLabel()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.lblCargado = New Infragistics.Win.Misc.UltraLabel()
        Me.btnDescargar = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarArchivo = New Infragistics.Win.Misc.UltraButton()
        Me.lblArchivo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtObservaciones = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblPlanificacionDsc = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaFin = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaFin = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaInicio = New Infragistics.Win.Misc.UltraLabel()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblaspectomatid)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 180)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(579, 85)
        Me.cPanelAcciones.TabIndex = 11
        '
        'lblaspectomatid
        '
        Me.lblaspectomatid.Location = New System.Drawing.Point(294, 27)
        Me.lblaspectomatid.Name = "lblaspectomatid"
        Me.lblaspectomatid.Size = New System.Drawing.Size(100, 23)
        Me.lblaspectomatid.TabIndex = 76
        Me.lblaspectomatid.Visible = False
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(188, 34)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(188, 17)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(93, 7)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 13
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 7)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 12
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.lblCargado)
        Me.cPanel.ClientArea.Controls.Add(Me.btnDescargar)
        Me.cPanel.ClientArea.Controls.Add(Me.btnBuscarArchivo)
        Me.cPanel.ClientArea.Controls.Add(Me.lblArchivo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtObservaciones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPlanificacionDsc)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaFin)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaFin)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaInicio)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaInicio)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(579, 180)
        Me.cPanel.TabIndex = 0
        '
        'lblCargado
        '
        Me.lblCargado.Location = New System.Drawing.Point(188, 146)
        Me.lblCargado.Name = "lblCargado"
        Me.lblCargado.Size = New System.Drawing.Size(369, 17)
        Me.lblCargado.TabIndex = 10
        '
        'btnDescargar
        '
        Me.btnDescargar.Location = New System.Drawing.Point(111, 146)
        Me.btnDescargar.Name = "btnDescargar"
        Me.btnDescargar.Size = New System.Drawing.Size(75, 23)
        Me.btnDescargar.TabIndex = 9
        Me.btnDescargar.Text = "Descargar"
        '
        'btnBuscarArchivo
        '
        Me.btnBuscarArchivo.Location = New System.Drawing.Point(71, 146)
        Me.btnBuscarArchivo.Name = "btnBuscarArchivo"
        Me.btnBuscarArchivo.Size = New System.Drawing.Size(34, 23)
        Me.btnBuscarArchivo.TabIndex = 8
        Me.btnBuscarArchivo.Text = "..."
        '
        'lblArchivo
        '
        Me.lblArchivo.Location = New System.Drawing.Point(18, 146)
        Me.lblArchivo.Name = "lblArchivo"
        Me.lblArchivo.Size = New System.Drawing.Size(47, 17)
        Me.lblArchivo.TabIndex = 7
        Me.lblArchivo.Text = "Archivo:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(12, 57)
        Me.txtObservaciones.MaxLength = 250
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(555, 72)
        Me.txtObservaciones.TabIndex = 6
        '
        'lblPlanificacionDsc
        '
        Me.lblPlanificacionDsc.Location = New System.Drawing.Point(12, 35)
        Me.lblPlanificacionDsc.Name = "lblPlanificacionDsc"
        Me.lblPlanificacionDsc.Size = New System.Drawing.Size(93, 17)
        Me.lblPlanificacionDsc.TabIndex = 5
        Me.lblPlanificacionDsc.Text = "Descripción:"
        '
        'txtFechaFin
        '
        Me.txtFechaFin.Location = New System.Drawing.Point(299, 12)
        Me.txtFechaFin.Name = "txtFechaFin"
        Me.txtFechaFin.NonAutoSizeHeight = 21
        Me.txtFechaFin.Size = New System.Drawing.Size(98, 21)
        Me.txtFechaFin.TabIndex = 4
        '
        'lblFechaFin
        '
        Me.lblFechaFin.Location = New System.Drawing.Point(220, 12)
        Me.lblFechaFin.Name = "lblFechaFin"
        Me.lblFechaFin.Size = New System.Drawing.Size(73, 17)
        Me.lblFechaFin.TabIndex = 3
        Me.lblFechaFin.Text = "Fecha Fin:"
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.Location = New System.Drawing.Point(110, 12)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.NonAutoSizeHeight = 21
        Me.txtFechaInicio.Size = New System.Drawing.Size(98, 21)
        Me.txtFechaInicio.TabIndex = 2
        '
        'lblFechaInicio
        '
        Me.lblFechaInicio.Location = New System.Drawing.Point(12, 12)
        Me.lblFechaInicio.Name = "lblFechaInicio"
        Me.lblFechaInicio.Size = New System.Drawing.Size(92, 17)
        Me.lblFechaInicio.TabIndex = 1
        Me.lblFechaInicio.Text = "Fecha Inicio:"
        '
        'frmGruposMateriasAspectosMaestrosPlanificacionesAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(579, 265)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmGruposMateriasAspectosMaestrosPlanificacionesAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PLANIFICACIÓN"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblaspectomatid As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblCargado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnDescargar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarArchivo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblArchivo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtObservaciones As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblPlanificacionDsc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaFin As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaFin As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaInicio As Infragistics.Win.Misc.UltraLabel
End Class
