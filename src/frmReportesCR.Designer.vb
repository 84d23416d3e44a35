<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportesCR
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
        Me.components = New System.ComponentModel.Container()
        Me.Reporte = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.lblReporte = New Infragistics.Win.Misc.UltraLabel()
        Me.TableAdapterManager = New garsaza.ImpresionFacturasRecibosDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_Facturas_Recibos_ImpresionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImpresionFacturasRecibosDS = New garsaza.ImpresionFacturasRecibosDS()
        Me.Vw_Consulta_Facturas_Recibos_ImpresionTableAdapter = New garsaza.ImpresionFacturasRecibosDSTableAdapters.Vw_Consulta_Facturas_Recibos_ImpresionTableAdapter()
        Me.GastosDS = New garsaza.gastosDS()
        Me.Vw_Consulta_Impresion_ChequesTableAdapter = New garsaza.gastosDSTableAdapters.Vw_Consulta_Impresion_ChequesTableAdapter()
        CType(Me.Vw_Consulta_Facturas_Recibos_ImpresionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpresionFacturasRecibosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GastosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Reporte
        '
        Me.Reporte.ActiveViewIndex = -1
        Me.Reporte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Reporte.CachedPageNumberPerDoc = 10
        Me.Reporte.Cursor = System.Windows.Forms.Cursors.Default
        Me.Reporte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Reporte.Location = New System.Drawing.Point(0, 0)
        Me.Reporte.Name = "Reporte"
        Me.Reporte.Size = New System.Drawing.Size(531, 298)
        Me.Reporte.TabIndex = 0
        Me.Reporte.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'lblReporte
        '
        Me.lblReporte.Location = New System.Drawing.Point(202, 118)
        Me.lblReporte.Name = "lblReporte"
        Me.lblReporte.Size = New System.Drawing.Size(100, 23)
        Me.lblReporte.TabIndex = 1
        Me.lblReporte.Visible = False
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.ImpresionFacturasRecibosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vw_Consulta_Facturas_Recibos_ImpresionBindingSource
        '
        Me.Vw_Consulta_Facturas_Recibos_ImpresionBindingSource.DataMember = "Vw_Consulta_Facturas_Recibos_Impresion"
        Me.Vw_Consulta_Facturas_Recibos_ImpresionBindingSource.DataSource = Me.ImpresionFacturasRecibosDS
        '
        'ImpresionFacturasRecibosDS
        '
        Me.ImpresionFacturasRecibosDS.DataSetName = "ImpresionFacturasRecibosDS"
        Me.ImpresionFacturasRecibosDS.EnforceConstraints = False
        Me.ImpresionFacturasRecibosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Consulta_Facturas_Recibos_ImpresionTableAdapter
        '
        Me.Vw_Consulta_Facturas_Recibos_ImpresionTableAdapter.ClearBeforeFill = True
        '
        'GastosDS
        '
        Me.GastosDS.DataSetName = "gastosDS"
        Me.GastosDS.EnforceConstraints = False
        Me.GastosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Consulta_Impresion_ChequesTableAdapter
        '
        Me.Vw_Consulta_Impresion_ChequesTableAdapter.ClearBeforeFill = True
        '
        'frmReportesCR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(531, 298)
        Me.Controls.Add(Me.lblReporte)
        Me.Controls.Add(Me.Reporte)
        Me.Name = "frmReportesCR"
        Me.Text = "IMPRESION DE FACTURAS Y RECIBOS"
        CType(Me.Vw_Consulta_Facturas_Recibos_ImpresionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpresionFacturasRecibosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GastosDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Reporte As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents lblReporte As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TableAdapterManager As garsaza.ImpresionFacturasRecibosDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Facturas_Recibos_ImpresionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImpresionFacturasRecibosDS As garsaza.ImpresionFacturasRecibosDS
    Friend WithEvents Vw_Consulta_Facturas_Recibos_ImpresionTableAdapter As garsaza.ImpresionFacturasRecibosDSTableAdapters.Vw_Consulta_Facturas_Recibos_ImpresionTableAdapter
    Friend WithEvents GastosDS As garsaza.gastosDS
    Friend WithEvents Vw_Consulta_Impresion_ChequesTableAdapter As garsaza.gastosDSTableAdapters.Vw_Consulta_Impresion_ChequesTableAdapter
End Class
