' Lists the enrollments of one cycle in an Infragistics grid and runs the actions on them: add,
' edit, delete, generate receivables, promote, export to Excel, change cycle, view grades and
' record withdrawals. Every grid load goes through
' Vw_Consulta_InscripcionesTableAdapter.FillByCiclo. The load fills it with g_ciclo_activo, and
' the add, delete and promote handlers refill it with g_ciclo_activo after they finish. The
' permission flags g_Deja_Agregar, g_Deja_Eliminar and g_Deja_Modificar gate buttons and handlers,
' and ValidaSeguridad applies the first two at load. The form-level sqlConnection1, built from the
' garsazaCS setting, is shared by the delete and receivables handlers; each opens it only when
' closed and closes it again, in their catch blocks too.
Imports System.Data.SqlClient

Public Class frmInscripciones

    '------------------------------------------------------------------------
    '- CONEXION A BASE DE DATOR OBTENER DEL APP.CONFIG ---------------------
    '------------------------------------------------------------------------
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Calls g_valida_acceso with the form name and appUserPerfil, then reads g_Deja_Eliminar and
    ''' g_Deja_Agregar. Only the form's top-level Controls are walked, so grids or navigators nested
    ''' in panels are not visited. If anything throws, both buttons are disabled before the message
    ''' appears, so a failed check leaves add and delete off.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try

            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim bningnavigator As New BindingNavigator
            Dim control As New Infragistics.Win.UltraWinGrid.UltraGrid
            For Each ctl As Object In Me.Controls
                If TypeOf ctl Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    control = ctl
                    If Not g_Deja_Eliminar Then
                        ' Band 0 is the grid's root band; the restriction is applied only to that
                        ' band.
                        control.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If Not g_Deja_Agregar Then
                        control.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                End If
                If TypeOf ctl Is BindingNavigator Then
                    bningnavigator = ctl
                    If Not g_Deja_Eliminar Then
                        ' The buttons are switched off only inside this branch, so they react to
                        ' the flags only when a BindingNavigator sits among the top-level
                        ' controls.
                        btnEliminar.Enabled = False
                    End If
                    If Not g_Deja_Agregar Then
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



    Private Sub frmInscripciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Permissions are applied before the fill, so they hold even when the fill throws.
            Me.ValidaSeguridad()
            ' Loads only rows of the active cycle, g_ciclo_activo.
            Me.Vw_Consulta_InscripcionesTableAdapter.FillByCiclo(Me.ConsultasDS.Vw_Consulta_Inscripciones, g_ciclo_activo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim frm As New frmInscripcionesAddShort
            ' The dialog's mode is passed through its lblAccion label. The grid is refilled after
            ' the modal dialog closes, whether or not anything was saved.
            frm.lblAccion.Text = "AGREGAR"

            frm.ShowDialog()
            Me.Vw_Consulta_InscripcionesTableAdapter.FillByCiclo(Me.ConsultasDS.Vw_Consulta_Inscripciones, g_ciclo_activo)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim res As Integer
            Dim eliminado_id As String = Nothing
            Dim posicion As Integer = 0
            ' Confirmation is asked before the selection is checked. Any answer other than Ok
            ' skips the whole deletion.
            res = MsgBox("Confirma eliminación del registro", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ELIMINACIÓN DE REGISTROS")
            If res = MsgBoxResult.Ok Then
                If Vw_Consulta_InscripcionesUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' Each selected row gets its own parameterized DELETE, and the connection is
                ' opened before and closed after every row. No transaction wraps the loop, so rows
                ' deleted before a failing one stay deleted, and the catch shows the error without
                ' refilling the grid.
                Dim iter As Infragistics.Win.UltraWinGrid.RowEnumerator = Vw_Consulta_InscripcionesUltraGrid.Selected.Rows.GetEnumerator()
                While iter.MoveNext()
                    Dim _row As Infragistics.Win.UltraWinGrid.UltraGridRow = iter.Current
                    eliminado_id = _row.Cells("inscripcion_id").Value
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If
                    Dim sqlCommand As New SqlCommand
                    sqlCommand.Connection = sqlConnection1
                    sqlCommand.CommandText = "DELETE FROM Alumnos_Inscripciones WHERE inscripcion_id = @inscripcion_id"
                    sqlCommand.CommandType = CommandType.Text
                    ' The cell value, held in a String, is bound to a Decimal parameter.
                    sqlCommand.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                    sqlCommand.Parameters("@inscripcion_id").Value = eliminado_id
                    sqlCommand.ExecuteNonQuery()
                    sqlConnection1.Close()
                End While
                MsgBox("Se ha eliminado el(los) registro(s)", MsgBoxStyle.Information, "Verifique")
                Me.Vw_Consulta_InscripcionesTableAdapter.FillByCiclo(Me.ConsultasDS.Vw_Consulta_Inscripciones, g_ciclo_activo)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            sqlConnection1.Close()
            ' Errors are matched on the upper-cased message text. Text containing DUPLICATE, or
            ' REFERENCE (as in SQL Server's foreign-key conflict message), gets a fixed Spanish
            ' message; any other error shows its own text.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub Vw_Consulta_InscripcionesUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_InscripcionesUltraGrid.DoubleClickRow
        Try
            ' Editing requires g_Deja_Modificar. The row's inscripcion_id reaches the dialog
            ' through lblId, with lblAccion set to MODIFICAR. The grid is not refilled after this
            ' dialog closes.
            If Not g_Deja_Modificar Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Dim frm As New frmInscripcionesAddShort
            frm.lblAccion.Text = "MODIFICAR"
            frm.lblId.Text = e.Row.Cells("inscripcion_id").Value

            frm.ShowDialog()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_InscripcionesUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_InscripcionesUltraGrid.InitializeLayout
        ' ResizeAllColumns stretches or shrinks the columns to fill the grid's width, so no
        ' horizontal scrolling is needed.
        Vw_Consulta_InscripcionesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    ''' <summary>
    ''' Requires g_Deja_Modificar and at least one selected row. For each selected row, stored
    ''' procedure sp_alumno_cuenta_inserta runs with that row's inscripcion_id over one connection,
    ''' which is kept open for the whole loop and closed after it. The success message is shown once
    ''' for all rows. Without a transaction, rows processed before a failure keep their effect.
    ''' </summary>
    Private Sub btnCuentaPorCobrar_Click(sender As Object, e As EventArgs) Handles btnCuentaPorCobrar.Click
        Try
            If Not g_Deja_Modificar Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Dim eliminado_id As String = Nothing
            Dim posicion As Integer = 0
            If Vw_Consulta_InscripcionesUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim iter As Infragistics.Win.UltraWinGrid.RowEnumerator = Vw_Consulta_InscripcionesUltraGrid.Selected.Rows.GetEnumerator()
            While iter.MoveNext()
                Dim _row As Infragistics.Win.UltraWinGrid.UltraGridRow = iter.Current
                eliminado_id = _row.Cells("inscripcion_id").Value
                Dim sqlCommand As New SqlCommand
                sqlCommand.Connection = sqlConnection1
                sqlCommand.CommandText = "sp_alumno_cuenta_inserta"
                sqlCommand.CommandType = CommandType.StoredProcedure
                sqlCommand.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                sqlCommand.Parameters("@inscripcion_id").Value = eliminado_id
                sqlCommand.ExecuteNonQuery()
            End While
            sqlConnection1.Close()
            MsgBox("Se ha generado la cuenta por cobrar en base a los planes de pago para esos alumnos", MsgBoxStyle.Information, "Verifique")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGenerarCuentaPorCobrar_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnPromoverAlumnos_Click(sender As Object, e As EventArgs) Handles btnPromoverAlumnos.Click
        Try
            ' Promotion requires g_Deja_Modificar. It opens frmInscripcionesPromocion in AGREGAR
            ' mode, then reloads the active cycle.
            If Not g_Deja_Modificar Then Exit Sub
            Dim frm As New frmInscripcionesPromocion
            frm.lblAccion.Text = "AGREGAR"
            frm.ShowDialog()
            Me.Vw_Consulta_InscripcionesTableAdapter.FillByCiclo(Me.ConsultasDS.Vw_Consulta_Inscripciones, g_ciclo_activo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim savefile As New SaveFileDialog
            savefile.Title = "Ingrese el nombre del archivo a generar"
            savefile.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog result is not read. A fresh dialog's FileName stays empty on Cancel, and
            ' the check below uses that to skip the export.
            savefile.ShowDialog()
            If savefile.FileName <> "" Then
                ' Exports the grid as displayed, in the .xlsx (Excel 2007) workbook format.
                UltraGridExcelExporter1.Export(Vw_Consulta_InscripcionesUltraGrid, savefile.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCambiarCiclo_Click(sender As Object, e As EventArgs) Handles btnCambiarCiclo.Click
        Try
            Dim frm As New frmConsultaCiclos
            frm.ShowDialog()
            ' frmConsultaCiclos hands back the chosen cycle in its Tag, and Nothing leaves the
            ' grid untouched. Val turns the Tag into a number, giving 0 for non-numeric text. The
            ' chosen cycle lasts only until the next add, delete or promote, because those reload
            ' with g_ciclo_activo.
            If IsNothing(frm.Tag) Then Exit Sub
            Me.Vw_Consulta_InscripcionesTableAdapter.FillByCiclo(Me.ConsultasDS.Vw_Consulta_Inscripciones, Val(frm.Tag))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnConsultaNotas_Click(sender As Object, e As EventArgs) Handles btnConsultaNotas.Click
        Try
            If Not g_Deja_Modificar Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Dim inscripcion_id As String = Nothing
            Dim posicion As Integer = 0
            If Vw_Consulta_InscripcionesUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' A selection is required, but the id comes from ActiveRow. With several rows
            ' selected, or an active row outside the selection, the active row's inscripcion_id is
            ' the one used.
            inscripcion_id = Vw_Consulta_InscripcionesUltraGrid.ActiveRow.Cells("inscripcion_id").Value

            Dim frm As New frmConsultaNotasAlumno
            ' frmConsultaNotasAlumno receives the enrollment id through its Tag.
            frm.Tag = inscripcion_id
            frm.ShowDialog()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnRetirosBajas_Click(sender As Object, e As EventArgs) Handles btnRetirosBajas.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim inscripcion_id As String = Nothing
            Dim posicion As Integer = 0

            If Vw_Consulta_InscripcionesUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' As in the grades handler, the id comes from ActiveRow, not from the selected rows.
            ' This handler checks no permission flag.
            inscripcion_id = Vw_Consulta_InscripcionesUltraGrid.ActiveRow.Cells("inscripcion_id").Value

            Dim frm As New frmAlumnosRetirosBajas
            frm.lblAccion.Text = "AGREGAR"
            ' The withdrawal dialog opens in AGREGAR mode with the enrollment id in lblId. The
            ' grid is not refilled afterwards.
            frm.lblId.Text = inscripcion_id

            frm.ShowDialog()
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
