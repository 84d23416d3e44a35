<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCambiosdeGrupo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCambiosdeGrupo))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Cambios_Grupo", -1)
        Dim cambio_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cambio_id")
        Dim inscripcion_anterior_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("inscripcion_anterior_id")
        Dim Grupo_Anterior As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo_Anterior")
        Dim grupo_nuevo_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("grupo_nuevo_id")
        Dim Grupo_Nuevo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo_Nuevo")
        Dim seccion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seccion")
        Dim cod_alumno As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cod_alumno")
        Dim alumno_id As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alumno_id")
        Dim nombre_alumno As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nombre_alumno")
        Me.ConsultasDS = New garsaza.consultasDS()
        Me.Vw_Consulta_Cambios_GrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vw_Consulta_Cambios_GrupoTableAdapter = New garsaza.consultasDSTableAdapters.Vw_Consulta_Cambios_GrupoTableAdapter()
        Me.TableAdapterManager = New garsaza.consultasDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Vw_Consulta_Cambios_GrupoUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Cambios_GrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_Cambios_GrupoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.SuspendLayout()
        CType(Me.Vw_Consulta_Cambios_GrupoUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConsultasDS
        '
        Me.ConsultasDS.DataSetName = "consultasDS"
        Me.ConsultasDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Consulta_Cambios_GrupoBindingSource
        '
        Me.Vw_Consulta_Cambios_GrupoBindingSource.DataMember = "Vw_Consulta_Cambios_Grupo"
        Me.Vw_Consulta_Cambios_GrupoBindingSource.DataSource = Me.ConsultasDS
        '
        'Vw_Consulta_Cambios_GrupoTableAdapter
        '
        Me.Vw_Consulta_Cambios_GrupoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.consultasDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vw_Consulta_Cambios_GrupoBindingNavigator
        '
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.AddNewItem = Nothing
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.BindingSource = Me.Vw_Consulta_Cambios_GrupoBindingSource
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.DeleteItem = Nothing
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnAgregar})
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.Name = "Vw_Consulta_Cambios_GrupoBindingNavigator"
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.Size = New System.Drawing.Size(1150, 39)
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.TabIndex = 0
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.Text = "BindingNavigator1"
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
        'Vw_Consulta_Cambios_GrupoUltraGrid
        '
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.DataSource = Me.Vw_Consulta_Cambios_GrupoBindingSource
        cambio_id.Header.Caption = "ID Cambio"
        cambio_id.Header.VisiblePosition = 0
        inscripcion_anterior_id.Header.Caption = "ID Inscripción Anterior"
        inscripcion_anterior_id.Header.VisiblePosition = 1
        Grupo_Anterior.Header.Caption = "Grupo Anterior"
        Grupo_Anterior.Header.VisiblePosition = 5
        grupo_nuevo_id.Header.VisiblePosition = 6
        grupo_nuevo_id.Hidden = True
        Grupo_Nuevo.Header.Caption = "Grupo Nuevo"
        Grupo_Nuevo.Header.VisiblePosition = 7
        seccion.Header.Caption = "Sección"
        seccion.Header.VisiblePosition = 8
        cod_alumno.Header.Caption = "Código Alterno"
        cod_alumno.Header.VisiblePosition = 2
        alumno_id.Header.Caption = "ID Alumno"
        alumno_id.Header.VisiblePosition = 3
        nombre_alumno.Header.Caption = "Alumno"
        nombre_alumno.Header.VisiblePosition = 4
        nombre_alumno.Width = 336
        UltraGridBand1.Columns.AddRange(New Object() {cambio_id, inscripcion_anterior_id, Grupo_Anterior, grupo_nuevo_id, Grupo_Nuevo, seccion, cod_alumno, alumno_id, nombre_alumno})
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.HeaderIcons
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.Location = New System.Drawing.Point(0, 39)
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.Name = "Vw_Consulta_Cambios_GrupoUltraGrid"
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.Size = New System.Drawing.Size(1150, 500)
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.TabIndex = 1
        '
        'frmCambiosdeGrupo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1150, 539)
        Me.Controls.Add(Me.Vw_Consulta_Cambios_GrupoUltraGrid)
        Me.Controls.Add(Me.Vw_Consulta_Cambios_GrupoBindingNavigator)
        Me.Name = "frmCambiosdeGrupo"
        Me.Text = "CAMBIOS DE GRUPO"
        CType(Me.ConsultasDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Cambios_GrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_Cambios_GrupoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.ResumeLayout(False)
        Me.Vw_Consulta_Cambios_GrupoBindingNavigator.PerformLayout()
        CType(Me.Vw_Consulta_Cambios_GrupoUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConsultasDS As garsaza.consultasDS
    Friend WithEvents Vw_Consulta_Cambios_GrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_Cambios_GrupoTableAdapter As garsaza.consultasDSTableAdapters.Vw_Consulta_Cambios_GrupoTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.consultasDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_Cambios_GrupoBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Vw_Consulta_Cambios_GrupoUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
