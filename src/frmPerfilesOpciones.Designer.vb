<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPerfilesOpciones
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPerfilesOpciones))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Perfiles_Opciones", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("perfil_opcion_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("perfil_id")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("perfil_dsc")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("opcion_id")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("opcion_dsc")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("agregar")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("actualizar")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("eliminar")
        Me.SeguridadDS = New garsaza.seguridadDS()
        Me.Vw_Consulta_Perfiles_OpcionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vw_Consulta_Perfiles_OpcionesTableAdapter = New garsaza.seguridadDSTableAdapters.Vw_Consulta_Perfiles_OpcionesTableAdapter()
        Me.TableAdapterManager = New garsaza.seguridadDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAgregarOpcion = New System.Windows.Forms.ToolStripButton()
        Me.btnEliminarOpcion = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Perfiles_OpcionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Perfiles_OpcionesUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "seguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Consulta_Perfiles_OpcionesBindingSource
        '
        Me.Vw_Consulta_Perfiles_OpcionesBindingSource.DataMember = "Vw_Consulta_Perfiles_Opciones"
        Me.Vw_Consulta_Perfiles_OpcionesBindingSource.DataSource = Me.SeguridadDS
        '
        'Vw_Consulta_Perfiles_OpcionesTableAdapter
        '
        Me.Vw_Consulta_Perfiles_OpcionesTableAdapter.ClearBeforeFill = True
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
        'Vw_Consulta_Perfiles_OpcionesBindingNavigator
        '
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.BindingSource = Me.Vw_Consulta_Perfiles_OpcionesBindingSource
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregarOpcion, Me.btnEliminarOpcion})
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.Name = "Vw_Consulta_Perfiles_OpcionesBindingNavigator"
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.Size = New System.Drawing.Size(760, 39)
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.Text = "BindingNavigator1"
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
        'btnAgregarOpcion
        '
        Me.btnAgregarOpcion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAgregarOpcion.Image = CType(resources.GetObject("btnAgregarOpcion.Image"), System.Drawing.Image)
        Me.btnAgregarOpcion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAgregarOpcion.Name = "btnAgregarOpcion"
        Me.btnAgregarOpcion.Size = New System.Drawing.Size(36, 36)
        Me.btnAgregarOpcion.Text = "Agregar Registro"
        '
        'btnEliminarOpcion
        '
        Me.btnEliminarOpcion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEliminarOpcion.Image = CType(resources.GetObject("btnEliminarOpcion.Image"), System.Drawing.Image)
        Me.btnEliminarOpcion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEliminarOpcion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEliminarOpcion.Name = "btnEliminarOpcion"
        Me.btnEliminarOpcion.Size = New System.Drawing.Size(36, 36)
        Me.btnEliminarOpcion.Text = "Eliminar Registro"
        '
        'Vw_Consulta_Perfiles_OpcionesUltraGrid
        '
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.DataSource = Me.Vw_Consulta_Perfiles_OpcionesBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.Caption = "Opción"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 351
        UltraGridColumn6.Header.Caption = "Agregar"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.Caption = "Modificar"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.Caption = "Eliminar"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.Name = "Vw_Consulta_Perfiles_OpcionesUltraGrid"
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.Size = New System.Drawing.Size(760, 356)
        Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.TabIndex = 1
        '
        'frmPerfilesOpciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 395)
        Me.Controls.Add(Me.Vw_Consulta_Perfiles_OpcionesUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator)
        Me.Name = "frmPerfilesOpciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OPCIONES POR PERFIL"
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Perfiles_OpcionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Perfiles_OpcionesBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Perfiles_OpcionesUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SeguridadDS As garsaza.seguridadDS
    Friend WithEvents Vw_Consulta_Perfiles_OpcionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Perfiles_OpcionesTableAdapter As garsaza.seguridadDSTableAdapters.Vw_Consulta_Perfiles_OpcionesTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.seguridadDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Perfiles_OpcionesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAgregarOpcion As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminarOpcion As System.Windows.Forms.ToolStripButton
    Friend WithEvents Vw_Consulta_Perfiles_OpcionesUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid

End Class
