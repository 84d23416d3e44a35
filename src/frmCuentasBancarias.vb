' Edits the Bancos_Cuentas table of GastosDS through an UltraGrid bound to a BindingSource and
' BindingNavigator. Load fills that table plus Cuentas_Contables and Bancos, then ValidaSeguridad
' reads the g_Deja_ flags and disables grid and navigator actions to match. The save button
' commits pending grid and binding edits and writes the dataset's changes through
' TableAdapterManager.UpdateAll. Closing with unsaved changes asks for confirmation, and grid row
' deletions need a Yes answer.
Imports Infragistics.Win.UltraWinToolbars
Public Class frmCuentasBancarias

	Public Sub ValidaSeguridad() 
		Try        
			' Called with the form name and profile before the loop reads the g_Deja_ flags; if it
			' throws, no control is restricted and only the message appears.
			Call g_valida_acceso(Me.Name.ToString(), appUserPerfil)

			Dim controlBN As New BindingNavigator
			Dim controlUG As New Infragistics.Win.UltraWinGrid.UltraGrid
			' Me.Controls holds only top-level controls, so a grid or navigator placed inside a
			' panel or other container is not reached.
			For Each c As Object In Me.Controls
				If TypeOf c Is Infragistics.Win.UltraWinGrid.UltraGrid Then
					controlUG = c
					If Not g_Deja_Eliminar Then
						' Only band 0 is restricted, which covers a grid bound to the single flat
						' table.
						controlUG.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
					End If
					If Not g_Deja_Agregar Then
						controlUG.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
					End If
					If Not g_Deja_Modificar Then
						controlUG.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
					End If

				End If
				If TypeOf c Is BindingNavigator Then
					controlBN = c
					If Not g_Deja_Eliminar Then
						' The navigator has no edit button, so the modify flag affects only the
						' grid.
						controlBN.DeleteItem.Enabled = False
					End If
					If Not g_Deja_Agregar Then
						controlBN.AddNewItem.Enabled = False
					End If
				End If
			Next
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
    Private Sub Bancos_CuentasBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Bancos_CuentasBindingNavigatorSaveItem.Click
        
    	Try
            Me.Bancos_CuentasUltraGrid.UpdateData()
            ' Cancelled only after the grid's edits are committed, so what it drops is the empty
            ' row the navigator's add button opened.
            Me.Bancos_CuentasBindingSource.CancelEdit()
            Me.Validate()
            Me.Bancos_CuentasBindingSource.EndEdit()
            ' With nothing changed, no database call is made and no saved message is shown.
            If Not Me.GastosDS.HasChanges() Then
                Exit Sub
            End If
            ' Sends the pending inserts, updates and deletes of the dataset's tables through their
            ' table adapters.
            Me.TableAdapterManager.UpdateAll(Me.GastosDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are sorted by message text, case-insensitively: a message containing
            ' "duplicate", such as a unique-key violation, gets the existing-record warning, and
            ' this test runs before the "reference" test.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub frmCuentasBancarias_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Dim resp_usu As Integer
        If Me.GastosDS.HasChanges Then
            resp_usu = 0
            ' Only Ok lets the form close, which discards the unsaved dataset changes.
            resp_usu = MsgBox("Desea salir sin grabar", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Verifique")
            If resp_usu = MsgBoxResult.Ok Then

            Else
                ' Keeps the form open so the user can still save.
                e.Cancel = True
            End If
        End If

    End Sub


    Private Sub frmCuentasBancarias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Call Me.Bancos_CuentasTableAdapter.Fill(Me.GastosDS.Bancos_Cuentas)
            Call Me.Cuentas_ContablesTableAdapter.FillByDetalle(Me.GastosDS.Cuentas_Contables)
            Call Me.BancosTableAdapter.Fill(Me.GastosDS.Bancos)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Permissions are applied after the lookup tables are filled, or after a fill fails.
            Call Me.ValidaSeguridad()
        End Try
    End Sub

    Private Sub Bancos_CuentasUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Bancos_CuentasUltraGrid.BeforeExitEditMode

        Try
            Dim _grid As Infragistics.Win.UltraWinGrid.UltraGrid
            Dim Banco As Infragistics.Win.UltraWinGrid.UltraGridCell
            _grid = CType(sender, Infragistics.Win.UltraWinGrid.UltraGrid)

            Banco = _grid.ActiveCell
            ' Only string columns are trimmed, so "  1234 " is stored as "1234". With no active
            ' cell or a Nothing value, the empty Catch swallows the exception and the edit ends
            ' untrimmed.
            If Banco.Column.DataType = GetType(String) Then
                Banco.EditorResolved.Value = Banco.EditorResolved.Value.ToString().Trim()
            End If

        Catch ex As Exception

        End Try

    End Sub

	Private Sub Bancos_CuentasUltraGrid_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Bancos_CuentasUltraGrid.BeforeRowsDeleted
        Dim despl As DialogResult
        Try
            ' Prevent deletion from occuring without user confirmation because the
            ' Rows collection has not yet been modified
            e.DisplayPromptMsg = False

            ' With three rows selected the prompt reads "Borrando 3 registro(s). Continuar ?", and
            ' No cancels the whole batch.
            despl = MessageBox.Show("Borrando " & e.Rows.Length.ToString() & " registro(s). Continuar ?", _
                                       "Borrando Registros?", _
                                       MessageBoxButtons.YesNo, _
                                       MessageBoxIcon.Question)

            If DialogResult.No = despl Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

	Private Sub Bancos_CuentasUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Bancos_CuentasUltraGrid.InitializeLayout
		' Columns are resized to fill the grid width whenever the layout is initialized.
		Bancos_CuentasUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
	End Sub

	Private Sub Bancos_CuentasBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles Bancos_CuentasBindingNavigator.ItemClicked
		' The pending row is committed before moving back or adding a row. If the commit throws,
		' the error is shown and that row's edits are discarded.
		If e.ClickedItem.Equals(Bancos_CuentasBindingNavigator.MoveFirstItem) Or _
			e.ClickedItem.Equals(Bancos_CuentasBindingNavigator.MovePreviousItem) Or _
			e.ClickedItem.Equals(Bancos_CuentasBindingNavigator.AddNewItem) Then
			Try
				Bancos_CuentasBindingSource.EndEdit()
			Catch ex As Exception
				' respond to exception
				MsgBox(ex.Message)
				Bancos_CuentasBindingSource.CancelEdit()

			End Try

		End If
	End Sub
End Class
