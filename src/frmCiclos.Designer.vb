<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCiclos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCiclos))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Ciclos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id", -1, "ListaEstatus")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Estatus", -1)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.TableAdapterManager = New garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager()
        Me.EstatusTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.EstatusTableAdapter()
        Me.CiclosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.CiclosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CiclosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ListaEstatus = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiclosBindingNavigator.SuspendLayout()
        CType(Me.CiclosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiclosBindingSource
        '
        Me.CiclosBindingSource.DataMember = "Ciclos"
        Me.CiclosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'CiclosTableAdapter
        '
        Me.CiclosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Aspectos_EvaluacionTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Centros_MedicosTableAdapter = Nothing
        Me.TableAdapterManager.CiclosTableAdapter = Me.CiclosTableAdapter
        Me.TableAdapterManager.ColegiosTableAdapter = Nothing
        Me.TableAdapterManager.ConceptosTableAdapter = Nothing
        Me.TableAdapterManager.Empresas_ResolucionesTableAdapter = Nothing
        Me.TableAdapterManager.EmpresasTableAdapter = Nothing
        Me.TableAdapterManager.EnfermedadesTableAdapter = Nothing
        Me.TableAdapterManager.EstatusTableAdapter = Me.EstatusTableAdapter
        Me.TableAdapterManager.Grupos_MateriasTableAdapter = Nothing
        Me.TableAdapterManager.Grupos_Planes_PagoTableAdapter = Nothing
        Me.TableAdapterManager.GruposTableAdapter = Nothing
        Me.TableAdapterManager.IdiomasTableAdapter = Nothing
        Me.TableAdapterManager.MateriasTableAdapter = Nothing
        Me.TableAdapterManager.MedicamentosTableAdapter = Nothing
        Me.TableAdapterManager.Medios_PublicitariosTableAdapter = Nothing
        Me.TableAdapterManager.NacionalidadesTableAdapter = Nothing
        Me.TableAdapterManager.ProfesionesTableAdapter = Nothing
        Me.TableAdapterManager.RegionesTableAdapter = Nothing
        Me.TableAdapterManager.ReligionesTableAdapter = Nothing
        Me.TableAdapterManager.Servicios_EmergenciasTableAdapter = Nothing
        Me.TableAdapterManager.Tipo_DocumentosTableAdapter = Nothing
        Me.TableAdapterManager.Tipo_TransporteTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'CiclosBindingNavigator
        '
        Me.CiclosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiclosBindingNavigator.BindingSource = Me.CiclosBindingSource
        Me.CiclosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiclosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CiclosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CiclosBindingNavigatorSaveItem})
        Me.CiclosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiclosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiclosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiclosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiclosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiclosBindingNavigator.Name = "CiclosBindingNavigator"
        Me.CiclosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiclosBindingNavigator.Size = New System.Drawing.Size(601, 39)
        Me.CiclosBindingNavigator.TabIndex = 0
        Me.CiclosBindingNavigator.Text = "BindingNavigator1"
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
        'CiclosBindingNavigatorSaveItem
        '
        Me.CiclosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiclosBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiclosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiclosBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CiclosBindingNavigatorSaveItem.Name = "CiclosBindingNavigatorSaveItem"
        Me.CiclosBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.CiclosBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CiclosUltraGrid
        '
        Me.CiclosUltraGrid.DataSource = Me.CiclosBindingSource
        UltraGridColumn1.Header.Caption = "Código"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 95
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 151
        UltraGridColumn34.Header.Caption = "Estatus"
        UltraGridColumn34.Header.VisiblePosition = 2
        UltraGridColumn34.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn34})
        Me.CiclosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.CiclosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.CiclosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.CiclosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CiclosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.CiclosUltraGrid.Name = "CiclosUltraGrid"
        Me.CiclosUltraGrid.Size = New System.Drawing.Size(601, 294)
        Me.CiclosUltraGrid.TabIndex = 1
        Me.CiclosUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnRowChange
        '
        'ListaEstatus
        '
        Me.ListaEstatus.DataSource = Me.EstatusBindingSource
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaEstatus.DisplayLayout.Appearance = Appearance11
        UltraGridColumn41.Header.Caption = "Código"
        UltraGridColumn41.Header.VisiblePosition = 0
        UltraGridColumn42.Header.Caption = "Descripción"
        UltraGridColumn42.Header.VisiblePosition = 1
        UltraGridColumn42.Width = 156
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn42})
        Me.ListaEstatus.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ListaEstatus.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaEstatus.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False
        Appearance1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance1.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.GroupByBox.Appearance = Appearance1
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEstatus.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance2
        Me.ListaEstatus.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEstatus.DisplayLayout.GroupByBox.PromptAppearance = Appearance3
        Me.ListaEstatus.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaEstatus.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaEstatus.DisplayLayout.Override.ActiveCellAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.SystemColors.Highlight
        Appearance5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaEstatus.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Me.ListaEstatus.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaEstatus.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaEstatus.DisplayLayout.Override.CellAppearance = Appearance7
        Me.ListaEstatus.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ListaEstatus.DisplayLayout.Override.CellPadding = 0
        Appearance8.BackColor = System.Drawing.SystemColors.Control
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.Override.GroupByRowAppearance = Appearance8
        Appearance12.TextHAlignAsString = "Left"
        Me.ListaEstatus.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.ListaEstatus.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaEstatus.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Me.ListaEstatus.DisplayLayout.Override.RowAppearance = Appearance9
        Me.ListaEstatus.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaEstatus.DisplayLayout.Override.TemplateAddRowAppearance = Appearance10
        Me.ListaEstatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaEstatus.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaEstatus.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaEstatus.DisplayMember = "estatus_dsc"
        Me.ListaEstatus.Location = New System.Drawing.Point(39, 124)
        Me.ListaEstatus.Name = "ListaEstatus"
        Me.ListaEstatus.Size = New System.Drawing.Size(267, 96)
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
        'frmCiclos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 333)
        Me.Controls.Add(Me.CiclosUltraGrid)
        Me.Controls.Add(Me.ListaEstatus)
        Me.Controls.Add(Me.CiclosBindingNavigator)
        Me.Name = "frmCiclos"
        Me.Text = "Ciclos Escolares"
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiclosBindingNavigator.ResumeLayout(False)
        Me.CiclosBindingNavigator.PerformLayout()
        CType(Me.CiclosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager
    Friend WithEvents CiclosBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CiclosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents EstatusTableAdapter As garsaza.configuracionGeneralDSTableAdapters.EstatusTableAdapter
    Friend WithEvents CiclosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ListaEstatus As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
End Class
