<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCoordinadoresMaestrosAdd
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vw_Consulta_Maestros", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("maestro_nombre", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Me.cPanelAcciones = New Infragistics.Win.Misc.UltraPanel()
        Me.lblId = New Infragistics.Win.Misc.UltraLabel()
        Me.lblAccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnGuardar = New Infragistics.Win.Misc.UltraButton()
        Me.SeguridadDS = New garsaza.seguridadDS()
        Me.Vw_Consulta_MaestrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vw_Consulta_MaestrosTableAdapter = New garsaza.seguridadDSTableAdapters.Vw_Consulta_MaestrosTableAdapter()
        Me.TableAdapterManager = New garsaza.seguridadDSTableAdapters.TableAdapterManager()
        Me.Vw_Consulta_MaestrosUltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.cPanelAcciones.ClientArea.SuspendLayout()
        Me.cPanelAcciones.SuspendLayout()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_MaestrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vw_Consulta_MaestrosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cPanelAcciones
        '
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblId)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.lblAccion)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnSalir)
        Me.cPanelAcciones.ClientArea.Controls.Add(Me.btnGuardar)
        Me.cPanelAcciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelAcciones.Location = New System.Drawing.Point(0, 388)
        Me.cPanelAcciones.Name = "cPanelAcciones"
        Me.cPanelAcciones.Size = New System.Drawing.Size(696, 85)
        Me.cPanelAcciones.TabIndex = 43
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
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "seguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vw_Consulta_MaestrosBindingSource
        '
        Me.Vw_Consulta_MaestrosBindingSource.DataMember = "Vw_Consulta_Maestros"
        Me.Vw_Consulta_MaestrosBindingSource.DataSource = Me.SeguridadDS
        '
        'Vw_Consulta_MaestrosTableAdapter
        '
        Me.Vw_Consulta_MaestrosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.MaestrosTableAdapter = Nothing
        Me.TableAdapterManager.Seguridad_Perfiles_OpcionesTableAdapter = Nothing
        Me.TableAdapterManager.Soporte_OpcionesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = garsaza.seguridadDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vw_Consulta_MaestrosUltraGrid
        '
        Me.Vw_Consulta_MaestrosUltraGrid.DataSource = Me.Vw_Consulta_MaestrosBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "MAESTRO"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 313
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.Vw_Consulta_MaestrosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Vw_Consulta_MaestrosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Vw_Consulta_MaestrosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_MaestrosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Vw_Consulta_MaestrosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Vw_Consulta_MaestrosUltraGrid.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.Vw_Consulta_MaestrosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Vw_Consulta_MaestrosUltraGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Vw_Consulta_MaestrosUltraGrid.Location = New System.Drawing.Point(0, 0)
        Me.Vw_Consulta_MaestrosUltraGrid.Name = "Vw_Consulta_MaestrosUltraGrid"
        Me.Vw_Consulta_MaestrosUltraGrid.Size = New System.Drawing.Size(696, 388)
        Me.Vw_Consulta_MaestrosUltraGrid.TabIndex = 44
        Me.Vw_Consulta_MaestrosUltraGrid.Text = "SELECCIONAR MAESTROS"
        '
        'frmCoordinadoresMaestrosAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(696, 473)
        Me.Controls.Add(Me.Vw_Consulta_MaestrosUltraGrid)
        Me.Controls.Add(Me.cPanelAcciones)
        Me.KeyPreview = True
        Me.Name = "frmCoordinadoresMaestrosAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ASIGNAR MAESTROS"
        Me.cPanelAcciones.ClientArea.ResumeLayout(False)
        Me.cPanelAcciones.ResumeLayout(False)
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_MaestrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vw_Consulta_MaestrosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPanelAcciones As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lblId As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGuardar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents SeguridadDS As garsaza.seguridadDS
    Friend WithEvents Vw_Consulta_MaestrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vw_Consulta_MaestrosTableAdapter As garsaza.seguridadDSTableAdapters.Vw_Consulta_MaestrosTableAdapter
    Friend WithEvents TableAdapterManager As garsaza.seguridadDSTableAdapters.TableAdapterManager
    Friend WithEvents Vw_Consulta_MaestrosUltraGrid As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
