<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCoordinadoresMaestros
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCoordinadoresMaestros))
        Dim Vw_Consulta_Maestros_CoordinadoresUltraGrid_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Maestros_Coordinadores", -1)
        Dim coordinador_id_gridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("coordinador_id")
        Dim maestro_id_gridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_id")
        Dim maestro_nombre_gridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_nombre")
        Dim coordinacion_asignacion_id_gridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("coordinacion_asignacion_id")
        Me.SeguridadDS = New garsaza.seguridadDS()
        Me.Vw_Consulta_Maestros_CoordinadoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vw_Consulta_Maestros_CoordinadoresTableAdapter = New garsaza.seguridadDSTableAdapters.Vw_Consulta_Maestros_CoordinadoresTableAdapter()
        Me.TableAdapterManager = New garsaza.seguridadDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Maestros_CoordinadoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "seguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Consulta_Maestros_CoordinadoresBindingSource
        '
        Me.Vw_Consulta_Maestros_CoordinadoresBindingSource.DataMember = "Vw_Consulta_Maestros_Coordinadores"
        Me.Vw_Consulta_Maestros_CoordinadoresBindingSource.DataSource = Me.SeguridadDS
        '
        'Vw_Consulta_Maestros_CoordinadoresTableAdapter
        '
        Me.Vw_Consulta_Maestros_CoordinadoresTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.MaestrosTableAdapter = Nothing
        Me.TableAdapterManager.Seguridad_Perfiles_OpcionesTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_OpcionesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.seguridadDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vw_Consulta_Maestros_CoordinadoresBindingNavigator
        '
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.BindingSource = Me.Vw_Consulta_Maestros_CoordinadoresBindingSource
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar})
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.Name = "Vw_Consulta_Maestros_CoordinadoresBindingNavigator"
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.Size = New System.Drawing.Size(645, 39)
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.Text = "BindingNavigator1"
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
        'Vw_Consulta_Maestros_CoordinadoresUltraGrid
        '
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.DataSource = Me.Vw_Consulta_Maestros_CoordinadoresBindingSource
        coordinador_id_gridColumn.Header.VisiblePosition = 0
        coordinador_id_gridColumn.Hidden = True
        maestro_id_gridColumn.Header.VisiblePosition = 1
        maestro_id_gridColumn.Hidden = True
        maestro_nombre_gridColumn.Header.Caption = "Maestro Asignado"
        maestro_nombre_gridColumn.Header.VisiblePosition = 2
        maestro_nombre_gridColumn.Width = 437
        coordinacion_asignacion_id_gridColumn.Header.VisiblePosition = 3
        coordinacion_asignacion_id_gridColumn.Hidden = True
        Vw_Consulta_Maestros_CoordinadoresUltraGrid_DisplayLayout_Band0.Columns.AddRange(New Object() {coordinador_id_gridColumn, maestro_id_gridColumn, maestro_nombre_gridColumn, coordinacion_asignacion_id_gridColumn})
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.DisplayLayout.BandsSerializer.Add(Vw_Consulta_Maestros_CoordinadoresUltraGrid_DisplayLayout_Band0)
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.Name = "Vw_Consulta_Maestros_CoordinadoresUltraGrid"
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.Size = New System.Drawing.Size(645, 348)
        Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid.TabIndex = 1
        '
        'frmCoordinadoresMaestros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 387)
        Me.Controls.Add(Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmCoordinadoresMaestros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MAESTROS ASIGNADOS"
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Maestros_CoordinadoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Maestros_CoordinadoresBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Maestros_CoordinadoresUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SeguridadDS As garsaza.seguridadDS
    Friend WithEvents Vw_Consulta_Maestros_CoordinadoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Maestros_CoordinadoresTableAdapter As garsaza.seguridadDSTableAdapters.Vw_Consulta_Maestros_CoordinadoresTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.seguridadDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Maestros_CoordinadoresBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Vw_Consulta_Maestros_CoordinadoresUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
End Class
