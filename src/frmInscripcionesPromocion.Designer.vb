<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInscripcionesPromocion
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
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.btnBuscarGrupos = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarAlumno = New Infragistics.Win.Misc.UltraButton()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.checkPromoverTodos = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ListaEstatus = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.lblEstado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtObservaciones = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblObservaciones = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaSecciones = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Soporte_SeccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblSeccion = New Infragistics.Win.Misc.UltraLabel()
        Me.txtGrupo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtAlumno = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblAlumno = New Infragistics.Win.Misc.UltraLabel()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.Soporte_SeccionesTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_SeccionesTableAdapter()
        Me.EstatusTableAdapter = New garsaza.soporteDSTableAdapters.EstatusTableAdapter()
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.checkPromoverTodos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaSecciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_SeccionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarGrupos)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarAlumno)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 312)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(729, 75)
        Me.cPanelAcciones.TabIndex = 42
        '
        'btnBuscarGrupos
        '
        Me.btnBuscarGrupos.Location = New System.Drawing.Point(255, 5)
        Me.btnBuscarGrupos.Name = "btnBuscarGrupos"
        Me.btnBuscarGrupos.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarGrupos.TabIndex = 76
        Me.btnBuscarGrupos.Text = "Grupos (F4)"
        '
        'btnBuscarAlumno
        '
        Me.btnBuscarAlumno.Location = New System.Drawing.Point(174, 5)
        Me.btnBuscarAlumno.Name = "btnBuscarAlumno"
        Me.btnBuscarAlumno.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarAlumno.TabIndex = 43
        Me.btnBuscarAlumno.Text = "Alumnos (F3)"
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
        Me.btnSalir.TabIndex = 42
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 4)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 41
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.checkPromoverTodos)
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
        Me.cPanel.Size = New System.Drawing.Size(729, 312)
        Me.cPanel.TabIndex = 43
        '
        'checkPromoverTodos
        '
        Me.checkPromoverTodos.Location = New System.Drawing.Point(467, 12)
        Me.checkPromoverTodos.Name = "checkPromoverTodos"
        Me.checkPromoverTodos.Size = New System.Drawing.Size(120, 20)
        Me.checkPromoverTodos.TabIndex = 62
        Me.checkPromoverTodos.Text = "Promover Todos"
        '
        'ListaEstatus
        '
        Me.ListaEstatus.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaEstatus.DataSource = Me.EstatusBindingSource
        Me.ListaEstatus.DisplayMember = "estatus_dsc"
        Me.ListaEstatus.Location = New System.Drawing.Point(249, 77)
        Me.ListaEstatus.Name = "ListaEstatus"
        Me.ListaEstatus.Size = New System.Drawing.Size(124, 21)
        Me.ListaEstatus.TabIndex = 61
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
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(198, 77)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(54, 15)
        Me.lblEstado.TabIndex = 60
        Me.lblEstado.Text = "Estatus:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(98, 119)
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(617, 187)
        Me.txtObservaciones.TabIndex = 59
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Location = New System.Drawing.Point(6, 119)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.Size = New System.Drawing.Size(90, 15)
        Me.lblObservaciones.TabIndex = 58
        Me.lblObservaciones.Text = "Observaciones"
        '
        'ListaSecciones
        '
        Me.ListaSecciones.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaSecciones.DataSource = Me.Soporte_SeccionesBindingSource
        Me.ListaSecciones.DisplayMember = "seccion"
        Me.ListaSecciones.Location = New System.Drawing.Point(57, 77)
        Me.ListaSecciones.Name = "ListaSecciones"
        Me.ListaSecciones.Size = New System.Drawing.Size(124, 21)
        Me.ListaSecciones.TabIndex = 57
        Me.ListaSecciones.ValueMember = "seccion"
        '
        'Soporte_SeccionesBindingSource
        '
        Me.Soporte_SeccionesBindingSource.DataMember = "Soporte_Secciones"
        Me.Soporte_SeccionesBindingSource.DataSource = Me.SoporteDS
        '
        'lblSeccion
        '
        Me.lblSeccion.Location = New System.Drawing.Point(6, 77)
        Me.lblSeccion.Name = "lblSeccion"
        Me.lblSeccion.Size = New System.Drawing.Size(54, 15)
        Me.lblSeccion.TabIndex = 56
        Me.lblSeccion.Text = "Sección"
        '
        'txtGrupo
        '
        Me.txtGrupo.Location = New System.Drawing.Point(57, 39)
        Me.txtGrupo.Name = "txtGrupo"
        Me.txtGrupo.ReadOnly = True
        Me.txtGrupo.Size = New System.Drawing.Size(391, 21)
        Me.txtGrupo.TabIndex = 55
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(6, 43)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(54, 15)
        Me.lblGrupo.TabIndex = 54
        Me.lblGrupo.Text = "Grupo"
        '
        'txtAlumno
        '
        Me.txtAlumno.Location = New System.Drawing.Point(57, 12)
        Me.txtAlumno.Name = "txtAlumno"
        Me.txtAlumno.ReadOnly = True
        Me.txtAlumno.Size = New System.Drawing.Size(391, 21)
        Me.txtAlumno.TabIndex = 53
        '
        'lblAlumno
        '
        Me.lblAlumno.Location = New System.Drawing.Point(6, 16)
        Me.lblAlumno.Name = "lblAlumno"
        Me.lblAlumno.Size = New System.Drawing.Size(54, 15)
        Me.lblAlumno.TabIndex = 52
        Me.lblAlumno.Text = "Alumno"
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
        'Soporte_SeccionesTableAdapter
        '
        Me.Soporte_SeccionesTableAdapter.ClearBeforeFill = True
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'CiclosTableAdapter
        '
        Me.CiclosTableAdapter.ClearBeforeFill = True
        '
        'frmInscripcionesPromocion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 387)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "frmInscripcionesPromocion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PROMOVER ALUMNOS SIGUIENTE GRADO"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.checkPromoverTodos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaSecciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_SeccionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents btnBuscarGrupos As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarAlumno As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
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
    Friend WithEvents checkPromoverTodos As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents Soporte_SeccionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_SeccionesTableAdapter As garsaza.soporteDSTableAdapters.Soporte_SeccionesTableAdapter
    Friend WithEvents EstatusTableAdapter As garsaza.soporteDSTableAdapters.EstatusTableAdapter
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
End Class
