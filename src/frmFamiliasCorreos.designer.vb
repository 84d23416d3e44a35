<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFamiliasCorreos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFamiliasCorreos))
        Dim Vw_Consulta_Familias_CorreosUltraGrid_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Familias_Correos", -1)
        Dim codigo_alterno As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("codigo_alterno")
        Dim padre_nombres As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_nombres")
        Dim madre_nombres As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_nombres")
        Dim padre_email As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("padre_email")
        Dim madre_email As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("madre_email")
        Dim encargado_email As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("encargado_email")
        Me.ControlAlumnosDS = New garsaza.controlAlumnosDS()
        Me.Vw_Consulta_Familias_CorreosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vw_Consulta_Familias_CorreosTableAdapter = New garsaza.controlAlumnosDSTableAdapters.Vw_Consulta_Familias_CorreosTableAdapter()
        Me.TableAdapterManager = New garsaza.controlAlumnosDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_Familias_CorreosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Vw_Consulta_Familias_CorreosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        CType(Me.ControlAlumnosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Familias_CorreosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Familias_CorreosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Familias_CorreosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ControlAlumnosDS
        '
        Me.ControlAlumnosDS.DataSetName = "controlAlumnosDS"
        Me.ControlAlumnosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Consulta_Familias_CorreosBindingSource
        '
        Me.Vw_Consulta_Familias_CorreosBindingSource.DataMember = "Vw_Consulta_Familias_Correos"
        Me.Vw_Consulta_Familias_CorreosBindingSource.DataSource = Me.ControlAlumnosDS
        '
        'Vw_Consulta_Familias_CorreosTableAdapter
        '
        Me.Vw_Consulta_Familias_CorreosTableAdapter.ClearBeforeFill = True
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
        'Vw_Consulta_Familias_CorreosBindingNavigator
        '
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.BindingSource = Me.Vw_Consulta_Familias_CorreosBindingSource
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnExportarExcel})
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.Name = "Vw_Consulta_Familias_CorreosBindingNavigator"
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.Size = New System.Drawing.Size(735, 39)
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.Text = "BindingNavigator1"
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
        'Vw_Consulta_Familias_CorreosUltraGrid
        '
        Me.Vw_Consulta_Familias_CorreosUltraGrid.DataSource = Me.Vw_Consulta_Familias_CorreosBindingSource
        codigo_alterno.Header.Caption = "Código"
        codigo_alterno.Header.VisiblePosition = 0
        padre_nombres.Header.Caption = "Padre"
        padre_nombres.Header.VisiblePosition = 1
        madre_nombres.Header.Caption = "Madre"
        madre_nombres.Header.VisiblePosition = 2
        padre_email.Header.Caption = "Email Padre"
        padre_email.Header.VisiblePosition = 3
        madre_email.Header.Caption = "Email Madre"
        madre_email.Header.VisiblePosition = 4
        encargado_email.Header.Caption = "Email Encargado"
        encargado_email.Header.VisiblePosition = 5
        Vw_Consulta_Familias_CorreosUltraGrid_DisplayLayout_Band0.Columns.AddRange(New Object() {codigo_alterno, padre_nombres, madre_nombres, padre_email, madre_email, encargado_email})
        Me.Vw_Consulta_Familias_CorreosUltraGrid.DisplayLayout.BandsSerializer.Add(Vw_Consulta_Familias_CorreosUltraGrid_DisplayLayout_Band0)
        Me.Vw_Consulta_Familias_CorreosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Vw_Consulta_Familias_CorreosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_Familias_CorreosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Familias_CorreosUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Familias_CorreosUltraGrid.Name = "Vw_Consulta_Familias_CorreosUltraGrid"
        Me.Vw_Consulta_Familias_CorreosUltraGrid.Size = New System.Drawing.Size(735, 364)
        Me.Vw_Consulta_Familias_CorreosUltraGrid.TabIndex = 1
        '
        'frmFamiliasCorreos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(735, 403)
        Me.Controls.Add(Me.Vw_Consulta_Familias_CorreosUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Familias_CorreosBindingNavigator)
        Me.Name = "frmFamiliasCorreos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FAMILIAS CORREOS"
        CType(Me.ControlAlumnosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Familias_CorreosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Familias_CorreosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Familias_CorreosBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Familias_CorreosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ControlAlumnosDS As garsaza.controlAlumnosDS
    Friend WithEvents Vw_Consulta_Familias_CorreosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Familias_CorreosTableAdapter As garsaza.controlAlumnosDSTableAdapters.Vw_Consulta_Familias_CorreosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.controlAlumnosDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Familias_CorreosBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Vw_Consulta_Familias_CorreosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
End Class
