<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentosValidos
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
        Dim Documentos_ValidosUltraGrid_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Documentos_Validos", -1)
        Dim documento_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("documento_id")
        Dim numero_documento_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("numero_documento")
        Dim fecha_documento_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_documento")
        Dim monto_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("monto")
        Dim observaciones_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("observaciones")
        Dim estatus_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id", -1, "ListaEstatus")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Estatus_UltraGridBand As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Estatus", -1)
        Dim estatus_id_UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim estatus_dsc_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentosValidos))
        Me.Documentos_ValidosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Documentos_ValidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CobrosDS = New garsaza.cobrosDS()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Documentos_ValidosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Documentos_ValidosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ListaEstatus = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.EstatusTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.EstatusTableAdapter()
        Me.Documentos_ValidosTableAdapter = New garsaza.cobrosDSTableAdapters.Documentos_ValidosTableAdapter()
        Me.TableAdapterManager = New garsaza.cobrosDSTableAdapters.TableAdapterManager()
        Me.btnExportar = New System.Windows.Forms.ToolStripButton()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        CType(Me.Documentos_ValidosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Documentos_ValidosBindingNavigator.SuspendLayout()
        CType(Me.Documentos_ValidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CobrosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Documentos_ValidosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Documentos_ValidosBindingNavigator
        '
        Me.Documentos_ValidosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Documentos_ValidosBindingNavigator.BindingSource = Me.Documentos_ValidosBindingSource
        Me.Documentos_ValidosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Documentos_ValidosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Documentos_ValidosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Documentos_ValidosBindingNavigatorSaveItem, Me.btnExportar})
        Me.Documentos_ValidosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Documentos_ValidosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Documentos_ValidosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Documentos_ValidosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Documentos_ValidosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Documentos_ValidosBindingNavigator.Name = "Documentos_ValidosBindingNavigator"
        Me.Documentos_ValidosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Documentos_ValidosBindingNavigator.Size = New System.Drawing.Size(726, 39)
        Me.Documentos_ValidosBindingNavigator.TabIndex = 0
        Me.Documentos_ValidosBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'Documentos_ValidosBindingSource
        '
        Me.Documentos_ValidosBindingSource.DataMember = "Documentos_Validos"
        Me.Documentos_ValidosBindingSource.DataSource = Me.CobrosDS
        '
        'CobrosDS
        '
        Me.CobrosDS.DataSetName = "cobrosDS"
        Me.CobrosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 36)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover al Inicio"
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
        'Documentos_ValidosBindingNavigatorSaveItem
        '
        Me.Documentos_ValidosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Documentos_ValidosBindingNavigatorSaveItem.Image = CType(resources.GetObject("Documentos_ValidosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Documentos_ValidosBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Documentos_ValidosBindingNavigatorSaveItem.Name = "Documentos_ValidosBindingNavigatorSaveItem"
        Me.Documentos_ValidosBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.Documentos_ValidosBindingNavigatorSaveItem.Text = "Guardar Datos"
        '
        'Documentos_ValidosUltraGrid
        '
        Me.Documentos_ValidosUltraGrid.DataSource = Me.Documentos_ValidosBindingSource
        documento_id_UltraGridColumn.Header.VisiblePosition = 0
        documento_id_UltraGridColumn.Hidden = True
        numero_documento_UltraGridColumn.Header.Caption = "No. de Documento"
        numero_documento_UltraGridColumn.Header.VisiblePosition = 1
        fecha_documento_UltraGridColumn.Header.Caption = "Fecha"
        fecha_documento_UltraGridColumn.Header.VisiblePosition = 2
        monto_UltraGridColumn.Header.Caption = "Monto"
        monto_UltraGridColumn.Header.VisiblePosition = 3
        observaciones_UltraGridColumn.Header.Caption = "Observaciones"
        observaciones_UltraGridColumn.Header.VisiblePosition = 4
        observaciones_UltraGridColumn.Width = 301
        estatus_id_UltraGridColumn.Header.Caption = "Estatus"
        estatus_id_UltraGridColumn.Header.VisiblePosition = 5
        Documentos_ValidosUltraGrid_DisplayLayout_Band0.Columns.AddRange(New Object() {documento_id_UltraGridColumn, numero_documento_UltraGridColumn, fecha_documento_UltraGridColumn, monto_UltraGridColumn, observaciones_UltraGridColumn, estatus_id_UltraGridColumn})
        Me.Documentos_ValidosUltraGrid.DisplayLayout.BandsSerializer.Add(Documentos_ValidosUltraGrid_DisplayLayout_Band0)
        Me.Documentos_ValidosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Documentos_ValidosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Documentos_ValidosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Documentos_ValidosUltraGrid.Name = "Documentos_ValidosUltraGrid"
        Me.Documentos_ValidosUltraGrid.Size = New System.Drawing.Size(726, 333)
        Me.Documentos_ValidosUltraGrid.TabIndex = 1
        '
        'ListaEstatus
        '
        Me.ListaEstatus.DataSource = Me.EstatusBindingSource
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaEstatus.DisplayLayout.Appearance = Appearance4
        estatus_id_UltraGridColumn1.Header.VisiblePosition = 0
        estatus_id_UltraGridColumn1.Hidden = True
        estatus_dsc_UltraGridColumn.Header.Caption = "Estatus"
        estatus_dsc_UltraGridColumn.Header.VisiblePosition = 1
        estatus_dsc_UltraGridColumn.Width = 261
        Estatus_UltraGridBand.Columns.AddRange(New Object() {estatus_id_UltraGridColumn1, estatus_dsc_UltraGridColumn})
        Me.ListaEstatus.DisplayLayout.BandsSerializer.Add(Estatus_UltraGridBand)
        Me.ListaEstatus.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaEstatus.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance9.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.GroupByBox.Appearance = Appearance9
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEstatus.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.ListaEstatus.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance1.BackColor2 = System.Drawing.SystemColors.Control
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEstatus.DisplayLayout.GroupByBox.PromptAppearance = Appearance1
        Me.ListaEstatus.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaEstatus.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaEstatus.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance12.BackColor = System.Drawing.SystemColors.Highlight
        Appearance12.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaEstatus.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Me.ListaEstatus.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaEstatus.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Appearance3.BorderColor = System.Drawing.Color.Silver
        Appearance3.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaEstatus.DisplayLayout.Override.CellAppearance = Appearance3
        Me.ListaEstatus.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaEstatus.DisplayLayout.Override.CellPadding = 0
        Appearance16.BackColor = System.Drawing.SystemColors.Control
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.Override.GroupByRowAppearance = Appearance16
        Appearance11.TextHAlignAsString = "Left"
        Me.ListaEstatus.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.ListaEstatus.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaEstatus.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.Color.Silver
        Me.ListaEstatus.DisplayLayout.Override.RowAppearance = Appearance13
        Me.ListaEstatus.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaEstatus.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.ListaEstatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaEstatus.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaEstatus.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaEstatus.DisplayMember = "estatus_dsc"
        Me.ListaEstatus.Location = New System.Drawing.Point(186, 174)
        Me.ListaEstatus.Name = "ListaEstatus"
        Me.ListaEstatus.Size = New System.Drawing.Size(285, 95)
        Me.ListaEstatus.TabIndex = 2
        Me.ListaEstatus.Text = "UltraDropDown1"
        Me.ListaEstatus.ValueMember = "estatus_id"
        Me.ListaEstatus.Visible = False
        '
        'EstatusBindingSource
        '
        Me.EstatusBindingSource.DataMember = "Estatus"
        Me.EstatusBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'Documentos_ValidosTableAdapter
        '
        Me.Documentos_ValidosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Documentos_ValidosTableAdapter = Me.Documentos_ValidosTableAdapter
        Me.TableAdapterManager.UpdateOrder = garsaza.cobrosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'btnExportar
        '
        Me.btnExportar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportar.Image = CType(resources.GetObject("btnExportar.Image"), System.Drawing.Image)
        Me.btnExportar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(36, 36)
        Me.btnExportar.Text = "Exportar a Excel"
        '
        'frmDocumentosValidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(726, 372)
        Me.Controls.Add(Me.ListaEstatus)
        Me.Controls.Add(Me.Documentos_ValidosUltraGrid)
        Me.Controls.Add(Me.Documentos_ValidosBindingNavigator)
        Me.Name = "frmDocumentosValidos"
        Me.Text = "Documentos Válidos"
        CType(Me.Documentos_ValidosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Documentos_ValidosBindingNavigator.ResumeLayout(False)
        Me.Documentos_ValidosBindingNavigator.PerformLayout()
        CType(Me.Documentos_ValidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CobrosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Documentos_ValidosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CobrosDS As cobrosDS
    Friend WithEvents Documentos_ValidosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Documentos_ValidosTableAdapter As cobrosDSTableAdapters.Documentos_ValidosTableAdapter
    Friend WithEvents TableAdapterManager As cobrosDSTableAdapters.TableAdapterManager
    Friend WithEvents Documentos_ValidosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Documentos_ValidosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Documentos_ValidosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ListaEstatus As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents ConfiguracionGeneralDS As configuracionGeneralDS
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstatusTableAdapter As configuracionGeneralDSTableAdapters.EstatusTableAdapter
    Friend WithEvents btnExportar As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
End Class
