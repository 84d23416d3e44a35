<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColegios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColegios))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Colegios", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("colegio_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("colegio_dsc")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("colegio_direccion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("colegio_telefonos")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("colegio_email")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("pct_mora")
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.ColegiosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ColegiosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ColegiosTableAdapter()
        Me.TableAdapterManager = New garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager()
        Me.ColegiosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.btnPeriodos = New System.Windows.Forms.ToolStripButton()
        Me.ColegiosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColegiosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColegiosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ColegiosBindingNavigator.SuspendLayout()
        CType(Me.ColegiosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ColegiosBindingSource
        '
        Me.ColegiosBindingSource.DataMember = "Colegios"
        Me.ColegiosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ColegiosTableAdapter
        '
        Me.ColegiosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Aspectos_EvaluacionTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Centros_MedicosTableAdapter = Nothing
        Me.TableAdapterManager.CiclosTableAdapter = Nothing
        Me.TableAdapterManager.ColegiosTableAdapter = Me.ColegiosTableAdapter
        Me.TableAdapterManager.ConceptosTableAdapter = Nothing
        Me.TableAdapterManager.Empresas_ResolucionesTableAdapter = Nothing
        Me.TableAdapterManager.EmpresasTableAdapter = Nothing
        Me.TableAdapterManager.EnfermedadesTableAdapter = Nothing
        Me.TableAdapterManager.EstatusTableAdapter = Nothing
        Me.TableAdapterManager.Grupos_MateriasTableAdapter = Nothing
        Me.TableAdapterManager.Grupos_Planes_PagoTableAdapter = Nothing
        Me.TableAdapterManager.GruposTableAdapter = Nothing
        Me.TableAdapterManager.IdiomasTableAdapter = Nothing
        Me.TableAdapterManager.MateriasTableAdapter = Nothing
        Me.TableAdapterManager.MedicamentosTableAdapter = Nothing
        Me.TableAdapterManager.Medios_PublicitariosTableAdapter = Nothing
        Me.TableAdapterManager.NacionalidadesTableAdapter = Nothing
        Me.TableAdapterManager.ProfesionesTableAdapter = Nothing
        Me.TableAdapterManager.RegionesTableAdapter = Nothing
        Me.TableAdapterManager.ReligionesTableAdapter = Nothing
        Me.TableAdapterManager.Servicios_EmergenciasTableAdapter = Nothing
        Me.TableAdapterManager.Tipo_DocumentosTableAdapter = Nothing
        Me.TableAdapterManager.Tipo_TransporteTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ColegiosBindingNavigator
        '
        Me.ColegiosBindingNavigator.AddNewItem = Nothing
        Me.ColegiosBindingNavigator.BindingSource = Me.ColegiosBindingSource
        Me.ColegiosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ColegiosBindingNavigator.DeleteItem = Nothing
        Me.ColegiosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnPeriodos})
        Me.ColegiosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ColegiosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ColegiosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ColegiosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ColegiosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ColegiosBindingNavigator.Name = "ColegiosBindingNavigator"
        Me.ColegiosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ColegiosBindingNavigator.Size = New System.Drawing.Size(839, 39)
        Me.ColegiosBindingNavigator.TabIndex = 0
        Me.ColegiosBindingNavigator.Text = "BindingNavigator1"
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
        Me.btnEliminar.Text = "Eliminar "
        '
        'btnPeriodos
        '
        Me.btnPeriodos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPeriodos.Image = CType(resources.GetObject("btnPeriodos.Image"), System.Drawing.Image)
        Me.btnPeriodos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPeriodos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPeriodos.Name = "btnPeriodos"
        Me.btnPeriodos.Size = New System.Drawing.Size(36, 36)
        Me.btnPeriodos.Text = "Períodos de Evaluación"
        '
        'ColegiosUltraGrid
        '
        Me.ColegiosUltraGrid.DataSource = Me.ColegiosBindingSource
        UltraGridColumn1.Header.Caption = "Código"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Nombre"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 246
        UltraGridColumn3.Header.Caption = "Dirección"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 232
        UltraGridColumn4.Header.Caption = "Teléfonos"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.Caption = "Email"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.Caption = "% Mora"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.ColegiosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ColegiosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ColegiosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ColegiosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ColegiosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ColegiosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.ColegiosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.ColegiosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ColegiosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.ColegiosUltraGrid.Name = "ColegiosUltraGrid"
        Me.ColegiosUltraGrid.Size = New System.Drawing.Size(839, 435)
        Me.ColegiosUltraGrid.TabIndex = 1
        Me.ColegiosUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        '
        'frmColegios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 474)
        Me.Controls.Add(Me.ColegiosUltraGrid)
        Me.Controls.Add(Me.ColegiosBindingNavigator)
        Me.Name = "frmColegios"
        Me.Text = "Colegios"
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColegiosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColegiosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ColegiosBindingNavigator.ResumeLayout(False)
        Me.ColegiosBindingNavigator.PerformLayout()
        CType(Me.ColegiosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents ColegiosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ColegiosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ColegiosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager
    Friend WithEvents ColegiosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColegiosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPeriodos As System.Windows.Forms.ToolStripButton
End Class
