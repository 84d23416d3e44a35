<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCambiosdeGrupoAddShort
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
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.btnBuscarGrupos = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarInscripcion = New Infragistics.Win.Misc.UltraButton()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.SoporteDS = New garsaza.soporteDS()
        Me.Soporte_SeccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Soporte_SeccionesTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_SeccionesTableAdapter()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstatusTableAdapter = New garsaza.soporteDSTableAdapters.EstatusTableAdapter()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.txtInscripcionAnterior = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblInscripcionAnterior = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaInicio = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaEstatus = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblEstado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtObservaciones = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblObservaciones = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaSecciones = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblSeccion = New Infragistics.Win.Misc.UltraLabel()
        Me.txtGrupo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtAlumno = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblAlumno = New Infragistics.Win.Misc.UltraLabel()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_SeccionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.txtInscripcionAnterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaSecciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarGrupos)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarInscripcion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 385)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(733, 75)
        Me.cPanelAcciones.TabIndex = 15
        '
        'btnBuscarGrupos
        '
        Me.btnBuscarGrupos.Location = New System.Drawing.Point(264, 5)
        Me.btnBuscarGrupos.Name = "btnBuscarGrupos"
        Me.btnBuscarGrupos.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarGrupos.TabIndex = 19
        Me.btnBuscarGrupos.Text = "Grupos (F4)"
        '
        'btnBuscarInscripcion
        '
        Me.btnBuscarInscripcion.Location = New System.Drawing.Point(174, 5)
        Me.btnBuscarInscripcion.Name = "btnBuscarInscripcion"
        Me.btnBuscarInscripcion.Size = New System.Drawing.Size(84, 67)
        Me.btnBuscarInscripcion.TabIndex = 18
        Me.btnBuscarInscripcion.Text = "Inscripciones (F3)"
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(426, 41)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(426, 24)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Text = "lblAccion"
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(93, 4)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 17
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 4)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 16
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Soporte_SeccionesBindingSource
        '
        Me.Soporte_SeccionesBindingSource.DataMember = "Soporte_Secciones"
        Me.Soporte_SeccionesBindingSource.DataSource = Me.SoporteDS
        '
        'Soporte_SeccionesTableAdapter
        '
        Me.Soporte_SeccionesTableAdapter.ClearBeforeFill = True
        '
        'EstatusBindingSource
        '
        Me.EstatusBindingSource.DataMember = "Estatus"
        Me.EstatusBindingSource.DataSource = Me.SoporteDS
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.txtInscripcionAnterior)
        Me.cPanel.ClientArea.Controls.Add(Me.lblInscripcionAnterior)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaInicio)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaInicio)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaEstatus)
        Me.cPanel.ClientArea.Controls.Add(Me.lblEstado)
        Me.cPanel.ClientArea.Controls.Add(Me.txtObservaciones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblObservaciones)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaSecciones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblSeccion)
        Me.cPanel.ClientArea.Controls.Add(Me.txtGrupo)
        Me.cPanel.ClientArea.Controls.Add(Me.lblGrupo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtAlumno)
        Me.cPanel.ClientArea.Controls.Add(Me.lblAlumno)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(733, 460)
        Me.cPanel.TabIndex = 0
        '
        'txtInscripcionAnterior
        '
        Me.txtInscripcionAnterior.Location = New System.Drawing.Point(111, 12)
        Me.txtInscripcionAnterior.Name = "txtInscripcionAnterior"
        Me.txtInscripcionAnterior.ReadOnly = True
        Me.txtInscripcionAnterior.Size = New System.Drawing.Size(337, 21)
        Me.txtInscripcionAnterior.TabIndex = 2
        '
        'lblInscripcionAnterior
        '
        Me.lblInscripcionAnterior.Location = New System.Drawing.Point(6, 16)
        Me.lblInscripcionAnterior.Name = "lblInscripcionAnterior"
        Me.lblInscripcionAnterior.Size = New System.Drawing.Size(108, 15)
        Me.lblInscripcionAnterior.TabIndex = 1
        Me.lblInscripcionAnterior.Text = "Inscripción Anterior"
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.DateButtons.Add(DateButton1)
        Me.txtFechaInicio.Location = New System.Drawing.Point(525, 116)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.NonAutoSizeHeight = 21
        Me.txtFechaInicio.Size = New System.Drawing.Size(121, 21)
        Me.txtFechaInicio.TabIndex = 12
        '
        'lblFechaInicio
        '
        Me.lblFechaInicio.Location = New System.Drawing.Point(453, 116)
        Me.lblFechaInicio.Name = "lblFechaInicio"
        Me.lblFechaInicio.Size = New System.Drawing.Size(78, 15)
        Me.lblFechaInicio.TabIndex = 11
        Me.lblFechaInicio.Text = "Fecha Inicio:"
        '
        'ListaEstatus
        '
        Me.ListaEstatus.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaEstatus.DataSource = Me.EstatusBindingSource
        Me.ListaEstatus.DisplayMember = "estatus_dsc"
        Me.ListaEstatus.Enabled = False
        Me.ListaEstatus.Location = New System.Drawing.Point(312, 116)
        Me.ListaEstatus.Name = "ListaEstatus"
        Me.ListaEstatus.Size = New System.Drawing.Size(124, 21)
        Me.ListaEstatus.TabIndex = 10
        Me.ListaEstatus.ValueMember = "estatus_id"
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(252, 116)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(54, 15)
        Me.lblEstado.TabIndex = 9
        Me.lblEstado.Text = "Estatus:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(111, 158)
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(604, 187)
        Me.txtObservaciones.TabIndex = 14
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Location = New System.Drawing.Point(6, 158)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.Size = New System.Drawing.Size(90, 15)
        Me.lblObservaciones.TabIndex = 13
        Me.lblObservaciones.Text = "Observaciones"
        '
        'ListaSecciones
        '
        Me.ListaSecciones.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaSecciones.DataSource = Me.Soporte_SeccionesBindingSource
        Me.ListaSecciones.DisplayMember = "seccion"
        Me.ListaSecciones.Location = New System.Drawing.Point(111, 116)
        Me.ListaSecciones.Name = "ListaSecciones"
        Me.ListaSecciones.Size = New System.Drawing.Size(124, 21)
        Me.ListaSecciones.TabIndex = 8
        Me.ListaSecciones.ValueMember = "seccion"
        '
        'lblSeccion
        '
        Me.lblSeccion.Location = New System.Drawing.Point(6, 116)
        Me.lblSeccion.Name = "lblSeccion"
        Me.lblSeccion.Size = New System.Drawing.Size(54, 15)
        Me.lblSeccion.TabIndex = 7
        Me.lblSeccion.Text = "Sección"
        '
        'txtGrupo
        '
        Me.txtGrupo.Location = New System.Drawing.Point(111, 78)
        Me.txtGrupo.Name = "txtGrupo"
        Me.txtGrupo.ReadOnly = True
        Me.txtGrupo.Size = New System.Drawing.Size(337, 21)
        Me.txtGrupo.TabIndex = 6
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(6, 82)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(81, 15)
        Me.lblGrupo.TabIndex = 5
        Me.lblGrupo.Text = "Grupo Nuevo"
        '
        'txtAlumno
        '
        Me.txtAlumno.Location = New System.Drawing.Point(111, 51)
        Me.txtAlumno.Name = "txtAlumno"
        Me.txtAlumno.ReadOnly = True
        Me.txtAlumno.Size = New System.Drawing.Size(337, 21)
        Me.txtAlumno.TabIndex = 4
        '
        'lblAlumno
        '
        Me.lblAlumno.Location = New System.Drawing.Point(6, 55)
        Me.lblAlumno.Name = "lblAlumno"
        Me.lblAlumno.Size = New System.Drawing.Size(54, 15)
        Me.lblAlumno.TabIndex = 3
        Me.lblAlumno.Text = "Alumno"
        '
        'frmCambiosdeGrupoAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 460)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.Controls.Add(Me.cPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmCambiosdeGrupoAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "REGISTRO DE CAMBIOS DE GRUPO"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_SeccionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.txtInscripcionAnterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaSecciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents btnBuscarInscripcion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarGrupos As Infragistics.Win.Misc.UltraButton
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents Soporte_SeccionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_SeccionesTableAdapter As garsaza.soporteDSTableAdapters.Soporte_SeccionesTableAdapter
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstatusTableAdapter As garsaza.soporteDSTableAdapters.EstatusTableAdapter
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents ListaEstatus As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblEstado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtObservaciones As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblObservaciones As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaSecciones As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblSeccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtGrupo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblGrupo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtAlumno As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAlumno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaInicio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtInscripcionAnterior As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblInscripcionAnterior As Infragistics.Win.Misc.UltraLabel
End Class
