<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuarios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsuarios))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Maestros", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_nombre")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("usuario")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("pwd")
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SeguridadDS = New garsaza.seguridadDS()
        Me.MaestrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaestrosTableAdapter = New garsaza.seguridadDSTableAdapters.MaestrosTableAdapter()
        Me.TableAdapterManager = New garsaza.seguridadDSTableAdapters.TableAdapterManager()
        Me.MaestrosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.btnAsignarMaterias = New System.Windows.Forms.ToolStripButton()
        Me.btnAsignarMaestros = New System.Windows.Forms.ToolStripButton()
        Me.MaestrosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaestrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaestrosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MaestrosBindingNavigator.SuspendLayout()
        CType(Me.MaestrosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.Location = New System.Drawing.Point(107, 240)
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UltraTextEditor1.Size = New System.Drawing.Size(100, 21)
        Me.UltraTextEditor1.TabIndex = 2
        Me.UltraTextEditor1.Visible = False
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "seguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MaestrosBindingSource
        '
        Me.MaestrosBindingSource.DataMember = "Maestros"
        Me.MaestrosBindingSource.DataSource = Me.SeguridadDS
        '
        'MaestrosTableAdapter
        '
        Me.MaestrosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.MaestrosTableAdapter = Me.MaestrosTableAdapter
        Me.TableAdapterManager.Seguridad_Perfiles_OpcionesTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_OpcionesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.seguridadDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MaestrosBindingNavigator
        '
        Me.MaestrosBindingNavigator.AddNewItem = Nothing
        Me.MaestrosBindingNavigator.BindingSource = Me.MaestrosBindingSource
        Me.MaestrosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MaestrosBindingNavigator.DeleteItem = Nothing
        Me.MaestrosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnAsignarMaterias, Me.btnAsignarMaestros})
        Me.MaestrosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MaestrosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MaestrosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MaestrosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MaestrosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MaestrosBindingNavigator.Name = "MaestrosBindingNavigator"
        Me.MaestrosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MaestrosBindingNavigator.Size = New System.Drawing.Size(692, 39)
        Me.MaestrosBindingNavigator.TabIndex = 0
        Me.MaestrosBindingNavigator.Text = "BindingNavigator1"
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
        Me.btnAgregar.Text = "Agregar Usuario"
        '
        'btnEliminar
        '
        Me.btnEliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(36, 36)
        Me.btnEliminar.Text = "Eliminar Usuario"
        '
        'btnAsignarMaterias
        '
        Me.btnAsignarMaterias.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAsignarMaterias.Image = CType(resources.GetObject("btnAsignarMaterias.Image"), System.Drawing.Image)
        Me.btnAsignarMaterias.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAsignarMaterias.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAsignarMaterias.Name = "btnAsignarMaterias"
        Me.btnAsignarMaterias.Size = New System.Drawing.Size(36, 36)
        Me.btnAsignarMaterias.Text = "Asignar Materias"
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
        'MaestrosUltraGrid
        '
        Me.MaestrosUltraGrid.DataSource = Me.MaestrosBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Nombre"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 333
        UltraGridColumn3.Header.Caption = "Usuario"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 135
        UltraGridColumn4.EditorComponent = Me.UltraTextEditor1
        UltraGridColumn4.Header.Caption = "Clave"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.PadChar = Global.Microsoft.VisualBasic.ChrW(42)
        UltraGridColumn4.Width = 184
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.MaestrosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.MaestrosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.MaestrosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.MaestrosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.MaestrosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.MaestrosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.MaestrosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.MaestrosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MaestrosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.MaestrosUltraGrid.Name = "MaestrosUltraGrid"
        Me.MaestrosUltraGrid.Size = New System.Drawing.Size(692, 365)
        Me.MaestrosUltraGrid.TabIndex = 1
        '
        'frmUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 404)
        Me.Controls.Add(Me.UltraTextEditor1)
        Me.Controls.Add(Me.MaestrosUltraGrid)
        Me.Controls.Add(Me.MaestrosBindingNavigator)
        Me.Name = "frmUsuarios"
        Me.Text = "USUARIOS"
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaestrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaestrosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MaestrosBindingNavigator.ResumeLayout(False)
        Me.MaestrosBindingNavigator.PerformLayout()
        CType(Me.MaestrosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SeguridadDS As garsaza.seguridadDS
    Friend WithEvents MaestrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaestrosTableAdapter As garsaza.seguridadDSTableAdapters.MaestrosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.seguridadDSTableAdapters.TableAdapterManager
    Friend WithEvents MaestrosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MaestrosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnAsignarMaterias As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAsignarMaestros As System.Windows.Forms.ToolStripButton

End Class
