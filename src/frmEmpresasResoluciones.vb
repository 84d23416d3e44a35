''' <summary>
''' Maintains company resolution records in a grid bound to a typed dataset: on load it fills the
''' status, document type, company and resolution tables, then applies the user's permission flags
''' to the grid and navigator. Saving commits grid and binding edits, writes every pending dataset
''' change through the table adapter manager, and turns duplicate or reference errors into readable
''' messages. Closing with pending changes asks for confirmation. Grid events trim text edits,
''' confirm deletions, and fill the "impresora" cell from a printer dialog.
''' </summary>
Public Class frmEmpresasResoluciones

    ''' <summary>
    ''' Runs the access check for this form's name and the user's profile, then reads the g_Deja_
    ''' flags to restrict editing. Only controls directly in Me.Controls are visited, and on grids
    ''' only band 0 is restricted.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Name.ToString, appUserPerfil)
            Dim btn As New BindingNavigator
            Dim grid As New Infragistics.Win.UltraWinGrid.UltraGrid
            For Each ctrl In Me.Controls
                If TypeOf (ctrl) Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    grid = ctrl
                    If Not g_Deja_Eliminar Then
                        grid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If Not g_Deja_Agregar Then
                        grid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If Not g_Deja_Modificar Then
                        grid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If
                ' The navigator has no update button, so only its delete and add items depend on
                ' the flags.
                If TypeOf (ctrl) Is BindingNavigator Then
                    btn = ctrl
                    If Not g_Deja_Eliminar Then
                        btn.DeleteItem.Enabled = False
                    End If
                    If Not g_Deja_Agregar Then
                        btn.AddNewItem.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            ' The error is shown rather than rethrown, so a failed check does not stop the form
            ' loading, since Load calls this from its Finally block.
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Empresas_ResolucionesBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Empresas_ResolucionesBindingNavigatorSaveItem.Click
        Try

            Me.Empresas_ResolucionesUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.Empresas_ResolucionesBindingSource.CancelEdit()

            ' Validate and EndEdit push the focused control's value and the current row into the
            ' dataset before HasChanges is checked.
            Me.Validate()
            Me.Empresas_ResolucionesBindingSource.EndEdit()

            ' With nothing pending the save ends silently, without the confirmation message.
            If Me.ConfiguracionGeneralDS.HasChanges() = False Then
                Exit Sub
            End If
            ' UpdateAll sends the inserts, updates and deletes of every table in the dataset in
            ' one call.
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", vbInformation, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are classified by substring of the upper-cased message, with duplicate
            ' checked first. A message containing "Duplicate entry" gets the first message, and
            ' one mentioning a foreign key "reference" gets the second.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", vbExclamation + vbOKOnly, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", vbCritical + vbOKOnly, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub frmEmpresasResoluciones_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing


        ' HasChanges covers every table in the dataset, not just the resolutions grid.
        If Me.ConfiguracionGeneralDS.HasChanges() Then
            Dim r As Integer = 0

            r = MsgBox("Desea salir sin grabar", vbQuestion + vbOKCancel, "Verifique")
            ' OK lets the form close and discards the pending changes. Any other answer cancels
            ' the close.
            If r = vbOK Then


            Else
                e.Cancel = True
            End If

        End If
    End Sub

    Private Sub frmEmpresasResoluciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Finally makes sure permissions are applied even when one of these fills throws.
            Me.EstatusTableAdapter.Fill(Me.ConfiguracionGeneralDS.Estatus)
            Me.Tipo_DocumentosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Tipo_Documentos)
            Me.EmpresasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Empresas)
            Me.Empresas_ResolucionesTableAdapter.Fill(Me.ConfiguracionGeneralDS.Empresas_Resoluciones)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ValidaSeguridad()
        End Try

    End Sub

    Private Sub Empresas_ResolucionesUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Empresas_ResolucionesUltraGrid.BeforeExitEditMode

        Dim grd As Infragistics.Win.UltraWinGrid.UltraGrid
        grd = CType(sender, Infragistics.Win.UltraWinGrid.UltraGrid)

        Dim activeCell As Infragistics.Win.UltraWinGrid.UltraGridCell = grd.ActiveCell

        ' Only string columns are trimmed before the value leaves the editor, so "  R-01 " is
        ' stored as "R-01".
        If (activeCell.Column.DataType Is GetType(String)) Then
            activeCell.EditorResolved.Value = activeCell.EditorResolved.Value.ToString().Trim()
        End If

    End Sub

    Private Sub Empresas_ResolucionesUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Empresas_ResolucionesUltraGrid.BeforeRowsDeleted
        ' Turning off the grid's own prompt leaves this dialog as the only confirmation. For three
        ' selected rows it reads "Borrando 3 registro(s)", and No cancels the whole deletion.
        e.DisplayPromptMsg = False
        Dim seguro As DialogResult = System.Windows.Forms.MessageBox.Show("Borrando " + e.Rows.Length.ToString() + " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If (DialogResult.No = seguro) Then
            e.Cancel = True
        End If

    End Sub

    Private Sub Empresas_ResolucionesUltraGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles Empresas_ResolucionesUltraGrid.ClickCellButton
        ' Only the "impresora" column's button opens the printer dialog. Buttons in other columns
        ' do nothing here.
        If e.Cell.Column.Key = "impresora" Then
            Try
                Dim dlgImpresora As New PrintDialog

                Dim oPD As New System.Drawing.Printing.PrintDocument

                With dlgImpresora
                    .Document = oPD
                    .AllowPrintToFile = False
                    .AllowSelection = False
                    .AllowSomePages = False
                    .PrintToFile = False
                    .ShowHelp = False
                    .ShowNetwork = True
                    ' A cancelled dialog leaves the cell unchanged.
                    If .ShowDialog() <> DialogResult.OK Then
                        Exit Sub
                    End If
                End With


                If Not dlgImpresora.PrinterSettings.PrinterName.ToString = Nothing Then
                    ' The chosen printer name is written to the active row, which becomes a
                    ' pending change for the next save.
                    Me.Empresas_ResolucionesUltraGrid.ActiveRow.Cells("impresora").Value = dlgImpresora.PrinterSettings.PrinterName.ToString
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub Empresas_ResolucionesUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Empresas_ResolucionesUltraGrid.InitializeLayout
        ' Columns are resized to fill the grid's width whenever the layout initializes.
        Empresas_ResolucionesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Empresas_ResolucionesBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles Empresas_ResolucionesBindingNavigator.ItemClicked

        ' Before moving to the first or previous record, or adding one, the current row's edit is
        ' committed. If that throws, the error is shown and the edit is rolled back, so the move
        ' starts from a row that is not half-edited.
        If e.ClickedItem.Equals(Empresas_ResolucionesBindingNavigator.MoveFirstItem) Or e.ClickedItem.Equals(Empresas_ResolucionesBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Empresas_ResolucionesBindingNavigator.AddNewItem) Then


            Try
                Me.Empresas_ResolucionesBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Empresas_ResolucionesBindingSource.CancelEdit()
            End Try

        End If

    End Sub
End Class
