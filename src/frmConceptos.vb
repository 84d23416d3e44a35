''' <summary>
''' Edits the Conceptos table in a grid bound through a binding source, with Tipo_Documentos and
''' Empresas also loaded into the same dataset. On load the three tables are filled, then
''' ValidaSeguridad switches off grid and navigator actions the user's profile does not allow.
''' Saving commits grid edits, discards the pending blank row, writes every dataset change through
''' the table adapter manager and turns duplicate or reference errors into friendly messages.
''' Closing with unsaved changes asks for confirmation, and grid edits get text trimming and a
''' delete prompt.
''' </summary>
Public Class frmConceptos
    ''' <summary>
    ''' g_valida_acceso runs first, and the g_Deja_ flags read afterwards decide what is locked.
    ''' Only controls directly in Me.Controls are scanned, so a grid or navigator inside a container
    ''' is not reached.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim var As Object
            Dim nav As New System.Windows.Forms.BindingNavigator
            Dim gr As New Infragistics.Win.UltraWinGrid.UltraGrid
            For Each var In Me.Controls
                If TypeOf (var) Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    gr = var
                    ' Only band 0, the root band, is restricted.
                    If g_Deja_Eliminar = False Then gr.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    If g_Deja_Agregar = False Then gr.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    If g_Deja_Modificar = False Then gr.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                End If
                If TypeOf (var) Is System.Windows.Forms.BindingNavigator Then
                    nav = var
                    ' A navigator has no update item, so g_Deja_Modificar affects only grids.
                    If g_Deja_Eliminar = False Then nav.DeleteItem.Enabled = False
                    If g_Deja_Agregar = False Then nav.AddNewItem.Enabled = False
                End If
            Next
        Catch ex As Exception
            ' Any restrictions applied before the failure stay applied.
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ConceptosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConceptosBindingNavigatorSaveItem.Click
        Try
            ' Pushes the active cell's edit into the binding source before the dataset is checked
            ' for changes.
            ConceptosUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.ConceptosBindingSource.CancelEdit()
            Me.Validate()
            Me.ConceptosBindingSource.EndEdit()
            ' With nothing changed, no database call is made and no success message appears.
            If Not Me.ConfiguracionGeneralDS.HasChanges Then Exit Sub
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", vbInformation, "Mensaje Sistema")
        Catch ex As Exception
            ' The error is classified by its uppercased text, so a message containing "duplicate"
            ' in any case gets the duplicate warning. Text with neither word falls through to the
            ' raw message.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", vbExclamation, "VERIFIQUE")
            Else
                If ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                    MsgBox("Ese registro tiene algúna restricción por referencia", vbCritical, "Error al Guardar, consulte soporte técnico")
                Else
                    MsgBox(ex.Message)
                End If
            End If
        End Try
    End Sub
    Private Sub frmConceptos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' OK lets the form close and discards the changes. Cancel sets e.Cancel and keeps the form
        ' open.
        If Me.ConfiguracionGeneralDS.HasChanges Then
            Dim SaveChanges As Integer = 0
            SaveChanges = MsgBox("Desea salir sin grabar", vbQuestion + MsgBoxStyle.OkCancel, "Verifique")
            If (SaveChanges = vbOK) Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub frmConceptos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Tipo_DocumentosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Tipo_Documentos)
            Me.EmpresasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Empresas)
            Me.ConceptosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Conceptos)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs in Finally, so permissions are still applied when a fill fails and the grid is
            ' partly or fully empty.
            ValidaSeguridad()
        End Try
    End Sub
    Private Sub ConceptosBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ConceptosBindingNavigator.ItemClicked
        ' Only first, previous and add-new commit the current row first. If that commit throws,
        ' the error is shown and the row's pending edit is discarded.
        If e.ClickedItem.Equals(Me.ConceptosBindingNavigator.MoveFirstItem) Or _
            e.ClickedItem.Equals(Me.ConceptosBindingNavigator.MovePreviousItem) Or _
            e.ClickedItem.Equals(Me.ConceptosBindingNavigator.AddNewItem) Then
            Try
                ' If this commit throws, the click's navigation or add still goes ahead after the
                ' error is shown.
                Me.ConceptosBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.ConceptosBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    Private Sub ConceptosUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles ConceptosUltraGrid.BeforeExitEditMode
        Try
            Dim ug As Infragistics.Win.UltraWinGrid.UltraGrid = sender
            Dim col As Infragistics.Win.UltraWinGrid.UltraGridCell = ug.ActiveCell

            If col.Column.DataType = GetType(System.String) Then
                ' A string cell holding "  ABC " leaves edit mode as "ABC". Any failure here, such
                ' as a null active cell or value, is silently ignored and the edit stays
                ' untrimmed.
                col.EditorResolved.Value = col.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ConceptosUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles ConceptosUltraGrid.BeforeRowsDeleted
        Try
            ' Replaces the grid's own confirmation, so deleting 3 rows asks "Borrando 3
            ' registro(s). Continuar ?" once. Only No cancels.
            e.DisplayPromptMsg = False
            Dim result As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = _
    DialogResult.No Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ConceptosUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ConceptosUltraGrid.InitializeLayout
        ' Columns are stretched or shrunk so that together they fill the grid's width.
        ConceptosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
End Class
