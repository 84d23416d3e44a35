<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotasTareasAddShort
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
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim ValueListItem39 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem42 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem46 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem47 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem48 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem49 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem50 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem51 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem52 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem53 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem54 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem55 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem56 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem57 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem58 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem59 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem60 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem61 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem62 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem63 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem64 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem65 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem66 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem67 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem68 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem69 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem70 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem71 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem72 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem73 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem74 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem75 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem76 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem77 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem78 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem79 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.lblaspectomatid = New Infragistics.Win.Misc.UltraLabel()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.txtUrl = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblUrl = New Infragistics.Win.Misc.UltraLabel()
        Me.checkD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.checkC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.checkB = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.checkA = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lblSecciones = New Infragistics.Win.Misc.UltraLabel()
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
        Me.SoportePeriodosAcademicosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoporteDS = New garsaza.soporteDS()
        Me.Soporte_Periodos_AcademicosTableAdapter = New garsaza.soporteDSTableAdapters.Soporte_Periodos_AcademicosTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.txtUrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaClaves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaEntrega, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoportePeriodosAcademicosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 320)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(579, 85)
        Me.cPanelAcciones.TabIndex = 11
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
        Me.cPanel.ClientArea.Controls.Add(Me.txtUrl)
        Me.cPanel.ClientArea.Controls.Add(Me.lblUrl)
        Me.cPanel.ClientArea.Controls.Add(Me.checkD)
        Me.cPanel.ClientArea.Controls.Add(Me.checkC)
        Me.cPanel.ClientArea.Controls.Add(Me.checkB)
        Me.cPanel.ClientArea.Controls.Add(Me.checkA)
        Me.cPanel.ClientArea.Controls.Add(Me.lblSecciones)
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
        Me.cPanel.Size = New System.Drawing.Size(579, 320)
        Me.cPanel.TabIndex = 0
        '
        'txtUrl
        '
        Me.txtUrl.Location = New System.Drawing.Point(12, 242)
        Me.txtUrl.Multiline = True
        Me.txtUrl.Name = "txtUrl"
        Me.txtUrl.Size = New System.Drawing.Size(555, 72)
        Me.txtUrl.TabIndex = 17
        '
        'lblUrl
        '
        Me.lblUrl.Location = New System.Drawing.Point(12, 220)
        Me.lblUrl.Name = "lblUrl"
        Me.lblUrl.Size = New System.Drawing.Size(93, 17)
        Me.lblUrl.TabIndex = 16
        Me.lblUrl.Text = "URL:"
        '
        'checkD
        '
        Me.checkD.Location = New System.Drawing.Point(201, 183)
        Me.checkD.Name = "checkD"
        Me.checkD.Size = New System.Drawing.Size(42, 20)
        Me.checkD.TabIndex = 15
        Me.checkD.Text = "D"
        '
        'checkC
        '
        Me.checkC.Location = New System.Drawing.Point(166, 183)
        Me.checkC.Name = "checkC"
        Me.checkC.Size = New System.Drawing.Size(29, 20)
        Me.checkC.TabIndex = 14
        Me.checkC.Text = "C"
        '
        'checkB
        '
        Me.checkB.Location = New System.Drawing.Point(126, 183)
        Me.checkB.Name = "checkB"
        Me.checkB.Size = New System.Drawing.Size(34, 20)
        Me.checkB.TabIndex = 13
        Me.checkB.Text = "B"
        '
        'checkA
        '
        Me.checkA.Location = New System.Drawing.Point(88, 183)
        Me.checkA.Name = "checkA"
        Me.checkA.Size = New System.Drawing.Size(32, 20)
        Me.checkA.TabIndex = 12
        Me.checkA.Text = "A"
        '
        'lblSecciones
        '
        Me.lblSecciones.Location = New System.Drawing.Point(18, 186)
        Me.lblSecciones.Name = "lblSecciones"
        Me.lblSecciones.Size = New System.Drawing.Size(69, 17)
        Me.lblSecciones.TabIndex = 11
        Me.lblSecciones.Text = "Secciones:"
        '
        'ListaClaves
        '
        ValueListItem39.DataValue = "P1_N1"
        ValueListItem39.DisplayText = "P1_N1"
        ValueListItem40.DataValue = "P1_N2"
        ValueListItem40.DisplayText = "P1_N2"
        ValueListItem42.DataValue = "P1_N3"
        ValueListItem42.DisplayText = "P1_N3"
        ValueListItem43.DataValue = "P1_N4"
        ValueListItem43.DisplayText = "P1_N4"
        ValueListItem44.DataValue = "P1_N5"
        ValueListItem44.DisplayText = "P1_N5"
        ValueListItem45.DataValue = "P1_N6"
        ValueListItem45.DisplayText = "P1_N6"
        ValueListItem46.DataValue = "P1_N7"
        ValueListItem46.DisplayText = "P1_N7"
        ValueListItem47.DataValue = "P1_N8"
        ValueListItem47.DisplayText = "P1_N8"
        ValueListItem48.DataValue = "P1_N9"
        ValueListItem48.DisplayText = "P1_N9"
        ValueListItem49.DataValue = "P1_N10"
        ValueListItem49.DisplayText = "P1_N10"
        ValueListItem50.DataValue = "P2_N1"
        ValueListItem50.DisplayText = "P2_N1"
        ValueListItem51.DataValue = "P2_N2"
        ValueListItem51.DisplayText = "P2_N2"
        ValueListItem52.DataValue = "P2_N3"
        ValueListItem52.DisplayText = "P2_N3"
        ValueListItem53.DataValue = "P2_N4"
        ValueListItem53.DisplayText = "P2_N4"
        ValueListItem54.DataValue = "P2_N5"
        ValueListItem54.DisplayText = "P2_N5"
        ValueListItem55.DataValue = "P2_N6"
        ValueListItem55.DisplayText = "P2_N6"
        ValueListItem56.DataValue = "P2_N7"
        ValueListItem56.DisplayText = "P2_N7"
        ValueListItem57.DataValue = "P2_N8"
        ValueListItem57.DisplayText = "P2_N8"
        ValueListItem58.DataValue = "P2_N9"
        ValueListItem58.DisplayText = "P2_N9"
        ValueListItem59.DataValue = "P2_N10"
        ValueListItem59.DisplayText = "P2_N10"
        ValueListItem60.DataValue = "P3_N1"
        ValueListItem60.DisplayText = "P3_N1"
        ValueListItem61.DataValue = "P3_N2"
        ValueListItem61.DisplayText = "P3_N2"
        ValueListItem62.DataValue = "P3_N3"
        ValueListItem62.DisplayText = "P3_N3"
        ValueListItem63.DataValue = "P3_N4"
        ValueListItem63.DisplayText = "P3_N4"
        ValueListItem64.DataValue = "P3_N5"
        ValueListItem64.DisplayText = "P3_N5"
        ValueListItem65.DataValue = "P3_N6"
        ValueListItem65.DisplayText = "P3_N6"
        ValueListItem66.DataValue = "P3_N7"
        ValueListItem66.DisplayText = "P3_N7"
        ValueListItem67.DataValue = "P3_N8"
        ValueListItem67.DisplayText = "P3_N8"
        ValueListItem68.DataValue = "P3_N9"
        ValueListItem68.DisplayText = "P3_N9"
        ValueListItem69.DataValue = "P3_N10"
        ValueListItem69.DisplayText = "P3_N10"
        ValueListItem70.DataValue = "P4_N1"
        ValueListItem70.DisplayText = "P4_N1"
        ValueListItem71.DataValue = "P4_N2"
        ValueListItem71.DisplayText = "P4_N2"
        ValueListItem72.DataValue = "P4_N3"
        ValueListItem72.DisplayText = "P4_N3"
        ValueListItem73.DataValue = "P4_N4"
        ValueListItem73.DisplayText = "P4_N4"
        ValueListItem74.DataValue = "P4_N5"
        ValueListItem74.DisplayText = "P4_N5"
        ValueListItem75.DataValue = "P4_N6"
        ValueListItem75.DisplayText = "P4_N6"
        ValueListItem76.DataValue = "P4_N7"
        ValueListItem76.DisplayText = "P4_N7"
        ValueListItem77.DataValue = "P4_N8"
        ValueListItem77.DisplayText = "P4_N8"
        ValueListItem78.DataValue = "P4_N9"
        ValueListItem78.DisplayText = "P4_N9"
        ValueListItem79.DataValue = "P4_N10"
        ValueListItem79.DisplayText = "P4_N10"
        Me.ListaClaves.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem39, ValueListItem40, ValueListItem42, ValueListItem43, ValueListItem44, ValueListItem45, ValueListItem46, ValueListItem47, ValueListItem48, ValueListItem49, ValueListItem50, ValueListItem51, ValueListItem52, ValueListItem53, ValueListItem54, ValueListItem55, ValueListItem56, ValueListItem57, ValueListItem58, ValueListItem59, ValueListItem60, ValueListItem61, ValueListItem62, ValueListItem63, ValueListItem64, ValueListItem65, ValueListItem66, ValueListItem67, ValueListItem68, ValueListItem69, ValueListItem70, ValueListItem71, ValueListItem72, ValueListItem73, ValueListItem74, ValueListItem75, ValueListItem76, ValueListItem77, ValueListItem78, ValueListItem79})
        Me.ListaClaves.Location = New System.Drawing.Point(259, 12)
        Me.ListaClaves.Name = "ListaClaves"
        Me.ListaClaves.Size = New System.Drawing.Size(114, 21)
        Me.ListaClaves.TabIndex = 4
        '
        'lblClaveNota
        '
        Me.lblClaveNota.Location = New System.Drawing.Point(215, 12)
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
        Me.txtObservaciones.Size = New System.Drawing.Size(555, 72)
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
        Me.txtFechaEntrega.Location = New System.Drawing.Point(110, 12)
        Me.txtFechaEntrega.Name = "txtFechaEntrega"
        Me.txtFechaEntrega.NonAutoSizeHeight = 21
        Me.txtFechaEntrega.Size = New System.Drawing.Size(98, 21)
        Me.txtFechaEntrega.TabIndex = 2
        Me.txtFechaEntrega.Value = New Date(2017, 7, 13, 0, 0, 0, 0)
        '
        'lblFechaEntrega
        '
        Me.lblFechaEntrega.Location = New System.Drawing.Point(12, 12)
        Me.lblFechaEntrega.Name = "lblFechaEntrega"
        Me.lblFechaEntrega.Size = New System.Drawing.Size(104, 17)
        Me.lblFechaEntrega.TabIndex = 1
        Me.lblFechaEntrega.Text = "Fecha de Entrega:"
        '
        'SoportePeriodosAcademicosBindingSource
        '
        Me.SoportePeriodosAcademicosBindingSource.DataMember = "Soporte_Periodos_Academicos"
        Me.SoportePeriodosAcademicosBindingSource.DataSource = Me.SoporteDS
        '
        'SoporteDS
        '
        Me.SoporteDS.DataSetName = "soporteDS"
        Me.SoporteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Soporte_Periodos_AcademicosTableAdapter
        '
        Me.Soporte_Periodos_AcademicosTableAdapter.ClearBeforeFill = True
        '
        'frmNotasTareasAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(579, 405)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmNotasTareasAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TAREAS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.txtUrl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaClaves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaEntrega, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoportePeriodosAcademicosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoporteDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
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
    Friend WithEvents lblaspectomatid As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents SoporteDS As garsaza.soporteDS
    Friend WithEvents SoportePeriodosAcademicosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soporte_Periodos_AcademicosTableAdapter As garsaza.soporteDSTableAdapters.Soporte_Periodos_AcademicosTableAdapter
    Friend WithEvents lblSecciones As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents checkD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkB As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkA As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents txtUrl As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblUrl As Infragistics.Win.Misc.UltraLabel
End Class
