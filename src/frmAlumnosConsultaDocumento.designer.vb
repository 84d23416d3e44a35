<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlumnosConsultaDocumento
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
        Me.txtFoto = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 391)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(640, 80)
        Me.cPanelAcciones.TabIndex = 0
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(7, 7)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 43
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'txtFoto
        '
        Me.txtFoto.BorderShadowColor = System.Drawing.Color.Empty
        Me.txtFoto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFoto.Location = New System.Drawing.Point(0, 0)
        Me.txtFoto.Name = "txtFoto"
        Me.txtFoto.Size = New System.Drawing.Size(640, 391)
        Me.txtFoto.TabIndex = 1
        '
        'frmAlumnosConsultaDocumento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 471)
        Me.Controls.Add(Me.txtFoto)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.KeyPreview = True
        Me.Name = "frmAlumnosConsultaDocumento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CONSULTA DOCUMENTOS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtFoto As Infragistics.Win.UltraWinEditors.UltraPictureBox
End Class
