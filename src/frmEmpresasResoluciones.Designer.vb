<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmpresasResoluciones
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmpresasResoluciones))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Empresas_Resoluciones", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_id", -1, "ListaEmpresas")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("resolucion_dsc")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_autorizacion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("serie")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("no_inicial")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("no_final")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_doc_id", -1, "ListaTiposDocumentos")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("no_en_uso")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id", -1, "ListaEstatus")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("impresora")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("resolucion_id")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nombre_papel")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Empresas", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_id")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_dsc")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_nit")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_direccion")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Tipo_Documentos", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_doc_id")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_doc_dsc")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("operacion")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Estatus", -1)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Empresas_ResolucionesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Empresas_ResolucionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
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
        Me.Empresas_ResolucionesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Empresas_ResolucionesUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ListaEmpresas = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.EmpresasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListaTiposDocumentos = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.TipoDocumentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListaEstatus = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Empresas_ResolucionesTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.Empresas_ResolucionesTableAdapter()
        Me.TableAdapterManager = New garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager()
        Me.EmpresasTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.EmpresasTableAdapter()
        Me.EstatusTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.EstatusTableAdapter()
        Me.Tipo_DocumentosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.Tipo_DocumentosTableAdapter()
        CType(Me.Empresas_ResolucionesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Empresas_ResolucionesBindingNavigator.SuspendLayout()
        CType(Me.Empresas_ResolucionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Empresas_ResolucionesUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaTiposDocumentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocumentosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Empresas_ResolucionesBindingNavigator
        '
        Me.Empresas_ResolucionesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Empresas_ResolucionesBindingNavigator.BindingSource = Me.Empresas_ResolucionesBindingSource
        Me.Empresas_ResolucionesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Empresas_ResolucionesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Empresas_ResolucionesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Empresas_ResolucionesBindingNavigatorSaveItem})
        Me.Empresas_ResolucionesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Empresas_ResolucionesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Empresas_ResolucionesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Empresas_ResolucionesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Empresas_ResolucionesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Empresas_ResolucionesBindingNavigator.Name = "Empresas_ResolucionesBindingNavigator"
        Me.Empresas_ResolucionesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Empresas_ResolucionesBindingNavigator.Size = New System.Drawing.Size(1311, 39)
        Me.Empresas_ResolucionesBindingNavigator.TabIndex = 0
        Me.Empresas_ResolucionesBindingNavigator.Text = "BindingNavigator1"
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
        'Empresas_ResolucionesBindingSource
        '
        Me.Empresas_ResolucionesBindingSource.DataMember = "Empresas_Resoluciones"
        Me.Empresas_ResolucionesBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Empresas_ResolucionesBindingNavigatorSaveItem
        '
        Me.Empresas_ResolucionesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Empresas_ResolucionesBindingNavigatorSaveItem.Image = CType(resources.GetObject("Empresas_ResolucionesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Empresas_ResolucionesBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Empresas_ResolucionesBindingNavigatorSaveItem.Name = "Empresas_ResolucionesBindingNavigatorSaveItem"
        Me.Empresas_ResolucionesBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.Empresas_ResolucionesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Empresas_ResolucionesUltraGrid
        '
        Me.Empresas_ResolucionesUltraGrid.DataSource = Me.Empresas_ResolucionesBindingSource
        UltraGridColumn1.Header.Caption = "Empresa"
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridColumn1.Width = 156
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 178
        UltraGridColumn3.Header.Caption = "Fecha Autorización"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn4.Header.Caption = "Serie"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn5.Header.Caption = "No. Inicial"
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn6.Header.Caption = "No. Final"
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn7.Header.Caption = "Tipo Documento"
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridColumn7.Width = 141
        UltraGridColumn8.Header.Caption = "En Uso"
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn9.Header.Caption = "Estatus"
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridColumn10.Header.Caption = "Impresora"
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.EditButton
        UltraGridColumn10.Width = 172
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn11.Header.Caption = "Código Resolución"
        UltraGridColumn11.Header.VisiblePosition = 0
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 98
        UltraGridColumn12.Header.Caption = "Nombre Papel"
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Width = 192
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.Empresas_ResolucionesUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Empresas_ResolucionesUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Empresas_ResolucionesUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Empresas_ResolucionesUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Empresas_ResolucionesUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Empresas_ResolucionesUltraGrid.Name = "Empresas_ResolucionesUltraGrid"
        Me.Empresas_ResolucionesUltraGrid.Size = New System.Drawing.Size(1311, 322)
        Me.Empresas_ResolucionesUltraGrid.TabIndex = 1
        Me.Empresas_ResolucionesUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'ListaEmpresas
        '
        Me.ListaEmpresas.DataSource = Me.EmpresasBindingSource
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaEmpresas.DisplayLayout.Appearance = Appearance4
        UltraGridColumn13.Header.Caption = "Código"
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn13.Width = 74
        UltraGridColumn14.Header.Caption = "Nombre"
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn14.Width = 253
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 3
        UltraGridColumn16.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.ListaEmpresas.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ListaEmpresas.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaEmpresas.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEmpresas.DisplayLayout.GroupByBox.Appearance = Appearance13
        Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEmpresas.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance1
        Me.ListaEmpresas.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance22.BackColor2 = System.Drawing.SystemColors.Control
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEmpresas.DisplayLayout.GroupByBox.PromptAppearance = Appearance22
        Me.ListaEmpresas.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaEmpresas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaEmpresas.DisplayLayout.Override.ActiveCellAppearance = Appearance30
        Appearance18.BackColor = System.Drawing.SystemColors.Highlight
        Appearance18.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaEmpresas.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Me.ListaEmpresas.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaEmpresas.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEmpresas.DisplayLayout.Override.CardAreaAppearance = Appearance5
        Appearance2.BorderColor = System.Drawing.Color.Silver
        Appearance2.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaEmpresas.DisplayLayout.Override.CellAppearance = Appearance2
        Me.ListaEmpresas.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaEmpresas.DisplayLayout.Override.CellPadding = 0
        Appearance3.BackColor = System.Drawing.SystemColors.Control
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEmpresas.DisplayLayout.Override.GroupByRowAppearance = Appearance3
        Appearance7.TextHAlignAsString = "Left"
        Me.ListaEmpresas.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.ListaEmpresas.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaEmpresas.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Me.ListaEmpresas.DisplayLayout.Override.RowAppearance = Appearance8
        Me.ListaEmpresas.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaEmpresas.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.ListaEmpresas.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaEmpresas.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaEmpresas.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaEmpresas.DisplayMember = "empresa_dsc"
        Me.ListaEmpresas.Location = New System.Drawing.Point(61, 132)
        Me.ListaEmpresas.Name = "ListaEmpresas"
        Me.ListaEmpresas.Size = New System.Drawing.Size(357, 95)
        Me.ListaEmpresas.TabIndex = 2
        Me.ListaEmpresas.Text = "UltraDropDown1"
        Me.ListaEmpresas.ValueMember = "empresa_id"
        Me.ListaEmpresas.Visible = False
        '
        'EmpresasBindingSource
        '
        Me.EmpresasBindingSource.DataMember = "Empresas"
        Me.EmpresasBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ListaTiposDocumentos
        '
        Me.ListaTiposDocumentos.DataSource = Me.TipoDocumentosBindingSource
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaTiposDocumentos.DisplayLayout.Appearance = Appearance6
        UltraGridColumn17.Header.Caption = "Código"
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn18.Header.Caption = "Descripción"
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn18.Width = 207
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn19.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
        Me.ListaTiposDocumentos.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ListaTiposDocumentos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaTiposDocumentos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaTiposDocumentos.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaTiposDocumentos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance9
        Me.ListaTiposDocumentos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance15.BackColor2 = System.Drawing.SystemColors.Control
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaTiposDocumentos.DisplayLayout.GroupByBox.PromptAppearance = Appearance15
        Me.ListaTiposDocumentos.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaTiposDocumentos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaTiposDocumentos.DisplayLayout.Override.ActiveCellAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.SystemColors.Highlight
        Appearance11.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaTiposDocumentos.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Me.ListaTiposDocumentos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaTiposDocumentos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Me.ListaTiposDocumentos.DisplayLayout.Override.CardAreaAppearance = Appearance26
        Appearance27.BorderColor = System.Drawing.Color.Silver
        Appearance27.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaTiposDocumentos.DisplayLayout.Override.CellAppearance = Appearance27
        Me.ListaTiposDocumentos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaTiposDocumentos.DisplayLayout.Override.CellPadding = 0
        Appearance24.BackColor = System.Drawing.SystemColors.Control
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaTiposDocumentos.DisplayLayout.Override.GroupByRowAppearance = Appearance24
        Appearance25.TextHAlignAsString = "Left"
        Me.ListaTiposDocumentos.DisplayLayout.Override.HeaderAppearance = Appearance25
        Me.ListaTiposDocumentos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaTiposDocumentos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.BorderColor = System.Drawing.Color.Silver
        Me.ListaTiposDocumentos.DisplayLayout.Override.RowAppearance = Appearance28
        Me.ListaTiposDocumentos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance29.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaTiposDocumentos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance29
        Me.ListaTiposDocumentos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaTiposDocumentos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaTiposDocumentos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaTiposDocumentos.DisplayMember = "tipo_doc_dsc"
        Me.ListaTiposDocumentos.Location = New System.Drawing.Point(438, 132)
        Me.ListaTiposDocumentos.Name = "ListaTiposDocumentos"
        Me.ListaTiposDocumentos.Size = New System.Drawing.Size(319, 95)
        Me.ListaTiposDocumentos.TabIndex = 3
        Me.ListaTiposDocumentos.Text = "UltraDropDown1"
        Me.ListaTiposDocumentos.ValueMember = "tipo_doc_id"
        Me.ListaTiposDocumentos.Visible = False
        '
        'TipoDocumentosBindingSource
        '
        Me.TipoDocumentosBindingSource.DataMember = "Tipo_Documentos"
        Me.TipoDocumentosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ListaEstatus
        '
        Me.ListaEstatus.DataSource = Me.EstatusBindingSource
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaEstatus.DisplayLayout.Appearance = Appearance12
        UltraGridColumn20.Header.Caption = "Código"
        UltraGridColumn20.Header.VisiblePosition = 0
        UltraGridColumn21.Header.Caption = "Descripción"
        UltraGridColumn21.Header.VisiblePosition = 1
        UltraGridColumn21.Width = 159
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn20, UltraGridColumn21})
        Me.ListaEstatus.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.ListaEstatus.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaEstatus.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.GroupByBox.Appearance = Appearance19
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEstatus.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.ListaEstatus.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance21.BackColor2 = System.Drawing.SystemColors.Control
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEstatus.DisplayLayout.GroupByBox.PromptAppearance = Appearance21
        Me.ListaEstatus.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaEstatus.DisplayLayout.MaxRowScrollRegions = 1
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaEstatus.DisplayLayout.Override.ActiveCellAppearance = Appearance23
        Appearance31.BackColor = System.Drawing.SystemColors.Highlight
        Appearance31.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaEstatus.DisplayLayout.Override.ActiveRowAppearance = Appearance31
        Me.ListaEstatus.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaEstatus.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.Override.CardAreaAppearance = Appearance32
        Appearance33.BorderColor = System.Drawing.Color.Silver
        Appearance33.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaEstatus.DisplayLayout.Override.CellAppearance = Appearance33
        Me.ListaEstatus.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaEstatus.DisplayLayout.Override.CellPadding = 0
        Appearance34.BackColor = System.Drawing.SystemColors.Control
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.Override.GroupByRowAppearance = Appearance34
        Appearance35.TextHAlignAsString = "Left"
        Me.ListaEstatus.DisplayLayout.Override.HeaderAppearance = Appearance35
        Me.ListaEstatus.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaEstatus.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Appearance36.BorderColor = System.Drawing.Color.Silver
        Me.ListaEstatus.DisplayLayout.Override.RowAppearance = Appearance36
        Me.ListaEstatus.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaEstatus.DisplayLayout.Override.TemplateAddRowAppearance = Appearance20
        Me.ListaEstatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaEstatus.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaEstatus.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaEstatus.DisplayMember = "estatus_dsc"
        Me.ListaEstatus.Location = New System.Drawing.Point(136, 233)
        Me.ListaEstatus.Name = "ListaEstatus"
        Me.ListaEstatus.Size = New System.Drawing.Size(293, 96)
        Me.ListaEstatus.TabIndex = 4
        Me.ListaEstatus.Text = "UltraDropDown1"
        Me.ListaEstatus.ValueMember = "estatus_id"
        Me.ListaEstatus.Visible = False
        '
        'EstatusBindingSource
        '
        Me.EstatusBindingSource.DataMember = "Estatus"
        Me.EstatusBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'Empresas_ResolucionesTableAdapter
        '
        Me.Empresas_ResolucionesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Aspectos_EvaluacionTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Centros_MedicosTableAdapter = Nothing
        Me.TableAdapterManager.CiclosTableAdapter = Nothing
        Me.TableAdapterManager.ColegiosTableAdapter = Nothing
        Me.TableAdapterManager.ConceptosTableAdapter = Nothing
        Me.TableAdapterManager.Empresas_ResolucionesTableAdapter = Me.Empresas_ResolucionesTableAdapter
        Me.TableAdapterManager.EmpresasTableAdapter = Me.EmpresasTableAdapter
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
        Me.TableAdapterManager.Tipo_DocumentosTableAdapter = Me.Tipo_DocumentosTableAdapter
        Me.TableAdapterManager.Tipo_TransporteTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'EmpresasTableAdapter
        '
        Me.EmpresasTableAdapter.ClearBeforeFill = True
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'Tipo_DocumentosTableAdapter
        '
        Me.Tipo_DocumentosTableAdapter.ClearBeforeFill = True
        '
        'frmEmpresasResoluciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1311, 361)
        Me.Controls.Add(Me.Empresas_ResolucionesUltraGrid)
        Me.Controls.Add(Me.ListaEstatus)
        Me.Controls.Add(Me.ListaTiposDocumentos)
        Me.Controls.Add(Me.ListaEmpresas)
        Me.Controls.Add(Me.Empresas_ResolucionesBindingNavigator)
        Me.Name = "frmEmpresasResoluciones"
        Me.Text = "Empresas Documentos"
        CType(Me.Empresas_ResolucionesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Empresas_ResolucionesBindingNavigator.ResumeLayout(False)
        Me.Empresas_ResolucionesBindingNavigator.PerformLayout()
        CType(Me.Empresas_ResolucionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Empresas_ResolucionesUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaTiposDocumentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocumentosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents Empresas_ResolucionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Empresas_ResolucionesTableAdapter As garsaza.configuracionGeneralDSTableAdapters.Empresas_ResolucionesTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager
    Friend WithEvents Empresas_ResolucionesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Empresas_ResolucionesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmpresasTableAdapter As garsaza.configuracionGeneralDSTableAdapters.EmpresasTableAdapter
    Friend WithEvents Empresas_ResolucionesUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ListaEmpresas As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents EmpresasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tipo_DocumentosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.Tipo_DocumentosTableAdapter
    Friend WithEvents ListaTiposDocumentos As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents TipoDocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstatusTableAdapter As garsaza.configuracionGeneralDSTableAdapters.EstatusTableAdapter
    Friend WithEvents ListaEstatus As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
End Class
