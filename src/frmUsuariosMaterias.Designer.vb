<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuariosMaterias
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsuariosMaterias))
    Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Grupos_Materias_Maestros", -1)
    Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_asignacion_id")
    Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("asignacion_id")
    Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
    Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
    Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_id")
    Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
    Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_dsc")
    Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_nombre")
    Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
    Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
    Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_ciclo_id")
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.ConsultasDS = New garsaza.consultasDS()
    Me.Vw_Consulta_Grupos_Materias_MaestrosTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_MaestrosTableAdapter()
    Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
    CType(Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.SuspendLayout()
    CType(Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Vw_Consulta_Grupos_Materias_MaestrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator
    '
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.AddNewItem = Nothing
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.BindingSource = Me.Vw_Consulta_Grupos_Materias_MaestrosBindingSource
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.DeleteItem = Nothing
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar})
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.Location = New System.Drawing.Point(0, 0)
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.Name = "Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator"
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.Size = New System.Drawing.Size(770, 39)
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.TabIndex = 0
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.Text = "BindingNavigator1"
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
    'Vw_Consulta_Grupos_Materias_MaestrosUltraGrid
    '
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DataSource = Me.Vw_Consulta_Grupos_Materias_MaestrosBindingSource
    UltraGridColumn1.Header.VisiblePosition = 0
    UltraGridColumn1.Hidden = True
    UltraGridColumn2.Header.VisiblePosition = 2
    UltraGridColumn2.Hidden = True
    UltraGridColumn3.Header.VisiblePosition = 3
    UltraGridColumn3.Hidden = True
    UltraGridColumn4.Header.Caption = "Grupo"
    UltraGridColumn4.Header.VisiblePosition = 4
    UltraGridColumn4.Width = 252
    UltraGridColumn5.Header.VisiblePosition = 5
    UltraGridColumn5.Hidden = True
    UltraGridColumn6.Header.Caption = "Sección"
    UltraGridColumn6.Header.VisiblePosition = 6
    UltraGridColumn7.Header.Caption = "Materia"
    UltraGridColumn7.Header.VisiblePosition = 7
    UltraGridColumn7.Width = 260
    UltraGridColumn8.Header.VisiblePosition = 8
    UltraGridColumn8.Hidden = True
    UltraGridColumn9.Header.VisiblePosition = 9
    UltraGridColumn9.Hidden = True
    UltraGridColumn10.Header.Caption = "Ciclo"
    UltraGridColumn10.Header.VisiblePosition = 1
    UltraGridColumn11.Header.VisiblePosition = 10
    UltraGridColumn11.Hidden = True
    UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.Location = New System.Drawing.Point(0, 39)
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.Name = "Vw_Consulta_Grupos_Materias_MaestrosUltraGrid"
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.Size = New System.Drawing.Size(770, 299)
    Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.TabIndex = 1
    '
    'Vw_Consulta_Grupos_Materias_MaestrosBindingSource
    '
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingSource.DataMember = "Vw_Consulta_Grupos_Materias_Maestros"
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingSource.DataSource = Me.ConsultasDS
    '
    'ConsultasDS
    '
    Me.ConsultasDS.DataSetName = "consultasDS"
    Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'Vw_Consulta_Grupos_Materias_MaestrosTableAdapter
    '
    Me.Vw_Consulta_Grupos_Materias_MaestrosTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManager
    '
    Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManager.Connection = Nothing
    Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    '
    'frmUsuariosMaterias
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(770, 338)
    Me.Controls.Add(Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid)
    Me.Controls.Add(Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator)
    Me.Name = "frmUsuariosMaterias"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "USUARIOS/MATERIAS"
    CType(Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.ResumeLayout(False)
    Me.Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator.PerformLayout()
    CType(Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Vw_Consulta_Grupos_Materias_MaestrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents ConsultasDS As garsaza.consultasDS
  Friend WithEvents Vw_Consulta_Grupos_Materias_MaestrosBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents Vw_Consulta_Grupos_Materias_MaestrosTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_MaestrosTableAdapter
  Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
  Friend WithEvents Vw_Consulta_Grupos_Materias_MaestrosBindingNavigator As System.Windows.Forms.BindingNavigator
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
  Friend WithEvents Vw_Consulta_Grupos_Materias_MaestrosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
