Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBancosMovimientos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBancosMovimientos))
        Dim Vw_Consulta_Movimientos_Bancos_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Movimientos_Bancos", -1)
        Dim Vw_Consulta_Movimientos_Bancos_Col_banco_movimiento_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("banco_movimiento_id")
        Dim Vw_Consulta_Movimientos_Bancos_Col_banco_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("banco_dsc")
        Dim Vw_Consulta_Movimientos_Bancos_Col_cuenta_no As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_no")
        Dim Vw_Consulta_Movimientos_Bancos_Col_fecha As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha")
        Dim Vw_Consulta_Movimientos_Bancos_Col_tercero_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tercero_dsc")
        Dim Vw_Consulta_Movimientos_Bancos_Col_monto As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("monto")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Vw_Consulta_Movimientos_Bancos_Col_observaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("observaciones")
        Dim Vw_Consulta_Movimientos_Bancos_Col_no_documento As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("no_documento")
        Dim Vw_Consulta_Movimientos_Bancos_Col_transaccion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("transaccion")
        Dim Vw_Consulta_Movimientos_Bancos_Col_estatus_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_Movimientos_BancosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GastosDS = New garsaza.gastosDS()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAgregar = New System.Windows.Forms.ToolStripButton()
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton()
        Me.btnExportar = New System.Windows.Forms.ToolStripButton()
        Me.btnReImprimir = New System.Windows.Forms.ToolStripButton()
        Me.btnCopiar = New System.Windows.Forms.ToolStripButton()
        Me.btnAnularDocumento = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_Movimientos_BancosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.Vw_Consulta_Movimientos_BancosTableAdapter = New garsaza.gastosDSTableAdapters.Vw_Consulta_Movimientos_BancosTableAdapter()
        Me.TableAdapterManager = New garsaza.gastosDSTableAdapters.TableAdapterManager()
        CType(Me.Vw_Consulta_Movimientos_BancosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Movimientos_BancosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GastosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Movimientos_BancosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Movimientos_BancosBindingNavigator
        '
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.BindingSource = Me.Vw_Consulta_Movimientos_BancosBindingSource
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnExportar, Me.btnReImprimir, Me.btnCopiar, Me.btnAnularDocumento})
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.Name = "Vw_Consulta_Movimientos_BancosBindingNavigator"
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.Size = New System.Drawing.Size(837, 39)
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.Text = "BindingNavigator1"
        '
        'Vw_Consulta_Movimientos_BancosBindingSource
        '
        Me.Vw_Consulta_Movimientos_BancosBindingSource.DataMember = "Vw_Consulta_Movimientos_Bancos"
        Me.Vw_Consulta_Movimientos_BancosBindingSource.DataSource = Me.GastosDS
        '
        'GastosDS
        '
        Me.GastosDS.DataSetName = "gastosDS"
        Me.GastosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 36)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'btnAgregar
        '
        Me.btnAgregar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAgregar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(36, 36)
        Me.btnAgregar.Text = "Agregar"
        '
        'btnEliminar
        '
        Me.btnEliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(36, 36)
        Me.btnEliminar.Text = "Eliminar"
        '
        'btnExportar
        '
        Me.btnExportar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportar.Image = CType(resources.GetObject("btnExportar.Image"), System.Drawing.Image)
        Me.btnExportar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(36, 36)
        Me.btnExportar.Text = "Exportar Excel"
        '
        'btnReImprimir
        '
        Me.btnReImprimir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnReImprimir.Image = CType(resources.GetObject("btnReImprimir.Image"), System.Drawing.Image)
        Me.btnReImprimir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnReImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReImprimir.Name = "btnReImprimir"
        Me.btnReImprimir.Size = New System.Drawing.Size(36, 36)
        Me.btnReImprimir.Text = "Re-Imprimir"
        '
        'btnCopiar
        '
        Me.btnCopiar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCopiar.Image = CType(resources.GetObject("btnCopiar.Image"), System.Drawing.Image)
        Me.btnCopiar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCopiar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCopiar.Name = "btnCopiar"
        Me.btnCopiar.Size = New System.Drawing.Size(36, 36)
        Me.btnCopiar.Text = "Copiar Documento"
        '
        'btnAnularDocumento
        '
        Me.btnAnularDocumento.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAnularDocumento.Image = CType(resources.GetObject("btnAnularDocumento.Image"), System.Drawing.Image)
        Me.btnAnularDocumento.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAnularDocumento.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAnularDocumento.Name = "btnAnularDocumento"
        Me.btnAnularDocumento.Size = New System.Drawing.Size(36, 36)
        Me.btnAnularDocumento.Text = "Anular Documento"
        '
        'Vw_Consulta_Movimientos_BancosUltraGrid
        '
        Me.Vw_Consulta_Movimientos_BancosUltraGrid.DataSource = Me.Vw_Consulta_Movimientos_BancosBindingSource
        Vw_Consulta_Movimientos_Bancos_Col_banco_movimiento_id.Header.Caption = "ID Movimiento"
        Vw_Consulta_Movimientos_Bancos_Col_banco_movimiento_id.Header.VisiblePosition = 0
        Vw_Consulta_Movimientos_Bancos_Col_banco_dsc.Header.Caption = "Banco"
        Vw_Consulta_Movimientos_Bancos_Col_banco_dsc.Header.VisiblePosition = 1
        Vw_Consulta_Movimientos_Bancos_Col_cuenta_no.Header.Caption = "Cuenta Bancaria"
        Vw_Consulta_Movimientos_Bancos_Col_cuenta_no.Header.VisiblePosition = 2
        Vw_Consulta_Movimientos_Bancos_Col_fecha.Header.Caption = "Fecha"
        Vw_Consulta_Movimientos_Bancos_Col_fecha.Header.VisiblePosition = 4
        Vw_Consulta_Movimientos_Bancos_Col_tercero_dsc.Header.Caption = "Tercero/Beneficiario"
        Vw_Consulta_Movimientos_Bancos_Col_tercero_dsc.Header.VisiblePosition = 5
        Appearance13.TextHAlignAsString = "Right"
        Vw_Consulta_Movimientos_Bancos_Col_monto.CellAppearance = Appearance13
        Vw_Consulta_Movimientos_Bancos_Col_monto.Header.Caption = "Monto"
        Vw_Consulta_Movimientos_Bancos_Col_monto.Header.VisiblePosition = 6
        Vw_Consulta_Movimientos_Bancos_Col_observaciones.Header.Caption = "Observaciones"
        Vw_Consulta_Movimientos_Bancos_Col_observaciones.Header.VisiblePosition = 7
        Vw_Consulta_Movimientos_Bancos_Col_no_documento.Header.Caption = "No. de Documento"
        Vw_Consulta_Movimientos_Bancos_Col_no_documento.Header.VisiblePosition = 3
        Vw_Consulta_Movimientos_Bancos_Col_transaccion.Header.Caption = "Transacción"
        Vw_Consulta_Movimientos_Bancos_Col_transaccion.Header.VisiblePosition = 8
        Vw_Consulta_Movimientos_Bancos_Col_estatus_dsc.Header.Caption = "Estatus"
        Vw_Consulta_Movimientos_Bancos_Col_estatus_dsc.Header.VisiblePosition = 9
        Vw_Consulta_Movimientos_Bancos_Band_0.Columns.AddRange(New Object() {Vw_Consulta_Movimientos_Bancos_Col_banco_movimiento_id, Vw_Consulta_Movimientos_Bancos_Col_banco_dsc, Vw_Consulta_Movimientos_Bancos_Col_cuenta_no, Vw_Consulta_Movimientos_Bancos_Col_fecha, Vw_Consulta_Movimientos_Bancos_Col_tercero_dsc, Vw_Consulta_Movimientos_Bancos_Col_monto, Vw_Consulta_Movimientos_Bancos_Col_observaciones, Vw_Consulta_Movimientos_Bancos_Col_no_documento, Vw_Consulta_Movimientos_Bancos_Col_transaccion, Vw_Consulta_Movimientos_Bancos_Col_estatus_dsc})
        Me.Vw_Consulta_Movimientos_BancosUltraGrid.DisplayLayout.BandsSerializer.Add(Vw_Consulta_Movimientos_Bancos_Band_0)
        Me.Vw_Consulta_Movimientos_BancosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Movimientos_BancosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Movimientos_BancosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Movimientos_BancosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Movimientos_BancosUltraGrid.Name = "Vw_Consulta_Movimientos_BancosUltraGrid"
        Me.Vw_Consulta_Movimientos_BancosUltraGrid.Size = New System.Drawing.Size(837, 359)
        Me.Vw_Consulta_Movimientos_BancosUltraGrid.TabIndex = 1
        '
        'Vw_Consulta_Movimientos_BancosTableAdapter
        '
        Me.Vw_Consulta_Movimientos_BancosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Bancos_CuentasTableAdapter = Nothing
        Me.TableAdapterManager.Bancos_Movimientos_Det_TempTableAdapter = Nothing
        Me.TableAdapterManager.Bancos_TercerosTableAdapter = Nothing
        Me.TableAdapterManager.BancosTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.Cuentas_ContablesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.gastosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmBancosMovimientos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 398)
        Me.Controls.Add(Me.Vw_Consulta_Movimientos_BancosUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Movimientos_BancosBindingNavigator)
        Me.Name = "frmBancosMovimientos"
        Me.Text = "Movimientos de Banco"
        CType(Me.Vw_Consulta_Movimientos_BancosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Movimientos_BancosBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Movimientos_BancosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GastosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Movimientos_BancosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GastosDS As garsaza.gastosDS
    Friend WithEvents Vw_Consulta_Movimientos_BancosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Movimientos_BancosTableAdapter As garsaza.gastosDSTableAdapters.Vw_Consulta_Movimientos_BancosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.gastosDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Movimientos_BancosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Vw_Consulta_Movimientos_BancosUltraGrid As UltraGrid
    Friend WithEvents btnReImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExportar As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents btnCopiar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAnularDocumento As System.Windows.Forms.ToolStripButton
End Class
