' Shows the tasks of the current group and section in a grid and lets the user add, edit, delete,
' activate or deactivate them. Each time the grid is filled, FillByGrupoSeccion is called with
' Val(Me.Tag), g_seccion and g_grupo_dsc, and every action refills it this way once it finishes.
' Adding and editing go through the modal frmNotasTareasAddShort dialog, and its lblAccion label
' tells it which mode to use. Delete and status changes run SQL commands directly on the shared
' sqlConnection1. The flags g_Deja_Eliminar, g_Deja_Agregar and g_Deja_Modificar control both the
' grid's band settings and the buttons.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Public Class frmNotasTareas

    ''' <summary>
    ''' One connection serves the form's whole lifetime. The buttons open it the first time it is
    ''' needed, and it is closed when the form closes.
    ''' </summary>
    Private sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Applies the user's permissions to the form's controls. g_valida_acceso is called first with
    ''' the form name and appUserPerfil, and the g_Deja_* flags are read only after it, so any
    ''' change it makes to them applies here. Any exception is only shown in a message box.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try

            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim oNavBar As New BindingNavigator
            Dim oGrid As New UltraGrid

            ' Only direct children in Me.Controls are visited, so a grid placed inside a panel or
            ' another container is not reached by this loop.
            For Each oControl In Me.Controls

                ' Each denied permission turns off the matching operation on band 0 of the grid.
                ' Allowed permissions leave that band's existing settings unchanged.
                If TypeOf oControl Is UltraGrid Then
                    oGrid = CType(oControl, UltraGrid)
                    If g_Deja_Eliminar = False Then
                        oGrid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If

                    If g_Deja_Agregar = False Then
                        oGrid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If g_Deja_Modificar = False Then
                        oGrid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If

                If TypeOf oControl Is BindingNavigator Then
                    oNavBar = CType(oControl, BindingNavigator)
                    If g_Deja_Eliminar = False Then
                    End If

                    If g_Deja_Agregar = False Then
                    End If
                End If

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub frmNotasTareas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Val turns the Tag set by the caller into a number, so a Tag of "12" becomes 12. That
            ' number is the first filter, along with the global section and group.
            Me.Vw_Consulta_Alumnos_TareasTableAdapter.FillByGrupoSeccion(Me.TareasAlumnosDS.Vw_Consulta_Alumnos_Tareas, Val(Me.Tag), g_seccion, g_grupo_dsc)
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Security is still applied when the fill fails, so the grid restrictions hold even if
            ' the grid stays empty.
            ValidaSeguridad()
        End Try

    End Sub

    ''' <summary>
    ''' The button handlers open sqlConnection1 on first use and leave it open between commands, and
    ''' this is where it is closed.
    ''' </summary>
    Private Sub frmNotasTareas_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        sqlConnection1.Close()
    End Sub

    Private Sub Vw_Consulta_Alumnos_TareasUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Alumnos_TareasUltraGrid.DoubleClickRow
        Try
            ' The edit dialog loads the task named by lblId and saves it with ACTUALIZAR.
            Dim FA As New frmNotasTareasAddShort
            FA.lblAccion.Text = "ACTUALIZAR"
            FA.lblId.Text = e.Row.Cells("tarea_id").Value
            ' ShowDialog blocks until the dialog closes, so the refill below runs after it,
            ' whether or not anything was saved.
            FA.ShowDialog()
            Me.Vw_Consulta_Alumnos_TareasTableAdapter.FillByGrupoSeccion(Me.TareasAlumnosDS.Vw_Consulta_Alumnos_Tareas, Val(Me.Tag), g_seccion, g_grupo_dsc)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Alumnos_TareasUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Alumnos_TareasUltraGrid.InitializeLayout
        ' ResizeAllColumns stretches or shrinks every column so that together they fit the grid's
        ' width.
        Vw_Consulta_Alumnos_TareasUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub


    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Try

            Dim FA As New frmNotasTareasAddShort
            FA.lblAccion.Text = "AGREGAR"
            ' In add mode the dialog gets this form's Tag, the same value the grid is filtered by,
            ' instead of a task id.
            FA.lblaspectomatid.Text = Tag
            FA.ShowDialog()
            Me.Vw_Consulta_Alumnos_TareasTableAdapter.FillByGrupoSeccion(Me.TareasAlumnosDS.Vw_Consulta_Alumnos_Tareas, Val(Me.Tag), g_seccion, g_grupo_dsc)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the task in each selected row, after the user confirms.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Try
            ' The permission is checked again here because ValidaSeguridad changes only grid
            ' settings and leaves the buttons enabled.
            If g_Deja_Eliminar = False Then
                MsgBox("No tiene permiso para eliminar", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If
            Dim strID As String = Nothing
            ' Only explicitly selected rows count. An active row that is not selected gives a
            ' count of 0 and stops here.
            If Vw_Consulta_Alumnos_TareasUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            Dim iResp As Integer = 0
            ' YesNo + Question combines two style flags into one value. Only MsgBoxResult.Yes goes
            ' on, so No leaves everything unchanged.
            iResp = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If iResp = MsgBoxResult.Yes Then

                ' Every selected row is deleted, one command each.
                For Each fila As Infragistics.Win.UltraWinGrid.UltraGridRow In Vw_Consulta_Alumnos_TareasUltraGrid.Selected.Rows
                strID = fila.Cells("tarea_id").Value
                ' A row whose tarea_id is not numeric gets a warning and the loop moves on to the
                ' next row. For example, with ids 57 and "x" selected, 57 is deleted and one
                ' warning is shown.
                If IsNumeric(strID) = True Then
                    ' The connection is opened only when it is closed, so later rows and later
                    ' clicks reuse the same open connection.
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If

                    Dim oCmd As New SqlCommand

                    oCmd.Connection = sqlConnection1
                    oCmd.CommandText = "DELETE FROM Alumnos_Tareas WHERE tarea_id = @tarea_id"
                    ' The id is passed as a parameter instead of being concatenated into the SQL
                    ' text. AddWithValue takes the parameter's type from strID, which is a String.
                    oCmd.Parameters.AddWithValue("@tarea_id", strID)
                    oCmd.CommandType = CommandType.Text
                    ' Each command runs on its own with no transaction. If one row throws, the
                    ' rows before it stay deleted, and the jump to Catch skips the refill.
                    oCmd.ExecuteNonQuery()
                Else
                    MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
                End If
                Next
                ' Reloading makes the deleted rows disappear from the grid.
                Me.Vw_Consulta_Alumnos_TareasTableAdapter.FillByGrupoSeccion(Me.TareasAlumnosDS.Vw_Consulta_Alumnos_Tareas, Val(Me.Tag), g_seccion, g_grupo_dsc)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sets each selected row's task to status 'AC' after confirmation. btnDesactivar does the same
    ''' with 'IN'.
    ''' </summary>
    Private Sub btnActivar_Click(sender As Object, e As EventArgs) Handles btnActivar.Click
        Try
            ' This uses the same permission gate, empty-selection check and per-row loop as
            ' btnEliminar_Click, but it requires g_Deja_Modificar.
            If g_Deja_Modificar = False Then
                MsgBox("No tiene permiso para modificar", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If
            Dim strID As String = Nothing


            If Vw_Consulta_Alumnos_TareasUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            Dim iResp As Integer = 0
            iResp = MsgBox("Confirma la activación del registro(s)", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If iResp = MsgBoxResult.Yes Then

                For Each fila As Infragistics.Win.UltraWinGrid.UltraGridRow In Vw_Consulta_Alumnos_TareasUltraGrid.Selected.Rows
                strID = fila.Cells("tarea_id").Value

                If IsNumeric(strID) = True Then

                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If

                    Dim oCmd As New SqlCommand

                    oCmd.Connection = sqlConnection1
                    ' Only estatus_id changes, and the other columns of the task stay as they are.
                    oCmd.CommandText = "UPDATE Alumnos_Tareas SET estatus_id = 'AC' WHERE tarea_id = @tarea_id"
                    oCmd.Parameters.AddWithValue("@tarea_id", strID)
                    oCmd.CommandType = CommandType.Text
                    oCmd.ExecuteNonQuery()
                Else
                    MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
                End If
                Next
                Me.Vw_Consulta_Alumnos_TareasTableAdapter.FillByGrupoSeccion(Me.TareasAlumnosDS.Vw_Consulta_Alumnos_Tareas, Val(Me.Tag), g_seccion, g_grupo_dsc)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors btnActivar_Click but writes 'IN'. The two handlers share their checks and loop, so a
    ''' change to one usually belongs in the other as well.
    ''' </summary>
    Private Sub btnDesactivar_Click(sender As Object, e As EventArgs) Handles btnDesactivar.Click
        Try
            If g_Deja_Modificar = False Then
                MsgBox("No tiene permiso para modificar", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If
            Dim strID As String = Nothing
            If Vw_Consulta_Alumnos_TareasUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            Dim iResp As Integer = 0
            iResp = MsgBox("Confirma la desactivación del registro(s)", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If iResp = MsgBoxResult.Yes Then

                For Each fila As Infragistics.Win.UltraWinGrid.UltraGridRow In Vw_Consulta_Alumnos_TareasUltraGrid.Selected.Rows
                strID = fila.Cells("tarea_id").Value
                If IsNumeric(strID) = True Then
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If

                    Dim oCmd As New SqlCommand

                    oCmd.Connection = sqlConnection1
                    oCmd.CommandText = "UPDATE Alumnos_Tareas SET estatus_id = 'IN' WHERE tarea_id = @tarea_id"
                    oCmd.Parameters.AddWithValue("@tarea_id", strID)
                    oCmd.CommandType = CommandType.Text
                    oCmd.ExecuteNonQuery()
                Else
                    MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
                End If
                Next
                ' The refill shows the new statuses. It runs only after Yes, so cancelling leaves
                ' the grid as it was loaded.
                Me.Vw_Consulta_Alumnos_TareasTableAdapter.FillByGrupoSeccion(Me.TareasAlumnosDS.Vw_Consulta_Alumnos_Tareas, Val(Me.Tag), g_seccion, g_grupo_dsc)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
