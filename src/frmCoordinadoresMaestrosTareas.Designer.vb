<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCoordinadoresMaestrosTareas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCoordinadoresMaestrosTareas))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Maestros_Coordinadores_Tareas", -1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_id")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_dsc")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tarea_id")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("archivo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("archivo_dsc")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("url")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_mat_id")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_entrega")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_id")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_nombre")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("coordinador_id")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("coordinador_nombre")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("coordinador_usuario")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.btnExportar = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Vw_Consulta_Maestros_Coordinadores_TareasTableAdapter = New garsaza.tareasAlumnosDSTableAdapters.Vw_Consulta_Maestros_Coordinadores_TareasTableAdapter()
        Me.TableAdapterManager = New garsaza.tareasAlumnosDSTableAdapters.TableAdapterManager()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.btnDescargar = New System.Windows.Forms.ToolStripButton()
        CType(Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TareasAlumnosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator
        '
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.BindingSource = Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingSource
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnExportar, Me.btnDescargar})
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.Name = "Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator"
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.Size = New System.Drawing.Size(1034, 39)
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.Text = "BindingNavigator1"
        '
        'Vw_Consulta_Maestros_Coordinadores_TareasBindingSource
        '
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingSource.DataMember = "Vw_Consulta_Maestros_Coordinadores_Tareas"
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingSource.DataSource = Me.TareasAlumnosDS
        '
        'TareasAlumnosDS
        '
        Me.TareasAlumnosDS.DataSetName = "tareasAlumnosDS"
        Me.TareasAlumnosDS.EnforceConstraints = False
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
        'btnExportar
        '
        Me.btnExportar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportar.Image = CType(resources.GetObject("btnExportar.Image"), System.Drawing.Image)
        Me.btnExportar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(36, 36)
        Me.btnExportar.Text = "Exportar Excel"
        '
        'Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid
        '
        Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.DataSource = Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingSource
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Hidden = True
        UltraGridColumn1.Header.Caption = "Materia"
        UltraGridColumn1.Header.VisiblePosition = 5
        UltraGridColumn3.Header.VisiblePosition = 6
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.Caption = "Tarea"
        UltraGridColumn4.Header.VisiblePosition = 7
        UltraGridColumn5.Header.VisiblePosition = 8
        UltraGridColumn5.Hidden = True
        UltraGridColumn7.Header.Caption = "Archivo"
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn6.Header.VisiblePosition = 11
        UltraGridColumn6.Hidden = True
        UltraGridColumn9.Header.Caption = "Fecha Entrega"
        UltraGridColumn9.Header.VisiblePosition = 12
        UltraGridColumn10.Header.VisiblePosition = 13
        UltraGridColumn10.Hidden = True
        UltraGridColumn14.Header.Caption = "Sección"
        UltraGridColumn14.Header.VisiblePosition = 3
        UltraGridColumn15.Header.Caption = "Maestro"
        UltraGridColumn15.Header.VisiblePosition = 4
        UltraGridColumn11.Header.VisiblePosition = 14
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.Caption = "Coordinador"
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn13.Header.VisiblePosition = 15
        UltraGridColumn13.Hidden = True
        UltraGridColumn16.Header.Caption = "Grupo"
        UltraGridColumn16.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn1, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn7, UltraGridColumn8, UltraGridColumn6, UltraGridColumn9, UltraGridColumn10, UltraGridColumn14, UltraGridColumn15, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn16})
        Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.Name = "Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid"
        Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.Size = New System.Drawing.Size(1034, 399)
        Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.TabIndex = 1
        '
        'Vw_Consulta_Maestros_Coordinadores_TareasTableAdapter
        '
        Me.Vw_Consulta_Maestros_Coordinadores_TareasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.tareasAlumnosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'btnDescargar
        '
        Me.btnDescargar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDescargar.Image = CType(resources.GetObject("btnDescargar.Image"), System.Drawing.Image)
        Me.btnDescargar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDescargar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDescargar.Name = "btnDescargar"
        Me.btnDescargar.Size = New System.Drawing.Size(36, 36)
        Me.btnDescargar.Text = "Descargar"
        '
        'frmCoordinadoresMaestrosTareas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1034, 438)
        Me.Controls.Add(Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator)
        Me.Name = "frmCoordinadoresMaestrosTareas"
        Me.Text = "TAREAS CARGADAS"
        CType(Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Maestros_Coordinadores_TareasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TareasAlumnosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TareasAlumnosDS As garsaza.tareasAlumnosDS
    Friend WithEvents Vw_Consulta_Maestros_Coordinadores_TareasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Maestros_Coordinadores_TareasTableAdapter As garsaza.tareasAlumnosDSTableAdapters.Vw_Consulta_Maestros_Coordinadores_TareasTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.tareasAlumnosDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Maestros_Coordinadores_TareasBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnExportar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents btnDescargar As System.Windows.Forms.ToolStripButton
End Class
