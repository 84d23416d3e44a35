<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBusesTransporte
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBusesTransporte))
        Dim Transporte_BusesUltraGrid_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Transporte_Buses", -1)
        Dim Transporte_BusesUltraGrid_DisplayLayout_Band0_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("bus_id")
        Dim Transporte_BusesUltraGrid_DisplayLayout_Band0_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("bus_dsc")
        Dim Transporte_BusesUltraGrid_DisplayLayout_Band0_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("bus_placa")
        Dim Transporte_BusesUltraGrid_DisplayLayout_Band0_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("bus_piloto")
        Dim Transporte_BusesUltraGrid_DisplayLayout_Band0_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("bus_monitora")
        Me.TransporteAlumnosDS = New garsaza.transporteAlumnosDS()
        Me.Transporte_BusesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Transporte_BusesTableAdapter = New garsaza.transporteAlumnosDSTableAdapters.Transporte_BusesTableAdapter()
        Me.TableAdapterManager = New garsaza.transporteAlumnosDSTableAdapters.TableAdapterManager()
        Me.Transporte_BusesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Transporte_BusesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Transporte_BusesUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.TransporteAlumnosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transporte_BusesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transporte_BusesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Transporte_BusesBindingNavigator.SuspendLayout()
        CType(Me.Transporte_BusesUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TransporteAlumnosDS
        '
        Me.TransporteAlumnosDS.DataSetName = "transporteAlumnosDS"
        Me.TransporteAlumnosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Transporte_BusesBindingSource
        '
        Me.Transporte_BusesBindingSource.DataMember = "Transporte_Buses"
        Me.Transporte_BusesBindingSource.DataSource = Me.TransporteAlumnosDS
        '
        'Transporte_BusesTableAdapter
        '
        Me.Transporte_BusesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Transporte_BusesTableAdapter = Me.Transporte_BusesTableAdapter
        Me.TableAdapterManager.Transporte_HorariosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.transporteAlumnosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Transporte_BusesBindingNavigator
        '
        Me.Transporte_BusesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Transporte_BusesBindingNavigator.BindingSource = Me.Transporte_BusesBindingSource
        Me.Transporte_BusesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Transporte_BusesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Transporte_BusesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Transporte_BusesBindingNavigatorSaveItem})
        Me.Transporte_BusesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Transporte_BusesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Transporte_BusesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Transporte_BusesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Transporte_BusesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Transporte_BusesBindingNavigator.Name = "Transporte_BusesBindingNavigator"
        Me.Transporte_BusesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Transporte_BusesBindingNavigator.Size = New System.Drawing.Size(912, 39)
        Me.Transporte_BusesBindingNavigator.TabIndex = 0
        Me.Transporte_BusesBindingNavigator.Text = "BindingNavigator1"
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
        'Transporte_BusesBindingNavigatorSaveItem
        '
        Me.Transporte_BusesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Transporte_BusesBindingNavigatorSaveItem.Image = CType(resources.GetObject("Transporte_BusesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Transporte_BusesBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Transporte_BusesBindingNavigatorSaveItem.Name = "Transporte_BusesBindingNavigatorSaveItem"
        Me.Transporte_BusesBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.Transporte_BusesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Transporte_BusesUltraGrid
        '
        Me.Transporte_BusesUltraGrid.DataSource = Me.Transporte_BusesBindingSource
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column1.Header.VisiblePosition = 0
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column1.Hidden = True
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column2.Header.Caption = "Descripción"
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column2.Header.VisiblePosition = 1
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column2.Width = 191
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column3.Header.Caption = "Placa"
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column3.Header.VisiblePosition = 2
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column3.Width = 171
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column4.Header.Caption = "Piloto"
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column4.Header.VisiblePosition = 3
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column4.Width = 174
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column5.Header.Caption = "Monitora"
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column5.Header.VisiblePosition = 4
        Transporte_BusesUltraGrid_DisplayLayout_Band0_Column5.Width = 187
        Transporte_BusesUltraGrid_DisplayLayout_Band0.Columns.AddRange(New Object() {Transporte_BusesUltraGrid_DisplayLayout_Band0_Column1, Transporte_BusesUltraGrid_DisplayLayout_Band0_Column2, Transporte_BusesUltraGrid_DisplayLayout_Band0_Column3, Transporte_BusesUltraGrid_DisplayLayout_Band0_Column4, Transporte_BusesUltraGrid_DisplayLayout_Band0_Column5})
        Me.Transporte_BusesUltraGrid.DisplayLayout.BandsSerializer.Add(Transporte_BusesUltraGrid_DisplayLayout_Band0)
        Me.Transporte_BusesUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Transporte_BusesUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Transporte_BusesUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Transporte_BusesUltraGrid.Name = "Transporte_BusesUltraGrid"
        Me.Transporte_BusesUltraGrid.Size = New System.Drawing.Size(912, 343)
        Me.Transporte_BusesUltraGrid.TabIndex = 1
        Me.Transporte_BusesUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        '
        'frmBusesTransporte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(912, 382)
        Me.Controls.Add(Me.Transporte_BusesUltraGrid)
        Me.Controls.Add(Me.Transporte_BusesBindingNavigator)
        Me.Name = "frmBusesTransporte"
        Me.Text = "BUSES"
        CType(Me.TransporteAlumnosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transporte_BusesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transporte_BusesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Transporte_BusesBindingNavigator.ResumeLayout(False)
        Me.Transporte_BusesBindingNavigator.PerformLayout()
        CType(Me.Transporte_BusesUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TransporteAlumnosDS As garsaza.transporteAlumnosDS
    Friend WithEvents Transporte_BusesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transporte_BusesTableAdapter As garsaza.transporteAlumnosDSTableAdapters.Transporte_BusesTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.transporteAlumnosDSTableAdapters.TableAdapterManager
    Friend WithEvents Transporte_BusesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Transporte_BusesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Transporte_BusesUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
