' Shows the planning records of one assignment, whose id is carried in the form's Tag, in a grid
' filled by a table adapter. Load fills the grid and then applies the add, update and delete
' permission flags to the grids and navigators on the form. Double-clicking a row opens the edit
' dialog in ACTUALIZAR mode with that row's id, and the toolbar button opens it in AGREGAR mode
' with the assignment id. Each dialog is modal, and the grid is refilled after it closes. The
' delete button runs a parameterized DELETE for each selected row on the form's shared connection
' and then refills.
Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.Misc

Public Class frmGruposMateriasAspectosMaestrosPlanificaciones
    ''' <summary>
    ''' One connection per form instance, used only by the delete. It is opened on demand, left
    ''' open between deletes and closed when the form closes.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Only direct children in Me.Controls are scanned, and only band 0 of each grid is changed.
    ''' Each false flag turns a capability off, and a true flag leaves the designer setting
    ''' unchanged.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            ' The g_Deja_ flags are read only after this call returns.
            g_valida_acceso(Me.Name.ToString(), appUserPerfil)

            Dim bNav As New BindingNavigator
            Dim ctrl As New Infragistics.Win.UltraWinGrid.UltraGrid

            For Each obj As Object In Me.Controls

                If TypeOf obj Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    ctrl = CType(obj, Infragistics.Win.UltraWinGrid.UltraGrid)
                    If Not g_Deja_Eliminar Then ctrl.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.False
                    If Not g_Deja_Agregar Then ctrl.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    If Not g_Deja_Modificar Then ctrl.DisplayLayout.Bands(0).Override.AllowUpdate = DefaultableBoolean.False
                End If

                If TypeOf obj Is BindingNavigator Then
                    bNav = CType(obj, BindingNavigator)
                    If Not g_Deja_Eliminar Then bNav.DeleteItem.Enabled = False
                    If Not g_Deja_Agregar Then bNav.AddNewItem.Enabled = False
                End If

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub frmGruposMateriasAspectosMaestrosPlanificaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' CInt throws if Tag is missing or not numeric, which sends control to the handler
            ' below.
            Me.Vw_Consulta_Grupos_Materias_PlaniTableAdapter.FillByAsignacion(Me.TareasAlumnosDS.Vw_Consulta_Grupos_Materias_Plani, CInt(Me.Tag))
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Permissions are still applied when the fill fails.
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_PlaniUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Grupos_Materias_PlaniUltraGrid.DoubleClickRow
        Try
            Dim Planificacion_Add As New frmGruposMateriasAspectosMaestrosPlanificacionesAddShort
            Planificacion_Add.lblAccion.Text = "ACTUALIZAR"
            ' This view column is spelled planifiacion_id, and the delete below uses the same
            ' spelling.
            Planificacion_Add.lblId.Text = CStr(e.Row.Cells("planifiacion_id").Value)
            Planificacion_Add.ShowDialog()
            ' ShowDialog blocks, so this refill runs after the dialog closes, whether or not
            ' anything was saved.
            Me.Vw_Consulta_Grupos_Materias_PlaniTableAdapter.FillByAsignacion(Me.TareasAlumnosDS.Vw_Consulta_Grupos_Materias_Plani, CInt(Me.Tag))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_PlaniUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Grupos_Materias_PlaniUltraGrid.InitializeLayout
        Vw_Consulta_Grupos_Materias_PlaniUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Try
            Dim Asignacion_Aspectos_Maestros As New frmGruposMateriasAspectosMaestrosPlanificacionesAddShort
            Asignacion_Aspectos_Maestros.lblAccion.Text = "AGREGAR"
            ' In AGREGAR mode, the dialog gets the assignment id rather than a planning id.
            Asignacion_Aspectos_Maestros.lblaspectomatid.Text = CStr(Me.Tag)
            Asignacion_Aspectos_Maestros.ShowDialog()
            Me.Vw_Consulta_Grupos_Materias_PlaniTableAdapter.FillByAsignacion(Me.TareasAlumnosDS.Vw_Consulta_Grupos_Materias_Plani, CInt(Me.Tag))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Try
            Dim strMssg As String = Nothing
            Dim intResp As Integer = 0
            Dim cmd As SqlCommand
            ' With nothing selected, the method returns before asking for confirmation.
            If Me.Vw_Consulta_Grupos_Materias_PlaniUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            intResp = 0
            intResp = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Verifique")

            If intResp = vbYes Then
                ' The ids are taken from the selected rows, so every selected plan is deleted.
                For Each selRow As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.Vw_Consulta_Grupos_Materias_PlaniUltraGrid.Selected.Rows
                strMssg = CStr(selRow.Cells.Item("planifiacion_id").Value)
                ' A non-numeric id shows a message for that row, and the loop goes on with the
                ' remaining rows.
                If IsNumeric(strMssg) Then
                    ' The connection is opened on the first delete and reused for the rest.
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If

                    cmd = New SqlCommand
                    cmd.Connection = sqlConnection1
                    cmd.CommandText = "DELETE FROM Grupos_Materias_Planificacion WHERE planifiacion_id = @planifiacion_id"
                    cmd.Parameters.AddWithValue("@planifiacion_id", strMssg)
                    cmd.CommandType = CommandType.Text
                    ' Each row is deleted in its own statement, with no transaction around the
                    ' loop.
                    cmd.ExecuteNonQuery()
                Else
                    MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
                End If
                Next
                ' ClearBeforeFill is True, so the deleted rows disappear from the grid rather
                ' than lingering.
                Me.Vw_Consulta_Grupos_Materias_PlaniTableAdapter.FillByAsignacion(Me.TareasAlumnosDS.Vw_Consulta_Grupos_Materias_Plani, CInt(Me.Tag))
            End If
        Catch ex As Exception
            ' An exception stops the loop and skips the refill, and rows deleted before the
            ' failure stay deleted.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmGruposMateriasAspectosMaestrosPlanificaciones_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' This runs whether or not a delete ever opened the connection.
        sqlConnection1.Close()
    End Sub
End Class
