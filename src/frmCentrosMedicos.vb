''' <summary>
''' Maintains the medical-centre table of a dataset through a bound grid and a binding navigator. On
''' load, the table adapter fills the table, and then ValidaSeguridad calls g_valida_acceso with the
''' form name and user profile and reads the g_Deja_ flags to lock grids and navigators. Edits stay
''' in the dataset until the save button commits the grid and binding source and pushes the changes
''' through the table adapter manager. Closing the form with pending changes asks for confirmation.
''' Grid events trim text cells, replace the delete prompt with a row count, and fit the columns to
''' the grid width.
''' </summary>
Public Class frmCentrosMedicos
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim obc As New Windows.Forms.BindingNavigator
            Dim grd As New Infragistics.Win.UltraWinGrid.UltraGrid
            Dim obc1

            ' Only controls placed directly on the form are checked, so a grid or navigator inside
            ' a panel or other container keeps its permissions.
            For Each obc1 In Me.Controls
                If TypeOf obc1 Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    grd = CType(obc1, Infragistics.Win.UltraWinGrid.UltraGrid)
                    ' Only band 0 is restricted; any child bands keep their own settings.
                    If Not g_Deja_Eliminar Then grd.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    If Not g_Deja_Agregar Then grd.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    If Not g_Deja_Modificar Then grd.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                End If
                If TypeOf obc1 Is Windows.Forms.BindingNavigator Then
                    obc = CType(obc1, Windows.Forms.BindingNavigator)
                    ' The navigator has no update button, so edit rights depend only on the grid's
                    ' AllowUpdate setting above.
                    If Not g_Deja_Eliminar Then obc.DeleteItem.Enabled = False
                    If Not g_Deja_Agregar Then obc.AddNewItem.Enabled = False
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Centros_MedicosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Centros_MedicosBindingNavigatorSaveItem.Click
        Try
            ' Moves the active cell's pending value into the binding source first; without this,
            ' text still in the cell editor would miss the commits below.
            Me.Centros_MedicosUltraGrid.UpdateData()
            ' Drops only a row the navigator added that nobody typed into.
            Me.Centros_MedicosBindingSource.CancelEdit()
            Me.Validate()
            Me.Centros_MedicosBindingSource.EndEdit()
            ' Exits after the commits, so nothing is written when the dataset holds no changes.
            If Not ConfiguracionGeneralDS.HasChanges() Then Exit Sub
            ' UpdateAll writes the inserted, modified and deleted rows through every adapter the
            ' manager holds.
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are sorted only by text in the message, upper-cased. For example, a message
            ' containing "Duplicate entry" gets the duplicate warning, and anything unmatched
            ' shows the raw message.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub
    Private Sub frmCentrosMedicos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If ConfiguracionGeneralDS.HasChanges() Then
            Dim resp As Integer = 0
            resp = MsgBox("Desea salir sin grabar", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Verifique")
            ' OK leaves e.Cancel false, so the form closes and the unsaved changes are dropped;
            ' Cancel keeps the form open.
            If resp = vbOK Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmCentrosMedicos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Centros_MedicosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Centros_Medicos)
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Runs again when Fill fails, so the permission limits still apply to an empty grid.
            ValidaSeguridad()
        End Try
    End Sub
    Private Sub Centros_MedicosBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Centros_MedicosBindingNavigator.ItemClicked
        ' Commits the current row before moving to the first or previous row or adding one. If
        ' EndEdit throws, for example on a constraint, the message is shown and CancelEdit reverts
        ' that row's pending edits.
        If e.ClickedItem.Equals(Centros_MedicosBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Centros_MedicosBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Centros_MedicosBindingNavigator.AddNewItem) Then
            Try
                Me.Centros_MedicosBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Centros_MedicosBindingSource.CancelEdit()
            End Try
        End If
    End Sub
    Private Sub Centros_MedicosUltraGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Centros_MedicosUltraGrid.BeforeExitEditMode
        Try
            Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid = CType(sender, Infragistics.Win.UltraWinGrid.UltraGrid)

            'obtenemos la celda activa
            Dim cellActive As Infragistics.Win.UltraWinGrid.UltraGridCell = grid.ActiveCell

            ' Only string columns are trimmed; for example, "  Norte  " becomes "Norte" before the
            ' editor releases it. Any exception, such as when no cell is active, is swallowed so
            ' leaving edit mode goes on.
            If cellActive.Column.DataType = GetType(String) Then
                cellActive.EditorResolved.Value = cellActive.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Centros_MedicosUltraGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Centros_MedicosUltraGrid.BeforeRowsDeleted
        Try
            ' Hides the grid's built-in prompt so that only this one appears. Deleting 3 rows
            ' shows "Borrando 3 registro(s)", and answering No cancels the whole deletion.
            e.DisplayPromptMsg = False
            Dim respuesta As DialogResult
            respuesta = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", _
            "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If System.Windows.Forms.DialogResult.No = respuesta Then e.Cancel = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Centros_MedicosUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Centros_MedicosUltraGrid.InitializeLayout
        ' Widens or narrows every column so that together they fill the grid's width.
        Me.Centros_MedicosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
End Class
