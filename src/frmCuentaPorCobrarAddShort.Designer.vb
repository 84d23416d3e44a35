<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCuentaPorCobrarAddShort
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
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton3 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.btnBuscarGrupo = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarFamilia = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarAlumno = New Infragistics.Win.Misc.UltraButton()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaDocumentosValidos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.DocumentosValidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CobrosDS = New garsaza.cobrosDS()
        Me.txtDocumentoPago = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDocPago = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFechaPago = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaPago = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.ListaCiclos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.lblCiclo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCantidadCuotas = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblCantidadCuotas = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodFamilia = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtGrupoId = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFamilia = New Infragistics.Win.Misc.UltraLabel()
        Me.txtObservaciones = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblObservaciones = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFechaFin = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaFin = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaInicio = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.ListaEstatus = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.lblEstatus = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaAlumnos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.VwConsultaAlumnosInscripcionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.lblAlumno = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMonto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblPct1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaConceptos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.ConceptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblConcepto = New Infragistics.Win.Misc.UltraLabel()
        Me.EstatusTableAdapter = New garsaza.soporteDSTableAdapters.EstatusTableAdapter()
        Me.Vw_Consulta_Alumnos_InscripcionesTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Alumnos_InscripcionesTableAdapter()
        Me.ConceptosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter()
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.Documentos_ValidosTableAdapter = New garsaza.cobrosDSTableAdapters.Documentos_ValidosTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.ListaDocumentosValidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentosValidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CobrosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocumentoPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadCuotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrupoId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaAlumnos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwConsultaAlumnosInscripcionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaConceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarGrupo)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarFamilia)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarAlumno)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 306)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(478, 85)
        Me.cPanelAcciones.TabIndex = 17
        '
        'btnBuscarGrupo
        '
        Me.btnBuscarGrupo.Location = New System.Drawing.Point(331, 9)
        Me.btnBuscarGrupo.Name = "btnBuscarGrupo"
        Me.btnBuscarGrupo.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarGrupo.TabIndex = 22
        Me.btnBuscarGrupo.Text = "Grupos (F5)"
        '
        'btnBuscarFamilia
        '
        Me.btnBuscarFamilia.Location = New System.Drawing.Point(250, 9)
        Me.btnBuscarFamilia.Name = "btnBuscarFamilia"
        Me.btnBuscarFamilia.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarFamilia.TabIndex = 21
        Me.btnBuscarFamilia.Text = "Familias (F4)"
        '
        'btnBuscarAlumno
        '
        Me.btnBuscarAlumno.Location = New System.Drawing.Point(169, 9)
        Me.btnBuscarAlumno.Name = "btnBuscarAlumno"
        Me.btnBuscarAlumno.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarAlumno.TabIndex = 20
        Me.btnBuscarAlumno.Text = "Alumnos (F3)"
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(419, 35)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(419, 9)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Text = "lblAccion"
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(88, 9)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 19
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(7, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 18
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaDocumentosValidos)
        Me.cPanel.ClientArea.Controls.Add(Me.txtDocumentoPago)
        Me.cPanel.ClientArea.Controls.Add(Me.lblDocPago)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaPago)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaPago)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaCiclos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCiclo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtCantidadCuotas)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCantidadCuotas)
        Me.cPanel.ClientArea.Controls.Add(Me.txtCodFamilia)
        Me.cPanel.ClientArea.Controls.Add(Me.txtGrupoId)
        Me.cPanel.ClientArea.Controls.Add(Me.lblGrupo)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFamilia)
        Me.cPanel.ClientArea.Controls.Add(Me.txtObservaciones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblObservaciones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaFin)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaFin)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaInicio)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaInicio)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaEstatus)
        Me.cPanel.ClientArea.Controls.Add(Me.lblEstatus)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaAlumnos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblAlumno)
        Me.cPanel.ClientArea.Controls.Add(Me.txtMonto)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPct1)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaConceptos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblConcepto)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(478, 306)
        Me.cPanel.TabIndex = 0
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(236, 276)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(101, 23)
        Me.UltraLabel1.TabIndex = 68
        Me.UltraLabel1.Text = "Documento Válido:"
        Me.UltraLabel1.Visible = False
        '
        'ListaDocumentosValidos
        '
        Me.ListaDocumentosValidos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaDocumentosValidos.DataSource = Me.DocumentosValidosBindingSource
        Me.ListaDocumentosValidos.DisplayMember = "numero_documento"
        Me.ListaDocumentosValidos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaDocumentosValidos.Location = New System.Drawing.Point(339, 276)
        Me.ListaDocumentosValidos.Name = "ListaDocumentosValidos"
        Me.ListaDocumentosValidos.Size = New System.Drawing.Size(126, 21)
        Me.ListaDocumentosValidos.TabIndex = 67
        Me.ListaDocumentosValidos.ValueMember = "documento_id"
        Me.ListaDocumentosValidos.Visible = False
        '
        'DocumentosValidosBindingSource
        '
        Me.DocumentosValidosBindingSource.DataMember = "Documentos_Validos"
        Me.DocumentosValidosBindingSource.DataSource = Me.CobrosDS
        '
        'CobrosDS
        '
        Me.CobrosDS.DataSetName = "cobrosDS"
        Me.CobrosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtDocumentoPago
        '
        Me.txtDocumentoPago.Enabled = False
        Me.txtDocumentoPago.Location = New System.Drawing.Point(329, 216)
        Me.txtDocumentoPago.Name = "txtDocumentoPago"
        Me.txtDocumentoPago.Size = New System.Drawing.Size(132, 21)
        Me.txtDocumentoPago.TabIndex = 20
        Me.txtDocumentoPago.Visible = False
        '
        'lblDocPago
        '
        Me.lblDocPago.Location = New System.Drawing.Point(236, 216)
        Me.lblDocPago.Name = "lblDocPago"
        Me.lblDocPago.Size = New System.Drawing.Size(101, 23)
        Me.lblDocPago.TabIndex = 19
        Me.lblDocPago.Text = "Documento Pago:"
        Me.lblDocPago.Visible = False
        '
        'lblFechaPago
        '
        Me.lblFechaPago.Location = New System.Drawing.Point(11, 276)
        Me.lblFechaPago.Name = "lblFechaPago"
        Me.lblFechaPago.Size = New System.Drawing.Size(76, 23)
        Me.lblFechaPago.TabIndex = 17
        Me.lblFechaPago.Text = "Fecha Pago:"
        '
        'txtFechaPago
        '
        Me.txtFechaPago.DateButtons.Add(DateButton1)
        Me.txtFechaPago.Enabled = False
        Me.txtFechaPago.Location = New System.Drawing.Point(93, 276)
        Me.txtFechaPago.Name = "txtFechaPago"
        Me.txtFechaPago.NonAutoSizeHeight = 21
        Me.txtFechaPago.Size = New System.Drawing.Size(137, 21)
        Me.txtFechaPago.TabIndex = 18
        Me.txtFechaPago.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'ListaCiclos
        '
        Me.ListaCiclos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaCiclos.DataSource = Me.CiclosBindingSource
        Me.ListaCiclos.DisplayMember = "ciclo_dsc"
        Me.ListaCiclos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaCiclos.Location = New System.Drawing.Point(286, 12)
        Me.ListaCiclos.Name = "ListaCiclos"
        Me.ListaCiclos.Size = New System.Drawing.Size(179, 21)
        Me.ListaCiclos.TabIndex = 66
        Me.ListaCiclos.ValueMember = "ciclo_id"
        '
        'CiclosBindingSource
        '
        Me.CiclosBindingSource.DataMember = "Ciclos"
        Me.CiclosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblCiclo
        '
        Me.lblCiclo.Location = New System.Drawing.Point(250, 12)
        Me.lblCiclo.Name = "lblCiclo"
        Me.lblCiclo.Size = New System.Drawing.Size(51, 23)
        Me.lblCiclo.TabIndex = 64
        Me.lblCiclo.Text = "Ciclo"
        '
        'txtCantidadCuotas
        '
        Me.txtCantidadCuotas.Location = New System.Drawing.Point(312, 133)
        Me.txtCantidadCuotas.Name = "txtCantidadCuotas"
        Me.txtCantidadCuotas.Nullable = True
        Me.txtCantidadCuotas.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCantidadCuotas.Size = New System.Drawing.Size(94, 21)
        Me.txtCantidadCuotas.TabIndex = 8
        '
        'lblCantidadCuotas
        '
        Me.lblCantidadCuotas.Location = New System.Drawing.Point(205, 133)
        Me.lblCantidadCuotas.Name = "lblCantidadCuotas"
        Me.lblCantidadCuotas.Size = New System.Drawing.Size(120, 23)
        Me.lblCantidadCuotas.TabIndex = 7
        Me.lblCantidadCuotas.Text = "Cantidad de Cuotas:"
        '
        'txtCodFamilia
        '
        Me.txtCodFamilia.Enabled = False
        Me.txtCodFamilia.Location = New System.Drawing.Point(93, 44)
        Me.txtCodFamilia.Name = "txtCodFamilia"
        Me.txtCodFamilia.ReadOnly = True
        Me.txtCodFamilia.Size = New System.Drawing.Size(372, 21)
        Me.txtCodFamilia.TabIndex = 63
        '
        'txtGrupoId
        '
        Me.txtGrupoId.Enabled = False
        Me.txtGrupoId.Location = New System.Drawing.Point(93, 12)
        Me.txtGrupoId.Name = "txtGrupoId"
        Me.txtGrupoId.ReadOnly = True
        Me.txtGrupoId.Size = New System.Drawing.Size(137, 21)
        Me.txtGrupoId.TabIndex = 62
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(11, 12)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(51, 23)
        Me.lblGrupo.TabIndex = 16
        Me.lblGrupo.Text = "Grupo"
        '
        'lblFamilia
        '
        Me.lblFamilia.Location = New System.Drawing.Point(11, 44)
        Me.lblFamilia.Name = "lblFamilia"
        Me.lblFamilia.Size = New System.Drawing.Size(51, 23)
        Me.lblFamilia.TabIndex = 15
        Me.lblFamilia.Text = "Familia:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(93, 249)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(373, 21)
        Me.txtObservaciones.TabIndex = 16
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Location = New System.Drawing.Point(11, 249)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.Size = New System.Drawing.Size(90, 23)
        Me.lblObservaciones.TabIndex = 15
        Me.lblObservaciones.Text = "Observaciones:"
        '
        'lblFechaFin
        '
        Me.lblFechaFin.Location = New System.Drawing.Point(11, 220)
        Me.lblFechaFin.Name = "lblFechaFin"
        Me.lblFechaFin.Size = New System.Drawing.Size(59, 23)
        Me.lblFechaFin.TabIndex = 13
        Me.lblFechaFin.Text = "Al:"
        '
        'txtFechaFin
        '
        Me.txtFechaFin.DateButtons.Add(DateButton2)
        Me.txtFechaFin.Location = New System.Drawing.Point(93, 220)
        Me.txtFechaFin.Name = "txtFechaFin"
        Me.txtFechaFin.NonAutoSizeHeight = 21
        Me.txtFechaFin.Size = New System.Drawing.Size(137, 21)
        Me.txtFechaFin.TabIndex = 14
        Me.txtFechaFin.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'lblFechaInicio
        '
        Me.lblFechaInicio.Location = New System.Drawing.Point(11, 193)
        Me.lblFechaInicio.Name = "lblFechaInicio"
        Me.lblFechaInicio.Size = New System.Drawing.Size(59, 23)
        Me.lblFechaInicio.TabIndex = 11
        Me.lblFechaInicio.Text = "Del:"
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.DateButtons.Add(DateButton3)
        Me.txtFechaInicio.Location = New System.Drawing.Point(93, 193)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.NonAutoSizeHeight = 21
        Me.txtFechaInicio.Size = New System.Drawing.Size(137, 21)
        Me.txtFechaInicio.TabIndex = 12
        Me.txtFechaInicio.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'ListaEstatus
        '
        Me.ListaEstatus.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaEstatus.DataSource = Me.EstatusBindingSource
        Me.ListaEstatus.DisplayMember = "estatus_dsc"
        Me.ListaEstatus.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaEstatus.Location = New System.Drawing.Point(93, 163)
        Me.ListaEstatus.Name = "ListaEstatus"
        Me.ListaEstatus.Size = New System.Drawing.Size(137, 21)
        Me.ListaEstatus.TabIndex = 10
        Me.ListaEstatus.ValueMember = "estatus_id"
        '
        'EstatusBindingSource
        '
        Me.EstatusBindingSource.DataMember = "Estatus"
        Me.EstatusBindingSource.DataSource = Me.SoporteDS
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblEstatus
        '
        Me.lblEstatus.Location = New System.Drawing.Point(11, 163)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(51, 23)
        Me.lblEstatus.TabIndex = 9
        Me.lblEstatus.Text = "Estatus:"
        '
        'ListaAlumnos
        '
        Me.ListaAlumnos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaAlumnos.DataSource = Me.VwConsultaAlumnosInscripcionesBindingSource
        Me.ListaAlumnos.DisplayMember = "Nombre_Alumno"
        Me.ListaAlumnos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaAlumnos.Enabled = False
        Me.ListaAlumnos.Location = New System.Drawing.Point(93, 73)
        Me.ListaAlumnos.Name = "ListaAlumnos"
        Me.ListaAlumnos.ReadOnly = True
        Me.ListaAlumnos.Size = New System.Drawing.Size(372, 21)
        Me.ListaAlumnos.TabIndex = 2
        Me.ListaAlumnos.ValueMember = "inscripcion_id"
        '
        'VwConsultaAlumnosInscripcionesBindingSource
        '
        Me.VwConsultaAlumnosInscripcionesBindingSource.DataMember = "Vw_Consulta_Alumnos_Inscripciones"
        Me.VwConsultaAlumnosInscripcionesBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblAlumno
        '
        Me.lblAlumno.Location = New System.Drawing.Point(11, 73)
        Me.lblAlumno.Name = "lblAlumno"
        Me.lblAlumno.Size = New System.Drawing.Size(51, 23)
        Me.lblAlumno.TabIndex = 1
        Me.lblAlumno.Text = "Alumno:"
        '
        'txtMonto
        '
        Me.txtMonto.Location = New System.Drawing.Point(93, 133)
        Me.txtMonto.MaskInput = "{double:-9.2}"
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.Nullable = True
        Me.txtMonto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtMonto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMonto.Size = New System.Drawing.Size(94, 21)
        Me.txtMonto.TabIndex = 6
        '
        'lblPct1
        '
        Me.lblPct1.Location = New System.Drawing.Point(11, 133)
        Me.lblPct1.Name = "lblPct1"
        Me.lblPct1.Size = New System.Drawing.Size(51, 23)
        Me.lblPct1.TabIndex = 5
        Me.lblPct1.Text = "Monto:"
        '
        'ListaConceptos
        '
        Me.ListaConceptos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaConceptos.DataSource = Me.ConceptosBindingSource
        Me.ListaConceptos.DisplayMember = "concepto_dsc"
        Me.ListaConceptos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaConceptos.Location = New System.Drawing.Point(93, 103)
        Me.ListaConceptos.Name = "ListaConceptos"
        Me.ListaConceptos.Size = New System.Drawing.Size(372, 21)
        Me.ListaConceptos.TabIndex = 4
        Me.ListaConceptos.ValueMember = "concepto_id"
        '
        'ConceptosBindingSource
        '
        Me.ConceptosBindingSource.DataMember = "Conceptos"
        Me.ConceptosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'lblConcepto
        '
        Me.lblConcepto.Location = New System.Drawing.Point(11, 103)
        Me.lblConcepto.Name = "lblConcepto"
        Me.lblConcepto.Size = New System.Drawing.Size(59, 23)
        Me.lblConcepto.TabIndex = 3
        Me.lblConcepto.Text = "Concepto:"
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'Vw_Consulta_Alumnos_InscripcionesTableAdapter
        '
        Me.Vw_Consulta_Alumnos_InscripcionesTableAdapter.ClearBeforeFill = True
        '
        'ConceptosTableAdapter
        '
        Me.ConceptosTableAdapter.ClearBeforeFill = True
        '
        'CiclosTableAdapter
        '
        Me.CiclosTableAdapter.ClearBeforeFill = True
        '
        'Documentos_ValidosTableAdapter
        '
        Me.Documentos_ValidosTableAdapter.ClearBeforeFill = True
        '
        'frmCuentaPorCobrarAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(478, 391)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmCuentaPorCobrarAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CUENTAS POR COBRAR"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.ListaDocumentosValidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentosValidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CobrosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocumentoPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadCuotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrupoId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaAlumnos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwConsultaAlumnosInscripcionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaConceptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents txtMonto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblPct1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaConceptos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblConcepto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaAlumnos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblAlumno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstatusTableAdapter As garsaza.soporteDSTableAdapters.EstatusTableAdapter
    Friend WithEvents ListaEstatus As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblEstatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtObservaciones As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblObservaciones As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechaFin As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaFin As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaInicio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents VwConsultaAlumnosInscripcionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Alumnos_InscripcionesTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Alumnos_InscripcionesTableAdapter
    Friend WithEvents ConceptosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents ConceptosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter
    Friend WithEvents btnBuscarAlumno As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblGrupo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFamilia As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtGrupoId As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtCodFamilia As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarGrupo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarFamilia As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtCantidadCuotas As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblCantidadCuotas As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCiclo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents ListaCiclos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txtDocumentoPago As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDocPago As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechaPago As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaPago As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Documentos_ValidosTableAdapter As garsaza.cobrosDSTableAdapters.Documentos_ValidosTableAdapter
    Friend WithEvents DocumentosValidosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CobrosDS As garsaza.cobrosDS
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaDocumentosValidos As Infragistics.Win.UltraWinEditors.UltraComboEditor
End Class
