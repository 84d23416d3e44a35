<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlumnos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlumnos))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Alumnos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo_Ciclo_Activo")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seccion_Ciclo_Activo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_apellidos")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_nombres")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cod_alumno")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cod_fam")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Padre")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Celular_Padre")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Madre")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Celular_Madre")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Encargado")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Celular_Encargado")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_email")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_email")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_email")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_fecha_nac")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("modalidad_dsc")
        Me.Vw_Consulta_AlumnosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.btnExportarExcel = New System.Windows.Forms.ToolStripButton()
        Me.btnCambiarCiclo = New System.Windows.Forms.ToolStripButton()
        Me.btnAlumnosSinCiclo = New System.Windows.Forms.ToolStripButton()
        Me.Vw_Consulta_AlumnosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.Vw_Consulta_AlumnosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.Vw_Consulta_AlumnosTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_AlumnosTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        CType(Me.Vw_Consulta_AlumnosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_AlumnosBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_AlumnosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_AlumnosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_AlumnosBindingNavigator
        '
        Me.Vw_Consulta_AlumnosBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_AlumnosBindingNavigator.BindingSource = Me.Vw_Consulta_AlumnosBindingSource
        Me.Vw_Consulta_AlumnosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_AlumnosBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_AlumnosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar, Me.btnEliminar, Me.btnExportarExcel, Me.btnCambiarCiclo, Me.btnAlumnosSinCiclo})
        Me.Vw_Consulta_AlumnosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_AlumnosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_AlumnosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_AlumnosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_AlumnosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_AlumnosBindingNavigator.Name = "Vw_Consulta_AlumnosBindingNavigator"
        Me.Vw_Consulta_AlumnosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_AlumnosBindingNavigator.Size = New System.Drawing.Size(1435, 39)
        Me.Vw_Consulta_AlumnosBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_AlumnosBindingNavigator.Text = "BindingNavigator1"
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
        'btnAlumnosSinCiclo
        '
        Me.btnAlumnosSinCiclo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAlumnosSinCiclo.Image = CType(resources.GetObject("btnAlumnosSinCiclo.Image"), System.Drawing.Image)
        Me.btnAlumnosSinCiclo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAlumnosSinCiclo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAlumnosSinCiclo.Name = "btnAlumnosSinCiclo"
        Me.btnAlumnosSinCiclo.Size = New System.Drawing.Size(36, 36)
        Me.btnAlumnosSinCiclo.Text = "Alumnos sin Ciclo"
        '
        'Vw_Consulta_AlumnosUltraGrid
        '
        Me.Vw_Consulta_AlumnosUltraGrid.DataSource = Me.Vw_Consulta_AlumnosBindingSource
        UltraGridColumn1.Header.Caption = "ID Alumno"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.Caption = "Grupo"
        UltraGridColumn2.Header.VisiblePosition = 6
        UltraGridColumn3.Header.Caption = "Sección"
        UltraGridColumn3.Header.VisiblePosition = 7
        UltraGridColumn7.Header.Caption = "Apellidos"
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn7.Width = 174
        UltraGridColumn8.Header.Caption = "Nombres"
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridColumn8.Width = 169
        UltraGridColumn9.Header.Caption = "Código"
        UltraGridColumn9.Header.VisiblePosition = 1
        UltraGridColumn10.Header.Caption = "Código Familia"
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn11.Header.Caption = "Padre"
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn11.Width = 188
        UltraGridColumn12.Header.Caption = "Celular"
        UltraGridColumn12.Header.VisiblePosition = 10
        UltraGridColumn13.Header.Caption = "Madre"
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Width = 194
        UltraGridColumn14.Header.Caption = "Celular"
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.Caption = "Encargado"
        UltraGridColumn15.Header.VisiblePosition = 15
        UltraGridColumn15.Width = 204
        UltraGridColumn16.Header.Caption = "Celular"
        UltraGridColumn16.Header.VisiblePosition = 16
        UltraGridColumn4.Header.Caption = "Ciclo"
        UltraGridColumn4.Header.VisiblePosition = 5
        UltraGridColumn5.Header.VisiblePosition = 18
        UltraGridColumn5.Hidden = True
        UltraGridColumn17.Header.Caption = "Email"
        UltraGridColumn17.Header.VisiblePosition = 14
        UltraGridColumn18.Header.Caption = "Email"
        UltraGridColumn18.Header.VisiblePosition = 11
        UltraGridColumn19.Header.Caption = "Email"
        UltraGridColumn19.Header.VisiblePosition = 17
        UltraGridColumn6.Header.Caption = "Fecha Nacimiento"
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn20.Header.Caption = "Modalidad"
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn4, UltraGridColumn5, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn6, UltraGridColumn20})
        Me.Vw_Consulta_AlumnosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_AlumnosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_AlumnosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_AlumnosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_AlumnosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_AlumnosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_AlumnosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.Vw_Consulta_AlumnosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_AlumnosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_AlumnosUltraGrid.Name = "Vw_Consulta_AlumnosUltraGrid"
        Me.Vw_Consulta_AlumnosUltraGrid.Size = New System.Drawing.Size(1435, 458)
        Me.Vw_Consulta_AlumnosUltraGrid.TabIndex = 1
        '
        'Vw_Consulta_AlumnosBindingSource
        '
        Me.Vw_Consulta_AlumnosBindingSource.DataMember = "Vw_Consulta_Alumnos"
        Me.Vw_Consulta_AlumnosBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.EnforceConstraints = False
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Consulta_AlumnosTableAdapter
        '
        Me.Vw_Consulta_AlumnosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmAlumnos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1435, 497)
        Me.Controls.Add(Me.Vw_Consulta_AlumnosUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_AlumnosBindingNavigator)
        Me.Name = "frmAlumnos"
        Me.Text = "Alumnos"
        CType(Me.Vw_Consulta_AlumnosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_AlumnosBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_AlumnosBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_AlumnosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_AlumnosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_AlumnosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_AlumnosTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_AlumnosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_AlumnosBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Vw_Consulta_AlumnosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents btnCambiarCiclo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAlumnosSinCiclo As System.Windows.Forms.ToolStripButton

End Class
