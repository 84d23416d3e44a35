' Lets the user view and edit the Empresas table of ConfiguracionGeneralDS in an UltraGrid, which
' works with EmpresasBindingSource and a BindingNavigator. On load the table is filled and
' ValidaSeguridad then runs. ValidaSeguridad reads the g_Deja_* flags after calling
' g_valida_acceso, and switches off the grid and navigator actions that are not allowed. Saving
' commits the grid edits, drops the pending new row and sends any changes through
' TableAdapterManager.UpdateAll. Closing with unsaved changes asks for confirmation, and the grid
' handlers trim string cells and confirm deletes.
Imports Infragistics.Win

Public Class frmEmpresas

    Public Sub ValidaSeguridad()

        Try
            ' The flags are read only after this call. Permissions are only ever turned off here,
            ' never back on.
            g_valida_acceso(Me.Name.ToString(), appUserPerfil)

            Dim mibut As New BindingNavigator
            Dim myGrid As New UltraWinGrid.UltraGrid


            ' Only the form's direct children are scanned, so a grid or navigator placed inside a
            ' panel or other container is not reached.
            For Each cButton As Object In Me.Controls

                If TypeOf cButton Is UltraWinGrid.UltraGrid Then
                    myGrid = cButton

                    If g_Deja_Eliminar = False Then
                        ' Only band 0 is changed; any child bands keep their own settings.
                        myGrid.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    End If

                    If g_Deja_Agregar = False Then
                        myGrid.DisplayLayout.Bands(0).Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
                    End If

                    If g_Deja_Modificar = False Then
                        myGrid.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                    End If
                End If

                ' The navigator has no update button, so g_Deja_Modificar affects only the grid.
                If TypeOf cButton Is BindingNavigator Then
                    mibut = cButton

                    If g_Deja_Eliminar = False Then
                        mibut.DeleteItem.Enabled = False
                    End If

                    If g_Deja_Agregar = False Then
                        mibut.AddNewItem.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            ' If anything above fails, including the access check itself, the named grid and
            ' navigator fall back to read-only with every permission disabled.
            Me.EmpresasUltraGrid.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
            Me.EmpresasUltraGrid.DisplayLayout.Bands(0).Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
            Me.EmpresasUltraGrid.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
            Me.EmpresasBindingNavigator.DeleteItem.Enabled = False
            Me.EmpresasBindingNavigator.AddNewItem.Enabled = False
        End Try
    End Sub

    Private Sub EmpresasBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles EmpresasBindingNavigatorSaveItem.Click
        Try
            ' Writes the grid's pending cell edit into the bound row, so the validation and commit
            ' below see the edited values.
            Me.EmpresasUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.EmpresasBindingSource.CancelEdit()
            Me.Validate()
            ' Commits the current row into the table so that HasChanges takes it into account.
            Me.EmpresasBindingSource.EndEdit()
            If Me.ConfiguracionGeneralDS.HasChanges = False Then
                ' When nothing has changed, neither a database call nor a message happens.
                Exit Sub
            End If
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are classified by a substring of the upper-cased message. "DUPLICATE" is
            ' checked first, so a message containing both words shows the duplicate warning.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub frmEmpresas_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Prompts only when the dataset holds unsaved changes. OK closes the form and discards
        ' those changes, while Cancel keeps the form open.
        If Me.ConfiguracionGeneralDS.HasChanges Then
            Dim msg As Integer = 0
            msg = MsgBox("Desea salir sin grabar", vbQuestion + vbOKCancel, "Verifique")
            ' The empty OK branch leaves e.Cancel False, so the form closes.
            If msg = vbOK Then
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmEmpresas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.EmpresasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Empresas)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Finally ensures the permissions are applied even when Fill throws.
            ValidaSeguridad()
        End Try
    End Sub


    Private Sub EmpresasUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles EmpresasUltraGrid.BeforeExitEditMode
        'remover espacios en blancos al inicio y al final de las cadenas
        Try
            Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid = DirectCast(sender, Infragistics.Win.UltraWinGrid.UltraGrid)
            ' Trims the editor value before it is written, so "  ABC " becomes "ABC". A failure
            ' such as no active cell or a Nothing value is swallowed, and the text is then left
            ' untouched.
            Dim c As Infragistics.Win.UltraWinGrid.UltraGridCell = grid.ActiveCell
            If c.Column.DataType = GetType(String) Then
                c.EditorResolved.Value = c.EditorResolved.Value.ToString.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EmpresasUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles EmpresasUltraGrid.BeforeRowsDeleted
        Try
            ' Replaces the grid's built-in prompt with a dialog that shows the row count. For
            ' example, 3 selected rows give "Borrando 3 registro(s)". Answering No cancels the
            ' whole deletion.
            e.DisplayPromptMsg = False
            Dim result As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DialogResult.No = result Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the grid sets up its layout. From then on, column widths are scaled to fill the
    ''' grid's width.
    ''' </summary>
    Private Sub EmpresasUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles EmpresasUltraGrid.InitializeLayout
        ' hacer que las columnas ocupen el mismo ancho del GRID
        Me.EmpresasUltraGrid.DisplayLayout.AutoFitStyle = UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub EmpresasBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles EmpresasBindingNavigator.ItemClicked
        'validar los botones de ir a la primera fila, a la anterior y de agregar
        If e.ClickedItem.Equals(Me.EmpresasBindingNavigator.MoveFirstItem) Or
        e.ClickedItem.Equals(Me.EmpresasBindingNavigator.MovePreviousItem) Or e.ClickedItem.Equals(Me.EmpresasBindingNavigator.AddNewItem) Then
            ' Ejecuta el EndEdit en el dataset para forzar la actualización
            Try
                ' Commits the current row before moving first, moving back or adding. If the
                ' commit fails, the error is shown and that row's edits are discarded.
                Me.EmpresasBindingSource.EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
                ' Discards the edits of the row that failed to commit, so the navigator can still
                ' move or add.
                Me.EmpresasBindingSource.CancelEdit()
            End Try
        End If
    End Sub


End Class
