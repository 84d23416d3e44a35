<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposPlanesPago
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGruposPlanesPago))
        Dim Vw_Consulta_Grupos_Planes_Pago_Band As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Grupos_Planes_Pago", -1)
        Dim ciclo_dsc_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
        Dim ciclo_id_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim plan_pago_id_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("plan_pago_id")
        Dim plan_pago_dsc_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("plan_pago_dsc")
        Dim grupo_id_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim grupo_dsc_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim concepto_id_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_id")
        Dim monto_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("monto")
        Dim fecha_inicio_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_inicio")
        Dim fecha_vencimiento_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_vencimiento")
        Dim concepto_dsc_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_dsc")
        Me.Grupos_Planes_PagoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Grupos_Planes_PagoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnExportar = New System.Windows.Forms.ToolStripButton()
        Me.btnAgregar = New System.Windows.Forms.ToolStripButton()
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton()
        Me.btnGeneraEstadosCuenta = New System.Windows.Forms.ToolStripButton()
        Me.btnSeleccionarFiltro = New System.Windows.Forms.ToolStripButton()
        Me.Grupos_Planes_PagoUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.VwConsultaGruposPlanesPagoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.ConceptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Grupos_Planes_PagoTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.Grupos_Planes_PagoTableAdapter()
        Me.TableAdapterManager = New garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager()
        Me.ConceptosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter()
        Me.GruposTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.GruposTableAdapter()
        Me.Vw_Consulta_Grupos_Planes_PagoTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Planes_PagoTableAdapter()
        CType(Me.Grupos_Planes_PagoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grupos_Planes_PagoBindingNavigator.SuspendLayout()
        CType(Me.Grupos_Planes_PagoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupos_Planes_PagoUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwConsultaGruposPlanesPagoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GruposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grupos_Planes_PagoBindingNavigator
        '
        Me.Grupos_Planes_PagoBindingNavigator.AddNewItem = Nothing
        Me.Grupos_Planes_PagoBindingNavigator.BindingSource = Me.Grupos_Planes_PagoBindingSource
        Me.Grupos_Planes_PagoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Grupos_Planes_PagoBindingNavigator.DeleteItem = Nothing
        Me.Grupos_Planes_PagoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnExportar, Me.btnAgregar, Me.btnEliminar, Me.btnGeneraEstadosCuenta, Me.btnSeleccionarFiltro})
        Me.Grupos_Planes_PagoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Grupos_Planes_PagoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Grupos_Planes_PagoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Grupos_Planes_PagoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Grupos_Planes_PagoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Grupos_Planes_PagoBindingNavigator.Name = "Grupos_Planes_PagoBindingNavigator"
        Me.Grupos_Planes_PagoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Grupos_Planes_PagoBindingNavigator.Size = New System.Drawing.Size(1068, 39)
        Me.Grupos_Planes_PagoBindingNavigator.TabIndex = 0
        Me.Grupos_Planes_PagoBindingNavigator.Text = "BindingNavigator1"
        '
        'Grupos_Planes_PagoBindingSource
        '
        Me.Grupos_Planes_PagoBindingSource.DataMember = "Grupos_Planes_Pago"
        Me.Grupos_Planes_PagoBindingSource.DataSource = Me.ConfiguracionGeneralDS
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
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true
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
        Me.BindingNavigatorPositionItem.AutoSize = false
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
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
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
        'btnGeneraEstadosCuenta
        '
        Me.btnGeneraEstadosCuenta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGeneraEstadosCuenta.Image = CType(resources.GetObject("btnGeneraEstadosCuenta.Image"), System.Drawing.Image)
        Me.btnGeneraEstadosCuenta.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnGeneraEstadosCuenta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGeneraEstadosCuenta.Name = "btnGeneraEstadosCuenta"
        Me.btnGeneraEstadosCuenta.Size = New System.Drawing.Size(36, 36)
        Me.btnGeneraEstadosCuenta.Text = "Genera Estados de Cuenta"
        '
        'btnSeleccionarFiltro
        '
        Me.btnSeleccionarFiltro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSeleccionarFiltro.Image = CType(resources.GetObject("btnSeleccionarFiltro.Image"), System.Drawing.Image)
        Me.btnSeleccionarFiltro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSeleccionarFiltro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSeleccionarFiltro.Name = "btnSeleccionarFiltro"
        Me.btnSeleccionarFiltro.Size = New System.Drawing.Size(36, 36)
        Me.btnSeleccionarFiltro.Text = "Activar Filtros"
        '
        'Grupos_Planes_PagoUltraGrid
        '
        Me.Grupos_Planes_PagoUltraGrid.DataSource = Me.VwConsultaGruposPlanesPagoBindingSource
        ciclo_dsc_Column.Header.Caption = "Ciclo"
        ciclo_dsc_Column.Header.VisiblePosition = 0
        ciclo_id_Column.Header.VisiblePosition = 3
        ciclo_id_Column.Hidden = True
        plan_pago_id_Column.Header.Caption = "Código"
        plan_pago_id_Column.Header.VisiblePosition = 2
        plan_pago_id_Column.Hidden = True
        plan_pago_dsc_Column.Header.Caption = "Descripción"
        plan_pago_dsc_Column.Header.VisiblePosition = 5
        plan_pago_dsc_Column.Width = 303
        grupo_id_Column.Header.Caption = "Grupo"
        grupo_id_Column.Header.VisiblePosition = 4
        grupo_id_Column.Hidden = True
        grupo_id_Column.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        grupo_id_Column.Width = 180
        grupo_dsc_Column.Header.Caption = "Grupo"
        grupo_dsc_Column.Header.VisiblePosition = 1
        grupo_dsc_Column.Width = 161
        concepto_id_Column.Header.Caption = "Concepto"
        concepto_id_Column.Header.VisiblePosition = 7
        concepto_id_Column.Hidden = True
        concepto_id_Column.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        concepto_id_Column.Width = 176
        monto_Column.Header.Caption = "Monto"
        monto_Column.Header.VisiblePosition = 8
        fecha_inicio_Column.Header.Caption = "Fecha Inicio"
        fecha_inicio_Column.Header.VisiblePosition = 9
        fecha_vencimiento_Column.Header.Caption = "Fecha Vencimiento"
        fecha_vencimiento_Column.Header.VisiblePosition = 10
        concepto_dsc_Column.Header.Caption = "Concepto"
        concepto_dsc_Column.Header.VisiblePosition = 6
        concepto_dsc_Column.Width = 281
        Vw_Consulta_Grupos_Planes_Pago_Band.Columns.AddRange(New Object() {ciclo_dsc_Column, ciclo_id_Column, plan_pago_id_Column, plan_pago_dsc_Column, grupo_id_Column, grupo_dsc_Column, concepto_id_Column, monto_Column, fecha_inicio_Column, fecha_vencimiento_Column, concepto_dsc_Column})
        Me.Grupos_Planes_PagoUltraGrid.DisplayLayout.BandsSerializer.Add(Vw_Consulta_Grupos_Planes_Pago_Band)
        Me.Grupos_Planes_PagoUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grupos_Planes_PagoUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grupos_Planes_PagoUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grupos_Planes_PagoUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Grupos_Planes_PagoUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Grupos_Planes_PagoUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.Grupos_Planes_PagoUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grupos_Planes_PagoUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Grupos_Planes_PagoUltraGrid.Name = "Grupos_Planes_PagoUltraGrid"
        Me.Grupos_Planes_PagoUltraGrid.Size = New System.Drawing.Size(1068, 442)
        Me.Grupos_Planes_PagoUltraGrid.TabIndex = 1
        Me.Grupos_Planes_PagoUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'VwConsultaGruposPlanesPagoBindingSource
        '
        Me.VwConsultaGruposPlanesPagoBindingSource.DataMember = "Vw_Consulta_Grupos_Planes_Pago"
        Me.VwConsultaGruposPlanesPagoBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConceptosBindingSource
        '
        Me.ConceptosBindingSource.DataMember = "Conceptos"
        Me.ConceptosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'GruposBindingSource
        '
        Me.GruposBindingSource.DataMember = "Grupos"
        Me.GruposBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'Grupos_Planes_PagoTableAdapter
        '
        Me.Grupos_Planes_PagoTableAdapter.ClearBeforeFill = true
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Aspectos_EvaluacionTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = false
        Me.TableAdapterManager.Centros_MedicosTableAdapter = Nothing
        Me.TableAdapterManager.CiclosTableAdapter = Nothing
        Me.TableAdapterManager.ColegiosTableAdapter = Nothing
        Me.TableAdapterManager.ConceptosTableAdapter = Me.ConceptosTableAdapter
        Me.TableAdapterManager.Empresas_ResolucionesTableAdapter = Nothing
        Me.TableAdapterManager.EmpresasTableAdapter = Nothing
        Me.TableAdapterManager.EnfermedadesTableAdapter = Nothing
        Me.TableAdapterManager.EstatusTableAdapter = Nothing
        Me.TableAdapterManager.Grupos_MateriasTableAdapter = Nothing
        Me.TableAdapterManager.Grupos_Planes_PagoTableAdapter = Me.Grupos_Planes_PagoTableAdapter
        Me.TableAdapterManager.GruposTableAdapter = Me.GruposTableAdapter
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
        'ConceptosTableAdapter
        '
        Me.ConceptosTableAdapter.ClearBeforeFill = true
        '
        'GruposTableAdapter
        '
        Me.GruposTableAdapter.ClearBeforeFill = true
        '
        'Vw_Consulta_Grupos_Planes_PagoTableAdapter
        '
        Me.Vw_Consulta_Grupos_Planes_PagoTableAdapter.ClearBeforeFill = true
        '
        'frmGruposPlanesPago
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1068, 481)
        Me.Controls.Add(Me.Grupos_Planes_PagoUltraGrid)
        Me.Controls.Add(Me.Grupos_Planes_PagoBindingNavigator)
        Me.Name = "frmGruposPlanesPago"
        Me.Text = "Planes de Pago"
        CType(Me.Grupos_Planes_PagoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grupos_Planes_PagoBindingNavigator.ResumeLayout(false)
        Me.Grupos_Planes_PagoBindingNavigator.PerformLayout
        CType(Me.Grupos_Planes_PagoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupos_Planes_PagoUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwConsultaGruposPlanesPagoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents Grupos_Planes_PagoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Grupos_Planes_PagoTableAdapter As garsaza.configuracionGeneralDSTableAdapters.Grupos_Planes_PagoTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager
    Friend WithEvents Grupos_Planes_PagoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GruposTableAdapter As garsaza.configuracionGeneralDSTableAdapters.GruposTableAdapter
    Friend WithEvents Grupos_Planes_PagoUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents GruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConceptosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter
    Friend WithEvents ConceptosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnExportar As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents btnGeneraEstadosCuenta As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSeleccionarFiltro As System.Windows.Forms.ToolStripButton
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents VwConsultaGruposPlanesPagoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Grupos_Planes_PagoTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Planes_PagoTableAdapter
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
End Class
