<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCuentasBancarias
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCuentasBancarias))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Bancos_Cuentas", -1)
        Dim cuenta_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_id")
        Dim cuenta_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_dsc")
        Dim cuenta_no As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_no")
        Dim banco_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("banco_id", -1, "ListaBancos")
        Dim cuenta_contable_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_contable_id", -1, "ListaCuentasContables")
        Dim impresora As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("impresora")
        Dim nombre_papel As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nombre_papel")
        Dim correlativo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("correlativo")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Bancos", -1)
        Dim banco_id1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("banco_id")
        Dim banco_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("banco_dsc")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Cuentas_Contables", -1)
        Dim cuenta_contable_id1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_contable_id")
        Dim cuenta_contable_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_contable_dsc")
        Dim tipo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Bancos_CuentasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Bancos_CuentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GastosDS = New garsaza.gastosDS()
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
        Me.Bancos_CuentasBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Bancos_CuentasUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ListaBancos = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.BancosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListaCuentasContables = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.CuentasContablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bancos_CuentasTableAdapter = New garsaza.gastosDSTableAdapters.Bancos_CuentasTableAdapter()
        Me.TableAdapterManager = New garsaza.gastosDSTableAdapters.TableAdapterManager()
        Me.BancosTableAdapter = New garsaza.gastosDSTableAdapters.BancosTableAdapter()
        Me.Cuentas_ContablesTableAdapter = New garsaza.gastosDSTableAdapters.Cuentas_ContablesTableAdapter()
        CType(Me.Bancos_CuentasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bancos_CuentasBindingNavigator.SuspendLayout()
        CType(Me.Bancos_CuentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GastosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bancos_CuentasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaBancos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaCuentasContables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CuentasContablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bancos_CuentasBindingNavigator
        '
        Me.Bancos_CuentasBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Bancos_CuentasBindingNavigator.BindingSource = Me.Bancos_CuentasBindingSource
        Me.Bancos_CuentasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Bancos_CuentasBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Bancos_CuentasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Bancos_CuentasBindingNavigatorSaveItem})
        Me.Bancos_CuentasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Bancos_CuentasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Bancos_CuentasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Bancos_CuentasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Bancos_CuentasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Bancos_CuentasBindingNavigator.Name = "Bancos_CuentasBindingNavigator"
        Me.Bancos_CuentasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Bancos_CuentasBindingNavigator.Size = New System.Drawing.Size(887, 39)
        Me.Bancos_CuentasBindingNavigator.TabIndex = 0
        Me.Bancos_CuentasBindingNavigator.Text = "BindingNavigator1"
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
        'Bancos_CuentasBindingSource
        '
        Me.Bancos_CuentasBindingSource.DataMember = "Bancos_Cuentas"
        Me.Bancos_CuentasBindingSource.DataSource = Me.GastosDS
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
        'Bancos_CuentasBindingNavigatorSaveItem
        '
        Me.Bancos_CuentasBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Bancos_CuentasBindingNavigatorSaveItem.Image = CType(resources.GetObject("Bancos_CuentasBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Bancos_CuentasBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Bancos_CuentasBindingNavigatorSaveItem.Name = "Bancos_CuentasBindingNavigatorSaveItem"
        Me.Bancos_CuentasBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.Bancos_CuentasBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Bancos_CuentasUltraGrid
        '
        Me.Bancos_CuentasUltraGrid.DataSource = Me.Bancos_CuentasBindingSource
        cuenta_id.Header.VisiblePosition = 0
        cuenta_id.Hidden = True
        cuenta_dsc.Header.Caption = "Descripción"
        cuenta_dsc.Header.VisiblePosition = 1
        cuenta_no.Header.Caption = "No. de Cuenta"
        cuenta_no.Header.VisiblePosition = 2
        cuenta_no.Width = 165
        banco_id.Header.Caption = "Banco"
        banco_id.Header.VisiblePosition = 4
        banco_id.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        banco_id.Width = 179
        cuenta_contable_id.Header.Caption = "Cuenta Contable"
        cuenta_contable_id.Header.VisiblePosition = 5
        cuenta_contable_id.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        cuenta_contable_id.Width = 244
        impresora.Header.Caption = "Impresora"
        impresora.Header.VisiblePosition = 6
        nombre_papel.Header.Caption = "Nombre Papel"
        nombre_papel.Header.VisiblePosition = 7
        correlativo.Header.Caption = "Correlativo"
        correlativo.Header.VisiblePosition = 3
        correlativo.Width = 97
        UltraGridBand1.Columns.AddRange(New Object() {cuenta_id, cuenta_dsc, cuenta_no, banco_id, cuenta_contable_id, impresora, nombre_papel, correlativo})
        Me.Bancos_CuentasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Bancos_CuentasUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Bancos_CuentasUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bancos_CuentasUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Bancos_CuentasUltraGrid.Name = "Bancos_CuentasUltraGrid"
        Me.Bancos_CuentasUltraGrid.Size = New System.Drawing.Size(887, 319)
        Me.Bancos_CuentasUltraGrid.TabIndex = 1
        '
        'ListaBancos
        '
        Me.ListaBancos.DataSource = Me.BancosBindingSource
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaBancos.DisplayLayout.Appearance = Appearance3
        banco_id1.Header.VisiblePosition = 0
        banco_id1.Hidden = True
        banco_dsc.Header.Caption = "Banco"
        banco_dsc.Header.VisiblePosition = 1
        banco_dsc.Width = 279
        UltraGridBand2.Columns.AddRange(New Object() {banco_id1, banco_dsc})
        Me.ListaBancos.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ListaBancos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaBancos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaBancos.DisplayLayout.GroupByBox.Appearance = Appearance13
        Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaBancos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance1
        Me.ListaBancos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance2.BackColor2 = System.Drawing.SystemColors.Control
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaBancos.DisplayLayout.GroupByBox.PromptAppearance = Appearance2
        Me.ListaBancos.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaBancos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaBancos.DisplayLayout.Override.ActiveCellAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.SystemColors.Highlight
        Appearance5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaBancos.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Me.ListaBancos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaBancos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Me.ListaBancos.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaBancos.DisplayLayout.Override.CellAppearance = Appearance7
        Me.ListaBancos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaBancos.DisplayLayout.Override.CellPadding = 0
        Appearance8.BackColor = System.Drawing.SystemColors.Control
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaBancos.DisplayLayout.Override.GroupByRowAppearance = Appearance8
        Appearance9.TextHAlignAsString = "Left"
        Me.ListaBancos.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.ListaBancos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaBancos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Me.ListaBancos.DisplayLayout.Override.RowAppearance = Appearance10
        Me.ListaBancos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaBancos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance11
        Me.ListaBancos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaBancos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaBancos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaBancos.DisplayMember = "banco_dsc"
        Me.ListaBancos.Location = New System.Drawing.Point(37, 127)
        Me.ListaBancos.Name = "ListaBancos"
        Me.ListaBancos.Size = New System.Drawing.Size(287, 95)
        Me.ListaBancos.TabIndex = 2
        Me.ListaBancos.Text = "UltraDropDown1"
        Me.ListaBancos.ValueMember = "banco_id"
        Me.ListaBancos.Visible = False
        '
        'BancosBindingSource
        '
        Me.BancosBindingSource.DataMember = "Bancos"
        Me.BancosBindingSource.DataSource = Me.GastosDS
        '
        'ListaCuentasContables
        '
        Me.ListaCuentasContables.DataSource = Me.CuentasContablesBindingSource
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaCuentasContables.DisplayLayout.Appearance = Appearance12
        cuenta_contable_id1.Header.Caption = "Código"
        cuenta_contable_id1.Header.VisiblePosition = 0
        cuenta_contable_dsc.Header.Caption = "Descripción"
        cuenta_contable_dsc.Header.VisiblePosition = 1
        cuenta_contable_dsc.Width = 398
        tipo.Header.VisiblePosition = 2
        tipo.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {cuenta_contable_id1, cuenta_contable_dsc, tipo})
        Me.ListaCuentasContables.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ListaCuentasContables.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaCuentasContables.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaCuentasContables.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaCuentasContables.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance15
        Me.ListaCuentasContables.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaCuentasContables.DisplayLayout.GroupByBox.PromptAppearance = Appearance16
        Me.ListaCuentasContables.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaCuentasContables.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaCuentasContables.DisplayLayout.Override.ActiveCellAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.SystemColors.Highlight
        Appearance18.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaCuentasContables.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Me.ListaCuentasContables.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaCuentasContables.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Me.ListaCuentasContables.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Appearance20.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaCuentasContables.DisplayLayout.Override.CellAppearance = Appearance20
        Me.ListaCuentasContables.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaCuentasContables.DisplayLayout.Override.CellPadding = 0
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaCuentasContables.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        Appearance22.TextHAlignAsString = "Left"
        Me.ListaCuentasContables.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.ListaCuentasContables.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaCuentasContables.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Me.ListaCuentasContables.DisplayLayout.Override.RowAppearance = Appearance24
        Me.ListaCuentasContables.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaCuentasContables.DisplayLayout.Override.TemplateAddRowAppearance = Appearance23
        Me.ListaCuentasContables.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaCuentasContables.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaCuentasContables.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaCuentasContables.DisplayMember = "cuenta_contable_dsc"
        Me.ListaCuentasContables.Location = New System.Drawing.Point(371, 127)
        Me.ListaCuentasContables.Name = "ListaCuentasContables"
        Me.ListaCuentasContables.Size = New System.Drawing.Size(504, 125)
        Me.ListaCuentasContables.TabIndex = 3
        Me.ListaCuentasContables.Text = "UltraDropDown2"
        Me.ListaCuentasContables.ValueMember = "cuenta_contable_id"
        Me.ListaCuentasContables.Visible = False
        '
        'CuentasContablesBindingSource
        '
        Me.CuentasContablesBindingSource.DataMember = "Cuentas_Contables"
        Me.CuentasContablesBindingSource.DataSource = Me.GastosDS
        '
        'Bancos_CuentasTableAdapter
        '
        Me.Bancos_CuentasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Bancos_CuentasTableAdapter = Me.Bancos_CuentasTableAdapter
        Me.TableAdapterManager.Bancos_Movimientos_Det_TempTableAdapter = Nothing
        Me.TableAdapterManager.Bancos_TercerosTableAdapter = Nothing
        Me.TableAdapterManager.BancosTableAdapter = Nothing
        Me.TableAdapterManager.Cuentas_ContablesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.gastosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BancosTableAdapter
        '
        Me.BancosTableAdapter.ClearBeforeFill = True
        '
        'Cuentas_ContablesTableAdapter
        '
        Me.Cuentas_ContablesTableAdapter.ClearBeforeFill = True
        '
        'frmCuentasBancarias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(887, 358)
        Me.Controls.Add(Me.ListaCuentasContables)
        Me.Controls.Add(Me.ListaBancos)
        Me.Controls.Add(Me.Bancos_CuentasUltraGrid)
        Me.Controls.Add(Me.Bancos_CuentasBindingNavigator)
        Me.Name = "frmCuentasBancarias"
        Me.Text = "Cuentas Bancarias"
        CType(Me.Bancos_CuentasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bancos_CuentasBindingNavigator.ResumeLayout(False)
        Me.Bancos_CuentasBindingNavigator.PerformLayout()
        CType(Me.Bancos_CuentasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GastosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bancos_CuentasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaBancos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaCuentasContables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CuentasContablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GastosDS As garsaza.gastosDS
    Friend WithEvents Bancos_CuentasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bancos_CuentasTableAdapter As garsaza.gastosDSTableAdapters.Bancos_CuentasTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.gastosDSTableAdapters.TableAdapterManager
    Friend WithEvents Bancos_CuentasBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Bancos_CuentasBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Bancos_CuentasUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ListaBancos As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents BancosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BancosTableAdapter As garsaza.gastosDSTableAdapters.BancosTableAdapter
    Friend WithEvents ListaCuentasContables As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents CuentasContablesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cuentas_ContablesTableAdapter As garsaza.gastosDSTableAdapters.Cuentas_ContablesTableAdapter
End Class
