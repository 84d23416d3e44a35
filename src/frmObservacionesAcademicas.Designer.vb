<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObservacionesAcademicas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmObservacionesAcademicas))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Soporte_Observaciones_Academicas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("observacion_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("observaciones_dsc")
        Me.SoporteDS = New garsaza.soporteDS()
        Me.Soporte_Observaciones_AcademicasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Soporte_Observaciones_AcademicasTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_Observaciones_AcademicasTableAdapter()
        Me.TableAdapterManager = New garsaza.soporteDSTableAdapters.TableAdapterManager()
        Me.Soporte_Observaciones_AcademicasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Soporte_Observaciones_AcademicasBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Soporte_Observaciones_AcademicasUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_Observaciones_AcademicasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_Observaciones_AcademicasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Soporte_Observaciones_AcademicasBindingNavigator.SuspendLayout()
        CType(Me.Soporte_Observaciones_AcademicasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Soporte_Observaciones_AcademicasBindingSource
        '
        Me.Soporte_Observaciones_AcademicasBindingSource.DataMember = "Soporte_Observaciones_Academicas"
        Me.Soporte_Observaciones_AcademicasBindingSource.DataSource = Me.SoporteDS
        '
        'Soporte_Observaciones_AcademicasTableAdapter
        '
        Me.Soporte_Observaciones_AcademicasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.EstatusTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_Estados_CivilesTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_Formas_PagoTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_Observaciones_AcademicasTableAdapter = Me.Soporte_Observaciones_AcademicasTableAdapter
        Me.TableAdapterManager.Soporte_Periodos_AcademicosTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_ResponsablesTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_SeccionesTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_Tipos_SangreTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.soporteDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Soporte_Observaciones_AcademicasBindingNavigator
        '
        Me.Soporte_Observaciones_AcademicasBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Soporte_Observaciones_AcademicasBindingNavigator.BindingSource = Me.Soporte_Observaciones_AcademicasBindingSource
        Me.Soporte_Observaciones_AcademicasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Soporte_Observaciones_AcademicasBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Soporte_Observaciones_AcademicasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Soporte_Observaciones_AcademicasBindingNavigatorSaveItem})
        Me.Soporte_Observaciones_AcademicasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Soporte_Observaciones_AcademicasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Soporte_Observaciones_AcademicasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Soporte_Observaciones_AcademicasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Soporte_Observaciones_AcademicasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Soporte_Observaciones_AcademicasBindingNavigator.Name = "Soporte_Observaciones_AcademicasBindingNavigator"
        Me.Soporte_Observaciones_AcademicasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Soporte_Observaciones_AcademicasBindingNavigator.Size = New System.Drawing.Size(806, 39)
        Me.Soporte_Observaciones_AcademicasBindingNavigator.TabIndex = 0
        Me.Soporte_Observaciones_AcademicasBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 36)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'Soporte_Observaciones_AcademicasBindingNavigatorSaveItem
        '
        Me.Soporte_Observaciones_AcademicasBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Soporte_Observaciones_AcademicasBindingNavigatorSaveItem.Image = CType(resources.GetObject("Soporte_Observaciones_AcademicasBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Soporte_Observaciones_AcademicasBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Soporte_Observaciones_AcademicasBindingNavigatorSaveItem.Name = "Soporte_Observaciones_AcademicasBindingNavigatorSaveItem"
        Me.Soporte_Observaciones_AcademicasBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.Soporte_Observaciones_AcademicasBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Soporte_Observaciones_AcademicasUltraGrid
        '
        Me.Soporte_Observaciones_AcademicasUltraGrid.DataSource = Me.Soporte_Observaciones_AcademicasBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Observaciones"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 455
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.Soporte_Observaciones_AcademicasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Soporte_Observaciones_AcademicasUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Soporte_Observaciones_AcademicasUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Soporte_Observaciones_AcademicasUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Soporte_Observaciones_AcademicasUltraGrid.Name = "Soporte_Observaciones_AcademicasUltraGrid"
        Me.Soporte_Observaciones_AcademicasUltraGrid.Size = New System.Drawing.Size(806, 396)
        Me.Soporte_Observaciones_AcademicasUltraGrid.TabIndex = 1
        Me.Soporte_Observaciones_AcademicasUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        '
        'frmObservacionesAcademicas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 435)
        Me.Controls.Add(Me.Soporte_Observaciones_AcademicasUltraGrid)
        Me.Controls.Add(Me.Soporte_Observaciones_AcademicasBindingNavigator)
        Me.Name = "frmObservacionesAcademicas"
        Me.Text = "Observaciones de Conducta"
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_Observaciones_AcademicasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_Observaciones_AcademicasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Soporte_Observaciones_AcademicasBindingNavigator.ResumeLayout(False)
        Me.Soporte_Observaciones_AcademicasBindingNavigator.PerformLayout()
        CType(Me.Soporte_Observaciones_AcademicasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents Soporte_Observaciones_AcademicasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_Observaciones_AcademicasTableAdapter As garsaza.soporteDSTableAdapters.Soporte_Observaciones_AcademicasTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.soporteDSTableAdapters.TableAdapterManager
    Friend WithEvents Soporte_Observaciones_AcademicasBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Soporte_Observaciones_AcademicasBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Soporte_Observaciones_AcademicasUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
