<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportesShow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportesShow))
        Me.Report1 = New FastReport.Report()
        Me.Reporte = New FastReport.Preview.PreviewControl()
        Me.lblreporte = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Report1
        '
        Me.Report1.NeedRefresh = False
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        '
        'Reporte
        '
        Me.Reporte.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Reporte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Reporte.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Reporte.Location = New System.Drawing.Point(0, 0)
        Me.Reporte.Name = "Reporte"
        Me.Reporte.PageOffset = New System.Drawing.Point(10, 10)
        Me.Reporte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reporte.Size = New System.Drawing.Size(980, 554)
        Me.Reporte.TabIndex = 0
        '
        'lblreporte
        '
        Me.lblreporte.Location = New System.Drawing.Point(181, 161)
        Me.lblreporte.Name = "lblreporte"
        Me.lblreporte.Size = New System.Drawing.Size(100, 23)
        Me.lblreporte.TabIndex = 2
        Me.lblreporte.Text = "UltraLabel1"
        Me.lblreporte.Visible = False
        '
        'frmReportesShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 554)
        Me.Controls.Add(Me.lblreporte)
        Me.Controls.Add(Me.Reporte)
        Me.Name = "frmReportesShow"
        Me.Text = "REPORTES"
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Report1 As FastReport.Report
    Friend WithEvents Reporte As FastReport.Preview.PreviewControl
    Friend WithEvents lblreporte As Infragistics.Win.Misc.UltraLabel
End Class
