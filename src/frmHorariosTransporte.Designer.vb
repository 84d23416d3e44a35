<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHorariosTransporte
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHorariosTransporte))
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Transporte_Horarios", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("horario_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("horario_dsc")
        Me.TransporteAlumnosDS = New garsaza.transporteAlumnosDS()
        Me.Transporte_HorariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Transporte_HorariosTableAdapter = New garsaza.transporteAlumnosDSTableAdapters.Transporte_HorariosTableAdapter()
        Me.TableAdapterManager = New garsaza.transporteAlumnosDSTableAdapters.TableAdapterManager()
        Me.Transporte_HorariosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Transporte_HorariosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Transporte_HorariosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.TransporteAlumnosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transporte_HorariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transporte_HorariosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Transporte_HorariosBindingNavigator.SuspendLayout()
        CType(Me.Transporte_HorariosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TransporteAlumnosDS
        '
        Me.TransporteAlumnosDS.DataSetName = "transporteAlumnosDS"
        Me.TransporteAlumnosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Transporte_HorariosBindingSource
        '
        Me.Transporte_HorariosBindingSource.DataMember = "Transporte_Horarios"
        Me.Transporte_HorariosBindingSource.DataSource = Me.TransporteAlumnosDS
        '
        'Transporte_HorariosTableAdapter
        '
        Me.Transporte_HorariosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Transporte_BusesTableAdapter = Nothing
        Me.TableAdapterManager.Transporte_HorariosTableAdapter = Me.Transporte_HorariosTableAdapter
        Me.TableAdapterManager.UpdateOrder = garsaza.transporteAlumnosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Transporte_HorariosBindingNavigator
        '
        Me.Transporte_HorariosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Transporte_HorariosBindingNavigator.BindingSource = Me.Transporte_HorariosBindingSource
        Me.Transporte_HorariosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Transporte_HorariosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Transporte_HorariosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Transporte_HorariosBindingNavigatorSaveItem})
        Me.Transporte_HorariosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Transporte_HorariosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Transporte_HorariosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Transporte_HorariosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Transporte_HorariosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Transporte_HorariosBindingNavigator.Name = "Transporte_HorariosBindingNavigator"
        Me.Transporte_HorariosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Transporte_HorariosBindingNavigator.Size = New System.Drawing.Size(689, 39)
        Me.Transporte_HorariosBindingNavigator.TabIndex = 0
        Me.Transporte_HorariosBindingNavigator.Text = "BindingNavigator1"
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
        'Transporte_HorariosBindingNavigatorSaveItem
        '
        Me.Transporte_HorariosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Transporte_HorariosBindingNavigatorSaveItem.Image = CType(resources.GetObject("Transporte_HorariosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Transporte_HorariosBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Transporte_HorariosBindingNavigatorSaveItem.Name = "Transporte_HorariosBindingNavigatorSaveItem"
        Me.Transporte_HorariosBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.Transporte_HorariosBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Transporte_HorariosUltraGrid
        '
        Me.Transporte_HorariosUltraGrid.DataSource = Me.Transporte_HorariosBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Horario"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 316
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.Transporte_HorariosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.Transporte_HorariosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Transporte_HorariosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Transporte_HorariosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Transporte_HorariosUltraGrid.Name = "Transporte_HorariosUltraGrid"
        Me.Transporte_HorariosUltraGrid.Size = New System.Drawing.Size(689, 340)
        Me.Transporte_HorariosUltraGrid.TabIndex = 1
        Me.Transporte_HorariosUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        '
        'frmHorariosTransporte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(689, 379)
        Me.Controls.Add(Me.Transporte_HorariosUltraGrid)
        Me.Controls.Add(Me.Transporte_HorariosBindingNavigator)
        Me.Name = "frmHorariosTransporte"
        Me.Text = "Horarios Transporte"
        CType(Me.TransporteAlumnosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transporte_HorariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transporte_HorariosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Transporte_HorariosBindingNavigator.ResumeLayout(False)
        Me.Transporte_HorariosBindingNavigator.PerformLayout()
        CType(Me.Transporte_HorariosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TransporteAlumnosDS As garsaza.transporteAlumnosDS
    Friend WithEvents Transporte_HorariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transporte_HorariosTableAdapter As garsaza.transporteAlumnosDSTableAdapters.Transporte_HorariosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.transporteAlumnosDSTableAdapters.TableAdapterManager
    Friend WithEvents Transporte_HorariosBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Transporte_HorariosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Transporte_HorariosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
