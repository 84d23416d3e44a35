<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposMateriasAspectosMaestrosCoordinadores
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGruposMateriasAspectosMaestrosCoordinadores))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_mat_id")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("asignacion_id")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_id")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_dsc")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p1")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p2")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p3")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("valor_zona_p4")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("colegio_id")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_id")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_dsc")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_id")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_nombre")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("coordinador_id")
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
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.VwConsultaGruposMateriasAspectosMaestrosCoordinacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionTableAdapter()
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwConsultaGruposMateriasAspectosMaestrosCoordinacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator
        '
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.BindingSource = Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnExportarExcel, Me.btnCambioClave})
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.Name = "Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator"
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.Size = New System.Drawing.Size(742, 39)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.TabIndex = 1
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
        'Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid
        '
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DataSource = Me.VwConsultaGruposMateriasAspectosMaestrosCoordinacionBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.Caption = "Grupo"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 206
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.Caption = "Aspecto"
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn7.Width = 264
        UltraGridColumn8.Header.VisiblePosition = 9
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 10
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 11
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 12
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 13
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 14
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 15
        UltraGridColumn14.Hidden = True
        UltraGridColumn2.Header.Caption = "Ciclo"
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn16.Header.VisiblePosition = 16
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 17
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.Caption = "Materia"
        UltraGridColumn18.Header.VisiblePosition = 6
        UltraGridColumn18.Width = 185
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.Caption = "Maestro Asignado"
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Width = 268
        UltraGridColumn21.Header.Caption = "Sección"
        UltraGridColumn21.Header.VisiblePosition = 5
        UltraGridColumn22.Header.VisiblePosition = 20
        UltraGridColumn22.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn2, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Name = "Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid"
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Size = New System.Drawing.Size(742, 337)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.TabIndex = 2
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Text = "SELECCIONE EL ASPECTO A EVALUAR"
        '
        'VwConsultaGruposMateriasAspectosMaestrosCoordinacionBindingSource
        '
        Me.VwConsultaGruposMateriasAspectosMaestrosCoordinacionBindingSource.DataMember = "Vw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion"
        Me.VwConsultaGruposMateriasAspectosMaestrosCoordinacionBindingSource.DataSource = Me.ConsultasDS
        '
        'Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionTableAdapter
        '
        Me.Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionTableAdapter.ClearBeforeFill = True
        '
        'frmGruposMateriasAspectosMaestrosCoordinadores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 376)
        Me.Controls.Add(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator)
        Me.Name = "frmGruposMateriasAspectosMaestrosCoordinadores"
        Me.Text = "CONSULTA DE NOTAS"
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwConsultaGruposMateriasAspectosMaestrosCoordinacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents Vw_Consulta_Grupos_Materias_Aspectos_MaestrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConsultasDS As garsaza.consultasDS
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
    Friend WithEvents btnCambioClave As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents VwConsultaGruposMateriasAspectosMaestrosCoordinacionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionTableAdapter
End Class
