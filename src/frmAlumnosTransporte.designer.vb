<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlumnosTransporte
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlumnosTransporte))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Alumnos_Transporte", -1)
        Dim ciclo_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim ciclo_dsc_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
        Dim Codigo_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim inscripcion_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("inscripcion_id")
        Dim alumno_apellidos_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_apellidos")
        Dim alumno_nombres_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_nombres")
        Dim grupo_dsc_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim seccion_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim direccion1_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("direccion1")
        Dim horario_dsc1_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("horario_dsc1")
        Dim bus_dsc1_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("bus_dsc1")
        Dim direccion2_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("direccion2")
        Dim horario_dsc2_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("horario_dsc2")
        Dim bus_dsc2_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("bus_dsc2")
        Dim asignacion_bus_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("asignacion_bus_id")
        Dim concepto_dsc_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_dsc")
        Dim concepto_id_UltraGridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("concepto_id")
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_Alumnos_TransporteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransporteAlumnosDS = New garsaza.transporteAlumnosDS()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnExportarExcel = New System.Windows.Forms.ToolStripButton()
        Me.btnAgregar = New System.Windows.Forms.ToolStripButton()
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Vw_Consulta_Alumnos_TransporteTableAdapter = New garsaza.transporteAlumnosDSTableAdapters.Vw_Consulta_Alumnos_TransporteTableAdapter()
        Me.TableAdapterManager = New garsaza.transporteAlumnosDSTableAdapters.TableAdapterManager()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        CType(Me.Vw_Consulta_Alumnos_TransporteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Alumnos_TransporteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransporteAlumnosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Alumnos_TransporteUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Alumnos_TransporteBindingNavigator
        '
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.BindingSource = Me.Vw_Consulta_Alumnos_TransporteBindingSource
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnExportarExcel, Me.btnAgregar, Me.btnEliminar})
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.Name = "Vw_Consulta_Alumnos_TransporteBindingNavigator"
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.Size = New System.Drawing.Size(884, 39)
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.Text = "BindingNavigator1"
        '
        'Vw_Consulta_Alumnos_TransporteBindingSource
        '
        Me.Vw_Consulta_Alumnos_TransporteBindingSource.DataMember = "Vw_Consulta_Alumnos_Transporte"
        Me.Vw_Consulta_Alumnos_TransporteBindingSource.DataSource = Me.TransporteAlumnosDS
        '
        'TransporteAlumnosDS
        '
        Me.TransporteAlumnosDS.DataSetName = "transporteAlumnosDS"
        Me.TransporteAlumnosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'btnExportarExcel
        '
        Me.btnExportarExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExportarExcel.Image = CType(resources.GetObject("btnExportarExcel.Image"), System.Drawing.Image)
        Me.btnExportarExcel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExportarExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExportarExcel.Name = "btnExportarExcel"
        Me.btnExportarExcel.Size = New System.Drawing.Size(36, 36)
        Me.btnExportarExcel.Text = "Exportar"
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
        'Vw_Consulta_Alumnos_TransporteUltraGrid
        '
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.DataSource = Me.Vw_Consulta_Alumnos_TransporteBindingSource
        ciclo_id_UltraGridColumn.Header.VisiblePosition = 0
        ciclo_id_UltraGridColumn.Hidden = True
        ciclo_dsc_UltraGridColumn.Header.Caption = "Ciclo"
        ciclo_dsc_UltraGridColumn.Header.VisiblePosition = 1
        Codigo_UltraGridColumn.Header.Caption = "Código"
        Codigo_UltraGridColumn.Header.VisiblePosition = 2
        inscripcion_id_UltraGridColumn.Header.VisiblePosition = 3
        inscripcion_id_UltraGridColumn.Hidden = True
        alumno_apellidos_UltraGridColumn.Header.Caption = "Apellidos"
        alumno_apellidos_UltraGridColumn.Header.VisiblePosition = 4
        alumno_nombres_UltraGridColumn.Header.Caption = "Nombres"
        alumno_nombres_UltraGridColumn.Header.VisiblePosition = 5
        grupo_dsc_UltraGridColumn.Header.Caption = "Grupo"
        grupo_dsc_UltraGridColumn.Header.VisiblePosition = 6
        seccion_UltraGridColumn.Header.Caption = "Sección"
        seccion_UltraGridColumn.Header.VisiblePosition = 7
        direccion1_UltraGridColumn.Header.Caption = "Dirección 1"
        direccion1_UltraGridColumn.Header.VisiblePosition = 9
        horario_dsc1_UltraGridColumn.Header.Caption = "Horario 1"
        horario_dsc1_UltraGridColumn.Header.VisiblePosition = 10
        bus_dsc1_UltraGridColumn.Header.Caption = "Bus 1"
        bus_dsc1_UltraGridColumn.Header.VisiblePosition = 11
        direccion2_UltraGridColumn.Header.Caption = "Dirección 2"
        direccion2_UltraGridColumn.Header.VisiblePosition = 12
        horario_dsc2_UltraGridColumn.Header.Caption = "Horario 2"
        horario_dsc2_UltraGridColumn.Header.VisiblePosition = 13
        bus_dsc2_UltraGridColumn.Header.Caption = "Bus 2"
        bus_dsc2_UltraGridColumn.Header.VisiblePosition = 14
        asignacion_bus_id_UltraGridColumn.Header.VisiblePosition = 15
        asignacion_bus_id_UltraGridColumn.Hidden = True
        concepto_dsc_UltraGridColumn.Header.Caption = "Concepto Caja"
        concepto_dsc_UltraGridColumn.Header.VisiblePosition = 8
        concepto_id_UltraGridColumn.Header.VisiblePosition = 16
        concepto_id_UltraGridColumn.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {ciclo_id_UltraGridColumn, ciclo_dsc_UltraGridColumn, Codigo_UltraGridColumn, inscripcion_id_UltraGridColumn, alumno_apellidos_UltraGridColumn, alumno_nombres_UltraGridColumn, grupo_dsc_UltraGridColumn, seccion_UltraGridColumn, direccion1_UltraGridColumn, horario_dsc1_UltraGridColumn, bus_dsc1_UltraGridColumn, direccion2_UltraGridColumn, horario_dsc2_UltraGridColumn, bus_dsc2_UltraGridColumn, asignacion_bus_id_UltraGridColumn, concepto_dsc_UltraGridColumn, concepto_id_UltraGridColumn})
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.Name = "Vw_Consulta_Alumnos_TransporteUltraGrid"
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.Size = New System.Drawing.Size(884, 353)
        Me.Vw_Consulta_Alumnos_TransporteUltraGrid.TabIndex = 1
        '
        'Vw_Consulta_Alumnos_TransporteTableAdapter
        '
        Me.Vw_Consulta_Alumnos_TransporteTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.Transporte_BusesTableAdapter = Nothing
        Me.TableAdapterManager.Transporte_HorariosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.transporteAlumnosDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmAlumnosTransporte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 392)
        Me.Controls.Add(Me.Vw_Consulta_Alumnos_TransporteUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Alumnos_TransporteBindingNavigator)
        Me.Name = "frmAlumnosTransporte"
        Me.Text = "ASIGNACIÓN DE HORARIOS Y BUSES"
        CType(Me.Vw_Consulta_Alumnos_TransporteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Alumnos_TransporteBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Alumnos_TransporteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransporteAlumnosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Alumnos_TransporteUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TransporteAlumnosDS As garsaza.transporteAlumnosDS
    Friend WithEvents Vw_Consulta_Alumnos_TransporteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Alumnos_TransporteTableAdapter As garsaza.transporteAlumnosDSTableAdapters.Vw_Consulta_Alumnos_TransporteTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.transporteAlumnosDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Alumnos_TransporteBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents Vw_Consulta_Alumnos_TransporteUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnAgregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
End Class
