<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotasTareas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNotasTareas))
        Dim Vw_Consulta_Alumnos_TareasUltraGrid_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Alumnos_Tareas", -1)
        Dim Tarea_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tarea_id")
        Dim aspecto_mat_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_mat_id")
        Dim aspecto_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_dsc")
        Dim descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("descripcion")
        Dim fecha_entrega As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_entrega")
        Dim clave As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("clave")
        Dim seccion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim grupo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim estatus_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Vw_Consulta_Alumnos_TareasUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnActivar = New System.Windows.Forms.ToolStripButton()
        Me.btnDesactivar = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_Alumnos_TareasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TareasAlumnosDS = New garsaza.tareasAlumnosDS()
        Me.TableAdapterManager = New garsaza.tareasAlumnosDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_Alumnos_TareasTableAdapter = New garsaza.tareasAlumnosDSTableAdapters.Vw_Consulta_Alumnos_TareasTableAdapter()
        CType(Me.Vw_Consulta_Alumnos_TareasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Alumnos_TareasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Alumnos_TareasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TareasAlumnosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Alumnos_TareasBindingNavigator
        '
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.BindingSource = Me.Vw_Consulta_Alumnos_TareasBindingSource
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnActivar, Me.btnDesactivar})
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.Name = "Vw_Consulta_Alumnos_TareasBindingNavigator"
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.Size = New System.Drawing.Size(908, 39)
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.Text = "BindingNavigator1"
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
        'Vw_Consulta_Alumnos_TareasUltraGrid
        '
        Me.Vw_Consulta_Alumnos_TareasUltraGrid.DataSource = Me.Vw_Consulta_Alumnos_TareasBindingSource
        Tarea_id.Header.VisiblePosition = 0
        Tarea_id.Hidden = True
        aspecto_mat_id.Header.VisiblePosition = 1
        aspecto_mat_id.Hidden = True
        aspecto_dsc.Header.VisiblePosition = 2
        aspecto_dsc.Hidden = True
        descripcion.Header.Caption = "Descripción de Tarea"
        descripcion.Header.VisiblePosition = 5
        descripcion.Width = 365
        fecha_entrega.Header.Caption = "Fecha de Entrega"
        fecha_entrega.Header.VisiblePosition = 6
        clave.Header.Caption = "Clave"
        clave.Header.VisiblePosition = 7
        seccion.Header.Caption = "Sección"
        seccion.Header.VisiblePosition = 4
        grupo_dsc.Header.Caption = "Grupo"
        grupo_dsc.Header.VisiblePosition = 3
        estatus_dsc.Header.Caption = "Estatus"
        estatus_dsc.Header.VisiblePosition = 8
        Vw_Consulta_Alumnos_TareasUltraGrid_DisplayLayout_Band0.Columns.AddRange(New Object() {Tarea_id, aspecto_mat_id, aspecto_dsc, descripcion, fecha_entrega, clave, seccion, grupo_dsc, estatus_dsc})
        Me.Vw_Consulta_Alumnos_TareasUltraGrid.DisplayLayout.BandsSerializer.Add(Vw_Consulta_Alumnos_TareasUltraGrid_DisplayLayout_Band0)
        Me.Vw_Consulta_Alumnos_TareasUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Alumnos_TareasUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Alumnos_TareasUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Alumnos_TareasUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Alumnos_TareasUltraGrid.Name = "Vw_Consulta_Alumnos_TareasUltraGrid"
        Me.Vw_Consulta_Alumnos_TareasUltraGrid.Size = New System.Drawing.Size(908, 320)
        Me.Vw_Consulta_Alumnos_TareasUltraGrid.TabIndex = 1
        '
        'btnActivar
        '
        Me.btnActivar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnActivar.Image = CType(resources.GetObject("btnActivar.Image"), System.Drawing.Image)
        Me.btnActivar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnActivar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnActivar.Name = "btnActivar"
        Me.btnActivar.Size = New System.Drawing.Size(36, 36)
        Me.btnActivar.Text = "Activar"
        '
        'btnDesactivar
        '
        Me.btnDesactivar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDesactivar.Image = CType(resources.GetObject("btnDesactivar.Image"), System.Drawing.Image)
        Me.btnDesactivar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDesactivar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDesactivar.Name = "btnDesactivar"
        Me.btnDesactivar.Size = New System.Drawing.Size(36, 36)
        Me.btnDesactivar.Text = "Desactivar"
        '
        'Vw_Consulta_Alumnos_TareasBindingSource
        '
        Me.Vw_Consulta_Alumnos_TareasBindingSource.DataMember = "Vw_Consulta_Alumnos_Tareas"
        Me.Vw_Consulta_Alumnos_TareasBindingSource.DataSource = Me.TareasAlumnosDS
        '
        'TareasAlumnosDS
        '
        Me.TareasAlumnosDS.DataSetName = "tareasAlumnosDS"
        Me.TareasAlumnosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.tareasAlumnosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vw_Consulta_Alumnos_TareasTableAdapter
        '
        Me.Vw_Consulta_Alumnos_TareasTableAdapter.ClearBeforeFill = True
        '
        'frmNotasTareas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 359)
        Me.Controls.Add(Me.Vw_Consulta_Alumnos_TareasUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Alumnos_TareasBindingNavigator)
        Me.KeyPreview = True
        Me.Name = "frmNotasTareas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TAREAS"
        CType(Me.Vw_Consulta_Alumnos_TareasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Alumnos_TareasBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Alumnos_TareasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Alumnos_TareasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TareasAlumnosDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TareasAlumnosDS As garsaza.tareasAlumnosDS
    Friend WithEvents Vw_Consulta_Alumnos_TareasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Alumnos_TareasTableAdapter As garsaza.tareasAlumnosDSTableAdapters.Vw_Consulta_Alumnos_TareasTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.tareasAlumnosDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Alumnos_TareasBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Vw_Consulta_Alumnos_TareasUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnActivar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDesactivar As System.Windows.Forms.ToolStripButton
End Class
