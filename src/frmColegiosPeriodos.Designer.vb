<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColegiosPeriodos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColegiosPeriodos))
        Dim Soporte_Periodos_AcademicosUltraGrid_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Soporte_Periodos_Academicos", -1)
        Dim periodo_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("periodo_id")
        Dim periodo_dsc_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("periodo_dsc")
        Dim estatus_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id", -1, "ListaEstatus")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Estatus_UltraGridBand As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Estatus", -1)
        Dim estatus_id_UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim estatus_dsc_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SoporteDS = New garsaza.soporteDS()
        Me.Soporte_Periodos_AcademicosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Soporte_Periodos_AcademicosTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_Periodos_AcademicosTableAdapter()
        Me.TableAdapterManager = New garsaza.soporteDSTableAdapters.TableAdapterManager()
        Me.Soporte_Periodos_AcademicosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnActivarPeriodo = New System.Windows.Forms.ToolStripButton()
        Me.InactivarPeriodo = New System.Windows.Forms.ToolStripButton()
        Me.Soporte_Periodos_AcademicosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ListaEstatus = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstatusTableAdapter = New garsaza.soporteDSTableAdapters.EstatusTableAdapter()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_Periodos_AcademicosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_Periodos_AcademicosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Soporte_Periodos_AcademicosBindingNavigator.SuspendLayout()
        CType(Me.Soporte_Periodos_AcademicosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Soporte_Periodos_AcademicosBindingSource
        '
        Me.Soporte_Periodos_AcademicosBindingSource.DataMember = "Soporte_Periodos_Academicos"
        Me.Soporte_Periodos_AcademicosBindingSource.DataSource = Me.SoporteDS
        '
        'Soporte_Periodos_AcademicosTableAdapter
        '
        Me.Soporte_Periodos_AcademicosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.EstatusTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_Estados_CivilesTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_Observaciones_AcademicasTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_Periodos_AcademicosTableAdapter = Me.Soporte_Periodos_AcademicosTableAdapter
        Me.TableAdapterManager.Soporte_ResponsablesTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_SeccionesTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_Tipos_SangreTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.soporteDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Soporte_Periodos_AcademicosBindingNavigator
        '
        Me.Soporte_Periodos_AcademicosBindingNavigator.AddNewItem = Nothing
        Me.Soporte_Periodos_AcademicosBindingNavigator.BindingSource = Me.Soporte_Periodos_AcademicosBindingSource
        Me.Soporte_Periodos_AcademicosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Soporte_Periodos_AcademicosBindingNavigator.DeleteItem = Nothing
        Me.Soporte_Periodos_AcademicosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnActivarPeriodo, Me.InactivarPeriodo})
        Me.Soporte_Periodos_AcademicosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Soporte_Periodos_AcademicosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Soporte_Periodos_AcademicosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Soporte_Periodos_AcademicosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Soporte_Periodos_AcademicosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Soporte_Periodos_AcademicosBindingNavigator.Name = "Soporte_Periodos_AcademicosBindingNavigator"
        Me.Soporte_Periodos_AcademicosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Soporte_Periodos_AcademicosBindingNavigator.Size = New System.Drawing.Size(587, 39)
        Me.Soporte_Periodos_AcademicosBindingNavigator.TabIndex = 0
        Me.Soporte_Periodos_AcademicosBindingNavigator.Text = "BindingNavigator1"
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
        'btnActivarPeriodo
        '
        Me.btnActivarPeriodo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnActivarPeriodo.Image = CType(resources.GetObject("btnActivarPeriodo.Image"), System.Drawing.Image)
        Me.btnActivarPeriodo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnActivarPeriodo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnActivarPeriodo.Name = "btnActivarPeriodo"
        Me.btnActivarPeriodo.Size = New System.Drawing.Size(36, 36)
        Me.btnActivarPeriodo.Text = "Activar Período"
        '
        'InactivarPeriodo
        '
        Me.InactivarPeriodo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InactivarPeriodo.Image = CType(resources.GetObject("InactivarPeriodo.Image"), System.Drawing.Image)
        Me.InactivarPeriodo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InactivarPeriodo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.InactivarPeriodo.Name = "InactivarPeriodo"
        Me.InactivarPeriodo.Size = New System.Drawing.Size(36, 36)
        Me.InactivarPeriodo.Text = "Inactivar Período"
        '
        'Soporte_Periodos_AcademicosUltraGrid
        '
        Me.Soporte_Periodos_AcademicosUltraGrid.DataSource = Me.Soporte_Periodos_AcademicosBindingSource
        periodo_id_UltraGridColumn.Header.VisiblePosition = 0
        periodo_id_UltraGridColumn.Hidden = True
        periodo_dsc_UltraGridColumn.Header.Caption = "Período"
        periodo_dsc_UltraGridColumn.Header.VisiblePosition = 1
        periodo_dsc_UltraGridColumn.Width = 126
        estatus_id_UltraGridColumn.Header.Caption = "Estatus"
        estatus_id_UltraGridColumn.Header.VisiblePosition = 2
        estatus_id_UltraGridColumn.Width = 215
        Soporte_Periodos_AcademicosUltraGrid_DisplayLayout_Band0.Columns.AddRange(New Object() {periodo_id_UltraGridColumn, periodo_dsc_UltraGridColumn, estatus_id_UltraGridColumn})
        Me.Soporte_Periodos_AcademicosUltraGrid.DisplayLayout.BandsSerializer.Add(Soporte_Periodos_AcademicosUltraGrid_DisplayLayout_Band0)
        Me.Soporte_Periodos_AcademicosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Soporte_Periodos_AcademicosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Soporte_Periodos_AcademicosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Soporte_Periodos_AcademicosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Soporte_Periodos_AcademicosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Soporte_Periodos_AcademicosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Soporte_Periodos_AcademicosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Soporte_Periodos_AcademicosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Soporte_Periodos_AcademicosUltraGrid.Name = "Soporte_Periodos_AcademicosUltraGrid"
        Me.Soporte_Periodos_AcademicosUltraGrid.Size = New System.Drawing.Size(587, 351)
        Me.Soporte_Periodos_AcademicosUltraGrid.TabIndex = 1
        '
        'ListaEstatus
        '
        Me.ListaEstatus.DataSource = Me.EstatusBindingSource
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaEstatus.DisplayLayout.Appearance = Appearance3
        estatus_id_UltraGridColumn1.Header.VisiblePosition = 0
        estatus_id_UltraGridColumn1.Hidden = True
        estatus_dsc_UltraGridColumn.Header.Caption = "Estatus"
        estatus_dsc_UltraGridColumn.Header.VisiblePosition = 1
        estatus_dsc_UltraGridColumn.Width = 172
        Estatus_UltraGridBand.Columns.AddRange(New Object() {estatus_id_UltraGridColumn1, estatus_dsc_UltraGridColumn})
        Me.ListaEstatus.DisplayLayout.BandsSerializer.Add(Estatus_UltraGridBand)
        Me.ListaEstatus.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaEstatus.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEstatus.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance14
        Me.ListaEstatus.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance15.BackColor2 = System.Drawing.SystemColors.Control
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEstatus.DisplayLayout.GroupByBox.PromptAppearance = Appearance15
        Me.ListaEstatus.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaEstatus.DisplayLayout.MaxRowScrollRegions = 1
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaEstatus.DisplayLayout.Override.ActiveCellAppearance = Appearance16
        Appearance10.BackColor = System.Drawing.SystemColors.Highlight
        Appearance10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaEstatus.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.ListaEstatus.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaEstatus.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaEstatus.DisplayLayout.Override.CellAppearance = Appearance8
        Me.ListaEstatus.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaEstatus.DisplayLayout.Override.CellPadding = 0
        Appearance13.BackColor = System.Drawing.SystemColors.Control
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.Override.GroupByRowAppearance = Appearance13
        Appearance9.TextHAlignAsString = "Left"
        Me.ListaEstatus.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.ListaEstatus.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaEstatus.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Me.ListaEstatus.DisplayLayout.Override.RowAppearance = Appearance7
        Me.ListaEstatus.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaEstatus.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.ListaEstatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaEstatus.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaEstatus.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaEstatus.DisplayMember = "estatus_dsc"
        Me.ListaEstatus.Location = New System.Drawing.Point(33, 119)
        Me.ListaEstatus.Name = "ListaEstatus"
        Me.ListaEstatus.Size = New System.Drawing.Size(183, 101)
        Me.ListaEstatus.TabIndex = 2
        Me.ListaEstatus.Text = "UltraDropDown1"
        Me.ListaEstatus.ValueMember = "estatus_id"
        Me.ListaEstatus.Visible = False
        '
        'EstatusBindingSource
        '
        Me.EstatusBindingSource.DataMember = "Estatus"
        Me.EstatusBindingSource.DataSource = Me.SoporteDS
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'frmColegiosPeriodos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 390)
        Me.Controls.Add(Me.ListaEstatus)
        Me.Controls.Add(Me.Soporte_Periodos_AcademicosUltraGrid)
        Me.Controls.Add(Me.Soporte_Periodos_AcademicosBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "frmColegiosPeriodos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PERÍODOS DE EVALUACIÓN"
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_Periodos_AcademicosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_Periodos_AcademicosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Soporte_Periodos_AcademicosBindingNavigator.ResumeLayout(False)
        Me.Soporte_Periodos_AcademicosBindingNavigator.PerformLayout()
        CType(Me.Soporte_Periodos_AcademicosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents Soporte_Periodos_AcademicosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_Periodos_AcademicosTableAdapter As garsaza.soporteDSTableAdapters.Soporte_Periodos_AcademicosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.soporteDSTableAdapters.TableAdapterManager
    Friend WithEvents Soporte_Periodos_AcademicosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnActivarPeriodo As System.Windows.Forms.ToolStripButton
    Friend WithEvents InactivarPeriodo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Soporte_Periodos_AcademicosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ListaEstatus As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstatusTableAdapter As garsaza.soporteDSTableAdapters.EstatusTableAdapter
End Class
