<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaRangoFechas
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.btnBuscarFamilia = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarAlumno = New Infragistics.Win.Misc.UltraButton()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.opAgrupado = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.lblAgrupado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodFamilia = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ListaCiclos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.txtAlumno = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblAlumno = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFamiliaId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblCiclo = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFechaFin = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaFin = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaInicio = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFechaInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.opAgrupado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        '
        'cPanelAcciones.ClientArea
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarFamilia)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnBuscarAlumno)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 200)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(492, 85)
        Me.cPanelAcciones.TabIndex = 16
        '
        'btnBuscarFamilia
        '
        Me.btnBuscarFamilia.Location = New System.Drawing.Point(255, 9)
        Me.btnBuscarFamilia.Name = "btnBuscarFamilia"
        Me.btnBuscarFamilia.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarFamilia.TabIndex = 77
        Me.btnBuscarFamilia.Text = "Familias (F4)"
        '
        'btnBuscarAlumno
        '
        Me.btnBuscarAlumno.Location = New System.Drawing.Point(174, 9)
        Me.btnBuscarAlumno.Name = "btnBuscarAlumno"
        Me.btnBuscarAlumno.Size = New System.Drawing.Size(75, 67)
        Me.btnBuscarAlumno.TabIndex = 76
        Me.btnBuscarAlumno.Text = "Alumnos (F3)"
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(404, 29)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(100, 23)
        Me.lblId.TabIndex = 75
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(404, 12)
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
        Me.btnSalir.TabIndex = 17
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 9)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(75, 67)
        Me.btnGuardar.TabIndex = 16
        Me.btnGuardar.Text = "Seleccionar (F2)"
        '
        'cPanel
        '
        '
        'cPanel.ClientArea
        '
        Me.cPanel.ClientArea.Controls.Add(Me.opAgrupado)
        Me.cPanel.ClientArea.Controls.Add(Me.lblAgrupado)
        Me.cPanel.ClientArea.Controls.Add(Me.txtCodFamilia)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaCiclos)
        Me.cPanel.ClientArea.Controls.Add(Me.txtAlumno)
        Me.cPanel.ClientArea.Controls.Add(Me.lblAlumno)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFamiliaId)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCiclo)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaFin)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaFin)
        Me.cPanel.ClientArea.Controls.Add(Me.lblFechaInicio)
        Me.cPanel.ClientArea.Controls.Add(Me.txtFechaInicio)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(492, 200)
        Me.cPanel.TabIndex = 17
        '
        'opAgrupado
        '
        ValueListItem1.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem1.DataValue = "Familia"
        ValueListItem1.DisplayText = "Familia"
        ValueListItem2.DataValue = "Alumno"
        ValueListItem2.DisplayText = "Alumno"
        Me.opAgrupado.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.opAgrupado.Location = New System.Drawing.Point(84, 162)
        Me.opAgrupado.Name = "opAgrupado"
        Me.opAgrupado.Size = New System.Drawing.Size(253, 32)
        Me.opAgrupado.TabIndex = 61
        '
        'lblAgrupado
        '
        Me.lblAgrupado.Location = New System.Drawing.Point(22, 171)
        Me.lblAgrupado.Name = "lblAgrupado"
        Me.lblAgrupado.Size = New System.Drawing.Size(65, 23)
        Me.lblAgrupado.TabIndex = 60
        Me.lblAgrupado.Text = "Agrupado:"
        '
        'txtCodFamilia
        '
        Me.txtCodFamilia.Enabled = False
        Me.txtCodFamilia.Location = New System.Drawing.Point(84, 102)
        Me.txtCodFamilia.Name = "txtCodFamilia"
        Me.txtCodFamilia.ReadOnly = True
        Me.txtCodFamilia.Size = New System.Drawing.Size(253, 21)
        Me.txtCodFamilia.TabIndex = 59
        '
        'ListaCiclos
        '
        Me.ListaCiclos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaCiclos.DataSource = Me.CiclosBindingSource
        Me.ListaCiclos.DisplayMember = "ciclo_dsc"
        Me.ListaCiclos.Location = New System.Drawing.Point(84, 7)
        Me.ListaCiclos.Name = "ListaCiclos"
        Me.ListaCiclos.Size = New System.Drawing.Size(124, 21)
        Me.ListaCiclos.TabIndex = 58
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
        'txtAlumno
        '
        Me.txtAlumno.Enabled = False
        Me.txtAlumno.Location = New System.Drawing.Point(84, 131)
        Me.txtAlumno.Name = "txtAlumno"
        Me.txtAlumno.ReadOnly = True
        Me.txtAlumno.Size = New System.Drawing.Size(391, 21)
        Me.txtAlumno.TabIndex = 54
        '
        'lblAlumno
        '
        Me.lblAlumno.Location = New System.Drawing.Point(22, 131)
        Me.lblAlumno.Name = "lblAlumno"
        Me.lblAlumno.Size = New System.Drawing.Size(53, 23)
        Me.lblAlumno.TabIndex = 15
        Me.lblAlumno.Text = "Alumno:"
        '
        'lblFamiliaId
        '
        Me.lblFamiliaId.Location = New System.Drawing.Point(22, 102)
        Me.lblFamiliaId.Name = "lblFamiliaId"
        Me.lblFamiliaId.Size = New System.Drawing.Size(53, 23)
        Me.lblFamiliaId.TabIndex = 14
        Me.lblFamiliaId.Text = "Familia:"
        '
        'lblCiclo
        '
        Me.lblCiclo.Location = New System.Drawing.Point(22, 7)
        Me.lblCiclo.Name = "lblCiclo"
        Me.lblCiclo.Size = New System.Drawing.Size(36, 23)
        Me.lblCiclo.TabIndex = 13
        Me.lblCiclo.Text = "Ciclo:"
        '
        'lblFechaFin
        '
        Me.lblFechaFin.Location = New System.Drawing.Point(22, 63)
        Me.lblFechaFin.Name = "lblFechaFin"
        Me.lblFechaFin.Size = New System.Drawing.Size(36, 23)
        Me.lblFechaFin.TabIndex = 11
        Me.lblFechaFin.Text = "Al:"
        '
        'txtFechaFin
        '
        Me.txtFechaFin.DateButtons.Add(DateButton1)
        Me.txtFechaFin.Location = New System.Drawing.Point(84, 65)
        Me.txtFechaFin.Name = "txtFechaFin"
        Me.txtFechaFin.NonAutoSizeHeight = 21
        Me.txtFechaFin.Size = New System.Drawing.Size(121, 21)
        Me.txtFechaFin.TabIndex = 12
        Me.txtFechaFin.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'lblFechaInicio
        '
        Me.lblFechaInicio.Location = New System.Drawing.Point(22, 36)
        Me.lblFechaInicio.Name = "lblFechaInicio"
        Me.lblFechaInicio.Size = New System.Drawing.Size(36, 23)
        Me.lblFechaInicio.TabIndex = 9
        Me.lblFechaInicio.Text = "Del:"
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.DateButtons.Add(DateButton2)
        Me.txtFechaInicio.Location = New System.Drawing.Point(84, 38)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.NonAutoSizeHeight = 21
        Me.txtFechaInicio.Size = New System.Drawing.Size(121, 21)
        Me.txtFechaInicio.TabIndex = 10
        Me.txtFechaInicio.Value = New Date(2018, 2, 19, 0, 0, 0, 0)
        '
        'CiclosTableAdapter
        '
        Me.CiclosTableAdapter.ClearBeforeFill = True
        '
        'frmConsultaRangoFechas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 285)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmConsultaRangoFechas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SELECCIONE EL RANGO DE FECHAS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.opAgrupado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlumno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblFechaFin As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaFin As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaInicio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblAlumno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFamiliaId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCiclo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarAlumno As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarFamilia As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtAlumno As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ListaCiclos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txtCodFamilia As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents opAgrupado As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents lblAgrupado As Infragistics.Win.Misc.UltraLabel
End Class
