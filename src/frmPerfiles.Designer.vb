<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPerfiles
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPerfiles))
        Dim Seguridad_PerfilesUltraGrid_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Seguridad_Perfiles", -1)
        Dim perfil_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("perfil_id")
        Dim perfil_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("perfil_dsc")
        Me.SeguridadDS = New garsaza.seguridadDS
        Me.Seguridad_PerfilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Seguridad_PerfilesTableAdapter = New garsaza.seguridadDSTableAdapters.Seguridad_PerfilesTableAdapter
        Me.TableAdapterManager = New garsaza.seguridadDSTableAdapters.TableAdapterManager
        Me.Seguridad_PerfilesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnPerfilOpciones = New System.Windows.Forms.ToolStripButton
        Me.Seguridad_PerfilesUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seguridad_PerfilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seguridad_PerfilesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Seguridad_PerfilesBindingNavigator.SuspendLayout()
        CType(Me.Seguridad_PerfilesUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "seguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Seguridad_PerfilesBindingSource
        '
        Me.Seguridad_PerfilesBindingSource.DataMember = "Seguridad_Perfiles"
        Me.Seguridad_PerfilesBindingSource.DataSource = Me.SeguridadDS
        '
        'Seguridad_PerfilesTableAdapter
        '
        Me.Seguridad_PerfilesTableAdapter.ClearBeforeFill = True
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
        'Seguridad_PerfilesBindingNavigator
        '
        Me.Seguridad_PerfilesBindingNavigator.AddNewItem = Nothing
        Me.Seguridad_PerfilesBindingNavigator.BindingSource = Me.Seguridad_PerfilesBindingSource
        Me.Seguridad_PerfilesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Seguridad_PerfilesBindingNavigator.DeleteItem = Nothing
        Me.Seguridad_PerfilesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnPerfilOpciones})
        Me.Seguridad_PerfilesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Seguridad_PerfilesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Seguridad_PerfilesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Seguridad_PerfilesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Seguridad_PerfilesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Seguridad_PerfilesBindingNavigator.Name = "Seguridad_PerfilesBindingNavigator"
        Me.Seguridad_PerfilesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Seguridad_PerfilesBindingNavigator.Size = New System.Drawing.Size(695, 39)
        Me.Seguridad_PerfilesBindingNavigator.TabIndex = 0
        Me.Seguridad_PerfilesBindingNavigator.Text = "BindingNavigator1"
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
        'btnPerfilOpciones
        '
        Me.btnPerfilOpciones.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPerfilOpciones.Image = CType(resources.GetObject("btnPerfilOpciones.Image"), System.Drawing.Image)
        Me.btnPerfilOpciones.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPerfilOpciones.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPerfilOpciones.Name = "btnPerfilOpciones"
        Me.btnPerfilOpciones.Size = New System.Drawing.Size(36, 36)
        Me.btnPerfilOpciones.Text = "Opciones"
        '
        'Seguridad_PerfilesUltraGrid
        '
        Me.Seguridad_PerfilesUltraGrid.DataSource = Me.Seguridad_PerfilesBindingSource
        perfil_id.Header.VisiblePosition = 0
        perfil_id.Hidden = True
        perfil_dsc.Header.Caption = "Perfil"
        perfil_dsc.Header.VisiblePosition = 1
        perfil_dsc.Width = 386
        Seguridad_PerfilesUltraGrid_DisplayLayout_Band0.Columns.AddRange(New Object() {perfil_id, perfil_dsc})
        Me.Seguridad_PerfilesUltraGrid.DisplayLayout.BandsSerializer.Add(Seguridad_PerfilesUltraGrid_DisplayLayout_Band0)
        Me.Seguridad_PerfilesUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Seguridad_PerfilesUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.Seguridad_PerfilesUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.Seguridad_PerfilesUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Seguridad_PerfilesUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Seguridad_PerfilesUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Seguridad_PerfilesUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Seguridad_PerfilesUltraGrid.Name = "Seguridad_PerfilesUltraGrid"
        Me.Seguridad_PerfilesUltraGrid.Size = New System.Drawing.Size(695, 416)
        Me.Seguridad_PerfilesUltraGrid.TabIndex = 1
        '
        'frmPerfiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 455)
        Me.Controls.Add(Me.Seguridad_PerfilesUltraGrid)
        Me.Controls.Add(Me.Seguridad_PerfilesBindingNavigator)
        Me.Name = "frmPerfiles"
        Me.Text = "PERFILES"
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seguridad_PerfilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seguridad_PerfilesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Seguridad_PerfilesBindingNavigator.ResumeLayout(False)
        Me.Seguridad_PerfilesBindingNavigator.PerformLayout()
        CType(Me.Seguridad_PerfilesUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SeguridadDS As garsaza.seguridadDS
    Friend WithEvents Seguridad_PerfilesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Seguridad_PerfilesTableAdapter As garsaza.seguridadDSTableAdapters.Seguridad_PerfilesTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.seguridadDSTableAdapters.TableAdapterManager
    Friend WithEvents Seguridad_PerfilesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPerfilOpciones As System.Windows.Forms.ToolStripButton
    Friend WithEvents Seguridad_PerfilesUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
