<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCentrosMedicos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCentrosMedicos))
        Dim Centros_MedicosUltraGrid_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Centros_Medicos", -1)
        Dim centro_medico_id_Column_centro_medico As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("centro_medico_id")
        Dim centro_medico_dsc_Column_centro_medico As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("centro_medico_dsc")
        Dim predeterminado_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("predeterminado")
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.Centros_MedicosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Centros_MedicosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.Centros_MedicosTableAdapter()
        Me.TableAdapterManager = New garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager()
        Me.Centros_MedicosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Centros_MedicosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Centros_MedicosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Centros_MedicosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Centros_MedicosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Centros_MedicosBindingNavigator.SuspendLayout()
        CType(Me.Centros_MedicosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Centros_MedicosBindingSource
        '
        Me.Centros_MedicosBindingSource.DataMember = "Centros_Medicos"
        Me.Centros_MedicosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'Centros_MedicosTableAdapter
        '
        Me.Centros_MedicosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Aspectos_EvaluacionTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Centros_MedicosTableAdapter = Me.Centros_MedicosTableAdapter
        Me.TableAdapterManager.CiclosTableAdapter = Nothing
        Me.TableAdapterManager.ColegiosTableAdapter = Nothing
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
        'Centros_MedicosBindingNavigator
        '
        Me.Centros_MedicosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Centros_MedicosBindingNavigator.BindingSource = Me.Centros_MedicosBindingSource
        Me.Centros_MedicosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Centros_MedicosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Centros_MedicosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Centros_MedicosBindingNavigatorSaveItem})
        Me.Centros_MedicosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Centros_MedicosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Centros_MedicosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Centros_MedicosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Centros_MedicosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Centros_MedicosBindingNavigator.Name = "Centros_MedicosBindingNavigator"
        Me.Centros_MedicosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Centros_MedicosBindingNavigator.Size = New System.Drawing.Size(605, 39)
        Me.Centros_MedicosBindingNavigator.TabIndex = 0
        Me.Centros_MedicosBindingNavigator.Text = "BindingNavigator1"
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
        'Centros_MedicosBindingNavigatorSaveItem
        '
        Me.Centros_MedicosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Centros_MedicosBindingNavigatorSaveItem.Image = CType(resources.GetObject("Centros_MedicosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Centros_MedicosBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Centros_MedicosBindingNavigatorSaveItem.Name = "Centros_MedicosBindingNavigatorSaveItem"
        Me.Centros_MedicosBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.Centros_MedicosBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Centros_MedicosUltraGrid
        '
        Me.Centros_MedicosUltraGrid.DataSource = Me.Centros_MedicosBindingSource
        centro_medico_id_Column_centro_medico.Header.Caption = "Código"
        centro_medico_id_Column_centro_medico.Header.VisiblePosition = 0
        centro_medico_id_Column_centro_medico.Hidden = True
        centro_medico_id_Column_centro_medico.Width = 77
        centro_medico_dsc_Column_centro_medico.Header.Caption = "Nombre"
        centro_medico_dsc_Column_centro_medico.Header.VisiblePosition = 1
        centro_medico_dsc_Column_centro_medico.Width = 213
        predeterminado_Column.Header.Caption = "Predeterminado"
        predeterminado_Column.Header.VisiblePosition = 2
        Centros_MedicosUltraGrid_DisplayLayout_Band0.Columns.AddRange(New Object() {centro_medico_id_Column_centro_medico, centro_medico_dsc_Column_centro_medico, predeterminado_Column})
        Me.Centros_MedicosUltraGrid.DisplayLayout.BandsSerializer.Add(Centros_MedicosUltraGrid_DisplayLayout_Band0)
        Me.Centros_MedicosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Centros_MedicosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Centros_MedicosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Centros_MedicosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Centros_MedicosUltraGrid.Name = "Centros_MedicosUltraGrid"
        Me.Centros_MedicosUltraGrid.Size = New System.Drawing.Size(605, 324)
        Me.Centros_MedicosUltraGrid.TabIndex = 1
        '
        'frmCentrosMedicos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 363)
        Me.Controls.Add(Me.Centros_MedicosUltraGrid)
        Me.Controls.Add(Me.Centros_MedicosBindingNavigator)
        Me.Name = "frmCentrosMedicos"
        Me.Text = "Centros Médicos"
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Centros_MedicosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Centros_MedicosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Centros_MedicosBindingNavigator.ResumeLayout(False)
        Me.Centros_MedicosBindingNavigator.PerformLayout()
        CType(Me.Centros_MedicosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents Centros_MedicosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Centros_MedicosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.Centros_MedicosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager
    Friend WithEvents Centros_MedicosBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Centros_MedicosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Centros_MedicosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
