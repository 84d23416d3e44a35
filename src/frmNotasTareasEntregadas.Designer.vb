<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotasTareasEntregadas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNotasTareasEntregadas))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Alumnos_Tareas_Entregadas", -1)
        Dim evaluacion_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("evaluacion_id")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_mat_id")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("inscripcion_id")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N1")
        Dim P1_N2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N2")
        Dim P1_N3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N3")
        Dim P1_N4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N4")
        Dim P1_N5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N5")
        Dim P1_N6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N6")
        Dim P1_N7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N7")
        Dim P1_N8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N8")
        Dim P1_N9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N9")
        Dim P1_N10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_N10")
        Dim P2_N1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N1")
        Dim P2_N2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N2")
        Dim P2_N3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N3")
        Dim P2_N4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N4")
        Dim P2_N5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N5")
        Dim P2_N6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N6")
        Dim P2_N7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N7")
        Dim P2_N8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N8")
        Dim P2_N9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N9")
        Dim P2_N10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_N10")
        Dim P3_N1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N1")
        Dim P3_N2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N2")
        Dim P3_N3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N3")
        Dim P3_N4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N4")
        Dim P3_N5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N5")
        Dim P3_N6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N6")
        Dim P3_N7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N7")
        Dim P3_N8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N8")
        Dim P3_N9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N9")
        Dim P3_N10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_N10")
        Dim P4_N1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N1")
        Dim P4_N2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N2")
        Dim P4_N3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N3")
        Dim P4_N4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N4")
        Dim P4_N5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N5")
        Dim P4_N6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N6")
        Dim P4_N7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N7")
        Dim P4_N8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N8")
        Dim P4_N9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N9")
        Dim P4_N10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_N10")
        Dim Nombre_Alumno As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Alumno", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim grupo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim seccion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim grupo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TareasAlumnosDS = New garsaza.tareasAlumnosDS()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnExportarExcel = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasTableAdapter = New garsaza.tareasAlumnosDSTableAdapters.Vw_Consulta_Alumnos_Tareas_EntregadasTableAdapter()
        Me.TableAdapterManager = New garsaza.tareasAlumnosDSTableAdapters.TableAdapterManager()
        CType(Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TareasAlumnosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator
        '
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.BindingSource = Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingSource
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnExportarExcel})
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.Name = "Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator"
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.Size = New System.Drawing.Size(873, 39)
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.Text = "BindingNavigator1"
        '
        'Vw_Consulta_Alumnos_Tareas_EntregadasBindingSource
        '
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingSource.DataMember = "Vw_Consulta_Alumnos_Tareas_Entregadas"
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingSource.DataSource = Me.TareasAlumnosDS
        '
        'TareasAlumnosDS
        '
        Me.TareasAlumnosDS.DataSetName = "tareasAlumnosDS"
        Me.TareasAlumnosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid
        '
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.DataSource = Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingSource
        evaluacion_id.Header.VisiblePosition = 0
        evaluacion_id.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 1
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 2
        UltraGridColumn29.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 4
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P1_N2.Header.VisiblePosition = 5
        P1_N2.Hidden = True
        P1_N2.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P1_N3.Header.VisiblePosition = 6
        P1_N3.Hidden = True
        P1_N3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P1_N4.Header.VisiblePosition = 7
        P1_N4.Hidden = True
        P1_N4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P1_N5.Header.VisiblePosition = 8
        P1_N5.Hidden = True
        P1_N5.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P1_N6.Header.VisiblePosition = 9
        P1_N6.Hidden = True
        P1_N6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P1_N7.Header.VisiblePosition = 10
        P1_N7.Hidden = True
        P1_N7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P1_N8.Header.VisiblePosition = 11
        P1_N8.Hidden = True
        P1_N8.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P1_N9.Header.VisiblePosition = 12
        P1_N9.Hidden = True
        P1_N9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P1_N10.Header.VisiblePosition = 13
        P1_N10.Hidden = True
        P1_N10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P2_N1.Header.VisiblePosition = 14
        P2_N1.Hidden = True
        P2_N1.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P2_N2.Header.VisiblePosition = 15
        P2_N2.Hidden = True
        P2_N2.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P2_N3.Header.VisiblePosition = 16
        P2_N3.Hidden = True
        P2_N3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P2_N4.Header.VisiblePosition = 17
        P2_N4.Hidden = True
        P2_N4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P2_N5.Header.VisiblePosition = 18
        P2_N5.Hidden = True
        P2_N5.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P2_N6.Header.VisiblePosition = 19
        P2_N6.Hidden = True
        P2_N6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P2_N7.Header.VisiblePosition = 20
        P2_N7.Hidden = True
        P2_N7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P2_N8.Header.VisiblePosition = 21
        P2_N8.Hidden = True
        P2_N8.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P2_N9.Header.VisiblePosition = 22
        P2_N9.Hidden = True
        P2_N9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P2_N10.Header.VisiblePosition = 23
        P2_N10.Hidden = True
        P2_N10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P3_N1.Header.VisiblePosition = 24
        P3_N1.Hidden = True
        P3_N1.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P3_N2.Header.VisiblePosition = 25
        P3_N2.Hidden = True
        P3_N2.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P3_N3.Header.VisiblePosition = 26
        P3_N3.Hidden = True
        P3_N3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P3_N4.Header.VisiblePosition = 27
        P3_N4.Hidden = True
        P3_N4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P3_N5.Header.VisiblePosition = 28
        P3_N5.Hidden = True
        P3_N5.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P3_N6.Header.VisiblePosition = 29
        P3_N6.Hidden = True
        P3_N6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P3_N7.Header.VisiblePosition = 30
        P3_N7.Hidden = True
        P3_N7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P3_N8.Header.VisiblePosition = 31
        P3_N8.Hidden = True
        P3_N8.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P3_N9.Header.VisiblePosition = 32
        P3_N9.Hidden = True
        P3_N9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P3_N10.Header.VisiblePosition = 33
        P3_N10.Hidden = True
        P3_N10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P4_N1.Header.VisiblePosition = 34
        P4_N1.Hidden = True
        P4_N1.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P4_N2.Header.VisiblePosition = 35
        P4_N2.Hidden = True
        P4_N2.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P4_N3.Header.VisiblePosition = 36
        P4_N3.Hidden = True
        P4_N3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P4_N4.Header.VisiblePosition = 37
        P4_N4.Hidden = True
        P4_N4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P4_N5.Header.VisiblePosition = 38
        P4_N5.Hidden = True
        P4_N5.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P4_N6.Header.VisiblePosition = 39
        P4_N6.Hidden = True
        P4_N6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P4_N7.Header.VisiblePosition = 40
        P4_N7.Hidden = True
        P4_N7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P4_N8.Header.VisiblePosition = 41
        P4_N8.Hidden = True
        P4_N8.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P4_N9.Header.VisiblePosition = 42
        P4_N9.Hidden = True
        P4_N9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        P4_N10.Header.VisiblePosition = 43
        P4_N10.Hidden = True
        P4_N10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        Nombre_Alumno.Header.VisiblePosition = 3
        Nombre_Alumno.Width = 336
        grupo_id.Header.VisiblePosition = 44
        grupo_id.Hidden = True
        seccion.Header.VisiblePosition = 45
        seccion.Hidden = True
        grupo_dsc.Header.VisiblePosition = 46
        grupo_dsc.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {evaluacion_id, UltraGridColumn28, UltraGridColumn29, UltraGridColumn18, P1_N2, P1_N3, P1_N4, P1_N5, P1_N6, P1_N7, P1_N8, P1_N9, P1_N10, P2_N1, P2_N2, P2_N3, P2_N4, P2_N5, P2_N6, P2_N7, P2_N8, P2_N9, P2_N10, P3_N1, P3_N2, P3_N3, P3_N4, P3_N5, P3_N6, P3_N7, P3_N8, P3_N9, P3_N10, P4_N1, P4_N2, P4_N3, P4_N4, P4_N5, P4_N6, P4_N7, P4_N8, P4_N9, P4_N10, Nombre_Alumno, grupo_id, seccion, grupo_dsc})
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.Name = "Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid"
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.Size = New System.Drawing.Size(873, 391)
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid.TabIndex = 1
        '
        'Vw_Consulta_Alumnos_Tareas_EntregadasTableAdapter
        '
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.tareasAlumnosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmNotasTareasEntregadas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 430)
        Me.Controls.Add(Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator)
        Me.KeyPreview = True
        Me.Name = "frmNotasTareasEntregadas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TAREAS ENTREGADAS/FINALIZADAS"
        CType(Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Alumnos_Tareas_EntregadasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TareasAlumnosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TareasAlumnosDS As garsaza.tareasAlumnosDS
    Friend WithEvents Vw_Consulta_Alumnos_Tareas_EntregadasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Alumnos_Tareas_EntregadasTableAdapter As garsaza.tareasAlumnosDSTableAdapters.Vw_Consulta_Alumnos_Tareas_EntregadasTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.tareasAlumnosDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Alumnos_Tareas_EntregadasBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents Vw_Consulta_Alumnos_Tareas_EntregadasUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
End Class
