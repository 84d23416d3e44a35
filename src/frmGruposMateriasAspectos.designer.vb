<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposMateriasAspectos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGruposMateriasAspectos))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Grupos_Materias_Aspectos", -1)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_mat_id")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("asignacion_id")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_id")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_dsc")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p1")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p2")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p3")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p4")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("colegio_id")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_id")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_dsc")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("incluir_promedio")
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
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
        Me.btnAsignarPeriodos = New System.Windows.Forms.ToolStripButton()
        Me.btnActivarAspecto = New System.Windows.Forms.ToolStripButton()
        Me.btnDesactivar = New System.Windows.Forms.ToolStripButton()
        Me.btnIncluirPromedio = New System.Windows.Forms.ToolStripButton()
        Me.btnNoIncluirPromedio = New System.Windows.Forms.ToolStripButton()
        Me.btnExportarExcel = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_AspectosTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        CType(Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Grupos_Materias_AspectosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Grupos_Materias_AspectosBindingNavigator
        '
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.BindingSource = Me.Vw_Consulta_Grupos_Materias_AspectosBindingSource
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnAsignarPeriodos, Me.btnActivarAspecto, Me.btnDesactivar, Me.btnIncluirPromedio, Me.btnNoIncluirPromedio, Me.btnExportarExcel})
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.Name = "Vw_Consulta_Grupos_Materias_AspectosBindingNavigator"
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.Size = New System.Drawing.Size(1152, 39)
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.Text = "BindingNavigator1"
        '
        'Vw_Consulta_Grupos_Materias_AspectosBindingSource
        '
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingSource.DataMember = "Vw_Consulta_Grupos_Materias_Aspectos"
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.btnAgregar.Text = "Agregar Registro"
        '
        'btnEliminar
        '
        Me.btnEliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(36, 36)
        Me.btnEliminar.Text = "Eliminar Registro"
        '
        'btnAsignarPeriodos
        '
        Me.btnAsignarPeriodos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAsignarPeriodos.Image = CType(resources.GetObject("btnAsignarPeriodos.Image"), System.Drawing.Image)
        Me.btnAsignarPeriodos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAsignarPeriodos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAsignarPeriodos.Name = "btnAsignarPeriodos"
        Me.btnAsignarPeriodos.Size = New System.Drawing.Size(36, 36)
        Me.btnAsignarPeriodos.Text = "Asignar Zona por Período"
        Me.btnAsignarPeriodos.ToolTipText = "Asignar Zona por Período"
        '
        'btnActivarAspecto
        '
        Me.btnActivarAspecto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnActivarAspecto.Image = CType(resources.GetObject("btnActivarAspecto.Image"), System.Drawing.Image)
        Me.btnActivarAspecto.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnActivarAspecto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnActivarAspecto.Name = "btnActivarAspecto"
        Me.btnActivarAspecto.Size = New System.Drawing.Size(36, 36)
        Me.btnActivarAspecto.Text = "Activar"
        '
        'btnDesactivar
        '
        Me.btnDesactivar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDesactivar.Image = CType(resources.GetObject("btnDesactivar.Image"), System.Drawing.Image)
        Me.btnDesactivar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDesactivar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDesactivar.Name = "btnDesactivar"
        Me.btnDesactivar.Size = New System.Drawing.Size(36, 36)
        Me.btnDesactivar.Text = "Inactivar Aspecto"
        '
        'btnIncluirPromedio
        '
        Me.btnIncluirPromedio.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnIncluirPromedio.Image = CType(resources.GetObject("btnIncluirPromedio.Image"), System.Drawing.Image)
        Me.btnIncluirPromedio.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnIncluirPromedio.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnIncluirPromedio.Name = "btnIncluirPromedio"
        Me.btnIncluirPromedio.Size = New System.Drawing.Size(36, 36)
        Me.btnIncluirPromedio.Text = "Incluir en Promedio"
        '
        'btnNoIncluirPromedio
        '
        Me.btnNoIncluirPromedio.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNoIncluirPromedio.Image = CType(resources.GetObject("btnNoIncluirPromedio.Image"), System.Drawing.Image)
        Me.btnNoIncluirPromedio.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnNoIncluirPromedio.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNoIncluirPromedio.Name = "btnNoIncluirPromedio"
        Me.btnNoIncluirPromedio.Size = New System.Drawing.Size(36, 36)
        Me.btnNoIncluirPromedio.Text = "No Incluir en Promedio"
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
        'Vw_Consulta_Grupos_Materias_AspectosUltraGrid
        '
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.DataSource = Me.Vw_Consulta_Grupos_Materias_AspectosBindingSource
        UltraGridColumn16.Header.Caption = "Código"
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn16.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridColumn6.Hidden = True
        UltraGridColumn1.Header.VisiblePosition = 3
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Grupo"
        UltraGridColumn2.Header.VisiblePosition = 4
        UltraGridColumn2.Width = 169
        UltraGridColumn3.Header.VisiblePosition = 7
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.Caption = "Aspecto"
        UltraGridColumn4.Header.VisiblePosition = 8
        UltraGridColumn4.Width = 404
        UltraGridColumn7.Format = "n"
        UltraGridColumn7.Header.Caption = "Zona P1"
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn8.Format = "n"
        UltraGridColumn8.Header.Caption = "Zona P2"
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn9.Format = "n"
        UltraGridColumn9.Header.Caption = "Zona P3"
        UltraGridColumn9.Header.VisiblePosition = 11
        UltraGridColumn10.Format = "n"
        UltraGridColumn10.Header.Caption = "Zona P4"
        UltraGridColumn10.Header.VisiblePosition = 12
        UltraGridColumn5.Header.VisiblePosition = 13
        UltraGridColumn5.Hidden = True
        UltraGridColumn11.Header.Caption = "Estatus"
        UltraGridColumn11.Header.VisiblePosition = 14
        UltraGridColumn12.Header.VisiblePosition = 15
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.Caption = "Ciclo"
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn14.Header.VisiblePosition = 16
        UltraGridColumn14.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 5
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.Caption = "Materia"
        UltraGridColumn18.Header.VisiblePosition = 6
        UltraGridColumn18.Width = 230
        UltraGridColumn19.Header.Caption = "Incluir promedio"
        UltraGridColumn19.Header.VisiblePosition = 17
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn6, UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn5, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.HeaderIcons
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Name = "Vw_Consulta_Grupos_Materias_AspectosUltraGrid"
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Size = New System.Drawing.Size(1152, 426)
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.TabIndex = 1
        '
        'Vw_Consulta_Grupos_Materias_AspectosTableAdapter
        '
        Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmGruposMateriasAspectos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1152, 465)
        Me.Controls.Add(Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator)
        Me.Name = "frmGruposMateriasAspectos"
        Me.Text = "MATERIAS/ASPECTOS"
        CType(Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Grupos_Materias_AspectosBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Grupos_Materias_AspectosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_Grupos_Materias_AspectosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Grupos_Materias_AspectosTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_AspectosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Grupos_Materias_AspectosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Vw_Consulta_Grupos_Materias_AspectosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAsignarPeriodos As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents btnActivarAspecto As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDesactivar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnIncluirPromedio As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNoIncluirPromedio As System.Windows.Forms.ToolStripButton
End Class
