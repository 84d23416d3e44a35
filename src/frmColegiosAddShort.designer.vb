<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColegiosAddShort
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
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.txtMora = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblMora = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTelefono = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTelefono = New Infragistics.Win.Misc.UltraLabel()
        Me.txtDireccion = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDireccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarImagen = New Infragistics.Win.Misc.UltraButton()
        Me.txtImagenFondo = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.lblImagenFondo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtPuerto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblPuerto = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmailPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmailPassword = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMailSMTPServer = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEMailSMTPServer = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmail = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmail = New Infragistics.Win.Misc.UltraLabel()
        Me.lblLogo = New Infragistics.Win.Misc.UltraLabel()
        Me.btnCargarLogo = New Infragistics.Win.Misc.UltraButton()
        Me.txtLogo = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.txtNombre = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblNombre = New Infragistics.Win.Misc.UltraLabel()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.txtMora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMailSMTPServer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 461)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(879, 85)
        Me.cPanelAcciones.TabIndex = 23
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(215, 46)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(215, 29)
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
        Me.btnSalir.TabIndex = 25
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 24
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.txtMora)
        Me.cPanel.ClientArea.Controls.Add(Me.lblMora)
        Me.cPanel.ClientArea.Controls.Add(Me.txtTelefono)
        Me.cPanel.ClientArea.Controls.Add(Me.lblTelefono)
        Me.cPanel.ClientArea.Controls.Add(Me.txtDireccion)
        Me.cPanel.ClientArea.Controls.Add(Me.lblDireccion)
        Me.cPanel.ClientArea.Controls.Add(Me.btnBuscarImagen)
        Me.cPanel.ClientArea.Controls.Add(Me.txtImagenFondo)
        Me.cPanel.ClientArea.Controls.Add(Me.lblImagenFondo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtPuerto)
        Me.cPanel.ClientArea.Controls.Add(Me.lblPuerto)
        Me.cPanel.ClientArea.Controls.Add(Me.txtEmailPassword)
        Me.cPanel.ClientArea.Controls.Add(Me.lblEmailPassword)
        Me.cPanel.ClientArea.Controls.Add(Me.txtMailSMTPServer)
        Me.cPanel.ClientArea.Controls.Add(Me.lblEMailSMTPServer)
        Me.cPanel.ClientArea.Controls.Add(Me.txtEmail)
        Me.cPanel.ClientArea.Controls.Add(Me.lblEmail)
        Me.cPanel.ClientArea.Controls.Add(Me.lblLogo)
        Me.cPanel.ClientArea.Controls.Add(Me.btnCargarLogo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtLogo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtNombre)
        Me.cPanel.ClientArea.Controls.Add(Me.lblNombre)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(879, 461)
        Me.cPanel.TabIndex = 0
        '
        'txtMora
        '
        Me.txtMora.Location = New System.Drawing.Point(415, 66)
        Me.txtMora.Name = "txtMora"
        Me.txtMora.Nullable = True
        Me.txtMora.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txtMora.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMora.Size = New System.Drawing.Size(100, 21)
        Me.txtMora.TabIndex = 8
        '
        'lblMora
        '
        Me.lblMora.Location = New System.Drawing.Point(345, 66)
        Me.lblMora.Name = "lblMora"
        Me.lblMora.Size = New System.Drawing.Size(64, 18)
        Me.lblMora.TabIndex = 7
        Me.lblMora.Text = "% de Mora:"
        '
        'txtTelefono
        '
        Me.txtTelefono.Location = New System.Drawing.Point(148, 66)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(163, 21)
        Me.txtTelefono.TabIndex = 6
        '
        'lblTelefono
        '
        Me.lblTelefono.Location = New System.Drawing.Point(12, 66)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Size = New System.Drawing.Size(56, 18)
        Me.lblTelefono.TabIndex = 5
        Me.lblTelefono.Text = "Teléfono:"
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New System.Drawing.Point(148, 39)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(367, 21)
        Me.txtDireccion.TabIndex = 4
        '
        'lblDireccion
        '
        Me.lblDireccion.Location = New System.Drawing.Point(12, 39)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(56, 18)
        Me.lblDireccion.TabIndex = 3
        Me.lblDireccion.Text = "Dirección:"
        '
        'btnBuscarImagen
        '
        Me.btnBuscarImagen.Location = New System.Drawing.Point(533, 116)
        Me.btnBuscarImagen.Name = "btnBuscarImagen"
        Me.btnBuscarImagen.Size = New System.Drawing.Size(108, 23)
        Me.btnBuscarImagen.TabIndex = 13
        Me.btnBuscarImagen.Text = "Buscar Imagen"
        '
        'txtImagenFondo
        '
        Me.txtImagenFondo.BorderShadowColor = System.Drawing.Color.Empty
        Me.txtImagenFondo.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtImagenFondo.Location = New System.Drawing.Point(533, 142)
        Me.txtImagenFondo.Name = "txtImagenFondo"
        Me.txtImagenFondo.ScaleImage = Infragistics.Win.ScaleImage.Always
        Me.txtImagenFondo.Size = New System.Drawing.Size(326, 291)
        Me.txtImagenFondo.TabIndex = 14
        Me.txtImagenFondo.UseAppStyling = False
        '
        'lblImagenFondo
        '
        Me.lblImagenFondo.Location = New System.Drawing.Point(422, 116)
        Me.lblImagenFondo.Name = "lblImagenFondo"
        Me.lblImagenFondo.Size = New System.Drawing.Size(123, 18)
        Me.lblImagenFondo.TabIndex = 12
        Me.lblImagenFondo.Text = "Imagen de Fondo:"
        '
        'txtPuerto
        '
        Me.txtPuerto.Location = New System.Drawing.Point(148, 379)
        Me.txtPuerto.Name = "txtPuerto"
        Me.txtPuerto.Nullable = True
        Me.txtPuerto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPuerto.Size = New System.Drawing.Size(100, 21)
        Me.txtPuerto.TabIndex = 22
        '
        'lblPuerto
        '
        Me.lblPuerto.Location = New System.Drawing.Point(12, 379)
        Me.lblPuerto.Name = "lblPuerto"
        Me.lblPuerto.Size = New System.Drawing.Size(131, 18)
        Me.lblPuerto.TabIndex = 21
        Me.lblPuerto.Text = "Puerto:"
        '
        'txtEmailPassword
        '
        Me.txtEmailPassword.Location = New System.Drawing.Point(148, 325)
        Me.txtEmailPassword.MaxLength = 50
        Me.txtEmailPassword.Name = "txtEmailPassword"
        Me.txtEmailPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtEmailPassword.Size = New System.Drawing.Size(367, 21)
        Me.txtEmailPassword.TabIndex = 18
        '
        'lblEmailPassword
        '
        Me.lblEmailPassword.Location = New System.Drawing.Point(12, 324)
        Me.lblEmailPassword.Name = "lblEmailPassword"
        Me.lblEmailPassword.Size = New System.Drawing.Size(131, 18)
        Me.lblEmailPassword.TabIndex = 17
        Me.lblEmailPassword.Text = "Password:"
        '
        'txtMailSMTPServer
        '
        Me.txtMailSMTPServer.Location = New System.Drawing.Point(148, 352)
        Me.txtMailSMTPServer.MaxLength = 50
        Me.txtMailSMTPServer.Name = "txtMailSMTPServer"
        Me.txtMailSMTPServer.Size = New System.Drawing.Size(367, 21)
        Me.txtMailSMTPServer.TabIndex = 20
        '
        'lblEMailSMTPServer
        '
        Me.lblEMailSMTPServer.Location = New System.Drawing.Point(12, 351)
        Me.lblEMailSMTPServer.Name = "lblEMailSMTPServer"
        Me.lblEMailSMTPServer.Size = New System.Drawing.Size(95, 18)
        Me.lblEMailSMTPServer.TabIndex = 19
        Me.lblEMailSMTPServer.Text = "SMTP Server:"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(148, 298)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(367, 21)
        Me.txtEmail.TabIndex = 16
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(12, 297)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(131, 18)
        Me.lblEmail.TabIndex = 15
        Me.lblEmail.Text = "Email:"
        '
        'lblLogo
        '
        Me.lblLogo.Location = New System.Drawing.Point(12, 116)
        Me.lblLogo.Name = "lblLogo"
        Me.lblLogo.Size = New System.Drawing.Size(123, 18)
        Me.lblLogo.TabIndex = 9
        Me.lblLogo.Text = "Logo:"
        '
        'btnCargarLogo
        '
        Me.btnCargarLogo.Location = New System.Drawing.Point(355, 269)
        Me.btnCargarLogo.Name = "btnCargarLogo"
        Me.btnCargarLogo.Size = New System.Drawing.Size(108, 23)
        Me.btnCargarLogo.TabIndex = 11
        Me.btnCargarLogo.Text = "Buscar Logo"
        '
        'txtLogo
        '
        Me.txtLogo.BorderShadowColor = System.Drawing.Color.Empty
        Me.txtLogo.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtLogo.Location = New System.Drawing.Point(148, 120)
        Me.txtLogo.Name = "txtLogo"
        Me.txtLogo.ScaleImage = Infragistics.Win.ScaleImage.Always
        Me.txtLogo.Size = New System.Drawing.Size(201, 172)
        Me.txtLogo.TabIndex = 10
        Me.txtLogo.UseAppStyling = False
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(148, 12)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(367, 21)
        Me.txtNombre.TabIndex = 2
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(12, 12)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(56, 18)
        Me.lblNombre.TabIndex = 1
        Me.lblNombre.Text = "Nombre:"
        '
        'frmColegiosAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 546)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.KeyPreview = True
        Me.Name = "frmColegiosAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "COLEGIOS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.txtMora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuerto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMailSMTPServer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents txtMora As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblMora As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTelefono As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTelefono As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDireccion As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDireccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarImagen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtImagenFondo As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents lblImagenFondo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPuerto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblPuerto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmailPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEmailPassword As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMailSMTPServer As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEMailSMTPServer As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmail As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEmail As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblLogo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCargarLogo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtLogo As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents txtNombre As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNombre As Infragistics.Win.Misc.UltraLabel
End Class
