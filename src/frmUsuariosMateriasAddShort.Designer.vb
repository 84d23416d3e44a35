<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuariosMateriasAddShort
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
        Dim Vw_Consulta_Grupos_Materias_SeccionesUltraGrid_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Grupos_Materias_Secciones", -1)
        Dim asignacion_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("asignacion_id")
        Dim materia_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_id")
        Dim materia_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_dsc")
        Dim grupo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim grupo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim seccion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim ciclo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim ciclo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
        Dim colegio_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("colegio_id")
        Dim cuantos As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cuantos")
        Dim estatus_ciclo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_ciclo")
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.cPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Vw_Consulta_Grupos_Materias_SeccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.ListaMaestros = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.MaestrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeguridadDS = New garsaza.seguridadDS()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ListaCiclos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CiclosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.lblCiclo = New Infragistics.Win.Misc.UltraLabel()
        Me.CiclosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter()
        Me.MaestrosTableAdapter = New garsaza.seguridadDSTableAdapters.MaestrosTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_Grupos_Materias_SeccionesTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_SeccionesTableAdapter()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        Me.cPanel.ClientArea.SuspendLayout()
        Me.cPanel.SuspendLayout()
        CType(Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Grupos_Materias_SeccionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaMaestros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaestrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 403)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(1025, 85)
        Me.cPanelAcciones.TabIndex = 42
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
        Me.btnSalir.Location = New System.Drawing.Point(93, 7)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 67)
        Me.btnSalir.TabIndex = 42
        Me.btnSalir.Text = "Salir (ESC)"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 7)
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
        Me.cPanel.ClientArea.Controls.Add(Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaMaestros)
        Me.cPanel.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.cPanel.ClientArea.Controls.Add(Me.ListaCiclos)
        Me.cPanel.ClientArea.Controls.Add(Me.lblCiclo)
        Me.cPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cPanel.Location = New System.Drawing.Point(0, 0)
        Me.cPanel.Name = "cPanel"
        Me.cPanel.Size = New System.Drawing.Size(1025, 403)
        Me.cPanel.TabIndex = 43
        '
        'Vw_Consulta_Grupos_Materias_SeccionesUltraGrid
        '
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.DataSource = Me.Vw_Consulta_Grupos_Materias_SeccionesBindingSource
        asignacion_id.Header.VisiblePosition = 0
        asignacion_id.Hidden = True
        materia_id.Header.VisiblePosition = 1
        materia_id.Hidden = True
        materia_dsc.Header.Caption = "Materia"
        materia_dsc.Header.VisiblePosition = 5
        materia_dsc.Width = 335
        grupo_id.Header.VisiblePosition = 6
        grupo_id.Hidden = True
        grupo_dsc.Header.Caption = "Grupo"
        grupo_dsc.Header.VisiblePosition = 3
        grupo_dsc.Width = 343
        seccion.Header.Caption = "Sección"
        seccion.Header.VisiblePosition = 4
        ciclo_id.Header.VisiblePosition = 7
        ciclo_id.Hidden = True
        ciclo_dsc.Header.Caption = "Ciclo"
        ciclo_dsc.Header.VisiblePosition = 2
        ciclo_dsc.Width = 65
        colegio_id.Header.VisiblePosition = 8
        colegio_id.Hidden = True
        cuantos.Header.Caption = "Alumnos Asignados"
        cuantos.Header.VisiblePosition = 9
        estatus_ciclo.Header.VisiblePosition = 10
        estatus_ciclo.Hidden = True
        Vw_Consulta_Grupos_Materias_SeccionesUltraGrid_DisplayLayout_Band0.Columns.AddRange(New Object() {asignacion_id, materia_id, materia_dsc, grupo_id, grupo_dsc, seccion, ciclo_id, ciclo_dsc, colegio_id, cuantos, estatus_ciclo})
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.DisplayLayout.BandsSerializer.Add(Vw_Consulta_Grupos_Materias_SeccionesUltraGrid_DisplayLayout_Band0)
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.Location = New System.Drawing.Point(14, 50)
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.Name = "Vw_Consulta_Grupos_Materias_SeccionesUltraGrid"
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.Size = New System.Drawing.Size(989, 329)
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.TabIndex = 56
        Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.Text = "GRUPOS, MATERIAS Y SECCIONES"
        '
        'Vw_Consulta_Grupos_Materias_SeccionesBindingSource
        '
        Me.Vw_Consulta_Grupos_Materias_SeccionesBindingSource.DataMember = "Vw_Consulta_Grupos_Materias_Secciones"
        Me.Vw_Consulta_Grupos_Materias_SeccionesBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListaMaestros
        '
        Me.ListaMaestros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListaMaestros.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaMaestros.DataSource = Me.MaestrosBindingSource
        Me.ListaMaestros.DisplayMember = "maestro_nombre"
        Me.ListaMaestros.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaMaestros.Enabled = False
        Me.ListaMaestros.Location = New System.Drawing.Point(297, 12)
        Me.ListaMaestros.Name = "ListaMaestros"
        Me.ListaMaestros.Size = New System.Drawing.Size(706, 21)
        Me.ListaMaestros.TabIndex = 56
        Me.ListaMaestros.ValueMember = "maestro_id"
        '
        'MaestrosBindingSource
        '
        Me.MaestrosBindingSource.DataMember = "Maestros"
        Me.MaestrosBindingSource.DataSource = Me.SeguridadDS
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "seguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(240, 12)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(51, 23)
        Me.UltraLabel1.TabIndex = 55
        Me.UltraLabel1.Text = "Usuario:"
        '
        'ListaCiclos
        '
        Me.ListaCiclos.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaCiclos.DataSource = Me.CiclosBindingSource
        Me.ListaCiclos.DisplayMember = "ciclo_dsc"
        Me.ListaCiclos.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaCiclos.Enabled = False
        Me.ListaCiclos.Location = New System.Drawing.Point(52, 12)
        Me.ListaCiclos.Name = "ListaCiclos"
        Me.ListaCiclos.Size = New System.Drawing.Size(165, 21)
        Me.ListaCiclos.TabIndex = 54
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
        Me.lblCiclo.Location = New System.Drawing.Point(14, 12)
        Me.lblCiclo.Name = "lblCiclo"
        Me.lblCiclo.Size = New System.Drawing.Size(51, 23)
        Me.lblCiclo.TabIndex = 53
        Me.lblCiclo.Text = "Ciclo:"
        '
        'CiclosTableAdapter
        '
        Me.CiclosTableAdapter.ClearBeforeFill = True
        '
        'MaestrosTableAdapter
        '
        Me.MaestrosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vw_Consulta_Grupos_Materias_SeccionesTableAdapter
        '
        Me.Vw_Consulta_Grupos_Materias_SeccionesTableAdapter.ClearBeforeFill = True
        '
        'frmUsuariosMateriasAddShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1025, 488)
        Me.Controls.Add(Me.cPanel)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.Name = "frmUsuariosMateriasAddShort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ASIGNACIÓN DE MATERIAS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        Me.cPanel.ClientArea.ResumeLayout(False)
        Me.cPanel.ClientArea.PerformLayout()
        Me.cPanel.ResumeLayout(False)
        CType(Me.Vw_Consulta_Grupos_Materias_SeccionesUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Grupos_Materias_SeccionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaMaestros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaestrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaCiclos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiclosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents CiclosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiclosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.CiclosTableAdapter
    Friend WithEvents ListaCiclos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblCiclo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ListaMaestros As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents SeguridadDS As garsaza.seguridadDS
    Friend WithEvents MaestrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaestrosTableAdapter As garsaza.seguridadDSTableAdapters.MaestrosTableAdapter
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_Grupos_Materias_SeccionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Grupos_Materias_SeccionesTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Grupos_Materias_SeccionesTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Grupos_Materias_SeccionesUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
