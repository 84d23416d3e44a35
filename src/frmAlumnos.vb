' Lists students in a grid bound to the Vw_Consulta_Alumnos table, which the table adapter fills
' for the active cycle when the form loads. It also lets the user add, modify or delete students,
' export the grid to Excel and switch the listed data. Add and delete refill the table with
' g_ciclo_activo after they finish. ValidaSeguridad calls g_valida_acceso and then reads the
' g_Deja_* flags to limit grid editing and the add and delete buttons.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient

Public Class frmAlumnos

    ''' <summary>
    ''' Form-level connection used only by the delete handler, which opens it when closed and closes
    ''' it after each command.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Only the form's top-level Controls are scanned, so a grid or navigator inside a container is
    ''' not reached. Only band 0 of the grid is restricted. If anything throws, both buttons are
    ''' disabled before the error is shown.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim Toolbar_ As New BindingNavigator
            Dim Grid_ As New UltraGrid

            For Each x In Me.Controls
                If TypeOf x Is UltraGrid Then
                    Grid_ = x
                    If g_Deja_Eliminar = False Then
                        Grid_.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        Grid_.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                End If
                If TypeOf x Is BindingNavigator Then
                    Toolbar_ = x

                    If g_Deja_Eliminar = False Then
                        btnEliminar.Enabled = False
                    End If

                    If g_Deja_Agregar = False Then
                        btnAgregar.Enabled = False
                    End If

                End If
            Next
        Catch ex As Exception
            btnEliminar.Enabled = False
            btnAgregar.Enabled = False
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frmAlumnos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The fill runs before the permission check, so the catch runs ValidaSeguridad again
            ' and restrictions still apply when loading fails.
            Vw_Consulta_AlumnosTableAdapter.FillByCiclo(ConsultasDS.Vw_Consulta_Alumnos, g_ciclo_activo)

            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim frm As New frmAlumnosAddShort
            frm.lblAccion.Text = "AGREGAR"
            ' ShowDialog blocks until the dialog closes, so the refill below sees whatever the
            ' dialog wrote.
            frm.ShowDialog()

            Me.Vw_Consulta_AlumnosTableAdapter.FillByCiclo(Me.ConsultasDS.Vw_Consulta_Alumnos, g_ciclo_activo)
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click
        Try

            Me.Cursor = Cursors.WaitCursor
            Dim id As String = Nothing
            Dim resp As Integer = 0
            ' Confirmation is asked before the selection is checked, so the user can confirm and
            ' then be told nothing is selected.
            resp = MsgBox("Confirma eliminación del registro", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ELIMINACIÓN DE REGISTROS")
            If resp = MsgBoxResult.Ok Then
                If Vw_Consulta_AlumnosUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                ' Only the first selected row is deleted, even when several rows are selected.
                id = Vw_Consulta_AlumnosUltraGrid.Selected.Rows(0).Cells("alumno_id").Value

                ' The connection may already be open, so it is opened only from the Closed state.
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                Dim command As SqlCommand
                command = New SqlCommand
                command.Connection = sqlConnection1
                command.CommandText = "DELETE FROM Alumnos WHERE alumno_id = @alumno_id"
                command.Parameters.AddWithValue("@alumno_id", id)
                command.CommandType = CommandType.Text
                ' The Finally disposes the command and closes the connection even when the DELETE
                ' fails. The exception then reaches the outer Catch.
                Try
                    command.ExecuteNonQuery()
                Finally
                    command.Dispose()
                    sqlConnection1.Close()
                End Try
                MsgBox("Se ha eliminado el registro", MsgBoxStyle.Information, "Verifique")

                Vw_Consulta_AlumnosTableAdapter.FillByCiclo(ConsultasDS.Vw_Consulta_Alumnos, g_ciclo_activo)

            End If
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Errors are classified by message text. For example, a server message containing
            ' "reference" becomes "REFERENCE" after ToUpper and shows the referential-restriction
            ' message.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub Vw_Consulta_AlumnosUltraGrid_DoubleClickRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_AlumnosUltraGrid.DoubleClickRow
        Try
            ' Without modify permission the double-click does nothing, and no message is shown.
            If g_Deja_Modificar = False Then
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor
            Dim frm As New frmAlumnosAddShort
            frm.lblAccion.Text = "MODIFICAR"
            ' The row's id is handed to the dialog through its lblId label, alongside the
            ' "MODIFICAR" action label.
            frm.lblId.Text = e.Row.Cells("alumno_id").Value
            ' Unlike adding, no refill follows, so edits appear only after a later reload.
            frm.ShowDialog()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_AlumnosUltraGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_AlumnosUltraGrid.InitializeLayout
        ' Columns are resized so they share the grid's visible width.
        Vw_Consulta_AlumnosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnExportarExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim objsave As New SaveFileDialog
            objsave.Title = "Ingrese el nombre del archivo a generar"
            objsave.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog result is not checked. Cancelling leaves FileName empty, so the export
            ' below is skipped.
            objsave.ShowDialog()

            If objsave.FileName <> "" Then
                UltraGridExcelExporter1.Export(Me.Vw_Consulta_AlumnosUltraGrid, objsave.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCambiarCiclo_Click(sender As System.Object, e As System.EventArgs) Handles btnCambiarCiclo.Click
        Try

            Dim frm As New frmConsultaCiclos
            frm.ShowDialog()
            ' A Tag left as Nothing means no cycle was chosen, so the list is kept.
            If IsNothing(frm.Tag) Then Exit Sub

            Dim filtrar As Short
            ' Val reads the leading number of the Tag text, so "12" gives 12 and non-numeric text
            ' gives 0. A value beyond the Short range throws, and the Catch reports it.
            ' g_ciclo_activo is not changed, so a later add or delete refills the table with the
            ' active cycle again.
            filtrar = Val(frm.Tag)
            Vw_Consulta_AlumnosTableAdapter.FillByCiclo(ConsultasDS.Vw_Consulta_Alumnos, filtrar)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAlumnosSinCiclo_Click(sender As System.Object, e As System.EventArgs) Handles btnAlumnosSinCiclo.Click
        Try
            ' This replaces the rows with the FillByAlumnosSinCiclo query's result. Add and delete
            ' later refill the table with g_ciclo_activo.
            Vw_Consulta_AlumnosTableAdapter.FillByAlumnosSinCiclo(ConsultasDS.Vw_Consulta_Alumnos)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
