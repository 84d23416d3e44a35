<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotasTareasAddShortRespuesta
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
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem38 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem39 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.lblaspectomatid = New Infragistics.Win.Misc.UltraLabel()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraCalendarCombo1 = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaTracking = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaClaves = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblClaveNota = New Infragistics.Win.Misc.UltraLabel()
        Me.lblCargado = New Infragistics.Win.Misc.UltraLabel()
        Me.btnPreview = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarContacto = New Infragistics.Win.Misc.UltraButton()
        Me.lblArchivo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtObservaciones = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTareaDsc = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaEntrega = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaEntrega = New Infragistics.Win.Misc.UltraLabel()
        Me.lblUrl = New Infragistics.Win.Misc.UltraLabel()
        Me.txtLink = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.UltraCalendarCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaClaves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaEntrega, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLink, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblaspectomatid)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 256)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(583, 85)
        Me.cPanelAcciones.TabIndex = 12
        '
        'lblaspectomatid
        '
        Me.lblaspectomatid.Location = New System.Drawing.Point(294, 27)
        Me.lblaspectomatid.Name = "lblaspectomatid"
        Me.lblaspectomatid.Size = New System.Drawing.Size(100, 23)
        Me.lblaspectomatid.TabIndex = 76
        Me.lblaspectomatid.Visible = False
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(188, 34)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(188, 17)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 74
        Me.lblAccion.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(93, 7)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 13
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 7)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 12
        Me.btnGuardar.Text = "Guardar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.txtLink)
        Me.cPanel.ClientArea.Controls.Add(Me.lblUrl)
        Me.cPanel.ClientArea.Controls.Add(Me.UltraCalendarCombo1)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaTracking)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaClaves)
        Me.cPanel.ClientArea.Controls.Add(Me.lblClaveNota)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCargado)
        Me.cPanel.ClientArea.Controls.Add(Me.btnPreview)
        Me.cPanel.ClientArea.Controls.Add(Me.btnBuscarContacto)
        Me.cPanel.ClientArea.Controls.Add(Me.lblArchivo)
        Me.cPanel.ClientArea.Controls.Add(Me.txtObservaciones)
        Me.cPanel.ClientArea.Controls.Add(Me.lblTareaDsc)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaEntrega)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaEntrega)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(583, 256)
        Me.cPanel.TabIndex = 13
        '
        'UltraCalendarCombo1
        '
        Me.UltraCalendarCombo1.DateButtons.Add(DateButton2)
        Me.UltraCalendarCombo1.Location = New System.Drawing.Point(482, 13)
        Me.UltraCalendarCombo1.Name = "UltraCalendarCombo1"
        Me.UltraCalendarCombo1.NonAutoSizeHeight = 21
        Me.UltraCalendarCombo1.ReadOnly = True
        Me.UltraCalendarCombo1.Size = New System.Drawing.Size(98, 21)
        Me.UltraCalendarCombo1.TabIndex = 12
        Me.UltraCalendarCombo1.Value = New Date(2017, 7, 13, 0, 0, 0, 0)
        '
        'lblFechaTracking
        '
        Me.lblFechaTracking.Location = New System.Drawing.Point(384, 13)
        Me.lblFechaTracking.Name = "lblFechaTracking"
        Me.lblFechaTracking.Size = New System.Drawing.Size(92, 17)
        Me.lblFechaTracking.TabIndex = 11
        Me.lblFechaTracking.Text = "Fecha Tracking:"
        '
        'ListaClaves
        '
        ValueListItem1.DataValue = "P1_N1"
        ValueListItem1.DisplayText = "P1_N1"
        ValueListItem2.DataValue = "P1_N2"
        ValueListItem2.DisplayText = "P1_N2"
        ValueListItem3.DataValue = "P1_N3"
        ValueListItem3.DisplayText = "P1_N3"
        ValueListItem4.DataValue = "P1_N4"
        ValueListItem4.DisplayText = "P1_N4"
        ValueListItem5.DataValue = "P1_N5"
        ValueListItem5.DisplayText = "P1_N5"
        ValueListItem6.DataValue = "P1_N6"
        ValueListItem6.DisplayText = "P1_N6"
        ValueListItem7.DataValue = "P1_N7"
        ValueListItem7.DisplayText = "P1_N7"
        ValueListItem8.DataValue = "P1_N8"
        ValueListItem8.DisplayText = "P1_N8"
        ValueListItem9.DataValue = "P1_N9"
        ValueListItem9.DisplayText = "P1_N9"
        ValueListItem10.DataValue = "P1_N10"
        ValueListItem10.DisplayText = "P1_N10"
        ValueListItem11.DataValue = "P2_N1"
        ValueListItem11.DisplayText = "P2_N1"
        ValueListItem12.DataValue = "P2_N2"
        ValueListItem12.DisplayText = "P2_N2"
        ValueListItem13.DataValue = "P2_N3"
        ValueListItem13.DisplayText = "P2_N3"
        ValueListItem14.DataValue = "P2_N4"
        ValueListItem14.DisplayText = "P2_N4"
        ValueListItem15.DataValue = "P2_N5"
        ValueListItem15.DisplayText = "P2_N5"
        ValueListItem16.DataValue = "P2_N6"
        ValueListItem16.DisplayText = "P2_N6"
        ValueListItem17.DataValue = "P2_N7"
        ValueListItem17.DisplayText = "P2_N7"
        ValueListItem18.DataValue = "P2_N8"
        ValueListItem18.DisplayText = "P2_N8"
        ValueListItem19.DataValue = "P2_N9"
        ValueListItem19.DisplayText = "P2_N9"
        ValueListItem20.DataValue = "P2_N10"
        ValueListItem20.DisplayText = "P2_N10"
        ValueListItem21.DataValue = "P3_N1"
        ValueListItem21.DisplayText = "P3_N1"
        ValueListItem22.DataValue = "P3_N2"
        ValueListItem22.DisplayText = "P3_N2"
        ValueListItem23.DataValue = "P3_N3"
        ValueListItem23.DisplayText = "P3_N3"
        ValueListItem24.DataValue = "P3_N4"
        ValueListItem24.DisplayText = "P3_N4"
        ValueListItem25.DataValue = "P3_N5"
        ValueListItem25.DisplayText = "P3_N5"
        ValueListItem26.DataValue = "P3_N6"
        ValueListItem26.DisplayText = "P3_N6"
        ValueListItem27.DataValue = "P3_N7"
        ValueListItem27.DisplayText = "P3_N7"
        ValueListItem28.DataValue = "P3_N8"
        ValueListItem28.DisplayText = "P3_N8"
        ValueListItem29.DataValue = "P3_N9"
        ValueListItem29.DisplayText = "P3_N9"
        ValueListItem30.DataValue = "P3_N10"
        ValueListItem30.DisplayText = "P3_N10"
        ValueListItem31.DataValue = "P4_N1"
        ValueListItem31.DisplayText = "P4_N1"
        ValueListItem32.DataValue = "P4_N2"
        ValueListItem32.DisplayText = "P4_N2"
        ValueListItem33.DataValue = "P4_N3"
        ValueListItem33.DisplayText = "P4_N3"
        ValueListItem34.DataValue = "P4_N4"
        ValueListItem34.DisplayText = "P4_N4"
        ValueListItem35.DataValue = "P4_N5"
        ValueListItem35.DisplayText = "P4_N5"
        ValueListItem36.DataValue = "P4_N6"
        ValueListItem36.DisplayText = "P4_N6"
        ValueListItem37.DataValue = "P4_N7"
        ValueListItem37.DisplayText = "P4_N7"
        ValueListItem38.DataValue = "P4_N8"
        ValueListItem38.DisplayText = "P4_N8"
        ValueListItem39.DataValue = "P4_N9"
        ValueListItem39.DisplayText = "P4_N9"
        ValueListItem40.DataValue = "P4_N10"
        ValueListItem40.DisplayText = "P4_N10"
        Me.ListaClaves.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem13, ValueListItem14, ValueListItem15, ValueListItem16, ValueListItem17, ValueListItem18, ValueListItem19, ValueListItem20, ValueListItem21, ValueListItem22, ValueListItem23, ValueListItem24, ValueListItem25, ValueListItem26, ValueListItem27, ValueListItem28, ValueListItem29, ValueListItem30, ValueListItem31, ValueListItem32, ValueListItem33, ValueListItem34, ValueListItem35, ValueListItem36, ValueListItem37, ValueListItem38, ValueListItem39, ValueListItem40})
        Me.ListaClaves.Location = New System.Drawing.Point(259, 13)
        Me.ListaClaves.Name = "ListaClaves"
        Me.ListaClaves.ReadOnly = True
        Me.ListaClaves.Size = New System.Drawing.Size(114, 21)
        Me.ListaClaves.TabIndex = 4
        '
        'lblClaveNota
        '
        Me.lblClaveNota.Location = New System.Drawing.Point(215, 13)
        Me.lblClaveNota.Name = "lblClaveNota"
        Me.lblClaveNota.Size = New System.Drawing.Size(47, 17)
        Me.lblClaveNota.TabIndex = 3
        Me.lblClaveNota.Text = "Clave:"
        '
        'lblCargado
        '
        Me.lblCargado.Location = New System.Drawing.Point(188, 146)
        Me.lblCargado.Name = "lblCargado"
        Me.lblCargado.Size = New System.Drawing.Size(369, 17)
        Me.lblCargado.TabIndex = 10
        '
        'btnPreview
        '
        Me.btnPreview.Location = New System.Drawing.Point(111, 146)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(75, 23)
        Me.btnPreview.TabIndex = 9
        Me.btnPreview.Text = "Descargar"
        '
        'btnBuscarContacto
        '
        Me.btnBuscarContacto.Location = New System.Drawing.Point(71, 146)
        Me.btnBuscarContacto.Name = "btnBuscarContacto"
        Me.btnBuscarContacto.Size = New System.Drawing.Size(34, 23)
        Me.btnBuscarContacto.TabIndex = 8
        Me.btnBuscarContacto.Text = "..."
        '
        'lblArchivo
        '
        Me.lblArchivo.Location = New System.Drawing.Point(18, 146)
        Me.lblArchivo.Name = "lblArchivo"
        Me.lblArchivo.Size = New System.Drawing.Size(47, 17)
        Me.lblArchivo.TabIndex = 7
        Me.lblArchivo.Text = "Archivo:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(12, 57)
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.ReadOnly = True
        Me.txtObservaciones.Size = New System.Drawing.Size(568, 72)
        Me.txtObservaciones.TabIndex = 6
        '
        'lblTareaDsc
        '
        Me.lblTareaDsc.Location = New System.Drawing.Point(12, 35)
        Me.lblTareaDsc.Name = "lblTareaDsc"
        Me.lblTareaDsc.Size = New System.Drawing.Size(93, 17)
        Me.lblTareaDsc.TabIndex = 5
        Me.lblTareaDsc.Text = "Descripción:"
        '
        'txtFechaEntrega
        '
        Me.txtFechaEntrega.DateButtons.Add(DateButton1)
        Me.txtFechaEntrega.Location = New System.Drawing.Point(110, 13)
        Me.txtFechaEntrega.Name = "txtFechaEntrega"
        Me.txtFechaEntrega.NonAutoSizeHeight = 21
        Me.txtFechaEntrega.ReadOnly = True
        Me.txtFechaEntrega.Size = New System.Drawing.Size(98, 21)
        Me.txtFechaEntrega.TabIndex = 2
        Me.txtFechaEntrega.Value = New Date(2017, 7, 13, 0, 0, 0, 0)
        '
        'lblFechaEntrega
        '
        Me.lblFechaEntrega.Location = New System.Drawing.Point(12, 13)
        Me.lblFechaEntrega.Name = "lblFechaEntrega"
        Me.lblFechaEntrega.Size = New System.Drawing.Size(104, 17)
        Me.lblFechaEntrega.TabIndex = 1
        Me.lblFechaEntrega.Text = "Fecha de Entrega:"
        '
        'lblUrl
        '
        Me.lblUrl.Location = New System.Drawing.Point(12, 185)
        Me.lblUrl.Name = "lblUrl"
        Me.lblUrl.Size = New System.Drawing.Size(41, 17)
        Me.lblUrl.TabIndex = 13
        Me.lblUrl.Text = "URL:"
        '
        'txtLink
        '
        Me.txtLink.Location = New System.Drawing.Point(71, 185)
        Me.txtLink.Multiline = True
        Me.txtLink.Name = "txtLink"
        Me.txtLink.ReadOnly = True
        Me.txtLink.Size = New System.Drawing.Size(500, 52)
        Me.txtLink.TabIndex = 14
        '
        'frmNotasTareasAddShortRespuesta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(583, 341)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmNotasTareasAddShortRespuesta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TRACKING TAREAS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.UltraCalendarCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaClaves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaEntrega, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLink, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblaspectomatid As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
	Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraCalendarCombo1 As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaTracking As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaClaves As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblClaveNota As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCargado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnPreview As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarContacto As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblArchivo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtObservaciones As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTareaDsc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaEntrega As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaEntrega As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblUrl As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtLink As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
