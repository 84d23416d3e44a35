<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposMateriasAspectosAddShortPct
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
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.txtPctP4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtPctP3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtPctP2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtPctP1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblPct4 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPct3 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPct2 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPct1 = New Infragistics.Win.Misc.UltraLabel()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.txtPctP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPctP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 128)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(204, 85)
        Me.cPanelAcciones.TabIndex = 11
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
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.txtPctP4)
        Me.cPanel.ClientArea.Controls.Add(Me.txtPctP3)
        Me.cPanel.ClientArea.Controls.Add(Me.txtPctP2)
        Me.cPanel.ClientArea.Controls.Add(Me.txtPctP1)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPct4)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPct3)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPct2)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPct1)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(204, 213)
        Me.cPanel.TabIndex = 0
        '
        'txtPctP4
        '
        Me.txtPctP4.Location = New System.Drawing.Point(82, 99)
        Me.txtPctP4.Name = "txtPctP4"
        Me.txtPctP4.Nullable = True
        Me.txtPctP4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtPctP4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP4.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP4.TabIndex = 8
        '
        'txtPctP3
        '
        Me.txtPctP3.Location = New System.Drawing.Point(82, 70)
        Me.txtPctP3.Name = "txtPctP3"
        Me.txtPctP3.Nullable = True
        Me.txtPctP3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtPctP3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP3.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP3.TabIndex = 6
        '
        'txtPctP2
        '
        Me.txtPctP2.Location = New System.Drawing.Point(82, 41)
        Me.txtPctP2.Name = "txtPctP2"
        Me.txtPctP2.Nullable = True
        Me.txtPctP2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtPctP2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP2.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP2.TabIndex = 4
        '
        'txtPctP1
        '
        Me.txtPctP1.Location = New System.Drawing.Point(82, 12)
        Me.txtPctP1.Name = "txtPctP1"
        Me.txtPctP1.Nullable = True
        Me.txtPctP1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtPctP1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPctP1.Size = New System.Drawing.Size(94, 21)
        Me.txtPctP1.TabIndex = 2
        '
        'lblPct4
        '
        Me.lblPct4.Location = New System.Drawing.Point(25, 99)
        Me.lblPct4.Name = "lblPct4"
        Me.lblPct4.Size = New System.Drawing.Size(51, 23)
        Me.lblPct4.TabIndex = 7
        Me.lblPct4.Text = "Zona P4"
        '
        'lblPct3
        '
        Me.lblPct3.Location = New System.Drawing.Point(25, 70)
        Me.lblPct3.Name = "lblPct3"
        Me.lblPct3.Size = New System.Drawing.Size(51, 23)
        Me.lblPct3.TabIndex = 5
        Me.lblPct3.Text = "Zona P3"
        '
        'lblPct2
        '
        Me.lblPct2.Location = New System.Drawing.Point(25, 41)
        Me.lblPct2.Name = "lblPct2"
        Me.lblPct2.Size = New System.Drawing.Size(51, 23)
        Me.lblPct2.TabIndex = 3
        Me.lblPct2.Text = "Zona P2"
        '
        'lblPct1
        '
        Me.lblPct1.Location = New System.Drawing.Point(25, 12)
        Me.lblPct1.Name = "lblPct1"
        Me.lblPct1.Size = New System.Drawing.Size(51, 23)
        Me.lblPct1.TabIndex = 1
        Me.lblPct1.Text = "Zona P1"
        '
        'frmGruposMateriasAspectosAddShortPct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(204, 213)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.Controls.Add(Me.cPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmGruposMateriasAspectosAddShortPct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ASIGNAR PORCENTAJES"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.txtPctP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPctP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents txtPctP4 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPctP3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPctP2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPctP1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblPct4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPct3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPct2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPct1 As Infragistics.Win.Misc.UltraLabel
End Class
