<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAspectosEvaluacion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAspectosEvaluacion))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Aspectos_Evaluacion", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_dsc")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo")
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.Aspectos_EvaluacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Aspectos_EvaluacionTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.Aspectos_EvaluacionTableAdapter()
        Me.TableAdapterManager = New garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager()
        Me.Aspectos_EvaluacionBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Aspectos_EvaluacionBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Aspectos_EvaluacionUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Aspectos_EvaluacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Aspectos_EvaluacionBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Aspectos_EvaluacionBindingNavigator.SuspendLayout()
        CType(Me.Aspectos_EvaluacionUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Aspectos_EvaluacionBindingSource
        '
        Me.Aspectos_EvaluacionBindingSource.DataMember = "Aspectos_Evaluacion"
        Me.Aspectos_EvaluacionBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'Aspectos_EvaluacionTableAdapter
        '
        Me.Aspectos_EvaluacionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Aspectos_EvaluacionTableAdapter = Me.Aspectos_EvaluacionTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Centros_MedicosTableAdapter = Nothing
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
        'Aspectos_EvaluacionBindingNavigator
        '
        Me.Aspectos_EvaluacionBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Aspectos_EvaluacionBindingNavigator.BindingSource = Me.Aspectos_EvaluacionBindingSource
        Me.Aspectos_EvaluacionBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Aspectos_EvaluacionBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Aspectos_EvaluacionBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Aspectos_EvaluacionBindingNavigatorSaveItem})
        Me.Aspectos_EvaluacionBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Aspectos_EvaluacionBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Aspectos_EvaluacionBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Aspectos_EvaluacionBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Aspectos_EvaluacionBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Aspectos_EvaluacionBindingNavigator.Name = "Aspectos_EvaluacionBindingNavigator"
        Me.Aspectos_EvaluacionBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Aspectos_EvaluacionBindingNavigator.Size = New System.Drawing.Size(661, 39)
        Me.Aspectos_EvaluacionBindingNavigator.TabIndex = 0
        Me.Aspectos_EvaluacionBindingNavigator.Text = "BindingNavigator1"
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
        'Aspectos_EvaluacionBindingNavigatorSaveItem
        '
        Me.Aspectos_EvaluacionBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aspectos_EvaluacionBindingNavigatorSaveItem.Image = CType(resources.GetObject("Aspectos_EvaluacionBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Aspectos_EvaluacionBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Aspectos_EvaluacionBindingNavigatorSaveItem.Name = "Aspectos_EvaluacionBindingNavigatorSaveItem"
        Me.Aspectos_EvaluacionBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.Aspectos_EvaluacionBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Aspectos_EvaluacionUltraGrid
        '
        Me.Aspectos_EvaluacionUltraGrid.DataSource = Me.Aspectos_EvaluacionBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Aspecto"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 261
        UltraGridColumn3.Header.Caption = "Tag"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 214
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.Aspectos_EvaluacionUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Aspectos_EvaluacionUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Aspectos_EvaluacionUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Aspectos_EvaluacionUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aspectos_EvaluacionUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Aspectos_EvaluacionUltraGrid.Name = "Aspectos_EvaluacionUltraGrid"
        Me.Aspectos_EvaluacionUltraGrid.Size = New System.Drawing.Size(661, 399)
        Me.Aspectos_EvaluacionUltraGrid.TabIndex = 1
        Me.Aspectos_EvaluacionUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'frmAspectosEvaluacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 438)
        Me.Controls.Add(Me.Aspectos_EvaluacionUltraGrid)
        Me.Controls.Add(Me.Aspectos_EvaluacionBindingNavigator)
        Me.KeyPreview = True
        Me.Name = "frmAspectosEvaluacion"
        Me.Text = "ASPECTOS DE EVALUACIÓN"
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Aspectos_EvaluacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Aspectos_EvaluacionBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Aspectos_EvaluacionBindingNavigator.ResumeLayout(False)
        Me.Aspectos_EvaluacionBindingNavigator.PerformLayout()
        CType(Me.Aspectos_EvaluacionUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents Aspectos_EvaluacionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Aspectos_EvaluacionTableAdapter As garsaza.configuracionGeneralDSTableAdapters.Aspectos_EvaluacionTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager
    Friend WithEvents Aspectos_EvaluacionBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Aspectos_EvaluacionBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Aspectos_EvaluacionUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
