<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaAlumnos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaAlumnos))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Alumnos", -1)
        Dim alumno_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_id")
        Dim Grupo_Ciclo_Activo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo_Ciclo_Activo")
        Dim Seccion_Ciclo_Activo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seccion_Ciclo_Activo")
        Dim alumno_apellidos As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_apellidos")
        Dim alumno_nombres As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_nombres")
        Dim cod_alumno As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cod_alumno")
        Dim cod_fam As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cod_fam")
        Dim Nombre_Padre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Padre")
        Dim Celular_Padre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Celular_Padre")
        Dim Nombre_Madre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Madre")
        Dim Celular_Madre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Celular_Madre")
        Dim Nombre_Encargado As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Encargado")
        Dim Celular_Encargado As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Celular_Encargado")
        Dim ciclo_dsc As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_dsc", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim ciclo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ciclo_id")
        Me.Vw_Consulta_AlumnosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Vw_Consulta_AlumnosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Vw_Consulta_AlumnosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Vw_Consulta_AlumnosTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_AlumnosTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        CType(Me.Vw_Consulta_AlumnosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_AlumnosBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_AlumnosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_AlumnosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vw_Consulta_AlumnosBindingNavigator
        '
        Me.Vw_Consulta_AlumnosBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_AlumnosBindingNavigator.BindingSource = Me.Vw_Consulta_AlumnosBindingSource
        Me.Vw_Consulta_AlumnosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_AlumnosBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_AlumnosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.Vw_Consulta_AlumnosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_AlumnosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_AlumnosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_AlumnosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_AlumnosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_AlumnosBindingNavigator.Name = "Vw_Consulta_AlumnosBindingNavigator"
        Me.Vw_Consulta_AlumnosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_AlumnosBindingNavigator.Size = New System.Drawing.Size(915, 39)
        Me.Vw_Consulta_AlumnosBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_AlumnosBindingNavigator.Text = "BindingNavigator1"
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
        'Vw_Consulta_AlumnosUltraGrid
        '
        Me.Vw_Consulta_AlumnosUltraGrid.DataSource = Me.Vw_Consulta_AlumnosBindingSource
        alumno_id.Header.Caption = "Alumno Id"
        alumno_id.Header.VisiblePosition = 1
        Grupo_Ciclo_Activo.Header.Caption = "Grupo"
        Grupo_Ciclo_Activo.Header.VisiblePosition = 3
        Seccion_Ciclo_Activo.Header.Caption = "Sección"
        Seccion_Ciclo_Activo.Header.VisiblePosition = 4
        alumno_apellidos.Header.Caption = "Apellidos"
        alumno_apellidos.Header.VisiblePosition = 5
        alumno_apellidos.Width = 200
        alumno_nombres.Header.Caption = "Nombres"
        alumno_nombres.Header.VisiblePosition = 6
        alumno_nombres.Width = 237
        cod_alumno.Header.Caption = "Código Alterno"
        cod_alumno.Header.VisiblePosition = 2
        cod_fam.Header.VisiblePosition = 7
        cod_fam.Hidden = True
        Nombre_Padre.Header.VisiblePosition = 8
        Nombre_Padre.Hidden = True
        Celular_Padre.Header.VisiblePosition = 9
        Celular_Padre.Hidden = True
        Nombre_Madre.Header.VisiblePosition = 10
        Nombre_Madre.Hidden = True
        Celular_Madre.Header.VisiblePosition = 11
        Celular_Madre.Hidden = True
        Nombre_Encargado.Header.VisiblePosition = 12
        Nombre_Encargado.Hidden = True
        Celular_Encargado.Header.VisiblePosition = 13
        Celular_Encargado.Hidden = True
        ciclo_dsc.Header.Caption = "Ciclo"
        ciclo_dsc.Header.VisiblePosition = 0
        ciclo_dsc.Width = 84
        ciclo_id.Header.VisiblePosition = 14
        ciclo_id.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {alumno_id, Grupo_Ciclo_Activo, Seccion_Ciclo_Activo, alumno_apellidos, alumno_nombres, cod_alumno, cod_fam, Nombre_Padre, Celular_Padre, Nombre_Madre, Celular_Madre, Nombre_Encargado, Celular_Encargado, ciclo_dsc, ciclo_id})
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
        Me.Vw_Consulta_AlumnosUltraGrid.Size = New System.Drawing.Size(915, 471)
        Me.Vw_Consulta_AlumnosUltraGrid.TabIndex = 1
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
        'frmConsultaAlumnos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 510)
        Me.Controls.Add(Me.Vw_Consulta_AlumnosUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_AlumnosBindingNavigator)
        Me.Name = "frmConsultaAlumnos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CONSULTA ALUMNOS"
        CType(Me.Vw_Consulta_AlumnosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_AlumnosBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_AlumnosBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_AlumnosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_AlumnosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Vw_Consulta_AlumnosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
