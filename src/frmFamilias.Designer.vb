<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFamilias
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFamilias))
        Dim Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Familias", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("familia_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("codigo_alterno")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_nombres")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_celular")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_profesion_id")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_estado_civil")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_empresa")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_empresa_telefono")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_direccion_casa")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_email")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_nombres")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_celular")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_profesion_id")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_estado_civil")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_empresa")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_empresa_telefono")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_direccion_casa")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_email")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_nombres")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_celular")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_profesion_id")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_estado_civil")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_empresa")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_empresa_telefono")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_direccion_casa")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_email")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("responsable_cuenta")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("factura_nombre")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("factura_nit")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("factura_direccion")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_casa_telefono")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_empresa_direccion")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_dpi")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_casa_telefono")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_empresa_direccion")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_dpi")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_casa_telefono")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_empresa_direccion")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_dpi")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("no_mostrar_notas")
        Me.FamiliasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.FamiliasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlAlumnosDSxsd = New garsaza.controlAlumnosDS()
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
        Me.btnImprimir = New System.Windows.Forms.ToolStripButton()
        Me.btnImprimirTodas = New System.Windows.Forms.ToolStripButton()
        Me.ImprimirEstadodeCuenta = New System.Windows.Forms.ToolStripButton()
        Me.ImprimirEstadodeCuentaTodos = New System.Windows.Forms.ToolStripButton()
        Me.btnExportarCorreos = New System.Windows.Forms.ToolStripButton()
        Me.FamiliasUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.FamiliasTableAdapter = New garsaza.controlAlumnosDSTableAdapters.FamiliasTableAdapter()
        Me.TableAdapterManager = New garsaza.controlAlumnosDSTableAdapters.TableAdapterManager()
        Me.btnExportarExcel = New System.Windows.Forms.ToolStripButton()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        CType(Me.FamiliasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FamiliasBindingNavigator.SuspendLayout()
        CType(Me.FamiliasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlAlumnosDSxsd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamiliasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FamiliasBindingNavigator
        '
        Me.FamiliasBindingNavigator.AddNewItem = Nothing
        Me.FamiliasBindingNavigator.BindingSource = Me.FamiliasBindingSource
        Me.FamiliasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FamiliasBindingNavigator.DeleteItem = Nothing
        Me.FamiliasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnImprimir, Me.btnImprimirTodas, Me.ImprimirEstadodeCuenta, Me.ImprimirEstadodeCuentaTodos, Me.btnExportarCorreos, Me.btnExportarExcel})
        Me.FamiliasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FamiliasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FamiliasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FamiliasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FamiliasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FamiliasBindingNavigator.Name = "FamiliasBindingNavigator"
        Me.FamiliasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FamiliasBindingNavigator.Size = New System.Drawing.Size(1258, 39)
        Me.FamiliasBindingNavigator.TabIndex = 0
        Me.FamiliasBindingNavigator.Text = "BindingNavigator1"
        '
        'FamiliasBindingSource
        '
        Me.FamiliasBindingSource.DataMember = "Familias"
        Me.FamiliasBindingSource.DataSource = Me.ControlAlumnosDSxsd
        '
        'ControlAlumnosDSxsd
        '
        Me.ControlAlumnosDSxsd.DataSetName = "controlAlumnosDSxsd"
        Me.ControlAlumnosDSxsd.EnforceConstraints = False
        Me.ControlAlumnosDSxsd.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'btnImprimir
        '
        Me.btnImprimir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
        Me.btnImprimir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(36, 36)
        Me.btnImprimir.Text = "Imprimir ficha de una familia"
        '
        'btnImprimirTodas
        '
        Me.btnImprimirTodas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnImprimirTodas.Image = CType(resources.GetObject("btnImprimirTodas.Image"), System.Drawing.Image)
        Me.btnImprimirTodas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnImprimirTodas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnImprimirTodas.Name = "btnImprimirTodas"
        Me.btnImprimirTodas.Size = New System.Drawing.Size(36, 36)
        Me.btnImprimirTodas.Text = "Imprimir todas las fichas"
        '
        'ImprimirEstadodeCuenta
        '
        Me.ImprimirEstadodeCuenta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImprimirEstadodeCuenta.Image = CType(resources.GetObject("ImprimirEstadodeCuenta.Image"), System.Drawing.Image)
        Me.ImprimirEstadodeCuenta.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImprimirEstadodeCuenta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimirEstadodeCuenta.Name = "ImprimirEstadodeCuenta"
        Me.ImprimirEstadodeCuenta.Size = New System.Drawing.Size(36, 36)
        Me.ImprimirEstadodeCuenta.Text = "Estado de Cuenta Familia"
        Me.ImprimirEstadodeCuenta.Visible = False
        '
        'ImprimirEstadodeCuentaTodos
        '
        Me.ImprimirEstadodeCuentaTodos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImprimirEstadodeCuentaTodos.Image = CType(resources.GetObject("ImprimirEstadodeCuentaTodos.Image"), System.Drawing.Image)
        Me.ImprimirEstadodeCuentaTodos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImprimirEstadodeCuentaTodos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimirEstadodeCuentaTodos.Name = "ImprimirEstadodeCuentaTodos"
        Me.ImprimirEstadodeCuentaTodos.Size = New System.Drawing.Size(36, 36)
        Me.ImprimirEstadodeCuentaTodos.Text = "Imprimir Todos los Estados de Cuenta"
        Me.ImprimirEstadodeCuentaTodos.Visible = False
        '
        'btnExportarCorreos
        '
        Me.btnExportarCorreos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportarCorreos.Image = CType(resources.GetObject("btnExportarCorreos.Image"), System.Drawing.Image)
        Me.btnExportarCorreos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportarCorreos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportarCorreos.Name = "btnExportarCorreos"
        Me.btnExportarCorreos.Size = New System.Drawing.Size(36, 36)
        Me.btnExportarCorreos.Text = "ToolStripButton1"
        '
        'FamiliasUltraGrid
        '
        Me.FamiliasUltraGrid.DataSource = Me.FamiliasBindingSource
        UltraGridColumn1.Header.Caption = "ID Familia"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.Caption = "Código Alterno"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.Caption = "Nombre Padre"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 149
        UltraGridColumn4.Header.Caption = "Celular"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.Caption = "Nombre Madre"
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn11.Width = 154
        UltraGridColumn12.Header.Caption = "Celular"
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn13.Header.VisiblePosition = 14
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 15
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 16
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 17
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 18
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 19
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.Caption = "Nombre Encargado"
        UltraGridColumn19.Header.VisiblePosition = 20
        UltraGridColumn20.Header.Caption = "Celular"
        UltraGridColumn20.Header.VisiblePosition = 21
        UltraGridColumn21.Header.VisiblePosition = 22
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 23
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 24
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 25
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 26
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 27
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 28
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 29
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.Caption = "NIT"
        UltraGridColumn29.Header.VisiblePosition = 30
        UltraGridColumn30.Header.VisiblePosition = 31
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 32
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 33
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.Header.Caption = "DPI"
        UltraGridColumn33.Header.VisiblePosition = 4
        UltraGridColumn34.Header.VisiblePosition = 34
        UltraGridColumn34.Hidden = True
        UltraGridColumn35.Header.VisiblePosition = 35
        UltraGridColumn35.Hidden = True
        UltraGridColumn36.Header.Caption = "DPI"
        UltraGridColumn36.Header.VisiblePosition = 13
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn39.Hidden = True
        UltraGridColumn40.Header.Caption = "No Mostrar Notas"
        UltraGridColumn40.Header.VisiblePosition = 39
        Band_0.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40})
        Me.FamiliasUltraGrid.DisplayLayout.BandsSerializer.Add(Band_0)
        Me.FamiliasUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.FamiliasUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.FamiliasUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.FamiliasUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.FamiliasUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.FamiliasUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.FamiliasUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FamiliasUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.FamiliasUltraGrid.Name = "FamiliasUltraGrid"
        Me.FamiliasUltraGrid.Size = New System.Drawing.Size(1258, 432)
        Me.FamiliasUltraGrid.TabIndex = 1
        '
        'FamiliasTableAdapter
        '
        Me.FamiliasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Alumnos_EnfermedadesTableAdapter = Nothing
        Me.TableAdapterManager.Alumnos_Inscripciones_CambiosTableAdapter = Nothing
        Me.TableAdapterManager.Alumnos_InscripcionesTableAdapter = Nothing
        Me.TableAdapterManager.Alumnos_MedicamentosTableAdapter = Nothing
        Me.TableAdapterManager.Alumnos_Plan_PagosTableAdapter = Nothing
        Me.TableAdapterManager.Alumnos_Retiros_BajasTableAdapter = Nothing
        Me.TableAdapterManager.AlumnosTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FamiliasTableAdapter = Me.FamiliasTableAdapter
        Me.TableAdapterManager.UpdateOrder = garsaza.controlAlumnosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'btnExportarExcel
        '
        Me.btnExportarExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportarExcel.Image = CType(resources.GetObject("btnExportarExcel.Image"), System.Drawing.Image)
        Me.btnExportarExcel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportarExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportarExcel.Name = "btnExportarExcel"
        Me.btnExportarExcel.Size = New System.Drawing.Size(36, 36)
        Me.btnExportarExcel.Text = "Exportar Excel"
        '
        'frmFamilias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1258, 471)
        Me.Controls.Add(Me.FamiliasUltraGrid)
        Me.Controls.Add(Me.FamiliasBindingNavigator)
        Me.Name = "frmFamilias"
        Me.Text = "Familias"
        CType(Me.FamiliasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FamiliasBindingNavigator.ResumeLayout(False)
        Me.FamiliasBindingNavigator.PerformLayout()
        CType(Me.FamiliasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlAlumnosDSxsd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamiliasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ControlAlumnosDSxsd As garsaza.controlAlumnosDS
    Friend WithEvents FamiliasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FamiliasTableAdapter As garsaza.controlAlumnosDSTableAdapters.FamiliasTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.controlAlumnosDSTableAdapters.TableAdapterManager
    Friend WithEvents FamiliasBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FamiliasUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImprimirEstadodeCuenta As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnImprimirTodas As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImprimirEstadodeCuentaTodos As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExportarCorreos As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
End Class
