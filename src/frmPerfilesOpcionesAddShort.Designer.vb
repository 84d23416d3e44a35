<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPerfilesOpcionesAddShort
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
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.checkEliminar = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.checkActualizar = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.checkAgregar = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ListaOpciones = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Soporte_OpcionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeguridadDS = New garsaza.seguridadDS()
        Me.lblOpcion = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaPerfiles = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Seguridad_PerfilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblPerfil = New Infragistics.Win.Misc.UltraLabel()
        Me.Seguridad_PerfilesTableAdapter = New garsaza.seguridadDSTableAdapters.Seguridad_PerfilesTableAdapter()
        Me.Soporte_OpcionesTableAdapter = New garsaza.seguridadDSTableAdapters.Soporte_OpcionesTableAdapter()
        Me.Seguridad_Perfiles_OpcionesTableAdapter = New garsaza.seguridadDSTableAdapters.Seguridad_Perfiles_OpcionesTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.checkEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkActualizar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soporte_OpcionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaPerfiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seguridad_PerfilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 110)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(459, 85)
        Me.cPanelAcciones.TabIndex = 10
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(359, 27)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Text = "lblAccion"
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(93, 9)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 12
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 11
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.checkEliminar)
        Me.cPanel.ClientArea.Controls.Add(Me.checkActualizar)
        Me.cPanel.ClientArea.Controls.Add(Me.checkAgregar)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaOpciones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblOpcion)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaPerfiles)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPerfil)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(459, 110)
        Me.cPanel.TabIndex = 0
        '
        'checkEliminar
        '
        Me.checkEliminar.Location = New System.Drawing.Point(257, 74)
        Me.checkEliminar.Name = "checkEliminar"
        Me.checkEliminar.Size = New System.Drawing.Size(80, 20)
        Me.checkEliminar.TabIndex = 7
        Me.checkEliminar.Text = "Eliminar"
        '
        'checkActualizar
        '
        Me.checkActualizar.Location = New System.Drawing.Point(167, 74)
        Me.checkActualizar.Name = "checkActualizar"
        Me.checkActualizar.Size = New System.Drawing.Size(84, 20)
        Me.checkActualizar.TabIndex = 6
        Me.checkActualizar.Text = "Actualizar"
        '
        'checkAgregar
        '
        Me.checkAgregar.Location = New System.Drawing.Point(77, 74)
        Me.checkAgregar.Name = "checkAgregar"
        Me.checkAgregar.Size = New System.Drawing.Size(84, 20)
        Me.checkAgregar.TabIndex = 5
        Me.checkAgregar.Text = "Agregar"
        '
        'ListaOpciones
        '
        Me.ListaOpciones.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaOpciones.DataSource = Me.Soporte_OpcionesBindingSource
        Me.ListaOpciones.DisplayMember = "opcion_dsc"
        Me.ListaOpciones.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaOpciones.Location = New System.Drawing.Point(77, 43)
        Me.ListaOpciones.Name = "ListaOpciones"
        Me.ListaOpciones.Size = New System.Drawing.Size(364, 21)
        Me.ListaOpciones.TabIndex = 4
        Me.ListaOpciones.ValueMember = "opcion_id"
        '
        'Soporte_OpcionesBindingSource
        '
        Me.Soporte_OpcionesBindingSource.DataMember = "Soporte_Opciones"
        Me.Soporte_OpcionesBindingSource.DataSource = Me.SeguridadDS
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "seguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblOpcion
        '
        Me.lblOpcion.Location = New System.Drawing.Point(12, 43)
        Me.lblOpcion.Name = "lblOpcion"
        Me.lblOpcion.Size = New System.Drawing.Size(59, 23)
        Me.lblOpcion.TabIndex = 3
        Me.lblOpcion.Text = "Opción:"
        '
        'ListaPerfiles
        '
        Me.ListaPerfiles.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaPerfiles.DataSource = Me.Seguridad_PerfilesBindingSource
        Me.ListaPerfiles.DisplayMember = "perfil_dsc"
        Me.ListaPerfiles.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaPerfiles.Location = New System.Drawing.Point(77, 12)
        Me.ListaPerfiles.Name = "ListaPerfiles"
        Me.ListaPerfiles.Size = New System.Drawing.Size(364, 21)
        Me.ListaPerfiles.TabIndex = 2
        Me.ListaPerfiles.ValueMember = "perfil_id"
        '
        'Seguridad_PerfilesBindingSource
        '
        Me.Seguridad_PerfilesBindingSource.DataMember = "Seguridad_Perfiles"
        Me.Seguridad_PerfilesBindingSource.DataSource = Me.SeguridadDS
        '
        'lblPerfil
        '
        Me.lblPerfil.Location = New System.Drawing.Point(12, 12)
        Me.lblPerfil.Name = "lblPerfil"
        Me.lblPerfil.Size = New System.Drawing.Size(59, 23)
        Me.lblPerfil.TabIndex = 1
        Me.lblPerfil.Text = "Perfil:"
        '
        'Seguridad_PerfilesTableAdapter
        '
        Me.Seguridad_PerfilesTableAdapter.ClearBeforeFill = True
        '
        'Soporte_OpcionesTableAdapter
        '
        Me.Soporte_OpcionesTableAdapter.ClearBeforeFill = True
        '
        'Seguridad_Perfiles_OpcionesTableAdapter
        '
        Me.Seguridad_Perfiles_OpcionesTableAdapter.ClearBeforeFill = True
        '
        'frmPerfilesOpcionesAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 195)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmPerfilesOpcionesAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OPCIONES DE PERFIL"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.checkEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkActualizar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soporte_OpcionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaPerfiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seguridad_PerfilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents ListaPerfiles As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblPerfil As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaOpciones As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblOpcion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents checkAgregar As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkActualizar As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkEliminar As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SeguridadDS As garsaza.seguridadDS
    Friend WithEvents Seguridad_PerfilesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_OpcionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Seguridad_PerfilesTableAdapter As garsaza.seguridadDSTableAdapters.Seguridad_PerfilesTableAdapter
    Friend WithEvents Soporte_OpcionesTableAdapter As garsaza.seguridadDSTableAdapters.Soporte_OpcionesTableAdapter
    Friend WithEvents Seguridad_Perfiles_OpcionesTableAdapter As garsaza.seguridadDSTableAdapters.Seguridad_Perfiles_OpcionesTableAdapter
End Class
