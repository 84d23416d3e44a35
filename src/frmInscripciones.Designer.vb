<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInscripciones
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInscripciones))
        Dim Vw_Consulta_InscripcionesUltraGrid_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Inscripciones", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("inscripcion_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_id")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_id")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_apellidos")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_nombres")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_id")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estatus_dsc")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("codigo_alterno")
        Me.Vw_Consulta_InscripcionesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_InscripcionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAgregar = New System.Windows.Forms.ToolStripButton()
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton()
        Me.btnCuentaPorCobrar = New System.Windows.Forms.ToolStripButton()
        Me.btnConsultaNotas = New System.Windows.Forms.ToolStripButton()
        Me.btnPromoverAlumnos = New System.Windows.Forms.ToolStripButton()
        Me.btnExportarExcel = New System.Windows.Forms.ToolStripButton()
        Me.btnCambiarCiclo = New System.Windows.Forms.ToolStripButton()
        Me.btnRetirosBajas = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_InscripcionesUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.Vw_Consulta_InscripcionesTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_InscripcionesTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        CType(Me.Vw_Consulta_InscripcionesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_InscripcionesBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_InscripcionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_InscripcionesUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_InscripcionesBindingNavigator
        '
        Me.Vw_Consulta_InscripcionesBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_InscripcionesBindingNavigator.BindingSource = Me.Vw_Consulta_InscripcionesBindingSource
        Me.Vw_Consulta_InscripcionesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_InscripcionesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnCuentaPorCobrar, Me.btnConsultaNotas, Me.btnPromoverAlumnos, Me.btnExportarExcel, Me.btnCambiarCiclo, Me.btnRetirosBajas})
        Me.Vw_Consulta_InscripcionesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_InscripcionesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.Name = "Vw_Consulta_InscripcionesBindingNavigator"
        Me.Vw_Consulta_InscripcionesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_InscripcionesBindingNavigator.Size = New System.Drawing.Size(1223, 39)
        Me.Vw_Consulta_InscripcionesBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_InscripcionesBindingNavigator.Text = "BindingNavigator1"
        '
        'Vw_Consulta_InscripcionesBindingSource
        '
        Me.Vw_Consulta_InscripcionesBindingSource.DataMember = "Vw_Consulta_Inscripciones"
        Me.Vw_Consulta_InscripcionesBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'btnAgregar
        '
        Me.btnAgregar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAgregar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(36, 36)
        Me.btnAgregar.Text = "Agregar"
        '
        'btnEliminar
        '
        Me.btnEliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(36, 36)
        Me.btnEliminar.Text = "Eliminar"
        '
        'btnCuentaPorCobrar
        '
        Me.btnCuentaPorCobrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCuentaPorCobrar.Image = CType(resources.GetObject("btnCuentaPorCobrar.Image"), System.Drawing.Image)
        Me.btnCuentaPorCobrar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCuentaPorCobrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCuentaPorCobrar.Name = "btnCuentaPorCobrar"
        Me.btnCuentaPorCobrar.Size = New System.Drawing.Size(36, 36)
        Me.btnCuentaPorCobrar.Text = "Consulta Cuenta por Cobrar a Alumno"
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
        'btnPromoverAlumnos
        '
        Me.btnPromoverAlumnos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPromoverAlumnos.Image = CType(resources.GetObject("btnPromoverAlumnos.Image"), System.Drawing.Image)
        Me.btnPromoverAlumnos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPromoverAlumnos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPromoverAlumnos.Name = "btnPromoverAlumnos"
        Me.btnPromoverAlumnos.Size = New System.Drawing.Size(36, 36)
        Me.btnPromoverAlumnos.Text = "Promover Alumnos"
        '
        'btnExportarExcel
        '
        Me.btnExportarExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportarExcel.Image = CType(resources.GetObject("btnExportarExcel.Image"), System.Drawing.Image)
        Me.btnExportarExcel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportarExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportarExcel.Name = "btnExportarExcel"
        Me.btnExportarExcel.Size = New System.Drawing.Size(36, 36)
        Me.btnExportarExcel.Text = "Exportar a Excel"
        '
        'btnCambiarCiclo
        '
        Me.btnCambiarCiclo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCambiarCiclo.Image = CType(resources.GetObject("btnCambiarCiclo.Image"), System.Drawing.Image)
        Me.btnCambiarCiclo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCambiarCiclo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCambiarCiclo.Name = "btnCambiarCiclo"
        Me.btnCambiarCiclo.Size = New System.Drawing.Size(36, 36)
        Me.btnCambiarCiclo.Text = "Activar Filtros"
        '
        'btnRetirosBajas
        '
        Me.btnRetirosBajas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRetirosBajas.Image = CType(resources.GetObject("btnRetirosBajas.Image"), System.Drawing.Image)
        Me.btnRetirosBajas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnRetirosBajas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRetirosBajas.Name = "btnRetirosBajas"
        Me.btnRetirosBajas.Size = New System.Drawing.Size(36, 36)
        Me.btnRetirosBajas.Text = "Retiros y Bajas"
        '
        'Vw_Consulta_InscripcionesUltraGrid
        '
        Me.Vw_Consulta_InscripcionesUltraGrid.DataSource = Me.Vw_Consulta_InscripcionesBindingSource
        UltraGridColumn1.Header.Caption = "Código Inscripción"
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn2.Header.Caption = "ID Alumno"
        UltraGridColumn2.Header.VisiblePosition = 5
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 90
        UltraGridColumn3.Header.VisiblePosition = 6
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.Caption = "Grupo"
        UltraGridColumn4.Header.VisiblePosition = 7
        UltraGridColumn4.Width = 172
        UltraGridColumn5.Header.VisiblePosition = 8
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.Caption = "Ciclo"
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn7.Header.Caption = "Sección"
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn8.Header.Caption = "Apellidos"
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridColumn8.Width = 249
        UltraGridColumn9.Header.Caption = "Nombres"
        UltraGridColumn9.Header.VisiblePosition = 4
        UltraGridColumn9.Width = 231
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.Caption = "Estatus"
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn12.Header.Caption = "Código"
        UltraGridColumn12.Header.VisiblePosition = 2
        Vw_Consulta_InscripcionesUltraGrid_DisplayLayout_Band0.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.BandsSerializer.Add(Vw_Consulta_InscripcionesUltraGrid_DisplayLayout_Band0)
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.HeaderIcons
        Me.Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Vw_Consulta_InscripcionesUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_InscripcionesUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_InscripcionesUltraGrid.Name = "Vw_Consulta_InscripcionesUltraGrid"
        Me.Vw_Consulta_InscripcionesUltraGrid.Size = New System.Drawing.Size(1223, 477)
        Me.Vw_Consulta_InscripcionesUltraGrid.TabIndex = 1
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
        'frmInscripciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1223, 516)
        Me.Controls.Add(Me.Vw_Consulta_InscripcionesUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_InscripcionesBindingNavigator)
        Me.Name = "frmInscripciones"
        Me.Text = "INSCRIPCIONES"
        CType(Me.Vw_Consulta_InscripcionesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_InscripcionesBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_InscripcionesBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_InscripcionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Vw_Consulta_InscripcionesUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnCuentaPorCobrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPromoverAlumnos As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents btnCambiarCiclo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnConsultaNotas As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRetirosBajas As System.Windows.Forms.ToolStripButton
End Class
