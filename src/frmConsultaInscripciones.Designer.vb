<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaInscripciones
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaInscripciones))
        Dim Vw_Consulta_Inscripciones_UltraGridBand As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Inscripciones", -1)
        Dim inscripcion_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("inscripcion_id")
        Dim alumno_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_id")
        Dim grupo_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim grupo_dsc_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim ciclo_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim ciclo_dsc_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
        Dim seccion_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim alumno_apellidos_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_apellidos")
        Dim alumno_nombres_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_nombres")
        Dim estatus_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim estatus_dsc_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim codigo_alterno_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("codigo_alterno")
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.Vw_Consulta_InscripcionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vw_Consulta_InscripcionesTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_InscripcionesTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_InscripcionesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnGenerarCuentasPorCobrar = New System.Windows.Forms.ToolStripButton()
        Me.btnConsultaNotas = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_InscripcionesUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_InscripcionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_InscripcionesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_InscripcionesBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_InscripcionesUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Consulta_InscripcionesBindingSource
        '
        Me.Vw_Consulta_InscripcionesBindingSource.DataMember = "Vw_Consulta_Inscripciones"
        Me.Vw_Consulta_InscripcionesBindingSource.DataSource = Me.ConsultasDS
        '
        'Vw_Consulta_InscripcionesTableAdapter
        '
        Me.Vw_Consulta_InscripcionesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vw_Consulta_InscripcionesBindingNavigator
        '
        Me.Vw_Consulta_InscripcionesBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_InscripcionesBindingNavigator.BindingSource = Me.Vw_Consulta_InscripcionesBindingSource
        Me.Vw_Consulta_InscripcionesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_InscripcionesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnGenerarCuentasPorCobrar, Me.btnConsultaNotas})
        Me.Vw_Consulta_InscripcionesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_InscripcionesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.Name = "Vw_Consulta_InscripcionesBindingNavigator"
        Me.Vw_Consulta_InscripcionesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.Size = New System.Drawing.Size(1024, 39)
        Me.Vw_Consulta_InscripcionesBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_InscripcionesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 36)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'btnGenerarCuentasPorCobrar
        '
        Me.btnGenerarCuentasPorCobrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGenerarCuentasPorCobrar.Image = CType(resources.GetObject("btnGenerarCuentasPorCobrar.Image"), System.Drawing.Image)
        Me.btnGenerarCuentasPorCobrar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnGenerarCuentasPorCobrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGenerarCuentasPorCobrar.Name = "btnGenerarCuentasPorCobrar"
        Me.btnGenerarCuentasPorCobrar.Size = New System.Drawing.Size(36, 36)
        Me.btnGenerarCuentasPorCobrar.Text = "Generar Cuenta por Cobrar"
        Me.btnGenerarCuentasPorCobrar.Visible = False
        '
        'btnConsultaNotas
        '
        Me.btnConsultaNotas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnConsultaNotas.Image = CType(resources.GetObject("btnConsultaNotas.Image"), System.Drawing.Image)
        Me.btnConsultaNotas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnConsultaNotas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnConsultaNotas.Name = "btnConsultaNotas"
        Me.btnConsultaNotas.Size = New System.Drawing.Size(36, 36)
        Me.btnConsultaNotas.Text = "Consulta Notas"
        Me.btnConsultaNotas.Visible = False
        '
        'Vw_Consulta_InscripcionesUltraGrid
        '
        Me.Vw_Consulta_InscripcionesUltraGrid.DataSource = Me.Vw_Consulta_InscripcionesBindingSource
        inscripcion_id_UltraGridColumn.Header.Caption = "ID Inscripción"
        inscripcion_id_UltraGridColumn.Header.VisiblePosition = 0
        inscripcion_id_UltraGridColumn.Hidden = True
        alumno_id_UltraGridColumn.Header.Caption = "ID Alumno"
        alumno_id_UltraGridColumn.Header.VisiblePosition = 2
        alumno_id_UltraGridColumn.Hidden = True
        grupo_id_UltraGridColumn.Header.VisiblePosition = 5
        grupo_id_UltraGridColumn.Hidden = True
        grupo_dsc_UltraGridColumn.Header.Caption = "Grupo"
        grupo_dsc_UltraGridColumn.Header.VisiblePosition = 6
        grupo_dsc_UltraGridColumn.Width = 228
        ciclo_id_UltraGridColumn.Header.VisiblePosition = 7
        ciclo_id_UltraGridColumn.Hidden = True
        ciclo_dsc_UltraGridColumn.Header.Caption = "Ciclo"
        ciclo_dsc_UltraGridColumn.Header.VisiblePosition = 8
        seccion_UltraGridColumn.Header.Caption = "Sección"
        seccion_UltraGridColumn.Header.VisiblePosition = 9
        alumno_apellidos_UltraGridColumn.Header.Caption = "Apellidos"
        alumno_apellidos_UltraGridColumn.Header.VisiblePosition = 3
        alumno_apellidos_UltraGridColumn.Width = 189
        alumno_nombres_UltraGridColumn.Header.Caption = "Nombres"
        alumno_nombres_UltraGridColumn.Header.VisiblePosition = 4
        alumno_nombres_UltraGridColumn.Width = 162
        estatus_id_UltraGridColumn.Header.VisiblePosition = 10
        estatus_id_UltraGridColumn.Hidden = True
        estatus_dsc_UltraGridColumn.Header.Caption = "Estatus"
        estatus_dsc_UltraGridColumn.Header.VisiblePosition = 11
        codigo_alterno_UltraGridColumn.Header.Caption = "Código Alumno"
        codigo_alterno_UltraGridColumn.Header.VisiblePosition = 1
        Vw_Consulta_Inscripciones_UltraGridBand.Columns.AddRange(New Object() {inscripcion_id_UltraGridColumn, alumno_id_UltraGridColumn, grupo_id_UltraGridColumn, grupo_dsc_UltraGridColumn, ciclo_id_UltraGridColumn, ciclo_dsc_UltraGridColumn, seccion_UltraGridColumn, alumno_apellidos_UltraGridColumn, alumno_nombres_UltraGridColumn, estatus_id_UltraGridColumn, estatus_dsc_UltraGridColumn, codigo_alterno_UltraGridColumn})
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.BandsSerializer.Add(Vw_Consulta_Inscripciones_UltraGridBand)
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_InscripcionesUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_InscripcionesUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_InscripcionesUltraGrid.Name = "Vw_Consulta_InscripcionesUltraGrid"
        Me.Vw_Consulta_InscripcionesUltraGrid.Size = New System.Drawing.Size(1024, 424)
        Me.Vw_Consulta_InscripcionesUltraGrid.TabIndex = 1
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(373, 184)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.Size = New System.Drawing.Size(100, 23)
        Me.lblAccion.TabIndex = 2
        Me.lblAccion.Visible = False
        '
        'frmConsultaInscripciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 463)
        Me.Controls.Add(Me.lblAccion)
        Me.Controls.Add(Me.Vw_Consulta_InscripcionesUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_InscripcionesBindingNavigator)
        Me.Name = "frmConsultaInscripciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CONSULTA INSCRIPCIONES"
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_InscripcionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_InscripcionesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_InscripcionesBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_InscripcionesBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_InscripcionesUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_InscripcionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_InscripcionesTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_InscripcionesTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_InscripcionesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Vw_Consulta_InscripcionesUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnGenerarCuentasPorCobrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnConsultaNotas As System.Windows.Forms.ToolStripButton
End Class
