<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlumnosTransporteAddShort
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
        Me.components = New System.ComponentModel.Container
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel
        Me.lblConceptoId = New Infragistics.Win.Misc.UltraLabel
        Me.lblId = New Infragistics.Win.Misc.UltraLabel
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel
        Me.ListaAlumnos = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.VwConsultaAlumnosInscripcionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS
        Me.lblAlumno = New Infragistics.Win.Misc.UltraLabel
        Me.cPanelFacturacion = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtNitFactura = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNit = New Infragistics.Win.Misc.UltraLabel
        Me.txtDireccionFactura = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblDireccion = New Infragistics.Win.Misc.UltraLabel
        Me.txtNombreFactura = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNombreFactura = New Infragistics.Win.Misc.UltraLabel
        Me.ListaBuses2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.TransporteBusesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransporteAlumnosDS = New garsaza.transporteAlumnosDS
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.ListaHorarios2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.TransporteHorariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblHorario2 = New Infragistics.Win.Misc.UltraLabel
        Me.txtDireccion2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblDireccion2 = New Infragistics.Win.Misc.UltraLabel
        Me.ListaBuses1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblBus1 = New Infragistics.Win.Misc.UltraLabel
        Me.ListaHorarios1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblHorario1 = New Infragistics.Win.Misc.UltraLabel
        Me.txtDireccion1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblDireccion1 = New Infragistics.Win.Misc.UltraLabel
        Me.opTipoTransporte = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.Vw_Consulta_Alumnos_InscripcionesTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Alumnos_InscripcionesTableAdapter
        Me.Transporte_HorariosTableAdapter = New garsaza.transporteAlumnosDSTableAdapters.Transporte_HorariosTableAdapter
        Me.Transporte_BusesTableAdapter = New garsaza.transporteAlumnosDSTableAdapters.Transporte_BusesTableAdapter
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.ListaAlumnos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwConsultaAlumnosInscripcionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPanelFacturacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanelFacturacion.SuspendLayout()
        CType(Me.txtNitFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccionFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaBuses2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransporteBusesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransporteAlumnosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaHorarios2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransporteHorariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaBuses1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaHorarios1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opTipoTransporte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblConceptoId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 291)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(661, 85)
        Me.cPanelAcciones.TabIndex = 21
        '
        'lblConceptoId
        '
        Me.lblConceptoId.Location = New System.Drawing.Point(411, 35)
        Me.lblConceptoId.Name = "lblConceptoId"
        Me.lblConceptoId.Size = New System.Drawing.Size(100, 23)
        Me.lblConceptoId.TabIndex = 76
        Me.lblConceptoId.Visible = False
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(215, 46)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(215, 29)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(93, 9)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 23
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 22
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.ListaAlumnos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblAlumno)
        Me.cPanel.ClientArea.Controls.Add(Me.cPanelFacturacion)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaBuses2)
        Me.cPanel.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaHorarios2)
        Me.cPanel.ClientArea.Controls.Add(Me.lblHorario2)
        Me.cPanel.ClientArea.Controls.Add(Me.txtDireccion2)
        Me.cPanel.ClientArea.Controls.Add(Me.lblDireccion2)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaBuses1)
        Me.cPanel.ClientArea.Controls.Add(Me.lblBus1)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaHorarios1)
        Me.cPanel.ClientArea.Controls.Add(Me.lblHorario1)
        Me.cPanel.ClientArea.Controls.Add(Me.txtDireccion1)
        Me.cPanel.ClientArea.Controls.Add(Me.lblDireccion1)
        Me.cPanel.ClientArea.Controls.Add(Me.opTipoTransporte)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(661, 291)
        Me.cPanel.TabIndex = 0
        '
        'ListaAlumnos
        '
        Me.ListaAlumnos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaAlumnos.DataSource = Me.VwConsultaAlumnosInscripcionesBindingSource
        Me.ListaAlumnos.DisplayMember = "Nombre_Alumno"
        Me.ListaAlumnos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaAlumnos.Enabled = False
        Me.ListaAlumnos.Location = New System.Drawing.Point(234, 12)
        Me.ListaAlumnos.Name = "ListaAlumnos"
        Me.ListaAlumnos.ReadOnly = True
        Me.ListaAlumnos.Size = New System.Drawing.Size(398, 21)
        Me.ListaAlumnos.TabIndex = 16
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
        Me.lblAlumno.Location = New System.Drawing.Point(185, 12)
        Me.lblAlumno.Name = "lblAlumno"
        Me.lblAlumno.Size = New System.Drawing.Size(54, 16)
        Me.lblAlumno.TabIndex = 15
        Me.lblAlumno.Text = "Alumno:"
        '
        'cPanelFacturacion
        '
        Me.cPanelFacturacion.Controls.Add(Me.txtNitFactura)
        Me.cPanelFacturacion.Controls.Add(Me.lblNit)
        Me.cPanelFacturacion.Controls.Add(Me.txtDireccionFactura)
        Me.cPanelFacturacion.Controls.Add(Me.lblDireccion)
        Me.cPanelFacturacion.Controls.Add(Me.txtNombreFactura)
        Me.cPanelFacturacion.Controls.Add(Me.lblNombreFactura)
        Me.cPanelFacturacion.Location = New System.Drawing.Point(23, 178)
        Me.cPanelFacturacion.Name = "cPanelFacturacion"
        Me.cPanelFacturacion.Size = New System.Drawing.Size(626, 107)
        Me.cPanelFacturacion.TabIndex = 14
        Me.cPanelFacturacion.Text = "Datos Facturación"
        '
        'txtNitFactura
        '
        Me.txtNitFactura.Location = New System.Drawing.Point(83, 73)
        Me.txtNitFactura.Name = "txtNitFactura"
        Me.txtNitFactura.Size = New System.Drawing.Size(237, 21)
        Me.txtNitFactura.TabIndex = 20
        '
        'lblNit
        '
        Me.lblNit.Location = New System.Drawing.Point(6, 73)
        Me.lblNit.Name = "lblNit"
        Me.lblNit.Size = New System.Drawing.Size(76, 16)
        Me.lblNit.TabIndex = 19
        Me.lblNit.Text = "Nit:"
        '
        'txtDireccionFactura
        '
        Me.txtDireccionFactura.Location = New System.Drawing.Point(83, 46)
        Me.txtDireccionFactura.Name = "txtDireccionFactura"
        Me.txtDireccionFactura.Size = New System.Drawing.Size(526, 21)
        Me.txtDireccionFactura.TabIndex = 18
        '
        'lblDireccion
        '
        Me.lblDireccion.Location = New System.Drawing.Point(6, 46)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(76, 16)
        Me.lblDireccion.TabIndex = 17
        Me.lblDireccion.Text = "Dirección:"
        '
        'txtNombreFactura
        '
        Me.txtNombreFactura.Location = New System.Drawing.Point(83, 19)
        Me.txtNombreFactura.Name = "txtNombreFactura"
        Me.txtNombreFactura.Size = New System.Drawing.Size(526, 21)
        Me.txtNombreFactura.TabIndex = 16
        '
        'lblNombreFactura
        '
        Me.lblNombreFactura.Location = New System.Drawing.Point(6, 19)
        Me.lblNombreFactura.Name = "lblNombreFactura"
        Me.lblNombreFactura.Size = New System.Drawing.Size(76, 16)
        Me.lblNombreFactura.TabIndex = 15
        Me.lblNombreFactura.Text = "Nombre:"
        '
        'ListaBuses2
        '
        Me.ListaBuses2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaBuses2.DataSource = Me.TransporteBusesBindingSource
        Me.ListaBuses2.DisplayMember = "bus_dsc"
        Me.ListaBuses2.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaBuses2.Location = New System.Drawing.Point(395, 142)
        Me.ListaBuses2.Name = "ListaBuses2"
        Me.ListaBuses2.Size = New System.Drawing.Size(237, 21)
        Me.ListaBuses2.TabIndex = 13
        Me.ListaBuses2.ValueMember = "bus_id"
        '
        'TransporteBusesBindingSource
        '
        Me.TransporteBusesBindingSource.DataMember = "Transporte_Buses"
        Me.TransporteBusesBindingSource.DataSource = Me.TransporteAlumnosDS
        '
        'TransporteAlumnosDS
        '
        Me.TransporteAlumnosDS.DataSetName = "transporteAlumnosDS"
        Me.TransporteAlumnosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(349, 142)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(48, 16)
        Me.UltraLabel1.TabIndex = 12
        Me.UltraLabel1.Text = "Bus 2:"
        '
        'ListaHorarios2
        '
        Me.ListaHorarios2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaHorarios2.DataSource = Me.TransporteHorariosBindingSource
        Me.ListaHorarios2.DisplayMember = "horario_dsc"
        Me.ListaHorarios2.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaHorarios2.Location = New System.Drawing.Point(106, 142)
        Me.ListaHorarios2.Name = "ListaHorarios2"
        Me.ListaHorarios2.Size = New System.Drawing.Size(237, 21)
        Me.ListaHorarios2.TabIndex = 11
        Me.ListaHorarios2.ValueMember = "horario_id"
        '
        'TransporteHorariosBindingSource
        '
        Me.TransporteHorariosBindingSource.DataMember = "Transporte_Horarios"
        Me.TransporteHorariosBindingSource.DataSource = Me.TransporteAlumnosDS
        '
        'lblHorario2
        '
        Me.lblHorario2.Location = New System.Drawing.Point(23, 142)
        Me.lblHorario2.Name = "lblHorario2"
        Me.lblHorario2.Size = New System.Drawing.Size(76, 16)
        Me.lblHorario2.TabIndex = 10
        Me.lblHorario2.Text = "Horario 2:"
        '
        'txtDireccion2
        '
        Me.txtDireccion2.Location = New System.Drawing.Point(106, 110)
        Me.txtDireccion2.Name = "txtDireccion2"
        Me.txtDireccion2.Size = New System.Drawing.Size(526, 21)
        Me.txtDireccion2.TabIndex = 9
        '
        'lblDireccion2
        '
        Me.lblDireccion2.Location = New System.Drawing.Point(23, 110)
        Me.lblDireccion2.Name = "lblDireccion2"
        Me.lblDireccion2.Size = New System.Drawing.Size(76, 16)
        Me.lblDireccion2.TabIndex = 8
        Me.lblDireccion2.Text = "Dirección 2:"
        '
        'ListaBuses1
        '
        Me.ListaBuses1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaBuses1.DataSource = Me.TransporteBusesBindingSource
        Me.ListaBuses1.DisplayMember = "bus_dsc"
        Me.ListaBuses1.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaBuses1.Location = New System.Drawing.Point(395, 83)
        Me.ListaBuses1.Name = "ListaBuses1"
        Me.ListaBuses1.Size = New System.Drawing.Size(237, 21)
        Me.ListaBuses1.TabIndex = 7
        Me.ListaBuses1.ValueMember = "bus_id"
        '
        'lblBus1
        '
        Me.lblBus1.Location = New System.Drawing.Point(349, 83)
        Me.lblBus1.Name = "lblBus1"
        Me.lblBus1.Size = New System.Drawing.Size(48, 16)
        Me.lblBus1.TabIndex = 6
        Me.lblBus1.Text = "Bus 1:"
        '
        'ListaHorarios1
        '
        Me.ListaHorarios1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaHorarios1.DataSource = Me.TransporteHorariosBindingSource
        Me.ListaHorarios1.DisplayMember = "horario_dsc"
        Me.ListaHorarios1.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaHorarios1.Location = New System.Drawing.Point(106, 83)
        Me.ListaHorarios1.Name = "ListaHorarios1"
        Me.ListaHorarios1.Size = New System.Drawing.Size(237, 21)
        Me.ListaHorarios1.TabIndex = 5
        Me.ListaHorarios1.ValueMember = "horario_id"
        '
        'lblHorario1
        '
        Me.lblHorario1.Location = New System.Drawing.Point(23, 83)
        Me.lblHorario1.Name = "lblHorario1"
        Me.lblHorario1.Size = New System.Drawing.Size(76, 16)
        Me.lblHorario1.TabIndex = 4
        Me.lblHorario1.Text = "Horario 1:"
        '
        'txtDireccion1
        '
        Me.txtDireccion1.Location = New System.Drawing.Point(106, 51)
        Me.txtDireccion1.Name = "txtDireccion1"
        Me.txtDireccion1.Size = New System.Drawing.Size(526, 21)
        Me.txtDireccion1.TabIndex = 3
        '
        'lblDireccion1
        '
        Me.lblDireccion1.Location = New System.Drawing.Point(23, 51)
        Me.lblDireccion1.Name = "lblDireccion1"
        Me.lblDireccion1.Size = New System.Drawing.Size(76, 16)
        Me.lblDireccion1.TabIndex = 2
        Me.lblDireccion1.Text = "Dirección 1:"
        '
        'opTipoTransporte
        '
        Me.opTipoTransporte.Enabled = False
        ValueListItem1.DataValue = "Medio"
        ValueListItem1.DisplayText = "Medio"
        ValueListItem2.DataValue = "Completo"
        ValueListItem2.DisplayText = "Completo"
        Me.opTipoTransporte.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.opTipoTransporte.Location = New System.Drawing.Point(23, 12)
        Me.opTipoTransporte.Name = "opTipoTransporte"
        Me.opTipoTransporte.Size = New System.Drawing.Size(145, 32)
        Me.opTipoTransporte.TabIndex = 1
        '
        'Vw_Consulta_Alumnos_InscripcionesTableAdapter
        '
        Me.Vw_Consulta_Alumnos_InscripcionesTableAdapter.ClearBeforeFill = True
        '
        'Transporte_HorariosTableAdapter
        '
        Me.Transporte_HorariosTableAdapter.ClearBeforeFill = True
        '
        'Transporte_BusesTableAdapter
        '
        Me.Transporte_BusesTableAdapter.ClearBeforeFill = True
        '
        'frmAlumnosTransporteAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 376)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmAlumnosTransporteAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ASIGNACIÓN TRANSPORTE"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.ListaAlumnos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwConsultaAlumnosInscripcionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPanelFacturacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanelFacturacion.ResumeLayout(False)
        Me.cPanelFacturacion.PerformLayout()
        CType(Me.txtNitFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccionFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaBuses2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransporteBusesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransporteAlumnosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaHorarios2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransporteHorariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaBuses1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaHorarios1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opTipoTransporte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblHorario1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDireccion1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDireccion1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents opTipoTransporte As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ListaBuses1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblBus1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaHorarios1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ListaBuses2 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaHorarios2 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblHorario2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDireccion2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDireccion2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cPanelFacturacion As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtNitFactura As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNit As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDireccionFactura As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDireccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNombreFactura As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNombreFactura As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TransporteAlumnosDS As garsaza.transporteAlumnosDS
    Friend WithEvents TransporteHorariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transporte_HorariosTableAdapter As garsaza.transporteAlumnosDSTableAdapters.Transporte_HorariosTableAdapter
    Friend WithEvents TransporteBusesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transporte_BusesTableAdapter As garsaza.transporteAlumnosDSTableAdapters.Transporte_BusesTableAdapter
    Friend WithEvents lblAlumno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents VwConsultaAlumnosInscripcionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Alumnos_InscripcionesTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Alumnos_InscripcionesTableAdapter
    Friend WithEvents ListaAlumnos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblConceptoId As Infragistics.Win.Misc.UltraLabel
End Class
