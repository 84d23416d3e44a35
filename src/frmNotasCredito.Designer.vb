<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotasCredito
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNotasCredito))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Notas_Credito", -1)
        Dim nota_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nota_id")
        Dim nota_fecha As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nota_fecha")
        Dim nota_serie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nota_serie")
        Dim nota_numero As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nota_numero")
        Dim nota_monto As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nota_monto")
        Dim nota_observaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nota_observaciones")
        Dim no_factura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("no_factura")
        Dim serie_factura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("serie_factura")
        Dim empresa_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_id")
        Dim empresa_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_dsc")
        Dim Fel_Documento As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fel_Documento")
        Dim Fel_Message As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fel_Message")
        Dim Fel_Serie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fel_Serie")
        Me.CobrosDS = New garsaza.cobrosDS()
        Me.Vw_Consulta_Notas_CreditoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vw_Consulta_Notas_CreditoTableAdapter = New garsaza.cobrosDSTableAdapters.Vw_Consulta_Notas_CreditoTableAdapter()
        Me.TableAdapterManager = New garsaza.cobrosDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_Notas_CreditoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Vw_Consulta_Notas_CreditoUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.CobrosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Notas_CreditoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Notas_CreditoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Notas_CreditoUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CobrosDS
        '
        Me.CobrosDS.DataSetName = "cobrosDS"
        Me.CobrosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Consulta_Notas_CreditoBindingSource
        '
        Me.Vw_Consulta_Notas_CreditoBindingSource.DataMember = "Vw_Consulta_Notas_Credito"
        Me.Vw_Consulta_Notas_CreditoBindingSource.DataSource = Me.CobrosDS
        '
        'Vw_Consulta_Notas_CreditoTableAdapter
        '
        Me.Vw_Consulta_Notas_CreditoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.Documentos_ValidosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.cobrosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vw_Consulta_Notas_CreditoBindingNavigator
        '
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.BindingSource = Me.Vw_Consulta_Notas_CreditoBindingSource
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar})
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.Name = "Vw_Consulta_Notas_CreditoBindingNavigator"
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.Size = New System.Drawing.Size(1228, 39)
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.Text = "BindingNavigator1"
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
        'Vw_Consulta_Notas_CreditoUltraGrid
        '
        Me.Vw_Consulta_Notas_CreditoUltraGrid.DataSource = Me.Vw_Consulta_Notas_CreditoBindingSource
        nota_id.Header.VisiblePosition = 0
        nota_id.Hidden = True
        nota_fecha.Header.Caption = "Fecha"
        nota_fecha.Header.VisiblePosition = 4
        nota_serie.Header.Caption = "Serie"
        nota_serie.Header.VisiblePosition = 3
        nota_numero.Header.Caption = "Número"
        nota_numero.Header.VisiblePosition = 2
        nota_monto.Header.Caption = "Monto"
        nota_monto.Header.VisiblePosition = 5
        nota_observaciones.Header.Caption = "Observaciones"
        nota_observaciones.Header.VisiblePosition = 6
        nota_observaciones.Width = 252
        no_factura.Header.Caption = "No. Factura"
        no_factura.Header.VisiblePosition = 7
        serie_factura.Header.Caption = "Serie Factura"
        serie_factura.Header.VisiblePosition = 8
        empresa_id.Header.VisiblePosition = 9
        empresa_id.Hidden = True
        empresa_dsc.Header.Caption = "Empresa"
        empresa_dsc.Header.VisiblePosition = 1
        Fel_Documento.Header.VisiblePosition = 10
        Fel_Message.Header.VisiblePosition = 11
        Fel_Serie.Header.VisiblePosition = 12
        UltraGridBand1.Columns.AddRange(New Object() {nota_id, nota_fecha, nota_serie, nota_numero, nota_monto, nota_observaciones, no_factura, serie_factura, empresa_id, empresa_dsc, Fel_Documento, Fel_Message, Fel_Serie})
        Me.Vw_Consulta_Notas_CreditoUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Notas_CreditoUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Notas_CreditoUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Notas_CreditoUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Notas_CreditoUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Notas_CreditoUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Notas_CreditoUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Notas_CreditoUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Notas_CreditoUltraGrid.Name = "Vw_Consulta_Notas_CreditoUltraGrid"
        Me.Vw_Consulta_Notas_CreditoUltraGrid.Size = New System.Drawing.Size(1228, 329)
        Me.Vw_Consulta_Notas_CreditoUltraGrid.TabIndex = 1
        '
        'frmNotasCredito
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1228, 368)
        Me.Controls.Add(Me.Vw_Consulta_Notas_CreditoUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Notas_CreditoBindingNavigator)
        Me.Name = "frmNotasCredito"
        Me.Text = "NOTAS DE CRÉDITO"
        CType(Me.CobrosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Notas_CreditoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Notas_CreditoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Notas_CreditoBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Notas_CreditoUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CobrosDS As garsaza.cobrosDS
    Friend WithEvents Vw_Consulta_Notas_CreditoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Notas_CreditoTableAdapter As garsaza.cobrosDSTableAdapters.Vw_Consulta_Notas_CreditoTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.cobrosDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Notas_CreditoBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Vw_Consulta_Notas_CreditoUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
