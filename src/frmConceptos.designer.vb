<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConceptos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConceptos))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Conceptos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_id")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_dsc")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_caja")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sujeto_mora")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("emite_documento")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_id", -1, "ListaEmpresas")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_doc_id", -1, "ListaTiposDocumentos")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Empresas", -1)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_id")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_dsc")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_nit")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("empresa_direccion")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Tipo_Documentos", -1)
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_doc_id")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_doc_dsc")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("operacion")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.ConceptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConceptosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter()
        Me.TableAdapterManager = New garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager()
        Me.ConceptosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ConceptosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ConceptosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ListaEmpresas = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.EmpresasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmpresasTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.EmpresasTableAdapter()
        Me.ListaTiposDocumentos = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.TipoDocumentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tipo_DocumentosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.Tipo_DocumentosTableAdapter()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConceptosBindingNavigator.SuspendLayout()
        CType(Me.ConceptosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaTiposDocumentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocumentosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConceptosBindingSource
        '
        Me.ConceptosBindingSource.DataMember = "Conceptos"
        Me.ConceptosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConceptosTableAdapter
        '
        Me.ConceptosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Aspectos_EvaluacionTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Centros_MedicosTableAdapter = Nothing
        Me.TableAdapterManager.CiclosTableAdapter = Nothing
        Me.TableAdapterManager.ColegiosTableAdapter = Nothing
        Me.TableAdapterManager.ConceptosTableAdapter = Me.ConceptosTableAdapter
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
        'ConceptosBindingNavigator
        '
        Me.ConceptosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ConceptosBindingNavigator.BindingSource = Me.ConceptosBindingSource
        Me.ConceptosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ConceptosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ConceptosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ConceptosBindingNavigatorSaveItem})
        Me.ConceptosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ConceptosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ConceptosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ConceptosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ConceptosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ConceptosBindingNavigator.Name = "ConceptosBindingNavigator"
        Me.ConceptosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ConceptosBindingNavigator.Size = New System.Drawing.Size(1079, 39)
        Me.ConceptosBindingNavigator.TabIndex = 0
        Me.ConceptosBindingNavigator.Text = "BindingNavigator1"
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
        'ConceptosBindingNavigatorSaveItem
        '
        Me.ConceptosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ConceptosBindingNavigatorSaveItem.Image = CType(resources.GetObject("ConceptosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ConceptosBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ConceptosBindingNavigatorSaveItem.Name = "ConceptosBindingNavigatorSaveItem"
        Me.ConceptosBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.ConceptosBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ConceptosUltraGrid
        '
        Me.ConceptosUltraGrid.DataSource = Me.ConceptosBindingSource
        UltraGridColumn1.Header.Caption = "Código"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn15.Header.Caption = "Concepto"
        UltraGridColumn15.Header.VisiblePosition = 1
        UltraGridColumn15.Width = 222
        UltraGridColumn16.Header.Caption = "Descripción Caja"
        UltraGridColumn16.Header.VisiblePosition = 2
        UltraGridColumn16.Width = 233
        UltraGridColumn17.Header.Caption = "Sujeto a Mora"
        UltraGridColumn17.Header.VisiblePosition = 3
        UltraGridColumn18.Header.Caption = "Emite Documento"
        UltraGridColumn18.Header.VisiblePosition = 4
        UltraGridColumn19.Header.Caption = "Empresa"
        UltraGridColumn19.Header.VisiblePosition = 5
        UltraGridColumn19.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridColumn19.Width = 127
        UltraGridColumn20.Header.Caption = "Tipo Documento"
        UltraGridColumn20.Header.VisiblePosition = 6
        UltraGridColumn20.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        UltraGridColumn20.Width = 157
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20})
        Me.ConceptosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ConceptosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.ConceptosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.ConceptosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConceptosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.ConceptosUltraGrid.Name = "ConceptosUltraGrid"
        Me.ConceptosUltraGrid.Size = New System.Drawing.Size(1079, 453)
        Me.ConceptosUltraGrid.TabIndex = 1
        Me.ConceptosUltraGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        '
        'ListaEmpresas
        '
        Me.ListaEmpresas.DataSource = Me.EmpresasBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaEmpresas.DisplayLayout.Appearance = Appearance1
        UltraGridColumn21.Header.Caption = "Código"
        UltraGridColumn21.Header.VisiblePosition = 0
        UltraGridColumn21.Width = 89
        UltraGridColumn22.Header.Caption = "Nombre"
        UltraGridColumn22.Header.VisiblePosition = 1
        UltraGridColumn22.Width = 256
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22, UltraGridColumn2, UltraGridColumn3})
        Me.ListaEmpresas.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ListaEmpresas.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaEmpresas.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEmpresas.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEmpresas.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.ListaEmpresas.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaEmpresas.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.ListaEmpresas.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaEmpresas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaEmpresas.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance8.BackColor = System.Drawing.SystemColors.Highlight
        Appearance8.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaEmpresas.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.ListaEmpresas.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaEmpresas.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEmpresas.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Appearance11.TextTrimming = Infragistics.Win.TextTrimming.Character
        Me.ListaEmpresas.DisplayLayout.Override.CellAppearance = Appearance11
        Me.ListaEmpresas.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaEmpresas.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaEmpresas.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        Appearance2.TextHAlignAsString = "Left"
        Me.ListaEmpresas.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.ListaEmpresas.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaEmpresas.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.ListaEmpresas.DisplayLayout.Override.RowAppearance = Appearance12
        Me.ListaEmpresas.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaEmpresas.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.ListaEmpresas.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaEmpresas.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaEmpresas.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaEmpresas.DisplayMember = "empresa_dsc"
        Me.ListaEmpresas.Location = New System.Drawing.Point(31, 111)
        Me.ListaEmpresas.Name = "ListaEmpresas"
        Me.ListaEmpresas.Size = New System.Drawing.Size(364, 111)
        Me.ListaEmpresas.TabIndex = 2
        Me.ListaEmpresas.Text = "UltraDropDown1"
        Me.ListaEmpresas.ValueMember = "empresa_id"
        Me.ListaEmpresas.Visible = False
        '
        'EmpresasBindingSource
        '
        Me.EmpresasBindingSource.DataMember = "Empresas"
        Me.EmpresasBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'EmpresasTableAdapter
        '
        Me.EmpresasTableAdapter.ClearBeforeFill = True
        '
        'ListaTiposDocumentos
        '
        Me.ListaTiposDocumentos.DataSource = Me.TipoDocumentosBindingSource
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListaTiposDocumentos.DisplayLayout.Appearance = Appearance14
        UltraGridColumn23.Header.Caption = "Código"
        UltraGridColumn23.Header.VisiblePosition = 0
        UltraGridColumn24.Header.Caption = "Descripción"
        UltraGridColumn24.Header.VisiblePosition = 1
        UltraGridColumn24.Width = 192
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn23, UltraGridColumn24, UltraGridColumn4})
        Me.ListaTiposDocumentos.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ListaTiposDocumentos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListaTiposDocumentos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaTiposDocumentos.DisplayLayout.GroupByBox.Appearance = Appearance15
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaTiposDocumentos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.ListaTiposDocumentos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ListaTiposDocumentos.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.ListaTiposDocumentos.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaTiposDocumentos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListaTiposDocumentos.DisplayLayout.Override.ActiveCellAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.SystemColors.Highlight
        Appearance19.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListaTiposDocumentos.DisplayLayout.Override.ActiveRowAppearance = Appearance19
        Me.ListaTiposDocumentos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListaTiposDocumentos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Me.ListaTiposDocumentos.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.Character
        Me.ListaTiposDocumentos.DisplayLayout.Override.CellAppearance = Appearance22
        Me.ListaTiposDocumentos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ListaTiposDocumentos.DisplayLayout.Override.CellPadding = 0
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.ListaTiposDocumentos.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        Appearance3.TextHAlignAsString = "Left"
        Me.ListaTiposDocumentos.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ListaTiposDocumentos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ListaTiposDocumentos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.ListaTiposDocumentos.DisplayLayout.Override.RowAppearance = Appearance23
        Me.ListaTiposDocumentos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ListaTiposDocumentos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.ListaTiposDocumentos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ListaTiposDocumentos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ListaTiposDocumentos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ListaTiposDocumentos.DisplayMember = "tipo_doc_dsc"
        Me.ListaTiposDocumentos.Location = New System.Drawing.Point(469, 164)
        Me.ListaTiposDocumentos.Name = "ListaTiposDocumentos"
        Me.ListaTiposDocumentos.Size = New System.Drawing.Size(311, 103)
        Me.ListaTiposDocumentos.TabIndex = 3
        Me.ListaTiposDocumentos.Text = "UltraDropDown1"
        Me.ListaTiposDocumentos.ValueMember = "tipo_doc_id"
        Me.ListaTiposDocumentos.Visible = False
        '
        'TipoDocumentosBindingSource
        '
        Me.TipoDocumentosBindingSource.DataMember = "Tipo_Documentos"
        Me.TipoDocumentosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'Tipo_DocumentosTableAdapter
        '
        Me.Tipo_DocumentosTableAdapter.ClearBeforeFill = True
        '
        'frmConceptos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1079, 492)
        Me.Controls.Add(Me.ConceptosUltraGrid)
        Me.Controls.Add(Me.ListaTiposDocumentos)
        Me.Controls.Add(Me.ListaEmpresas)
        Me.Controls.Add(Me.ConceptosBindingNavigator)
        Me.Name = "frmConceptos"
        Me.Text = "Conceptos"
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConceptosBindingNavigator.ResumeLayout(False)
        Me.ConceptosBindingNavigator.PerformLayout()
        CType(Me.ConceptosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaTiposDocumentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocumentosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents ConceptosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConceptosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.configuracionGeneralDSTableAdapters.TableAdapterManager
    Friend WithEvents ConceptosBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ConceptosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ConceptosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ListaEmpresas As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents EmpresasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmpresasTableAdapter As garsaza.configuracionGeneralDSTableAdapters.EmpresasTableAdapter
    Friend WithEvents ListaTiposDocumentos As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents TipoDocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tipo_DocumentosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.Tipo_DocumentosTableAdapter
End Class
