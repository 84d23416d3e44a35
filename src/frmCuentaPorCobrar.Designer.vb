<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCuentaPorCobrar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCuentaPorCobrar))
        Dim Vw_Consulta_Cuenta_Por_Cobrar_band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Cuenta_Por_Cobrar", -1)
        Dim cuenta_por_cobrar_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuenta_por_cobrar_id")
        Dim inscripcion_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("inscripcion_id")
        Dim alumno_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_id")
        Dim cod_alumno As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cod_alumno")
        Dim Alumno_Nombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alumno_Nombre")
        Dim grupo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim grupo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim ciclo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
        Dim concepto_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_dsc")
        Dim concepto_caja As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_caja")
        Dim monto As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("monto")
        Dim fecha_inicio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_inicio")
        Dim fecha_vencimiento As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_vencimiento")
        Dim familia_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("familia_id")
        Dim cod_fam As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cod_fam")
        Dim estatus_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim estatus_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim observaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("observaciones")
        Dim usuario As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("usuario")
        Dim concepto_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_id")
        Dim ciclo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim fecha_pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_pago")
        Dim documento_pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("documento_pago")
        Dim numero_documento As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("numero_documento")
        Dim Recibo_Factura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo_Factura")
        Dim serie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("serie")
        Dim Cajero As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cajero")
        Dim Cajero1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cajero1")
        Dim Tipo_Doc_Pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Doc_Pago")
        Dim transaccion_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("transaccion_id")
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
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
        Me.btnPagar = New System.Windows.Forms.ToolStripButton()
        Me.btnExportarExcel = New System.Windows.Forms.ToolStripButton()
        Me.btnImprimirEstadosDeCuenta = New System.Windows.Forms.ToolStripButton()
        Me.btnGenerarCuentaPorCobrar = New System.Windows.Forms.ToolStripButton()
        Me.btnFiltros = New System.Windows.Forms.ToolStripButton()
        Me.btnActualizaDocumentoValido = New System.Windows.Forms.ToolStripButton()
        Me.btnArchivoBanco = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.Vw_Consulta_Cuenta_Por_CobrarTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Cuenta_Por_CobrarTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        Me.btnMoras = New System.Windows.Forms.ToolStripButton()
        CType(Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Cuenta_Por_CobrarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Cuenta_Por_CobrarBindingNavigator
        '
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.BindingSource = Me.Vw_Consulta_Cuenta_Por_CobrarBindingSource
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnPagar, Me.btnExportarExcel, Me.btnImprimirEstadosDeCuenta, Me.btnGenerarCuentaPorCobrar, Me.btnFiltros, Me.btnActualizaDocumentoValido, Me.btnArchivoBanco, Me.btnMoras})
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.Name = "Vw_Consulta_Cuenta_Por_CobrarBindingNavigator"
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.Size = New System.Drawing.Size(1243, 39)
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.Text = "BindingNavigator1"
        '
        'Vw_Consulta_Cuenta_Por_CobrarBindingSource
        '
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingSource.DataMember = "Vw_Consulta_Cuenta_Por_Cobrar"
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.EnforceConstraints = False
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'btnPagar
        '
        Me.btnPagar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPagar.Image = CType(resources.GetObject("btnPagar.Image"), System.Drawing.Image)
        Me.btnPagar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPagar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPagar.Name = "btnPagar"
        Me.btnPagar.Size = New System.Drawing.Size(36, 36)
        Me.btnPagar.Text = "Pagar Cargo"
        Me.btnPagar.Visible = False
        '
        'btnExportarExcel
        '
        Me.btnExportarExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportarExcel.Image = CType(resources.GetObject("btnExportarExcel.Image"), System.Drawing.Image)
        Me.btnExportarExcel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportarExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportarExcel.Name = "btnExportarExcel"
        Me.btnExportarExcel.Size = New System.Drawing.Size(36, 36)
        Me.btnExportarExcel.Text = "Exportar a Excel"
        '
        'btnImprimirEstadosDeCuenta
        '
        Me.btnImprimirEstadosDeCuenta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnImprimirEstadosDeCuenta.Image = CType(resources.GetObject("btnImprimirEstadosDeCuenta.Image"), System.Drawing.Image)
        Me.btnImprimirEstadosDeCuenta.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnImprimirEstadosDeCuenta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnImprimirEstadosDeCuenta.Name = "btnImprimirEstadosDeCuenta"
        Me.btnImprimirEstadosDeCuenta.Size = New System.Drawing.Size(36, 36)
        Me.btnImprimirEstadosDeCuenta.Text = "Imprimir Estados de Cuenta"
        '
        'btnGenerarCuentaPorCobrar
        '
        Me.btnGenerarCuentaPorCobrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGenerarCuentaPorCobrar.Image = CType(resources.GetObject("btnGenerarCuentaPorCobrar.Image"), System.Drawing.Image)
        Me.btnGenerarCuentaPorCobrar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnGenerarCuentaPorCobrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGenerarCuentaPorCobrar.Name = "btnGenerarCuentaPorCobrar"
        Me.btnGenerarCuentaPorCobrar.Size = New System.Drawing.Size(36, 36)
        Me.btnGenerarCuentaPorCobrar.Text = "Generar Cuenta por Cobrar"
        '
        'btnFiltros
        '
        Me.btnFiltros.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFiltros.Image = CType(resources.GetObject("btnFiltros.Image"), System.Drawing.Image)
        Me.btnFiltros.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnFiltros.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFiltros.Name = "btnFiltros"
        Me.btnFiltros.Size = New System.Drawing.Size(36, 36)
        Me.btnFiltros.Text = "Activar Filtros"
        '
        'btnActualizaDocumentoValido
        '
        Me.btnActualizaDocumentoValido.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnActualizaDocumentoValido.Image = CType(resources.GetObject("btnActualizaDocumentoValido.Image"), System.Drawing.Image)
        Me.btnActualizaDocumentoValido.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnActualizaDocumentoValido.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnActualizaDocumentoValido.Name = "btnActualizaDocumentoValido"
        Me.btnActualizaDocumentoValido.Size = New System.Drawing.Size(36, 36)
        Me.btnActualizaDocumentoValido.Text = "Actualiza Documento Válido"
        '
        'btnArchivoBanco
        '
        Me.btnArchivoBanco.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnArchivoBanco.Image = CType(resources.GetObject("btnArchivoBanco.Image"), System.Drawing.Image)
        Me.btnArchivoBanco.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnArchivoBanco.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnArchivoBanco.Name = "btnArchivoBanco"
        Me.btnArchivoBanco.Size = New System.Drawing.Size(36, 36)
        Me.btnArchivoBanco.Text = "Archivo Banco"
        '
        'Vw_Consulta_Cuenta_Por_CobrarUltraGrid
        '
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DataSource = Me.Vw_Consulta_Cuenta_Por_CobrarBindingSource
        cuenta_por_cobrar_id.Header.Caption = "CxC ID"
        cuenta_por_cobrar_id.Header.VisiblePosition = 1
        inscripcion_id.Header.VisiblePosition = 2
        inscripcion_id.Hidden = True
        alumno_id.Header.Caption = "ID Alumno"
        alumno_id.Header.VisiblePosition = 3
        alumno_id.Hidden = True
        cod_alumno.Header.Caption = "Código Alterno"
        cod_alumno.Header.VisiblePosition = 4
        cod_alumno.Hidden = True
        Alumno_Nombre.Header.Caption = "Alumno"
        Alumno_Nombre.Header.VisiblePosition = 6
        Alumno_Nombre.Width = 296
        grupo_id.Header.VisiblePosition = 7
        grupo_id.Hidden = True
        grupo_dsc.Header.Caption = "Grupo"
        grupo_dsc.Header.VisiblePosition = 8
        ciclo_dsc.Header.Caption = "Ciclo"
        ciclo_dsc.Header.VisiblePosition = 0
        concepto_dsc.Header.Caption = "Concepto"
        concepto_dsc.Header.VisiblePosition = 9
        concepto_dsc.Width = 247
        concepto_caja.Header.VisiblePosition = 10
        concepto_caja.Hidden = True
        monto.Header.Caption = "Monto"
        monto.Header.VisiblePosition = 11
        fecha_inicio.Header.Caption = "Fecha Inicio"
        fecha_inicio.Header.VisiblePosition = 12
        fecha_vencimiento.Header.Caption = "Fecha Vencimiento"
        fecha_vencimiento.Header.VisiblePosition = 13
        familia_id.Header.Caption = "ID Familia"
        familia_id.Header.VisiblePosition = 14
        familia_id.Hidden = True
        cod_fam.Header.Caption = "Código Familia"
        cod_fam.Header.VisiblePosition = 5
        estatus_id.Header.VisiblePosition = 15
        estatus_id.Hidden = True
        estatus_dsc.Header.Caption = "Estatus"
        estatus_dsc.Header.VisiblePosition = 16
        observaciones.Header.VisiblePosition = 17
        observaciones.Hidden = True
        usuario.Header.Caption = "Usuario"
        usuario.Header.VisiblePosition = 18
        concepto_id.Header.VisiblePosition = 19
        concepto_id.Hidden = True
        ciclo_id.Header.VisiblePosition = 20
        ciclo_id.Hidden = True
        fecha_pago.Header.Caption = "Fecha Pago"
        fecha_pago.Header.VisiblePosition = 28
        documento_pago.Header.Caption = "Documento Pago"
        documento_pago.Header.VisiblePosition = 21
        documento_pago.Hidden = True
        numero_documento.Header.Caption = "Documento válido"
        numero_documento.Header.VisiblePosition = 22
        Recibo_Factura.Header.Caption = "#Documento"
        Recibo_Factura.Header.VisiblePosition = 24
        serie.Header.Caption = "Serie"
        serie.Header.VisiblePosition = 25
        serie.Width = 47
        Cajero.Header.VisiblePosition = 26
        Cajero.Hidden = True
        Cajero.Width = 76
        Cajero1.Header.VisiblePosition = 27
        Tipo_Doc_Pago.Header.Caption = "Tipo Doc"
        Tipo_Doc_Pago.Header.VisiblePosition = 23
        Tipo_Doc_Pago.Width = 68
        transaccion_id.Header.VisiblePosition = 29
        transaccion_id.Hidden = True
        Vw_Consulta_Cuenta_Por_Cobrar_band0.Columns.AddRange(New Object() {cuenta_por_cobrar_id, inscripcion_id, alumno_id, cod_alumno, Alumno_Nombre, grupo_id, grupo_dsc, ciclo_dsc, concepto_dsc, concepto_caja, monto, fecha_inicio, fecha_vencimiento, familia_id, cod_fam, estatus_id, estatus_dsc, observaciones, usuario, concepto_id, ciclo_id, fecha_pago, documento_pago, numero_documento, Recibo_Factura, serie, Cajero, Cajero1, Tipo_Doc_Pago, transaccion_id})
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DisplayLayout.BandsSerializer.Add(Vw_Consulta_Cuenta_Por_Cobrar_band0)
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.Name = "Vw_Consulta_Cuenta_Por_CobrarUltraGrid"
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.Size = New System.Drawing.Size(1243, 434)
        Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.TabIndex = 1
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(670, 10)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 2
        Me.lblId.Visible = False
        '
        'Vw_Consulta_Cuenta_Por_CobrarTableAdapter
        '
        Me.Vw_Consulta_Cuenta_Por_CobrarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'btnMoras
        '
        Me.btnMoras.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnMoras.Image = CType(resources.GetObject("btnMoras.Image"), System.Drawing.Image)
        Me.btnMoras.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnMoras.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnMoras.Name = "btnMoras"
        Me.btnMoras.Size = New System.Drawing.Size(36, 36)
        Me.btnMoras.Text = "Moras"
        '
        'frmCuentaPorCobrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1243, 473)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator)
        Me.Name = "frmCuentaPorCobrar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CUENTA POR COBRAR"
        CType(Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Cuenta_Por_CobrarBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Cuenta_Por_CobrarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_Cuenta_Por_CobrarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Cuenta_Por_CobrarTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Cuenta_Por_CobrarTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Cuenta_Por_CobrarBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Vw_Consulta_Cuenta_Por_CobrarUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnPagar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents btnImprimirEstadosDeCuenta As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnGenerarCuentaPorCobrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnFiltros As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnActualizaDocumentoValido As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnArchivoBanco As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnMoras As System.Windows.Forms.ToolStripButton
End Class
