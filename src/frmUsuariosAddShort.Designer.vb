<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuariosAddShort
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
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.ListaEstatus = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.lblEstatus = New Infragistics.Win.Misc.UltraLabel()
        Me.txtNombre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblNombre = New Infragistics.Win.Misc.UltraLabel()
        Me.txtClave = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtUsuario = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblClave = New Infragistics.Win.Misc.UltraLabel()
        Me.lblUsuario = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaPerfiles = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.SeguridadPerfilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeguridadDS = New garsaza.seguridadDS()
        Me.lblPerfil = New Infragistics.Win.Misc.UltraLabel()
        Me.Seguridad_PerfilesTableAdapter = New garsaza.seguridadDSTableAdapters.Seguridad_PerfilesTableAdapter()
        Me.EstatusTableAdapter = New garsaza.soporteDSTableAdapters.EstatusTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaPerfiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguridadPerfilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 194)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(402, 85)
        Me.cPanelAcciones.TabIndex = 9
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(281, 44)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(281, 27)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Text = "lblAccion"
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(93, 7)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 11
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 7)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 10
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.ListaEstatus)
        Me.cPanel.ClientArea.Controls.Add(Me.lblEstatus)
        Me.cPanel.ClientArea.Controls.Add(Me.txtNombre)
        Me.cPanel.ClientArea.Controls.Add(Me.lblNombre)
        Me.cPanel.ClientArea.Controls.Add(Me.txtClave)
        Me.cPanel.ClientArea.Controls.Add(Me.txtUsuario)
        Me.cPanel.ClientArea.Controls.Add(Me.lblClave)
        Me.cPanel.ClientArea.Controls.Add(Me.lblUsuario)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaPerfiles)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPerfil)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(402, 194)
        Me.cPanel.TabIndex = 0
        '
        'ListaEstatus
        '
        Me.ListaEstatus.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaEstatus.DataSource = Me.EstatusBindingSource
        Me.ListaEstatus.DisplayMember = "estatus_dsc"
        Me.ListaEstatus.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaEstatus.Location = New System.Drawing.Point(65, 140)
        Me.ListaEstatus.Name = "ListaEstatus"
        Me.ListaEstatus.Size = New System.Drawing.Size(137, 21)
        Me.ListaEstatus.TabIndex = 22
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
        Me.lblEstatus.Location = New System.Drawing.Point(9, 140)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(51, 23)
        Me.lblEstatus.TabIndex = 21
        Me.lblEstatus.Text = "Estatus:"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(65, 51)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(325, 21)
        Me.txtNombre.TabIndex = 4
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(9, 50)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(50, 23)
        Me.lblNombre.TabIndex = 3
        Me.lblNombre.Text = "Nombre:"
        '
        'txtClave
        '
        Me.txtClave.Location = New System.Drawing.Point(65, 108)
        Me.txtClave.Name = "txtClave"
        Me.txtClave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtClave.Size = New System.Drawing.Size(325, 21)
        Me.txtClave.TabIndex = 8
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(65, 78)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(325, 21)
        Me.txtUsuario.TabIndex = 6
        '
        'lblClave
        '
        Me.lblClave.Location = New System.Drawing.Point(9, 106)
        Me.lblClave.Name = "lblClave"
        Me.lblClave.Size = New System.Drawing.Size(46, 23)
        Me.lblClave.TabIndex = 7
        Me.lblClave.Text = "Clave:"
        '
        'lblUsuario
        '
        Me.lblUsuario.Location = New System.Drawing.Point(9, 77)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(46, 23)
        Me.lblUsuario.TabIndex = 5
        Me.lblUsuario.Text = "Usuario:"
        '
        'ListaPerfiles
        '
        Me.ListaPerfiles.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaPerfiles.DataSource = Me.SeguridadPerfilesBindingSource
        Me.ListaPerfiles.DisplayMember = "perfil_dsc"
        Me.ListaPerfiles.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ListaPerfiles.Location = New System.Drawing.Point(65, 21)
        Me.ListaPerfiles.Name = "ListaPerfiles"
        Me.ListaPerfiles.Size = New System.Drawing.Size(329, 21)
        Me.ListaPerfiles.TabIndex = 2
        Me.ListaPerfiles.ValueMember = "perfil_id"
        '
        'SeguridadPerfilesBindingSource
        '
        Me.SeguridadPerfilesBindingSource.DataMember = "Seguridad_Perfiles"
        Me.SeguridadPerfilesBindingSource.DataSource = Me.SeguridadDS
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "seguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblPerfil
        '
        Me.lblPerfil.Location = New System.Drawing.Point(9, 19)
        Me.lblPerfil.Name = "lblPerfil"
        Me.lblPerfil.Size = New System.Drawing.Size(46, 23)
        Me.lblPerfil.TabIndex = 1
        Me.lblPerfil.Text = "Perfil:"
        '
        'Seguridad_PerfilesTableAdapter
        '
        Me.Seguridad_PerfilesTableAdapter.ClearBeforeFill = True
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'frmUsuariosAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 279)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmUsuariosAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "USUARIOS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.ListaEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaPerfiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguridadPerfilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents SeguridadDS As garsaza.seguridadDS
    Friend WithEvents SeguridadPerfilesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Seguridad_PerfilesTableAdapter As garsaza.seguridadDSTableAdapters.Seguridad_PerfilesTableAdapter
    Friend WithEvents ListaPerfiles As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblPerfil As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNombre As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNombre As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtClave As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtUsuario As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblClave As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblUsuario As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents EstatusTableAdapter As garsaza.soporteDSTableAdapters.EstatusTableAdapter
    Friend WithEvents ListaEstatus As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblEstatus As Infragistics.Win.Misc.UltraLabel
End Class
