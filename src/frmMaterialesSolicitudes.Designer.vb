<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaterialesSolicitudes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaterialesSolicitudes))
        Dim Maestros_Solicitudes_Material_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Maestros_Solicitudes_Material", -1)
        Dim Maestros_Solicitudes_Material_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("solicitud_id")
        Dim Maestros_Solicitudes_Material_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha")
        Dim Maestros_Solicitudes_Material_Band_0_Column_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_id", -1, "ListaMaestros")
        Dim Maestros_Solicitudes_Material_Band_0_Column_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("observaciones")
        Dim Maestros_Solicitudes_Material_Band_0_Column_4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id", -1, "ListaEstatus")
        Dim Maestros_Solicitudes_Material_Band_0_Column_5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("material_id", -1, "ListaMateriales")
        Dim Maestros_Solicitudes_Material_Band_0_Column_6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cantidad")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Maestros_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Maestros", -1)
        Dim Maestros_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_id")
        Dim Maestros_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_nombre", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Maestros_Band_0_Column_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("usuario")
        Dim Maestros_Band_0_Column_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("pwd")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Materiales_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Materiales", -1)
        Dim Materiales_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("material_id")
        Dim Materiales_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("material_dsc", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Materiales_Band_0_Column_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("codigo_alterno")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Estatus_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Estatus", -1)
        Dim Estatus_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim Estatus_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Maestros_Solicitudes_MaterialBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Maestros_Solicitudes_MaterialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaterialesDS = New garsaza.materialesDS()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton()
        Me.Maestros_Solicitudes_MaterialBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.btnAutorizar = New System.Windows.Forms.ToolStripButton()
        Me.btnExportar = New System.Windows.Forms.ToolStripButton()
        Me.Maestros_Solicitudes_MaterialUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ListaMaestros = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.MaestrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeguridadDS = New garsaza.seguridadDS()
        Me.MaestrosTableAdapter = New garsaza.seguridadDSTableAdapters.MaestrosTableAdapter()
        Me.ListaMateriales = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.MaterialesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Maestros_Solicitudes_MaterialTableAdapter = New garsaza.materialesDSTableAdapters.Maestros_Solicitudes_MaterialTableAdapter()
        Me.TableAdapterManager = New garsaza.materialesDSTableAdapters.TableAdapterManager()
        Me.MaterialesTableAdapter = New garsaza.materialesDSTableAdapters.MaterialesTableAdapter()
        Me.ListaEstatus = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.EstatusTableAdapter = New garsaza.soporteDSTableAdapters.EstatusTableAdapter()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        CType(Me.Maestros_Solicitudes_MaterialBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Maestros_Solicitudes_MaterialBindingNavigator.SuspendLayout()
        CType(Me.Maestros_Solicitudes_MaterialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialesDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maestros_Solicitudes_MaterialUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaMaestros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaestrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaMateriales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Maestros_Solicitudes_MaterialBindingNavigator
        '
        Me.Maestros_Solicitudes_MaterialBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Maestros_Solicitudes_MaterialBindingNavigator.BindingSource = Me.Maestros_Solicitudes_MaterialBindingSource
        Me.Maestros_Solicitudes_MaterialBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Maestros_Solicitudes_MaterialBindingNavigator.DeleteItem = Nothing
        Me.Maestros_Solicitudes_MaterialBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.btnEliminar, Me.Maestros_Solicitudes_MaterialBindingNavigatorSaveItem, Me.btnAutorizar, Me.btnExportar})
        Me.Maestros_Solicitudes_MaterialBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Maestros_Solicitudes_MaterialBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Maestros_Solicitudes_MaterialBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Maestros_Solicitudes_MaterialBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Maestros_Solicitudes_MaterialBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Maestros_Solicitudes_MaterialBindingNavigator.Name = "Maestros_Solicitudes_MaterialBindingNavigator"
        Me.Maestros_Solicitudes_MaterialBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Maestros_Solicitudes_MaterialBindingNavigator.Size = New System.Drawing.Size(821, 39)
        Me.Maestros_Solicitudes_MaterialBindingNavigator.TabIndex = 0
        Me.Maestros_Solicitudes_MaterialBindingNavigator.Text = "BindingNavigator1"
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
        'Maestros_Solicitudes_MaterialBindingSource
        '
        Me.Maestros_Solicitudes_MaterialBindingSource.DataMember = "Maestros_Solicitudes_Material"
        Me.Maestros_Solicitudes_MaterialBindingSource.DataSource = Me.MaterialesDS
        '
        'MaterialesDS
        '
        Me.MaterialesDS.DataSetName = "materialesDS"
        Me.MaterialesDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Maestros_Solicitudes_MaterialBindingNavigatorSaveItem
        '
        Me.Maestros_Solicitudes_MaterialBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Maestros_Solicitudes_MaterialBindingNavigatorSaveItem.Image = CType(resources.GetObject("Maestros_Solicitudes_MaterialBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Maestros_Solicitudes_MaterialBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Maestros_Solicitudes_MaterialBindingNavigatorSaveItem.Name = "Maestros_Solicitudes_MaterialBindingNavigatorSaveItem"
        Me.Maestros_Solicitudes_MaterialBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.Maestros_Solicitudes_MaterialBindingNavigatorSaveItem.Text = "Save Data"
        '
        'btnAutorizar
        '
        Me.btnAutorizar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAutorizar.Image = CType(resources.GetObject("btnAutorizar.Image"), System.Drawing.Image)
        Me.btnAutorizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAutorizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAutorizar.Name = "btnAutorizar"
        Me.btnAutorizar.Size = New System.Drawing.Size(36, 36)
        Me.btnAutorizar.Text = "Autorizar"
        '
        'btnExportar
        '
        Me.btnExportar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportar.Image = CType(resources.GetObject("btnExportar.Image"), System.Drawing.Image)
        Me.btnExportar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(36, 36)
        Me.btnExportar.Text = "Exportar "
        '
        'Maestros_Solicitudes_MaterialUltraGrid
        '
        Me.Maestros_Solicitudes_MaterialUltraGrid.DataSource = Me.Maestros_Solicitudes_MaterialBindingSource
        Maestros_Solicitudes_Material_Band_0_Column_0.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Maestros_Solicitudes_Material_Band_0_Column_0.Header.Caption = "Solicitud"
        Maestros_Solicitudes_Material_Band_0_Column_0.Header.VisiblePosition = 0
        Maestros_Solicitudes_Material_Band_0_Column_0.Hidden = True
        Maestros_Solicitudes_Material_Band_0_Column_1.Header.Caption = "Fecha"
        Maestros_Solicitudes_Material_Band_0_Column_1.Header.VisiblePosition = 1
        Maestros_Solicitudes_Material_Band_0_Column_2.Header.Caption = "Maestro"
        Maestros_Solicitudes_Material_Band_0_Column_2.Header.VisiblePosition = 2
        Maestros_Solicitudes_Material_Band_0_Column_2.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        Maestros_Solicitudes_Material_Band_0_Column_3.Header.Caption = "Observaciones"
        Maestros_Solicitudes_Material_Band_0_Column_3.Header.VisiblePosition = 5
        Maestros_Solicitudes_Material_Band_0_Column_4.Header.Caption = "Estatus"
        Maestros_Solicitudes_Material_Band_0_Column_4.Header.VisiblePosition = 6
        Maestros_Solicitudes_Material_Band_0_Column_4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        Maestros_Solicitudes_Material_Band_0_Column_5.Header.Caption = "Material Solicitado"
        Maestros_Solicitudes_Material_Band_0_Column_5.Header.VisiblePosition = 3
        Maestros_Solicitudes_Material_Band_0_Column_5.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        Maestros_Solicitudes_Material_Band_0_Column_6.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.SingleSummary
        Maestros_Solicitudes_Material_Band_0_Column_6.Header.Caption = "Cantidad"
        Maestros_Solicitudes_Material_Band_0_Column_6.Header.VisiblePosition = 4
        Maestros_Solicitudes_Material_Band_0.Columns.AddRange(New Object() {Maestros_Solicitudes_Material_Band_0_Column_0, Maestros_Solicitudes_Material_Band_0_Column_1, Maestros_Solicitudes_Material_Band_0_Column_2, Maestros_Solicitudes_Material_Band_0_Column_3, Maestros_Solicitudes_Material_Band_0_Column_4, Maestros_Solicitudes_Material_Band_0_Column_5, Maestros_Solicitudes_Material_Band_0_Column_6})
        Me.Maestros_Solicitudes_MaterialUltraGrid.DisplayLayout.BandsSerializer.Add(Maestros_Solicitudes_Material_Band_0)
        Me.Maestros_Solicitudes_MaterialUltraGrid.DisplayLayout.GroupByBox.Prompt = "Arrastre la columna para agrupar (Puede agrupar por Maestro o Por Material)"
        Me.Maestros_Solicitudes_MaterialUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Maestros_Solicitudes_MaterialUltraGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Maestros_Solicitudes_MaterialUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Maestros_Solicitudes_MaterialUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Maestros_Solicitudes_MaterialUltraGrid.Name = "Maestros_Solicitudes_MaterialUltraGrid"
        Me.Maestros_Solicitudes_MaterialUltraGrid.Size = New System.Drawing.Size(821, 400)
        Me.Maestros_Solicitudes_MaterialUltraGrid.TabIndex = 1
        Me.Maestros_Solicitudes_MaterialUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        '
        'ListaMaestros
        '
        Me.ListaMaestros.DataSource = Me.MaestrosBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaMaestros.DisplayLayout.Appearance = Appearance1
        Maestros_Band_0_Column_0.Header.VisiblePosition = 0
        Maestros_Band_0_Column_0.Hidden = True
        Maestros_Band_0_Column_1.Header.Caption = "Nombre"
        Maestros_Band_0_Column_1.Header.VisiblePosition = 1
        Maestros_Band_0_Column_1.Width = 336
        Maestros_Band_0_Column_2.Header.VisiblePosition = 2
        Maestros_Band_0_Column_2.Hidden = True
        Maestros_Band_0_Column_3.Header.VisiblePosition = 3
        Maestros_Band_0_Column_3.Hidden = True
        Maestros_Band_0.Columns.AddRange(New Object() {Maestros_Band_0_Column_0, Maestros_Band_0_Column_1, Maestros_Band_0_Column_2, Maestros_Band_0_Column_3})
        Me.ListaMaestros.DisplayLayout.BandsSerializer.Add(Maestros_Band_0)
        Me.ListaMaestros.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaMaestros.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaMaestros.DisplayLayout.GroupByBox.Appearance = Appearance12
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaMaestros.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance2
        Me.ListaMaestros.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance23.BackColor2 = System.Drawing.SystemColors.Control
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaMaestros.DisplayLayout.GroupByBox.PromptAppearance = Appearance23
        Me.ListaMaestros.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaMaestros.DisplayLayout.MaxRowScrollRegions = 1
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaMaestros.DisplayLayout.Override.ActiveCellAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.SystemColors.Highlight
        Appearance25.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaMaestros.DisplayLayout.Override.ActiveRowAppearance = Appearance25
        Me.ListaMaestros.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaMaestros.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Me.ListaMaestros.DisplayLayout.Override.CardAreaAppearance = Appearance26
        Appearance27.BorderColor = System.Drawing.Color.Silver
        Appearance27.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaMaestros.DisplayLayout.Override.CellAppearance = Appearance27
        Me.ListaMaestros.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaMaestros.DisplayLayout.Override.CellPadding = 0
        Appearance28.BackColor = System.Drawing.SystemColors.Control
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaMaestros.DisplayLayout.Override.GroupByRowAppearance = Appearance28
        Appearance3.TextHAlignAsString = "Left"
        Me.ListaMaestros.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ListaMaestros.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaMaestros.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.Color.Silver
        Me.ListaMaestros.DisplayLayout.Override.RowAppearance = Appearance4
        Me.ListaMaestros.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaMaestros.DisplayLayout.Override.TemplateAddRowAppearance = Appearance5
        Me.ListaMaestros.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaMaestros.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaMaestros.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaMaestros.DisplayMember = "maestro_nombre"
        Me.ListaMaestros.Location = New System.Drawing.Point(67, 163)
        Me.ListaMaestros.Name = "ListaMaestros"
        Me.ListaMaestros.Size = New System.Drawing.Size(343, 120)
        Me.ListaMaestros.TabIndex = 2
        Me.ListaMaestros.Text = "UltraDropDown1"
        Me.ListaMaestros.ValueMember = "maestro_id"
        Me.ListaMaestros.Visible = False
        '
        'MaestrosBindingSource
        '
        Me.MaestrosBindingSource.DataMember = "Maestros"
        Me.MaestrosBindingSource.DataSource = Me.SeguridadDS
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "seguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MaestrosTableAdapter
        '
        Me.MaestrosTableAdapter.ClearBeforeFill = True
        '
        'ListaMateriales
        '
        Me.ListaMateriales.DataSource = Me.MaterialesBindingSource
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaMateriales.DisplayLayout.Appearance = Appearance6
        Materiales_Band_0_Column_0.Header.VisiblePosition = 0
        Materiales_Band_0_Column_0.Hidden = True
        Materiales_Band_0_Column_1.Header.Caption = "Material"
        Materiales_Band_0_Column_1.Header.VisiblePosition = 1
        Materiales_Band_0_Column_1.Width = 359
        Materiales_Band_0_Column_2.Header.VisiblePosition = 2
        Materiales_Band_0_Column_2.Hidden = True
        Materiales_Band_0.Columns.AddRange(New Object() {Materiales_Band_0_Column_0, Materiales_Band_0_Column_1, Materiales_Band_0_Column_2})
        Me.ListaMateriales.DisplayLayout.BandsSerializer.Add(Materiales_Band_0)
        Me.ListaMateriales.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaMateriales.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance29.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance29.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance29.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaMateriales.DisplayLayout.GroupByBox.Appearance = Appearance29
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaMateriales.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance30
        Me.ListaMateriales.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance31.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance31.BackColor2 = System.Drawing.SystemColors.Control
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaMateriales.DisplayLayout.GroupByBox.PromptAppearance = Appearance31
        Me.ListaMateriales.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaMateriales.DisplayLayout.MaxRowScrollRegions = 1
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaMateriales.DisplayLayout.Override.ActiveCellAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.SystemColors.Highlight
        Appearance33.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaMateriales.DisplayLayout.Override.ActiveRowAppearance = Appearance33
        Me.ListaMateriales.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaMateriales.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Me.ListaMateriales.DisplayLayout.Override.CardAreaAppearance = Appearance34
        Appearance35.BorderColor = System.Drawing.Color.Silver
        Appearance35.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaMateriales.DisplayLayout.Override.CellAppearance = Appearance35
        Me.ListaMateriales.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaMateriales.DisplayLayout.Override.CellPadding = 0
        Appearance36.BackColor = System.Drawing.SystemColors.Control
        Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance36.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaMateriales.DisplayLayout.Override.GroupByRowAppearance = Appearance36
        Appearance37.TextHAlignAsString = "Left"
        Me.ListaMateriales.DisplayLayout.Override.HeaderAppearance = Appearance37
        Me.ListaMateriales.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaMateriales.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.BorderColor = System.Drawing.Color.Silver
        Me.ListaMateriales.DisplayLayout.Override.RowAppearance = Appearance38
        Me.ListaMateriales.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance39.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaMateriales.DisplayLayout.Override.TemplateAddRowAppearance = Appearance39
        Me.ListaMateriales.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaMateriales.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaMateriales.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaMateriales.DisplayMember = "material_dsc"
        Me.ListaMateriales.Location = New System.Drawing.Point(416, 176)
        Me.ListaMateriales.Name = "ListaMateriales"
        Me.ListaMateriales.Size = New System.Drawing.Size(377, 107)
        Me.ListaMateriales.TabIndex = 3
        Me.ListaMateriales.Text = "UltraDropDown1"
        Me.ListaMateriales.ValueMember = "material_id"
        Me.ListaMateriales.Visible = False
        '
        'MaterialesBindingSource
        '
        Me.MaterialesBindingSource.DataMember = "Materiales"
        Me.MaterialesBindingSource.DataSource = Me.MaterialesDS
        '
        'Maestros_Solicitudes_MaterialTableAdapter
        '
        Me.Maestros_Solicitudes_MaterialTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Maestros_Solicitudes_MaterialTableAdapter = Me.Maestros_Solicitudes_MaterialTableAdapter
        Me.TableAdapterManager.MaterialesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.materialesDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MaterialesTableAdapter
        '
        Me.MaterialesTableAdapter.ClearBeforeFill = True
        '
        'ListaEstatus
        '
        Me.ListaEstatus.DataSource = Me.EstatusBindingSource
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Appearance40.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaEstatus.DisplayLayout.Appearance = Appearance40
        Estatus_Band_0_Column_0.Header.VisiblePosition = 0
        Estatus_Band_0_Column_0.Hidden = True
        Estatus_Band_0_Column_1.Header.Caption = "Estatus"
        Estatus_Band_0_Column_1.Header.VisiblePosition = 1
        Estatus_Band_0_Column_1.Width = 231
        Estatus_Band_0.Columns.AddRange(New Object() {Estatus_Band_0_Column_0, Estatus_Band_0_Column_1})
        Me.ListaEstatus.DisplayLayout.BandsSerializer.Add(Estatus_Band_0)
        Me.ListaEstatus.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaEstatus.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.GroupByBox.Appearance = Appearance13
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
        Appearance17.BackColor = System.Drawing.SystemColors.Highlight
        Appearance17.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaEstatus.DisplayLayout.Override.ActiveRowAppearance = Appearance17
        Me.ListaEstatus.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaEstatus.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.Override.CardAreaAppearance = Appearance18
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Appearance19.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ListaEstatus.DisplayLayout.Override.CellAppearance = Appearance19
        Me.ListaEstatus.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaEstatus.DisplayLayout.Override.CellPadding = 0
        Appearance20.BackColor = System.Drawing.SystemColors.Control
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEstatus.DisplayLayout.Override.GroupByRowAppearance = Appearance20
        Appearance21.TextHAlignAsString = "Left"
        Me.ListaEstatus.DisplayLayout.Override.HeaderAppearance = Appearance21
        Me.ListaEstatus.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaEstatus.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Me.ListaEstatus.DisplayLayout.Override.RowAppearance = Appearance22
        Me.ListaEstatus.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaEstatus.DisplayLayout.Override.TemplateAddRowAppearance = Appearance7
        Me.ListaEstatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaEstatus.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaEstatus.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaEstatus.DisplayMember = "estatus_dsc"
        Me.ListaEstatus.Location = New System.Drawing.Point(182, 302)
        Me.ListaEstatus.Name = "ListaEstatus"
        Me.ListaEstatus.Size = New System.Drawing.Size(257, 96)
        Me.ListaEstatus.TabIndex = 4
        Me.ListaEstatus.Text = "UltraDropDown1"
        Me.ListaEstatus.ValueMember = "estatus_id"
        Me.ListaEstatus.Visible = False
        '
        'EstatusBindingSource
        '
        Me.EstatusBindingSource.DataMember = "Estatus"
        Me.EstatusBindingSource.DataSource = Me.SoporteDS
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'frmMaterialesSolicitudes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 439)
        Me.Controls.Add(Me.ListaEstatus)
        Me.Controls.Add(Me.ListaMateriales)
        Me.Controls.Add(Me.ListaMaestros)
        Me.Controls.Add(Me.Maestros_Solicitudes_MaterialUltraGrid)
        Me.Controls.Add(Me.Maestros_Solicitudes_MaterialBindingNavigator)
        Me.Name = "frmMaterialesSolicitudes"
        Me.Text = "SOLICITUDES DE MATERIALES"
        CType(Me.Maestros_Solicitudes_MaterialBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Maestros_Solicitudes_MaterialBindingNavigator.ResumeLayout(False)
        Me.Maestros_Solicitudes_MaterialBindingNavigator.PerformLayout()
        CType(Me.Maestros_Solicitudes_MaterialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaterialesDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maestros_Solicitudes_MaterialUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaMaestros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaestrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaMateriales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaterialesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MaterialesDS As materialesDS
    Friend WithEvents Maestros_Solicitudes_MaterialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Maestros_Solicitudes_MaterialTableAdapter As materialesDSTableAdapters.Maestros_Solicitudes_MaterialTableAdapter
    Friend WithEvents TableAdapterManager As materialesDSTableAdapters.TableAdapterManager
    Friend WithEvents Maestros_Solicitudes_MaterialBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Maestros_Solicitudes_MaterialBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Maestros_Solicitudes_MaterialUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ListaMaestros As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents SeguridadDS As seguridadDS
    Friend WithEvents MaestrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaestrosTableAdapter As seguridadDSTableAdapters.MaestrosTableAdapter
    Friend WithEvents ListaMateriales As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents MaterialesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaterialesTableAdapter As materialesDSTableAdapters.MaterialesTableAdapter
    Friend WithEvents ListaEstatus As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents SoporteDS As soporteDS
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstatusTableAdapter As soporteDSTableAdapters.EstatusTableAdapter
    Friend WithEvents btnAutorizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExportar As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter

End Class
