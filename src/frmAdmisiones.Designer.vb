<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdmisiones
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmisiones))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Alumnos_Admisiones", -1)
        Dim admision_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("admision_id")
        Dim fecha_inicio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_inicio")
        Dim paso_1_padre_nombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("paso_1_padre_nombre")
        Dim paso_1_madre_nombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("paso_1_madre_nombre")
        Dim paso_1_encargado_nombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("paso_1_encargado_nombre")
        Dim paso_1_alumno_nombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("paso_1_alumno_nombre")
        Dim Paso_Admision As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Paso_Admision")
        Dim grupo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim paso_1_padre_telefono As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("paso_1_padre_telefono")
        Dim paso_1_madre_telefono As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("paso_1_madre_telefono")
        Dim paso_1_encargado_telefono As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("paso_1_encargado_telefono")
        Dim paso_4_aceptado As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("paso_4_aceptado")
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_Alumnos_AdmisionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlAlumnosDS = New garsaza.controlAlumnosDS()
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
        Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Vw_Consulta_Alumnos_AdmisionesTableAdapter = New garsaza.controlAlumnosDSTableAdapters.Vw_Consulta_Alumnos_AdmisionesTableAdapter()
        Me.TableAdapterManager = New garsaza.controlAlumnosDSTableAdapters.TableAdapterManager()
        Me.btnExportarExcel = New System.Windows.Forms.ToolStripButton()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        CType(Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Alumnos_AdmisionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlAlumnosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Alumnos_AdmisionesBindingNavigator
        '
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.BindingSource = Me.Vw_Consulta_Alumnos_AdmisionesBindingSource
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnExportarExcel})
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.Name = "Vw_Consulta_Alumnos_AdmisionesBindingNavigator"
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.Size = New System.Drawing.Size(994, 39)
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.Text = "BindingNavigator1"
        '
        'Vw_Consulta_Alumnos_AdmisionesBindingSource
        '
        Me.Vw_Consulta_Alumnos_AdmisionesBindingSource.DataMember = "Vw_Consulta_Alumnos_Admisiones"
        Me.Vw_Consulta_Alumnos_AdmisionesBindingSource.DataSource = Me.ControlAlumnosDS
        '
        'ControlAlumnosDS
        '
        Me.ControlAlumnosDS.DataSetName = "controlAlumnosDS"
        Me.ControlAlumnosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Vw_Consulta_Alumnos_AdmisionesUltraGrid
        '
        Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid.DataSource = Me.Vw_Consulta_Alumnos_AdmisionesBindingSource
        admision_id.Header.Caption = "ID Admisión"
        admision_id.Header.VisiblePosition = 0
        fecha_inicio.Header.Caption = "Fecha Inicio Proceso"
        fecha_inicio.Header.VisiblePosition = 1
        paso_1_padre_nombre.Header.Caption = "Padre"
        paso_1_padre_nombre.Header.VisiblePosition = 2
        paso_1_madre_nombre.Header.Caption = "Madre"
        paso_1_madre_nombre.Header.VisiblePosition = 4
        paso_1_encargado_nombre.Header.Caption = "Encargado"
        paso_1_encargado_nombre.Header.VisiblePosition = 6
        paso_1_alumno_nombre.Header.Caption = "Alumno"
        paso_1_alumno_nombre.Header.VisiblePosition = 8
        Paso_Admision.Header.Caption = "Paso del Proceso"
        Paso_Admision.Header.VisiblePosition = 11
        grupo_dsc.Header.Caption = "Grado"
        grupo_dsc.Header.VisiblePosition = 9
        paso_1_padre_telefono.Header.Caption = "Teléfono"
        paso_1_padre_telefono.Header.VisiblePosition = 3
        paso_1_madre_telefono.Header.Caption = "Teléfono"
        paso_1_madre_telefono.Header.VisiblePosition = 5
        paso_1_encargado_telefono.Header.Caption = "Teléfono"
        paso_1_encargado_telefono.Header.VisiblePosition = 7
        paso_4_aceptado.Header.Caption = "Aceptado"
        paso_4_aceptado.Header.VisiblePosition = 10
        UltraGridBand1.Columns.AddRange(New Object() {admision_id, fecha_inicio, paso_1_padre_nombre, paso_1_madre_nombre, paso_1_encargado_nombre, paso_1_alumno_nombre, Paso_Admision, grupo_dsc, paso_1_padre_telefono, paso_1_madre_telefono, paso_1_encargado_telefono, paso_4_aceptado})
        Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid.Name = "Vw_Consulta_Alumnos_AdmisionesUltraGrid"
        Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid.Size = New System.Drawing.Size(994, 365)
        Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid.TabIndex = 1
        '
        'Vw_Consulta_Alumnos_AdmisionesTableAdapter
        '
        Me.Vw_Consulta_Alumnos_AdmisionesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Alumnos_EnfermedadesTableAdapter = Nothing
        Me.TableAdapterManager.Alumnos_Inscripciones_CambiosTableAdapter = Nothing
        Me.TableAdapterManager.Alumnos_InscripcionesTableAdapter = Nothing
        Me.TableAdapterManager.Alumnos_MedicamentosTableAdapter = Nothing
        Me.TableAdapterManager.Alumnos_Plan_PagosTableAdapter = Nothing
        Me.TableAdapterManager.Alumnos_Retiros_BajasTableAdapter = Nothing
        Me.TableAdapterManager.AlumnosTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.FamiliasTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.controlAlumnosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'btnExportarExcel
        '
        Me.btnExportarExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportarExcel.Image = CType(resources.GetObject("btnExportarExcel.Image"), System.Drawing.Image)
        Me.btnExportarExcel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportarExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportarExcel.Name = "btnExportarExcel"
        Me.btnExportarExcel.Size = New System.Drawing.Size(36, 36)
        Me.btnExportarExcel.Text = "Exportar Excel"
        '
        'frmAdmisiones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(994, 404)
        Me.Controls.Add(Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator)
        Me.Name = "frmAdmisiones"
        Me.Text = "Admisiones"
        CType(Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Alumnos_AdmisionesBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Alumnos_AdmisionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlAlumnosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Alumnos_AdmisionesUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ControlAlumnosDS As controlAlumnosDS
    Friend WithEvents Vw_Consulta_Alumnos_AdmisionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Alumnos_AdmisionesTableAdapter As controlAlumnosDSTableAdapters.Vw_Consulta_Alumnos_AdmisionesTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.controlAlumnosDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Alumnos_AdmisionesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Vw_Consulta_Alumnos_AdmisionesUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
End Class
