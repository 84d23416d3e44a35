' Lists accounts-receivable rows from the Vw_Consulta_Cuenta_Por_Cobrar view in a grid and lets
' the user add, edit, delete, mark as paid, attach a valid document, export to Excel and open
' related dialogs. The grid is filled one of three ways: by inscription when lblId holds text, by
' the global report filters through Actualizar, or by the first group of the active cycle. Every
' handler that writes to the database shares sqlConnection1: it opens the connection only if it is
' closed, runs one command per selected row, closes it, and then reloads the grid. ValidaSeguridad
' runs after load and disables grid actions and buttons according to the permission flags.
Imports System.Data.SqlClient
Public Class frmCuentaPorCobrar
    ''' <summary>
    ''' One connection is shared by DevuelvePrimerGrupoCicloActivo and all the writing handlers. If
    ''' an exception is thrown after Open, the Close is skipped, the connection stays open, and the
    ''' next State check reuses it instead of opening it again.
    ''' </summary>
    Private sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Calls g_valida_acceso with the form name and appUserPerfil, then reads g_Deja_Eliminar,
    ''' g_Deja_Agregar and g_Deja_Modificar to lock down grids and buttons. It runs from the Load
    ''' event's Finally block, so permissions are applied even when the initial fill fails.
    ''' </summary>
    Sub ValidaSeguridad()
        Try
            g_valida_acceso(Name.ToString, appUserPerfil)
            Dim Obj As New BindingNavigator
            Dim m_grid As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only the form's direct child controls are visited, so a grid or navigator placed
            ' inside a panel or other container is not reached.
            For Each c As Object In Controls
                If TypeOf (c) Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    m_grid = CType(c, Infragistics.Win.UltraWinGrid.UltraGrid)
                    If Not g_Deja_Eliminar Then
                        ' Only band 0 is restricted; child bands keep their own settings.
                        m_grid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If Not g_Deja_Agregar Then
                        m_grid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If Not g_Deja_Modificar Then
                        m_grid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                        ' This button depends on a grid being a direct child of the form; with no
                        ' such grid it stays enabled regardless of the modify flag.
                        Me.btnActualizaDocumentoValido.Enabled = False
                    End If
                End If
                ' The delete and add buttons are disabled only when a BindingNavigator is a direct
                ' child; without one they stay enabled even when the flags are False.
                If TypeOf (c) Is BindingNavigator Then
                    Obj = CType(c, BindingNavigator)
                    If Not g_Deja_Eliminar Then
                        Me.btnEliminar.Enabled = False
                    End If
                    If Not g_Deja_Agregar Then
                        Me.btnAgregar.Enabled = False
                        Me.btnArchivoBanco.Enabled = False
                        Me.btnMoras.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Picks exactly one filter, checked in this order: family, student, group, concept, cycle,
    ''' then date range. The first non-zero value wins. For example, with family 0 and student 15
    ''' the grid is filled by inscription 15, and any group filter is ignored. If no filter is set,
    ''' nothing is filled and the grid keeps its current rows.
    ''' </summary>
    Sub Actualizar()
        Try
            If g_codigo_familia_reporte <> 0 And Not IsDBNull(g_codigo_familia_reporte) Then
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByFamilia(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, CType(g_codigo_familia_reporte, System.Nullable(Of Integer)))
            ElseIf g_codigo_alumno_reporte <> 0 And Not IsDBNull(g_codigo_alumno_reporte) Then
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByInscripcion(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, g_codigo_alumno_reporte)
            ElseIf g_grupo_reporte <> 0 And Not IsDBNull(g_grupo_reporte) Then
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByGrupo(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, g_grupo_reporte)
            ElseIf g_codigo_concepto_reporte <> 0 And Not IsDBNull(g_codigo_concepto_reporte) Then
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByConcepto(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, g_codigo_concepto_reporte)
            ElseIf g_codigo_ciclo_reporte <> 0 And Not IsDBNull(g_codigo_ciclo_reporte) Then
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByCiclo(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, g_codigo_ciclo_reporte)
            ElseIf g_Filtro_Fecha_Inicial.ToString.Length <> 0 And g_Filtro_Fecha_Final.ToString.Length <> 0 Then
                ' Both dates are sent as eight-digit strings (year, month, day with no
                ' separators), so the receiving query must compare them in that same format.
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByFechasPago(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, Format(g_Filtro_Fecha_Inicial, "yyyyMMdd"), Format(g_Filtro_Fecha_Final, "yyyyMMdd"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the lowest grupo_id whose ciclo_id equals g_ciclo_activo. For example, groups 12, 7
    ''' and 30 in the active cycle give 7. It returns 0 when the cycle has no groups or when an
    ''' error is shown in the message box.
    ''' </summary>
    Public Function DevuelvePrimerGrupoCicloActivo() As Integer
        Dim iGrupoId As Integer = 0
        Try
            Dim cmd As SqlCommand
            Dim rs As SqlDataReader
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            cmd = New SqlCommand("select top(1) grupo_id from Grupos a WHERE a.ciclo_id = @ciclo_id order by grupo_id", sqlConnection1)
            cmd.Parameters.AddWithValue("@ciclo_id", g_ciclo_activo)
            rs = cmd.ExecuteReader
            While rs.Read
                ' IIf evaluates both branches, and Nothing assigned to an Integer becomes 0, so a
                ' NULL grupo_id also yields 0. Because of top(1), the loop runs at most once.
                iGrupoId = IIf(IsDBNull(rs(0)) = True, Nothing, rs(0))
            End While
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return iGrupoId
    End Function
#Region "Eventos"
    Private Sub frmCuentaPorCobrar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Val turns the label text into a number: "42" gives 42, and text with no leading
            ' digits gives 0.
            If Len(Me.lblId.Text) <> 0 Then
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByInscripcion(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, Val(Me.lblId.Text))
            Else
                Dim iGrupoId As Integer = 0
                ' With no inscription pinned, the first load shows only the first group of the
                ' active cycle rather than the global filters used by later refreshes.
                iGrupoId = DevuelvePrimerGrupoCicloActivo()
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByGrupo(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, iGrupoId)
            End If
            Dim m_column As Infragistics.Win.UltraWinGrid.UltraGridColumn
            Dim m_Summary As Infragistics.Win.UltraWinGrid.SummarySettings
            ' Requires a Monto column in band 0; if it is missing, the lookup throws, the message
            ' is shown, and no total row is added.
            m_column = Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DisplayLayout.Bands(0).Columns("Monto")
            ' Adds a TOTAL sum of Monto in currency format under the Monto column. It is added on
            ' every Load, so the form must not be reloaded in place.
            m_Summary = Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DisplayLayout.Bands(0).Summaries.Add("TOTAL:", Infragistics.Win.UltraWinGrid.SummaryType.Sum, m_column, Infragistics.Win.UltraWinGrid.SummaryPosition.UseSummaryPositionColumn)
            m_Summary.DisplayFormat = "{0:c}"
            m_Summary.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ValidaSeguridad()
        End Try
    End Sub
    Private Sub Vw_Consulta_Cuenta_Por_CobrarUltraGrid_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DoubleClickRow
        Try

            ' Without modify permission, a double-click does nothing at all, including no refresh.
            If Not g_Deja_Modificar Then Exit Sub
            Dim myForm As New frmCuentaPorCobrarAddShort
            myForm.lblAccion.Text = "MODIFICAR"
            ' The row's id is assigned to the label's Text through implicit conversion; the edit
            ' dialog reads it from there.
            myForm.lblId.Text = e.Row.Cells("cuenta_por_cobrar_id").Value
            myForm.ShowDialog()
            Dim iGrupoId As Integer = 0
            iGrupoId = DevuelvePrimerGrupoCicloActivo()
            ' When lblId pins an inscription the grid reloads that inscription; otherwise the
            ' refresh goes through Actualizar and the global filters.
            If Len(Me.lblId.Text) <> 0 Then
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByInscripcion(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, Val(Me.lblId.Text))
            Else
                Actualizar()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Vw_Consulta_Cuenta_Por_CobrarUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Cuenta_Por_CobrarUltraGrid.InitializeLayout
        ' Columns are resized to fit the grid's width each time the layout initializes, for
        ' example after a new fill.
        Vw_Consulta_Cuenta_Por_CobrarUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        Try

            Dim myForm As New frmCuentaPorCobrarAddShort
            myForm.lblAccion.Text = "AGREGAR"
            ' Passes the pinned inscription number through Tag. It is 0 when lblId is empty,
            ' because Val of no digits is 0.
            myForm.Tag = Val(Me.lblId.Text)
            myForm.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here
            ' explicitly.
            myForm.Dispose()
            If Len(Me.lblId.Text) <> 0 Then
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByInscripcion(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, Val(Me.lblId.Text))
            Else
                Dim iGrupoId As Integer = 0
                iGrupoId = DevuelvePrimerGrupoCicloActivo()
                Actualizar()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Try
            'validacion que se encuentre seleccionado un registro
            If Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Dim iResp As Integer = 0
            ' MsgBox returns a MsgBoxResult, which is compared with vbYes. Any other answer leaves
            ' the data and grid untouched.
            iResp = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If iResp = vbYes Then
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                ' Each delete runs and commits as its own statement. If one fails partway through,
                ' the earlier rows stay deleted, the rest are untouched, and the Catch shows the
                ' message without reloading the grid.
                For Each m_row As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.Selected.Rows
                    Dim sqlcommand1 As New SqlCommand
                    sqlcommand1.Connection = sqlConnection1
                    sqlcommand1.CommandText = "DELETE FROM Alumnos_Plan_Pagos WHERE cuenta_por_cobrar_id = @cuenta_por_cobrar_id"
                    sqlcommand1.Parameters.AddWithValue("@cuenta_por_cobrar_id", m_row.Cells("cuenta_por_cobrar_id").Value)
                    sqlcommand1.CommandType = CommandType.Text
                    sqlcommand1.ExecuteNonQuery()
                Next
                sqlConnection1.Close()
                If Len(Me.lblId.Text) <> 0 Then
                    Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByInscripcion(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, Val(Me.lblId.Text))
                Else
                    Actualizar()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnPagar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagar.Click
        Try
            'validacion que se encuentre seleccionado un registro
            If Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Dim iResp As Integer = 0
            iResp = MsgBox("Confirma la actualización de(los) registro(s)", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If iResp = vbYes Then
                Dim frm As New frmCuentaPorCobrarCancelaCargo
                ' Cleared before the dialog opens so that a date left over from an earlier payment
                ' cannot be applied to this selection.
                g_fecha_pago_cargo = Nothing
                frm.ShowDialog()
                ' Only the dialog's Guardar sets the payment date; a dialog left without it pays
                ' nothing.
                If IsNothing(g_fecha_pago_cargo) Then Exit Sub
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                ' Every selected row is passed to sp_alumnos_plan_pago_actualiza_pago with status
                ' "PA", the current user appUserCod, and the date and document captured by the
                ' dialog through globals.
                For Each m_row As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.Selected.Rows
                    Dim sqlcommand1 As New SqlCommand
                    sqlcommand1.Connection = sqlConnection1
                    sqlcommand1.CommandText = "sp_alumnos_plan_pago_actualiza_pago"
                    sqlcommand1.CommandType = CommandType.StoredProcedure
                    ' The id parameter is typed Decimal, although the same cell is sent untyped
                    ' through AddWithValue by the delete handler.
                    sqlcommand1.Parameters.Add("@cuenta_por_cobrar_id", SqlDbType.Decimal)
                    sqlcommand1.Parameters.Add("@usuario_id", SqlDbType.Int)
                    sqlcommand1.Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                    sqlcommand1.Parameters.Add("@fecha_pago", SqlDbType.DateTime)
                    sqlcommand1.Parameters.Add("@documento_pago", SqlDbType.NVarChar, 50)
                    sqlcommand1.Parameters("@cuenta_por_cobrar_id").Value = m_row.Cells("cuenta_por_cobrar_id").Value
                    sqlcommand1.Parameters("@usuario_id").Value = appUserCod
                    sqlcommand1.Parameters("@estatus_id").Value = "PA"
                    sqlcommand1.Parameters("@fecha_pago").Value = g_fecha_pago_cargo
                    sqlcommand1.Parameters("@documento_pago").Value = g_documento_pago_cargo
                    sqlcommand1.ExecuteNonQuery()
                Next
                sqlConnection1.Close()
                If Len(Me.lblId.Text) <> 0 Then
                    Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByInscripcion(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, Val(Me.lblId.Text))
                Else
                    Actualizar()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnExportarExcel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim myFile As New SaveFileDialog
            myFile.Title = "Ingrese el nombre del archivo a generar"
            myFile.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog's result is not checked; a cancelled dialog leaves FileName empty, and
            ' the test below then skips the export.
            myFile.ShowDialog()
            If myFile.FileName <> "" Then
                ' Excel2007 format writes an .xlsx workbook containing the grid's current rows,
                ' layout and summaries.
                Me.UltraGridExcelExporter1.Export(Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid, myFile.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnImprimirEstadosDeCuenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimirEstadosDeCuenta.Click
        Try
            Dim sTitulo As String = Nothing
            Dim iA As Integer = 0
            Dim myFRM As New frmConsultaRangoFechas
            myFRM.ShowDialog()
            ' The range dialog signals acceptance by setting Tag; a Tag left as Nothing means the
            ' user cancelled, and no report opens.
            If IsNothing(myFRM.Tag) Then
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor
            Dim myForm As New frmReportesShow
            myForm.Text = "ESTADO DE CUENTA"
            ' The report window opens modelessly with Show, so this form stays usable and is not
            ' refreshed afterwards.
            myForm.Show()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnGenerarCuentaPorCobrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerarCuentaPorCobrar.Click
        Try
            Dim myForm As New frmConsultaInscripciones
            myForm.lblAccion.Text = "CUENTAS POR COBRAR"
            ' The inscriptions dialog opens in the "CUENTAS POR COBRAR" mode; after it closes, the
            ' grid is reloaded whether or not anything was generated.
            myForm.ShowDialog()
            If Len(Me.lblId.Text) <> 0 Then
                Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByInscripcion(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, Val(Me.lblId.Text))
            Else
                Actualizar()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnFiltros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFiltros.Click
        Try
            Dim myform As New frmConsultaFiltros
            myform.ShowDialog()
            ' A non-Nothing Tag means new filters were accepted. Actualizar then reads them from
            ' the shared globals.
            If IsNothing(myform.Tag) Then
                Exit Sub
            Else
                Actualizar()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnActualizaDocumentoValido_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnActualizaDocumentoValido.Click
        Try
            'validacion que se encuentre seleccionado un registro
            If Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Dim iResp As Integer = 0
            iResp = MsgBox("Confirma la actualización del registro(s)", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If iResp = vbYes Then
                Dim sNroDoc As String = Nothing
                ' The number is only read here; every selected row receives the same document.
                sNroDoc = InputBox("Ingrese el número de documento válido", "DOCUMENTOS VÁLIDOS")
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                Dim cmd As New SqlCommand("select documento_id, estatus_id from Documentos_Validos WHERE numero_documento = @numero_documento", sqlConnection1)
                cmd.Parameters.AddWithValue("@numero_documento", sNroDoc)
                Dim rs As SqlDataReader = cmd.ExecuteReader
                Dim iDocId As Double = 0
                Dim sDocEst As String = Nothing
                ' If several documents share the number, the values from the last row read are
                ' kept.
                While rs.Read
                    iDocId = IIf(IsDBNull(rs(0)) = True, Nothing, rs(0))
                    sDocEst = IIf(IsDBNull(rs(1)) = True, Nothing, rs(1))
                End While
                sqlConnection1.Close()
                ' When no document matches, sDocEst stays Nothing, which VB compares as an empty
                ' string, so it differs from "AC" and the process stops with the "not active"
                ' message.
                If sDocEst <> "AC" Then
                    MsgBox("El documento no esta activo", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                For Each m_row As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.Vw_Consulta_Cuenta_Por_CobrarUltraGrid.Selected.Rows
                    ' Rows with no transaccion_id are skipped silently, so the final message can
                    ' appear even when nothing was updated.
                    If IsNothing(m_row.Cells("transaccion_id").Value) Or IsDBNull(m_row.Cells("transaccion_id").Value) Then Continue For
                    Dim cmdInsert As New SqlCommand
                    cmdInsert.Connection = sqlConnection1
                    ' Updates the invoice/receipt header for each row's transaction. Two selected
                    ' rows with the same transaccion_id update the same header twice with the same
                    ' value.
                    cmdInsert.CommandText = "UPDATE Facturas_Recibos_Encabezado SET " & "documento_id = @documento_id" & _
                       " WHERE transaccion_id = @transaccion_id"
                    cmdInsert.Parameters.AddWithValue("@documento_id", iDocId)
                    cmdInsert.Parameters.AddWithValue("@transaccion_id", m_row.Cells("transaccion_id").Value)
                    cmdInsert.CommandType = CommandType.Text
                    cmdInsert.ExecuteNonQuery()
                Next
                sqlConnection1.Close()
                MsgBox("Ha terminado el proceso de actualización", MsgBoxStyle.Information, "Verififque")
                If Len(Me.lblId.Text) <> 0 Then
                    Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByInscripcion(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, Val(Me.lblId.Text))
                Else
                    Actualizar()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnArchivoBanco_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnArchivoBanco.Click
        Try
            Dim sTitulo As String = Nothing
            Dim iA As Integer = 0
            Dim myFRM As New frmConsultaRangoFechas
            myFRM.ShowDialog()
            ' As with the statement report, a Nothing Tag on the range dialog cancels the action;
            ' this form does not read the chosen dates.
            If IsNothing(myFRM.Tag) Then
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            Dim myForm As New frmCuentaPorCobrarArchivoBanco
            ' The bank file dialog is modal, and the grid is not reloaded afterwards.
            myForm.ShowDialog()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnMoras_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMoras.Click
        Try
            Dim sTitulo As String = Nothing
            Dim iA As Integer = 0
            ' Runs the late-fee dialog only after an explicit Yes; any other answer does nothing.
            iA = MsgBox("Desea generar el proceso de Moras", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "MORAS ALUMNOS")
            If iA = vbYes Then
                Me.Cursor = Cursors.WaitCursor
                Dim myForm As New frmCuentaPorCobrarMoras
                ' The late-fee dialog is opened in "AGREGAR" mode, the same label convention the
                ' add/edit dialog uses.
                myForm.lblAccion.Text = "AGREGAR"
                myForm.ShowDialog()
                If Len(Me.lblId.Text) <> 0 Then
                    Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByInscripcion(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, Val(Me.lblId.Text))
                Else
                    Dim iGrupoId As Integer = 0
                    ' Unlike the other handlers, this refresh goes back to the first group of the
                    ' active cycle rather than through Actualizar, so any active global filters
                    ' are dropped from the view.
                    iGrupoId = DevuelvePrimerGrupoCicloActivo()
                    Vw_Consulta_Cuenta_Por_CobrarTableAdapter.FillByGrupo(Me.ConsultasDS.Vw_Consulta_Cuenta_Por_Cobrar, iGrupoId)
                End If
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
End Class
