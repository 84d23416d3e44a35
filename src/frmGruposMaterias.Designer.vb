<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposMaterias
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGruposMaterias))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Grupos_Materias", -1)
        Dim asignacion_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("asignacion_id")
        Dim materia_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_id")
        Dim materia_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_dsc")
        Dim grupo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim grupo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim ciclo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim ciclo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim p1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("p1")
        Dim p2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("p2")
        Dim p3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("p3")
        Dim p4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("p4")
        Dim Pct_Final As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pct_Final")
        Dim tag As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tag")
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_Grupos_MateriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnAgregar = New System.Windows.Forms.ToolStripButton
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton
        Me.btnAsignarMaestros = New System.Windows.Forms.ToolStripButton
        Me.btnAsignarPeriodos = New System.Windows.Forms.ToolStripButton
        Me.btnExportarExcel = New System.Windows.Forms.ToolStripButton
        Me.Vw_Consulta_Grupos_MateriasUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Vw_Consulta_Grupos_MateriasTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_MateriasTableAdapter
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        CType(Me.Vw_Consulta_Grupos_MateriasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Grupos_MateriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Grupos_MateriasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Grupos_MateriasBindingNavigator
        '
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.BindingSource = Me.Vw_Consulta_Grupos_MateriasBindingSource
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnAsignarMaestros, Me.btnAsignarPeriodos, Me.btnExportarExcel})
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.Name = "Vw_Consulta_Grupos_MateriasBindingNavigator"
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.Size = New System.Drawing.Size(1062, 39)
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.Text = "BindingNavigator1"
        '
        'Vw_Consulta_Grupos_MateriasBindingSource
        '
        Me.Vw_Consulta_Grupos_MateriasBindingSource.DataMember = "Vw_Consulta_Grupos_Materias"
        Me.Vw_Consulta_Grupos_MateriasBindingSource.DataSource = Me.ConsultasDS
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
        'btnAsignarMaestros
        '
        Me.btnAsignarMaestros.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAsignarMaestros.Image = CType(resources.GetObject("btnAsignarMaestros.Image"), System.Drawing.Image)
        Me.btnAsignarMaestros.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAsignarMaestros.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAsignarMaestros.Name = "btnAsignarMaestros"
        Me.btnAsignarMaestros.Size = New System.Drawing.Size(36, 36)
        Me.btnAsignarMaestros.Text = "Asignar Maestros"
        '
        'btnAsignarPeriodos
        '
        Me.btnAsignarPeriodos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAsignarPeriodos.Image = CType(resources.GetObject("btnAsignarPeriodos.Image"), System.Drawing.Image)
        Me.btnAsignarPeriodos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAsignarPeriodos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAsignarPeriodos.Name = "btnAsignarPeriodos"
        Me.btnAsignarPeriodos.Size = New System.Drawing.Size(36, 36)
        Me.btnAsignarPeriodos.Text = "Asignar Períodos "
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
        'Vw_Consulta_Grupos_MateriasUltraGrid
        '
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.DataSource = Me.Vw_Consulta_Grupos_MateriasBindingSource
        asignacion_id.Header.Caption = "Código"
        asignacion_id.Header.VisiblePosition = 1
        asignacion_id.Hidden = True
        materia_id.Header.VisiblePosition = 3
        materia_id.Hidden = True
        materia_dsc.Header.Caption = "Materia"
        materia_dsc.Header.VisiblePosition = 4
        materia_dsc.Width = 277
        grupo_id.Header.VisiblePosition = 5
        grupo_id.Hidden = True
        grupo_dsc.Header.Caption = "Grupo"
        grupo_dsc.Header.VisiblePosition = 2
        grupo_dsc.Width = 201
        ciclo_id.Header.VisiblePosition = 6
        ciclo_id.Hidden = True
        ciclo_dsc.Header.Caption = "Ciclo"
        ciclo_dsc.Header.VisiblePosition = 0
        p1.Format = "p"
        p1.Header.Caption = "%P1"
        p1.Header.VisiblePosition = 7
        p2.Format = "p"
        p2.Header.Caption = "%P2"
        p2.Header.VisiblePosition = 8
        p3.Format = "p"
        p3.Header.Caption = "%P3"
        p3.Header.VisiblePosition = 9
        p4.Format = "p"
        p4.Header.Caption = "%P4"
        p4.Header.VisiblePosition = 10
        Pct_Final.Format = "p"
        Pct_Final.Header.Caption = "%Final"
        Pct_Final.Header.VisiblePosition = 11
        tag.Header.Caption = "Tag"
        tag.Header.VisiblePosition = 12
        UltraGridBand1.Columns.AddRange(New Object() {asignacion_id, materia_id, materia_dsc, grupo_id, grupo_dsc, ciclo_id, ciclo_dsc, p1, p2, p3, p4, Pct_Final, tag})
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.Name = "Vw_Consulta_Grupos_MateriasUltraGrid"
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.Size = New System.Drawing.Size(1062, 326)
        Me.Vw_Consulta_Grupos_MateriasUltraGrid.TabIndex = 1
        '
        'Vw_Consulta_Grupos_MateriasTableAdapter
        '
        Me.Vw_Consulta_Grupos_MateriasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmGruposMaterias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1062, 365)
        Me.Controls.Add(Me.Vw_Consulta_Grupos_MateriasUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Grupos_MateriasBindingNavigator)
        Me.Name = "frmGruposMaterias"
        Me.Text = "GRUPOS/MATERIAS"
        CType(Me.Vw_Consulta_Grupos_MateriasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Grupos_MateriasBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Grupos_MateriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Grupos_MateriasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_Grupos_MateriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Grupos_MateriasTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_MateriasTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Grupos_MateriasBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Vw_Consulta_Grupos_MateriasUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnAsignarMaestros As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAsignarPeriodos As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
End Class
