<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposMateriasAspectosMaestros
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGruposMateriasAspectosMaestros))
        Dim Vw_Consulta_Grupos_Materias_Aspectos_Maestros_DesignTimeLayout As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Grupos_Materias_Aspectos_Maestros", -1)
        Dim aspecto_mat_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_mat_id")
        Dim asignacion_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("asignacion_id")
        Dim grupo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim grupo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim aspecto_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_id")
        Dim aspecto_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_dsc")
        Dim valor_zona_p1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p1")
        Dim valor_zona_p2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p2")
        Dim valor_zona_p3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p3")
        Dim valor_zona_p4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p4")
        Dim estatus_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim estatus_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim ciclo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim ciclo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim colegio_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("colegio_id")
        Dim materia_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_id")
        Dim materia_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_dsc")
        Dim maestro_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_id")
        Dim maestro_nombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_nombre")
        Dim seccion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.btnExportarExcel = New System.Windows.Forms.ToolStripButton()
        Me.btnCambioClave = New System.Windows.Forms.ToolStripButton()
        Me.btnSolicitudMaterial = New System.Windows.Forms.ToolStripButton()
        Me.btnPlanificacion = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator
        '
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.BindingSource = Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnExportarExcel, Me.btnCambioClave, Me.btnSolicitudMaterial, Me.btnPlanificacion})
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.Name = "Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator"
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.Size = New System.Drawing.Size(1119, 39)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.Text = "BindingNavigator1"
        '
        'Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource
        '
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource.DataMember = "Vw_Consulta_Grupos_Materias_Aspectos_Maestros"
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.EnforceConstraints = False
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
        'btnCambioClave
        '
        Me.btnCambioClave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCambioClave.Image = CType(resources.GetObject("btnCambioClave.Image"), System.Drawing.Image)
        Me.btnCambioClave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCambioClave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCambioClave.Name = "btnCambioClave"
        Me.btnCambioClave.Size = New System.Drawing.Size(36, 36)
        Me.btnCambioClave.Text = "Cambio de Clave"
        '
        'btnSolicitudMaterial
        '
        Me.btnSolicitudMaterial.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSolicitudMaterial.Image = CType(resources.GetObject("btnSolicitudMaterial.Image"), System.Drawing.Image)
        Me.btnSolicitudMaterial.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSolicitudMaterial.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSolicitudMaterial.Name = "btnSolicitudMaterial"
        Me.btnSolicitudMaterial.Size = New System.Drawing.Size(36, 36)
        Me.btnSolicitudMaterial.Text = "Solicitudes de Material"
        '
        'btnPlanificacion
        '
        Me.btnPlanificacion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPlanificacion.Image = CType(resources.GetObject("btnPlanificacion.Image"), System.Drawing.Image)
        Me.btnPlanificacion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPlanificacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPlanificacion.Name = "btnPlanificacion"
        Me.btnPlanificacion.Size = New System.Drawing.Size(36, 36)
        Me.btnPlanificacion.Text = "Agenda"
        '
        'Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid
        '
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DataSource = Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource
        aspecto_mat_id.Header.VisiblePosition = 0
        aspecto_mat_id.Hidden = True
        asignacion_id.Header.VisiblePosition = 1
        asignacion_id.Hidden = True
        grupo_id.Header.VisiblePosition = 2
        grupo_id.Hidden = True
        grupo_dsc.Header.Caption = "Grupo"
        grupo_dsc.Header.VisiblePosition = 4
        grupo_dsc.Width = 206
        aspecto_id.Header.VisiblePosition = 7
        aspecto_id.Hidden = True
        aspecto_dsc.Header.Caption = "Aspecto"
        aspecto_dsc.Header.VisiblePosition = 8
        aspecto_dsc.Width = 264
        valor_zona_p1.Header.VisiblePosition = 9
        valor_zona_p1.Hidden = True
        valor_zona_p2.Header.VisiblePosition = 10
        valor_zona_p2.Hidden = True
        valor_zona_p3.Header.VisiblePosition = 11
        valor_zona_p3.Hidden = True
        valor_zona_p4.Header.VisiblePosition = 12
        valor_zona_p4.Hidden = True
        estatus_id.Header.VisiblePosition = 13
        estatus_id.Hidden = True
        estatus_dsc.Header.VisiblePosition = 14
        estatus_dsc.Hidden = True
        ciclo_id.Header.VisiblePosition = 15
        ciclo_id.Hidden = True
        ciclo_dsc.Header.Caption = "Ciclo"
        ciclo_dsc.Header.VisiblePosition = 3
        colegio_id.Header.VisiblePosition = 16
        colegio_id.Hidden = True
        materia_id.Header.VisiblePosition = 17
        materia_id.Hidden = True
        materia_dsc.Header.Caption = "Materia"
        materia_dsc.Header.VisiblePosition = 6
        materia_dsc.Width = 185
        maestro_id.Header.VisiblePosition = 18
        maestro_id.Hidden = True
        maestro_nombre.Header.Caption = "Maestro Asignado"
        maestro_nombre.Header.VisiblePosition = 19
        maestro_nombre.Width = 268
        seccion.Header.Caption = "Sección"
        seccion.Header.VisiblePosition = 5
        Vw_Consulta_Grupos_Materias_Aspectos_Maestros_DesignTimeLayout.Columns.AddRange(New Object() {aspecto_mat_id, asignacion_id, grupo_id, grupo_dsc, aspecto_id, aspecto_dsc, valor_zona_p1, valor_zona_p2, valor_zona_p3, valor_zona_p4, estatus_id, estatus_dsc, ciclo_id, ciclo_dsc, colegio_id, materia_id, materia_dsc, maestro_id, maestro_nombre, seccion})
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.BandsSerializer.Add(Vw_Consulta_Grupos_Materias_Aspectos_Maestros_DesignTimeLayout)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Name = "Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid"
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Size = New System.Drawing.Size(1119, 460)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.TabIndex = 1
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Text = "SELECCIONE EL ASPECTO A EVALUAR"
        '
        'Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter
        '
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmGruposMateriasAspectosMaestros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1119, 499)
        Me.Controls.Add(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator)
        Me.Name = "frmGruposMateriasAspectosMaestros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ASIGNACIÓN DE NOTAS"
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents btnCambioClave As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSolicitudMaterial As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPlanificacion As System.Windows.Forms.ToolStripButton
End Class
