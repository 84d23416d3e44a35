<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaNotasDetalleAspectos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaNotasDetalleAspectos))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Alumnos_Notas_Aspecto", -1)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_dsc")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Alumno")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("materia_dsc")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_mat_id")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("aspecto_dsc")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("inscripcion_id")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("evaluacion_id")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1_Nota")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2_Nota")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P3_Nota")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P4_Nota")
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.lblSeccion = New Infragistics.Win.Misc.UltraLabel()
        Me.lblGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.lblMateria = New Infragistics.Win.Misc.UltraLabel()
        Me.lblCiclo = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_Alumnos_Notas_AspectoTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Alumnos_Notas_AspectoTableAdapter()
        CType(Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Alumnos_Notas_AspectoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator
        '
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.BindingSource = Me.Vw_Consulta_Alumnos_Notas_AspectoBindingSource
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnExportarExcel})
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.Name = "Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator"
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.Size = New System.Drawing.Size(943, 39)
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.Text = "BindingNavigator1"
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
        Me.btnExportarExcel.Text = "Exportar Excel"
        '
        'Vw_Consulta_Alumnos_Notas_AspectoUltraGrid
        '
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DataSource = Me.Vw_Consulta_Alumnos_Notas_AspectoBindingSource
        UltraGridColumn15.Header.VisiblePosition = 0
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 2
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.Caption = "Alumno"
        UltraGridColumn18.Header.VisiblePosition = 4
        UltraGridColumn18.Width = 230
        UltraGridColumn19.Header.Caption = "Materia"
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridColumn19.Width = 246
        UltraGridColumn20.Header.VisiblePosition = 5
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.Caption = "Aspecto"
        UltraGridColumn21.Header.VisiblePosition = 6
        UltraGridColumn21.Width = 208
        UltraGridColumn22.Header.VisiblePosition = 7
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 8
        UltraGridColumn23.Hidden = True
        UltraGridColumn1.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.True
        UltraGridColumn1.Header.Caption = "Nota Período 1"
        UltraGridColumn1.Header.VisiblePosition = 9
        UltraGridColumn2.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.True
        UltraGridColumn2.Header.Caption = "Nota Período 2"
        UltraGridColumn2.Header.VisiblePosition = 10
        UltraGridColumn3.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.True
        UltraGridColumn3.Header.Caption = "Nota Período 3"
        UltraGridColumn3.Header.VisiblePosition = 11
        UltraGridColumn4.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.True
        UltraGridColumn4.Header.Caption = "Nota Período 4"
        UltraGridColumn4.Header.VisiblePosition = 12
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.True
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.Name = "Vw_Consulta_Alumnos_Notas_AspectoUltraGrid"
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.Size = New System.Drawing.Size(943, 434)
        Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid.TabIndex = 1
        '
        'lblSeccion
        '
        Me.lblSeccion.Location = New System.Drawing.Point(665, 208)
        Me.lblSeccion.Name = "lblSeccion"
        Me.lblSeccion.Size = New System.Drawing.Size(51, 23)
        Me.lblSeccion.TabIndex = 35
        Me.lblSeccion.Visible = False
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(442, 208)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(51, 23)
        Me.lblGrupo.TabIndex = 34
        Me.lblGrupo.Visible = False
        '
        'lblMateria
        '
        Me.lblMateria.Location = New System.Drawing.Point(227, 241)
        Me.lblMateria.Name = "lblMateria"
        Me.lblMateria.Size = New System.Drawing.Size(51, 23)
        Me.lblMateria.TabIndex = 33
        Me.lblMateria.Visible = False
        '
        'lblCiclo
        '
        Me.lblCiclo.Location = New System.Drawing.Point(227, 208)
        Me.lblCiclo.Name = "lblCiclo"
        Me.lblCiclo.Size = New System.Drawing.Size(42, 23)
        Me.lblCiclo.TabIndex = 32
        Me.lblCiclo.Visible = False
        '
        'Vw_Consulta_Alumnos_Notas_AspectoBindingSource
        '
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingSource.DataMember = "Vw_Consulta_Alumnos_Notas_Aspecto"
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingSource.DataSource = Me.ConsultasDS
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vw_Consulta_Alumnos_Notas_AspectoTableAdapter
        '
        Me.Vw_Consulta_Alumnos_Notas_AspectoTableAdapter.ClearBeforeFill = True
        '
        'frmConsultaNotasDetalleAspectos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 473)
        Me.Controls.Add(Me.lblSeccion)
        Me.Controls.Add(Me.lblGrupo)
        Me.Controls.Add(Me.lblMateria)
        Me.Controls.Add(Me.lblCiclo)
        Me.Controls.Add(Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator)
        Me.KeyPreview = True
        Me.Name = "frmConsultaNotasDetalleAspectos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CONSULTA DETALLE ASPECTOS"
        CType(Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Alumnos_Notas_AspectoUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Alumnos_Notas_AspectoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_Alumnos_Notas_AspectoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Alumnos_Notas_AspectoTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Alumnos_Notas_AspectoTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Alumnos_Notas_AspectoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Vw_Consulta_Alumnos_Notas_AspectoUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnExportarExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblSeccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblGrupo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMateria As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCiclo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
End Class
