' Maintains Grupos_Materias_Aspectos rows through a grid bound to a view of them, which is loaded
' into ConsultasDS when the form loads. The view is reloaded after each add or edit dialog closes
' and after each completed batch change. Adding and editing open separate short forms. Deleting,
' activating, deactivating, promedio inclusion and percentage assignment each run one SQL command
' per selected row over a single connection that the form holds. ValidaSeguridad applies access
' rules after the first load, and the delete and modify actions also check the g_Deja_ flags when
' clicked. Most handlers catch errors and show them in a message box.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid

Public Class frmGruposMateriasAspectos
    ''' <summary>
    ''' One connection per form instance, shared by every batch handler; each handler opens it only
    ''' when it is closed and closes it both after its loop and in Finally, so it does not stay open
    ''' after a handler returns.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Applies the user's permissions by calling g_valida_acceso with the form's name and
    ''' appUserPerfil first, then reading g_Deja_Eliminar and g_Deja_Agregar to lock the grid's top
    ''' band and the toolbar buttons. Me.Controls is not searched recursively, so only controls
    ''' placed directly on the form are visited.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim miBindingNavigator As New BindingNavigator
            Dim miGrid As New UltraGrid
            For Each ctl As Object In Me.Controls
                If TypeOf (ctl) Is UltraGrid Then
                    miGrid = CType(ctl, UltraGrid)
                    If g_Deja_Eliminar = False Then
                        ' Band 0 is the top-level band; this turns off the grid's own row
                        ' deletion, separately from the btnEliminar button.
                        miGrid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        miGrid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                End If
                ' The buttons changed here are the form's named fields btnEliminar and btnAgregar,
                ' not items looked up on the navigator found, so finding any BindingNavigator is
                ' enough to disable them.
                If TypeOf (ctl) Is BindingNavigator Then
                    miBindingNavigator = CType(ctl, BindingNavigator)
                    If g_Deja_Eliminar = False Then
                        btnEliminar.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        btnAgregar.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    Private Sub frmGruposMateriasAspectos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Fills the view's table in ConsultasDS that the grid displays; every refresh below
            ' repeats this same Fill call.
            Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos)
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
        ' Runs even if Fill throws, so the toolbar and grid always get the user's permissions.
        ValidaSeguridad()
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        '--- SE LLAMA A FORMA DE AGREGAR
        Try
            ' The add form learns its mode only from the label text "AGREGAR", and the list is
            ' refilled after ShowDialog returns whether or not anything was saved, since the
            ' dialog result is not checked.
            Dim f_add As New frmGruposMateriasAspectosAddShort
            f_add.lblAccion.Text = "AGREGAR"
            f_add.ShowDialog()
            Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos)
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_AspectosUltraGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Vw_Consulta_Grupos_Materias_AspectosUltraGrid.BeforeExitEditMode

    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_AspectosUltraGrid_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Grupos_Materias_AspectosUltraGrid.DoubleClickRow
        Try
            ' Without modify permission the double-click does nothing and shows no message.
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            Dim f As New frmGruposMateriasAspectosUpdShort
            f.lblAccion.Text = "MODIFICAR"
            ' The row's aspecto_mat_id reaches the edit form as text in lblId; an id of 42 arrives
            ' as "42".
            f.lblId.Text = CStr(e.Row.Cells("aspecto_mat_id").Value)
            f.ShowDialog()
            ' Refilled after the edit dialog closes, whatever the user did in it.
            Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos)
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_AspectosUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Grupos_Materias_AspectosUltraGrid.InitializeLayout
        ' ResizeAllColumns stretches or shrinks every column so the grid fits its width without
        ' horizontal scrolling.
        Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        '--- SE ELIMINA REGISTRO SELECCIONADO
        Try
            ' Blocks deletion at click time as well as through the button disabled by
            ' ValidaSeguridad.
            If g_Deja_Eliminar = False Then
                Exit Sub
            End If
            If Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Dim valor As Integer = 0
                ' MsgBox returns a MsgBoxResult that converts to Integer; Yes is 6, equal to
                ' vbYes, while No (7) leaves the table untouched.
                valor = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")
                If valor = vbYes Then
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If
                    ' One DELETE runs per selected row on the shared connection, with no
                    ' transaction. If the third of five deletes fails, the first two stay deleted,
                    ' Catch shows the error and the grid is not refilled, so it still lists the
                    ' removed rows until the next refresh.
                    For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In (Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows)
                        Dim sqlCommand1 As New SqlCommand
                        sqlCommand1.Connection = sqlConnection1
                        sqlCommand1.CommandText = "DELETE FROM Grupos_Materias_Aspectos WHERE aspecto_mat_id = @aspecto_mat_id"
                        ' AddWithValue takes the SQL type from the cell value's .NET type, so the
                        ' id is sent with whatever type the view column carries.
                        sqlCommand1.Parameters.AddWithValue("@aspecto_mat_id", row.Cells("aspecto_mat_id").Value)
                        sqlCommand1.CommandType = CommandType.Text
                        sqlCommand1.ExecuteNonQuery()
                    Next
                    ' Closed here on success and again in Finally; calling Close on an already
                    ' closed SqlConnection does nothing, so the second close has no effect.
                    sqlConnection1.Close()
                    Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

    Private Sub btnAsignarPeriodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsignarPeriodos.Click
        Try

            ' Like the other batch actions, the selection is checked before the prompt.
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            If Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If
            Dim valor As MsgBoxResult
            ' Here valor is typed MsgBoxResult, unlike the Integer used by the other handlers, but
            ' it compares with vbYes the same way.
            valor = MsgBox("Desea asignar los montos de zona a los registros seleccionados", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirme asignación")
            If valor = vbYes Then
                ' The four values used below are read from g_pct1 to g_pct4 after the dialog
                ' closes, not from the dialog object.
                Dim f_assited As New frmGruposMateriasAspectosAddShortPct
                f_assited.ShowDialog()

                ' If any of the four values is Nothing, the handler returns before opening the
                ' connection, so no row is updated and no message appears; Finally still runs with
                ' nothing open to close.
                If IsNothing(g_pct1) Then
                    Exit Sub
                End If
                If IsNothing(g_pct2) Then
                    Exit Sub
                End If
                If IsNothing(g_pct3) Then
                    Exit Sub
                End If
                If IsNothing(g_pct4) Then
                    Exit Sub
                End If
                '--- Correr proceso de asignacion

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                ' The selection was checked before the prompt, so the completion message
                ' below follows at least one row.
                For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In (Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows)

                    Dim sqlCommand1 As New SqlCommand
                    sqlCommand1.Connection = sqlConnection1
                    sqlCommand1.CommandText = "sp_grupo_materia_aspecto_actualiza_pct"
                    sqlCommand1.CommandType = CommandType.StoredProcedure

                    ' The parameters are declared with explicit types rather than through
                    ' AddWithValue: the id as Int and the four percentages as Decimal, so each
                    ' g_pct value is sent as a decimal whatever its .NET type.
                    sqlCommand1.Parameters.Add("@aspecto_mat_id", SqlDbType.Int)
                    sqlCommand1.Parameters.Add("@p1", SqlDbType.Decimal)
                    sqlCommand1.Parameters.Add("@p2", SqlDbType.Decimal)
                    sqlCommand1.Parameters.Add("@p3", SqlDbType.Decimal)
                    sqlCommand1.Parameters.Add("@p4", SqlDbType.Decimal)

                    sqlCommand1.Parameters("@aspecto_mat_id").Value = row.Cells("aspecto_mat_id").Value
                    sqlCommand1.Parameters("@p1").Value = g_pct1
                    sqlCommand1.Parameters("@p2").Value = g_pct2
                    sqlCommand1.Parameters("@p3").Value = g_pct3
                    sqlCommand1.Parameters("@p4").Value = g_pct4

                    ' Every selected row gets the same four percentages; as in the other batches,
                    ' rows updated before a failing call keep their new values.
                    sqlCommand1.ExecuteNonQuery()

                Next
                sqlConnection1.Close()
                ' The completion message appears before the refill, so the grid shows the old
                ' values until the box is dismissed.
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")


                Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos)
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

    Private Sub btnExportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim save As New SaveFileDialog
            save.Title = "Ingrese el nombre del archivo a generar"
            save.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog result is ignored; cancelling leaves FileName empty, which the check
            ' below treats as no export.
            save.ShowDialog()

            If save.FileName <> "" Then
                ' The file is written in Excel 2007 (.xlsx) format even if the user picks "All
                ' files" and types another extension.
                Me.UltraGridExcelExporter1.Export(Vw_Consulta_Grupos_Materias_AspectosUltraGrid, save.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Resetting the cursor here as well keeps a failed export from leaving the wait cursor
            ' on.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Sets estatus_id to 'AC' on each selected row, following the same steps as the delete
    ''' handler: permission check, selection check, confirmation, one command per row, then refill.
    ''' </summary>
    Private Sub btnActivarAspecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivarAspecto.Click
        '--- SE ACTIVA REGISTRO SELECCIONADO
        Try
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            If Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Dim valor As Integer = 0
                valor = MsgBox("Confirma la activación de registro(s)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")
                If valor = vbYes Then
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If
                    For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In (Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows)
                        Dim sqlCommand1 As New SqlCommand
                        sqlCommand1.Connection = sqlConnection1
                        sqlCommand1.CommandText = "UPDATE Grupos_Materias_Aspectos SET estatus_id = 'AC' WHERE aspecto_mat_id = @aspecto_mat_id"
                        sqlCommand1.Parameters.AddWithValue("@aspecto_mat_id", row.Cells("aspecto_mat_id").Value)
                        sqlCommand1.CommandType = CommandType.Text
                        sqlCommand1.ExecuteNonQuery()
                    Next
                    sqlConnection1.Close()
                    Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the activate handler, writing 'IN' instead of 'AC' to estatus_id for each selected
    ''' row.
    ''' </summary>
    Private Sub btnDesactivar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesactivar.Click
        '--- SE DESACTIVA REGISTRO SELECCIONADO
        Try
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            If Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Dim valor As Integer = 0
                valor = MsgBox("Confirma la inactivación de registro(s)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")
                If valor = vbYes Then
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If
                    For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In (Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows)
                        Dim sqlCommand1 As New SqlCommand
                        sqlCommand1.Connection = sqlConnection1
                        sqlCommand1.CommandText = "UPDATE Grupos_Materias_Aspectos SET estatus_id = 'IN' WHERE aspecto_mat_id = @aspecto_mat_id"
                        sqlCommand1.Parameters.AddWithValue("@aspecto_mat_id", row.Cells("aspecto_mat_id").Value)
                        sqlCommand1.CommandType = CommandType.Text
                        sqlCommand1.ExecuteNonQuery()
                    Next
                    sqlConnection1.Close()
                    Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sets incluir_promedio to 1 on each selected row; btnNoIncluirPromedio_Click writes 0 through
    ''' the same steps.
    ''' </summary>
    Private Sub btnIncluirPromedio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncluirPromedio.Click
        Try
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            If Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Dim valor As Integer = 0
                valor = MsgBox("Confirma la inclusión del registro(s) en promedio", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")
                If valor = vbYes Then
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If
                    For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In (Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows)
                        Dim sqlCommand1 As New SqlCommand
                        sqlCommand1.Connection = sqlConnection1
                        sqlCommand1.CommandText = "UPDATE Grupos_Materias_Aspectos SET incluir_promedio = 1 WHERE aspecto_mat_id = @aspecto_mat_id"
                        sqlCommand1.Parameters.AddWithValue("@aspecto_mat_id", row.Cells("aspecto_mat_id").Value)
                        sqlCommand1.CommandType = CommandType.Text
                        sqlCommand1.ExecuteNonQuery()
                    Next
                    sqlConnection1.Close()
                    Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sets incluir_promedio to 0 on each selected row; a row already at 0 is rewritten with the
    ''' same value, so repeating the action changes nothing further.
    ''' </summary>
    Private Sub btnNoIncluirPromedio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoIncluirPromedio.Click
        Try
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            If Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Dim valor As Integer = 0
                valor = MsgBox("Confirma la exclusión del registro(s) en promedio", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")
                If valor = vbYes Then
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If
                    For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In (Me.Vw_Consulta_Grupos_Materias_AspectosUltraGrid.Selected.Rows)
                        Dim sqlCommand1 As New SqlCommand
                        sqlCommand1.Connection = sqlConnection1
                        sqlCommand1.CommandText = "UPDATE Grupos_Materias_Aspectos SET incluir_promedio = 0 WHERE aspecto_mat_id = @aspecto_mat_id"
                        sqlCommand1.Parameters.AddWithValue("@aspecto_mat_id", row.Cells("aspecto_mat_id").Value)
                        sqlCommand1.CommandType = CommandType.Text
                        sqlCommand1.ExecuteNonQuery()
                    Next
                    sqlConnection1.Close()
                    Me.Vw_Consulta_Grupos_Materias_AspectosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            sqlConnection1.Close()
        End Try
    End Sub
End Class
