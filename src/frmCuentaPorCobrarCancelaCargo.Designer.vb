<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCuentaPorCobrarCancelaCargo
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
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel
        Me.lblId = New Infragistics.Win.Misc.UltraLabel
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel
        Me.txtDocumentoPago = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtFechaPago = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.lblDocumento = New Infragistics.Win.Misc.UltraLabel
        Me.lblFechaPago = New Infragistics.Win.Misc.UltraLabel
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.txtDocumentoPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'cPanelAcciones
        'cPanelAcciones.ClientArea
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 87)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(366, 85)
        Me.cPanelAcciones.TabIndex = 5
        'lblId
        Me.lblId.Location = New System.Drawing.Point(188, 46)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        'lblAccion
        Me.lblAccion.Location = New System.Drawing.Point(188, 20)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Text = "lblAccion"
        Me.lblAccion.Visible = False
        'btnSalir
        Me.btnSalir.Location = New System.Drawing.Point(88, 9)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 7
        Me.btnSalir.Text = "Salir (ESC)"
        'btnGuardar
        Me.btnGuardar.Location = New System.Drawing.Point(7, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 6
        Me.btnGuardar.Text = "Guardar (F2)"
        'cPanel
        'cPanel.ClientArea
        Me.cPanel.ClientArea.Controls.Add(Me.txtDocumentoPago)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaPago)
        Me.cPanel.ClientArea.Controls.Add(Me.lblDocumento)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaPago)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(366, 87)
        Me.cPanel.TabIndex = 0
        'txtDocumentoPago
        Me.txtDocumentoPago.Location = New System.Drawing.Point(113, 42)
        Me.txtDocumentoPago.Name = "txtDocumentoPago"
        Me.txtDocumentoPago.Size = New System.Drawing.Size(189, 21)
        Me.txtDocumentoPago.TabIndex = 4
        'txtFechaPago
        Me.txtFechaPago.DateButtons.Add(DateButton1)
        Me.txtFechaPago.Location = New System.Drawing.Point(113, 10)
        Me.txtFechaPago.Name = "txtFechaPago"
        Me.txtFechaPago.NonAutoSizeHeight = 21
        Me.txtFechaPago.Size = New System.Drawing.Size(104, 21)
        Me.txtFechaPago.TabIndex = 2
        Me.txtFechaPago.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        'lblDocumento
        Me.lblDocumento.Location = New System.Drawing.Point(13, 42)
        Me.lblDocumento.Name = "lblDocumento"
        Me.lblDocumento.Size = New System.Drawing.Size(119, 23)
        Me.lblDocumento.TabIndex = 3
        Me.lblDocumento.Text = "No. de Documento:"
        'lblFechaPago
        Me.lblFechaPago.Location = New System.Drawing.Point(13, 13)
        Me.lblFechaPago.Name = "lblFechaPago"
        Me.lblFechaPago.Size = New System.Drawing.Size(100, 23)
        Me.lblFechaPago.TabIndex = 1
        Me.lblFechaPago.Text = "Fecha de Pago:"
        'frmCuentaPorCobrarCancelaCargo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(366, 172)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmCuentaPorCobrarCancelaCargo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DATOS DE PAGO"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.txtDocumentoPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblDocumento As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechaPago As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaPago As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtDocumentoPago As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
