<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaNotasAvance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaNotasAvance))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Grupos_Notas_Avance", -1)
        Dim ciclo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim grupo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim grupo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim seccion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim materia_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_id")
        Dim materia_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_dsc")
        Dim aspectos_asignados_materia As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspectos_asignados_materia")
        Dim alumnos_asignados_grupo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumnos_asignados_grupo")
        Dim total_aspectos_esperados As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("total_aspectos_esperados")
        Dim total_aspectos_ingresadosP1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("total_aspectos_ingresadosP1")
        Dim PctAvanceP1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PctAvanceP1")
        Dim total_aspectos_ingresadosP2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("total_aspectos_ingresadosP2")
        Dim PctAvanceP2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PctAvanceP2")
        Dim total_aspectos_ingresadosP3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("total_aspectos_ingresadosP3")
        Dim PctAvanceP3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PctAvanceP3")
        Dim total_aspectos_ingresadosP4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("total_aspectos_ingresadosP4")
        Dim PctAvanceP4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PctAvanceP4")
        Dim maestro_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_id")
        Dim maestro_nombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_nombre")
        Dim coordinador_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("coordinador_id")
        Dim coordinador_nombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("coordinador_nombre")
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.Vw_Grupos_Notas_AvanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vw_Grupos_Notas_AvanceTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Grupos_Notas_AvanceTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        Me.Vw_Grupos_Notas_AvanceBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Vw_Grupos_Notas_AvanceUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Grupos_Notas_AvanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Grupos_Notas_AvanceBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.SuspendLayout()
        CType(Me.Vw_Grupos_Notas_AvanceUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Grupos_Notas_AvanceBindingSource
        '
        Me.Vw_Grupos_Notas_AvanceBindingSource.DataMember = "Vw_Grupos_Notas_Avance"
        Me.Vw_Grupos_Notas_AvanceBindingSource.DataSource = Me.ConsultasDS
        '
        'Vw_Grupos_Notas_AvanceTableAdapter
        '
        Me.Vw_Grupos_Notas_AvanceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vw_Grupos_Notas_AvanceBindingNavigator
        '
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.AddNewItem = Nothing
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.BindingSource = Me.Vw_Grupos_Notas_AvanceBindingSource
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.DeleteItem = Nothing
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnExportarExcel})
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.Name = "Vw_Grupos_Notas_AvanceBindingNavigator"
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.Size = New System.Drawing.Size(1100, 39)
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.TabIndex = 0
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorMoveFirstItem.Text = "Mover al Inicio"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover al Anterior"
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
        Me.BindingNavigatorMoveNextItem.Text = "Mover al Siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Mover al Último"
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
        Me.btnExportarExcel.Text = "Exportar a Excel"
        '
        'Vw_Grupos_Notas_AvanceUltraGrid
        '
        Me.Vw_Grupos_Notas_AvanceUltraGrid.DataSource = Me.Vw_Grupos_Notas_AvanceBindingSource
        ciclo_id.Header.Caption = "Ciclo"
        ciclo_id.Header.VisiblePosition = 0
        grupo_id.Header.VisiblePosition = 1
        grupo_id.Hidden = True
        grupo_dsc.Header.Caption = "Grupo"
        grupo_dsc.Header.VisiblePosition = 2
        grupo_dsc.Width = 135
        seccion.Header.Caption = "Sección"
        seccion.Header.VisiblePosition = 3
        seccion.Width = 66
        materia_id.Header.VisiblePosition = 5
        materia_id.Hidden = True
        materia_dsc.Header.Caption = "Materia"
        materia_dsc.Header.VisiblePosition = 6
        materia_dsc.Width = 240
        aspectos_asignados_materia.Header.Caption = "A.A."
        aspectos_asignados_materia.Header.VisiblePosition = 7
        alumnos_asignados_grupo.Header.Caption = "Alumnos"
        alumnos_asignados_grupo.Header.VisiblePosition = 4
        total_aspectos_esperados.Header.Caption = "T.A.E"
        total_aspectos_esperados.Header.VisiblePosition = 8
        total_aspectos_ingresadosP1.Header.Caption = "T.A.I. P1"
        total_aspectos_ingresadosP1.Header.VisiblePosition = 9
        PctAvanceP1.Header.Caption = "% P1"
        PctAvanceP1.Header.VisiblePosition = 10
        total_aspectos_ingresadosP2.Header.Caption = "T.A.I. P2"
        total_aspectos_ingresadosP2.Header.VisiblePosition = 11
        PctAvanceP2.Header.Caption = "% P2"
        PctAvanceP2.Header.VisiblePosition = 12
        total_aspectos_ingresadosP3.Header.Caption = "T.A.I. P3"
        total_aspectos_ingresadosP3.Header.VisiblePosition = 13
        PctAvanceP3.Header.Caption = "% P3"
        PctAvanceP3.Header.VisiblePosition = 14
        total_aspectos_ingresadosP4.Header.Caption = "T.A.I. P4"
        total_aspectos_ingresadosP4.Header.VisiblePosition = 15
        PctAvanceP4.Header.Caption = "% P4"
        PctAvanceP4.Header.VisiblePosition = 16
        maestro_id.Header.VisiblePosition = 17
        maestro_id.Hidden = True
        maestro_nombre.Header.Caption = "Maestro"
        maestro_nombre.Header.VisiblePosition = 18
        coordinador_id.Header.VisiblePosition = 19
        coordinador_id.Hidden = True
        coordinador_nombre.Header.VisiblePosition = 20
        coordinador_nombre.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {ciclo_id, grupo_id, grupo_dsc, seccion, materia_id, materia_dsc, aspectos_asignados_materia, alumnos_asignados_grupo, total_aspectos_esperados, total_aspectos_ingresadosP1, PctAvanceP1, total_aspectos_ingresadosP2, PctAvanceP2, total_aspectos_ingresadosP3, PctAvanceP3, total_aspectos_ingresadosP4, PctAvanceP4, maestro_id, maestro_nombre, coordinador_id, coordinador_nombre})
        Me.Vw_Grupos_Notas_AvanceUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Grupos_Notas_AvanceUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Grupos_Notas_AvanceUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Grupos_Notas_AvanceUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Grupos_Notas_AvanceUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Grupos_Notas_AvanceUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Grupos_Notas_AvanceUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Vw_Grupos_Notas_AvanceUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Grupos_Notas_AvanceUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Grupos_Notas_AvanceUltraGrid.Name = "Vw_Grupos_Notas_AvanceUltraGrid"
        Me.Vw_Grupos_Notas_AvanceUltraGrid.Size = New System.Drawing.Size(1100, 392)
        Me.Vw_Grupos_Notas_AvanceUltraGrid.TabIndex = 1
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(288, 302)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(75, 23)
        Me.UltraProgressBar1.TabIndex = 2
        Me.UltraProgressBar1.Text = "[Formatted]"
        Me.UltraProgressBar1.Visible = False
        '
        'frmConsultaNotasAvance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 431)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.Vw_Grupos_Notas_AvanceUltraGrid)
        Me.Controls.Add(Me.Vw_Grupos_Notas_AvanceBindingNavigator)
        Me.Name = "frmConsultaNotasAvance"
        Me.Text = "CONSULTA AVANCE INGRESO NOTAS"
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Grupos_Notas_AvanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Grupos_Notas_AvanceBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.ResumeLayout(False)
        Me.Vw_Grupos_Notas_AvanceBindingNavigator.PerformLayout()
        CType(Me.Vw_Grupos_Notas_AvanceUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Grupos_Notas_AvanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Grupos_Notas_AvanceTableAdapter As garsaza.consultasDSTableAdapters.Vw_Grupos_Notas_AvanceTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Grupos_Notas_AvanceBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Vw_Grupos_Notas_AvanceUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
End Class
