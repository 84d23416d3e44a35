' Lists bank movements from the Vw_Consulta_Movimientos_Bancos view in a grid and acts on the
' selected rows. It can add or modify a movement through frmBancosMovimientosAddShort, delete it,
' annul it, copy it with its detail lines, reprint it and export the grid to Excel. Each write
' action takes the id from the banco_movimiento_id cell, runs SQL through the form-level
' connection and then refills the dataset so the grid reflects the change. ValidaSeguridad runs at
' load and turns off the grid and button actions that the permission flags do not allow. Each
' handler catches its own failures, restores the cursor and shows the error in a message box.
Imports System.Data.SqlClient
Public Class frmBancosMovimientos
    ''' <summary>
    ''' The delete, annul, copy and reprint handlers share this connection. Each opens it only when
    ''' it is closed, and closes it again at the end of its work or in its Catch.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Turns the g_Deja_Eliminar, g_Deja_Agregar and g_Deja_Modificar flags into disabled grid
    ''' features and buttons, and is called once the grid has been filled at load.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            ' Checks access for this form's name and the current profile before the g_Deja_* flags
            ' are read below.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim ctl As Object
            Dim ctlBindingNavigator As New BindingNavigator
            Dim ctlUltraGrid As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only direct children of the form are checked, so a grid or navigator placed inside a
            ' panel or other container is not matched.
            For Each ctl In Me.Controls
                If TypeOf ctl Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    ctlUltraGrid = ctl
                    If g_Deja_Eliminar = False Then
                        ' Only band 0, the top level of rows, gets the restriction.
                        ctlUltraGrid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        ctlUltraGrid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                End If
                ' The button restrictions depend on finding a BindingNavigator, so if none is
                ' among the form's direct controls, btnEliminar, btnAgregar, btnCopiar and
                ' btnAnularDocumento keep their designer state.
                If TypeOf ctl Is BindingNavigator Then
                    ctlBindingNavigator = ctl
                    If g_Deja_Eliminar = False Then
                        Me.btnEliminar.Enabled = False
                    End If
                    If g_Deja_Agregar = False Then
                        Me.btnAgregar.Enabled = False
                        ' Copying creates a new record, so it falls under the add permission.
                        Me.btnCopiar.Enabled = False
                    End If
                    If g_Deja_Modificar = False Then
                        ' Annulling changes the status of an existing record, so it falls under
                        ' the modify permission.
                        Me.btnAnularDocumento.Enabled = False
                    End If
                End If

            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmBancosMovimientos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' ValidaSeguridad runs after the Try, so it runs whether or not Fill succeeds.
            Me.Vw_Consulta_Movimientos_BancosTableAdapter.Fill(Me.GastosDS.Vw_Consulta_Movimientos_Bancos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ValidaSeguridad()
    End Sub

    ''' <summary>
    ''' Opens the editor in add mode, signalled through lblAccion, and refills the grid after the
    ''' modal dialog closes, whether or not a record was saved.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim frm As New frmBancosMovimientosAddShort
            frm.lblAccion.Text = "AGREGAR"
            frm.ShowDialog()
            ' The dialog is disposed explicitly because a form shown with ShowDialog is not
            ' disposed when it closes.
            frm.Dispose()
            Me.Vw_Consulta_Movimientos_BancosTableAdapter.Fill(Me.GastosDS.Vw_Consulta_Movimientos_Bancos)

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim intIdRegistro As String = Nothing
        Dim resultado As Integer = 0
        Try
            Cursor = Cursors.WaitCursor

            ' The wait cursor is already set while the confirmation shows; on Cancel the flow
            ' skips straight to restoring the default cursor.
            resultado = MsgBox("Confirma eliminación del registro", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ELIMINACIÓN DE REGISTROS")
            If resultado = MsgBoxResult.Ok Then
                'Verificamos si tiene rows seleccionados
                If Vw_Consulta_Movimientos_BancosUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                    Cursor = Cursors.Default

                    Exit Sub
                End If
                ' Only the first selected row is deleted, even when several rows are selected. The
                ' selection count above confirms that one is selected.
                intIdRegistro = Me.Vw_Consulta_Movimientos_BancosUltraGrid.Selected.Rows(0).Cells("banco_movimiento_id").Value

                ' The connection is shared at form level and opened only when closed. If a command
                ' throws, the Catch closes it.
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                Dim sqlCommand1 As New SqlCommand
                sqlCommand1.Connection = sqlConnection1
                sqlCommand1.CommandText = "DELETE FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @banco_movimiento_id"
                sqlCommand1.Parameters.AddWithValue("@banco_movimiento_id", intIdRegistro)
                sqlCommand1.CommandType = CommandType.Text
                ' Only the header row is deleted here. A foreign key conflict raised by this
                ' statement is reported through the REFERENCE branch of the Catch.
                sqlCommand1.ExecuteNonQuery()
                sqlConnection1.Close()

                MsgBox("Se ha eliminado el registro", MsgBoxStyle.Information, "Verifique")
                ' The refill runs only after a successful delete, because any failure jumps to the
                ' Catch first.
                Me.Vw_Consulta_Movimientos_BancosTableAdapter.Fill(Me.GastosDS.Vw_Consulta_Movimientos_Bancos)

            End If
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            sqlConnection1.Close()
            ' Error text is matched by substring after ToUpper. SQL Server key-violation messages
            ' contain DUPLICATE and foreign key conflicts contain REFERENCE, and any other error
            ' shows its raw message.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") = True Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") = True Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub Vw_Consulta_Movimientos_BancosUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Movimientos_BancosUltraGrid.DoubleClickRow
        Try
            ' Without modify permission a double-click is ignored, so rows can still be seen but
            ' not opened for editing.
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            Cursor = Cursors.WaitCursor
            Dim frm As New frmBancosMovimientosAddShort
            frm.lblAccion.Text = "MODIFICAR"
            ' The editor receives the id through lblId and the mode through lblAccion, and the
            ' grid is refilled once it closes.
            frm.lblId.Text = e.Row.Cells("banco_movimiento_id").Value
            frm.ShowDialog()
            Me.Vw_Consulta_Movimientos_BancosTableAdapter.Fill(Me.GastosDS.Vw_Consulta_Movimientos_Bancos)

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Vw_Consulta_Movimientos_BancosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Movimientos_BancosUltraGrid.InitializeLayout
        ' ResizeAllColumns widens or shrinks every column so that together they fit the grid's
        ' width.
        Me.Vw_Consulta_Movimientos_BancosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnExportar_Click(sender As Object, e As EventArgs) Handles btnExportar.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim objDialog As New SaveFileDialog
            objDialog.Title = "Ingrese el nombre del archivo a generar"
            objDialog.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog result is not checked, but on Cancel FileName stays empty, so the export
            ' is skipped.
            objDialog.ShowDialog()
            If objDialog.FileName <> "" Then
                ' Excel2007 writes the .xlsx workbook format that the first filter offers.
                Me.UltraGridExcelExporter1.Export(Me.Vw_Consulta_Movimientos_BancosUltraGrid, objDialog.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnReImprimir_Click(sender As Object, e As EventArgs) Handles btnReImprimir.Click
        Dim resultado As Integer = 0

        Try
            resultado = MsgBox("Desea re-imprimir el documento", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "EMISIÓN DE DOCUMENTOS")

            ' On No the cursor was never changed, so nothing needs resetting.
            If resultado = MsgBoxResult.Yes Then
                Cursor = Cursors.WaitCursor

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                ' Every selected row gets its own report window, shown one after another, and each
                ' must be closed before the next opens.
                For Each ultraGridRow As Infragistics.Win.UltraWinGrid.UltraGridRow In Vw_Consulta_Movimientos_BancosUltraGrid.Selected.Rows
                    Using ReportesCR As New frmReportesCR
                        ' The report form gets the movement id through Tag and the report code
                        ' through lblReporte, and Using disposes each window after it closes.
                        ReportesCR.Tag = ultraGridRow.Cells("banco_movimiento_id").Value
                        ReportesCR.lblReporte.Text = "CH"
                        ReportesCR.ShowDialog()
                    End Using
                Next
                sqlConnection1.Close()
                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the first selected movement header and all of its detail lines under a new document
    ''' number, inside one transaction.
    ''' </summary>
    Private Sub btnCopiar_Click(sender As Object, e As EventArgs) Handles btnCopiar.Click
        Dim intIdRegistro As String = Nothing
        Dim resultado As Integer = 0
        Try
            Cursor = Cursors.WaitCursor

            resultado = MsgBox("Confirma la copia del registro", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "COPIA DE REGISTROS")
            If resultado = MsgBoxResult.Ok Then
                'Verificamos si tiene rows seleccionados
                If Vw_Consulta_Movimientos_BancosUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                    Cursor = Cursors.Default

                    Exit Sub
                End If
                intIdRegistro = Me.Vw_Consulta_Movimientos_BancosUltraGrid.Selected.Rows(0).Cells("banco_movimiento_id").Value

                Dim intNumeroDocumento As Integer = Nothing
                Dim strTransaccionNueva As String = Nothing
                ' The transaccion value is appUser followed by the current date and time in the
                ' machine's culture format, so two copies by the same user within the same second
                ' get the same value.
                strTransaccionNueva = appUser & DateTime.Now.ToString
                Dim strNumeroDocumento As String = InputBox("Ingrese el nuevo número de documento", "INGRESO DE NÚMERO")
                ' InputBox returns an empty string on Cancel as well as on blank input, so both
                ' stop before any database work.
                If strNumeroDocumento = "" Then
                    Cursor = Cursors.Default
                    Exit Sub
                End If
                ' Implicit conversion turns text such as 125 into 125. Non-numeric text throws
                ' here and lands in the Catch, which shows the raw message.
                intNumeroDocumento = strNumeroDocumento


                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                Dim sqlCommand1 As New SqlCommand
                sqlCommand1.Connection = sqlConnection1
                ' Both inserts run under this transaction, so the header and its details become
                ' permanent together at Commit.
                Dim sqlTransaction1 As SqlTransaction = sqlConnection1.BeginTransaction()
                sqlCommand1.Transaction = sqlTransaction1
                ' estatus_id is not in the column list, so the copy does not take the source's
                ' status. Only no_documento and transaccion differ from the source header.
                ' SCOPE_IDENTITY in the same batch gives the id this insert generated, which the
                ' detail lines below are linked to.
                sqlCommand1.CommandText = "INSERT INTO Bancos_Movimientos_Enc (fecha, tercero_id, monto, observaciones, cuenta_id, no_documento, transaccion) SELECT fecha, tercero_id, monto, observaciones, cuenta_id, @no_documento, @transaccion FROM Bancos_Movimientos_Enc WHERE banco_movimiento_id = @banco_movimiento_id; SELECT SCOPE_IDENTITY()"
                sqlCommand1.Parameters.AddWithValue("@no_documento", intNumeroDocumento)
                sqlCommand1.Parameters.AddWithValue("@transaccion", strTransaccionNueva)
                sqlCommand1.Parameters.AddWithValue("@banco_movimiento_id", intIdRegistro)
                sqlCommand1.CommandType = CommandType.Text

                Dim IdRegistro As Long = 0
                'Obtenemos el último ID
                IdRegistro = sqlCommand1.ExecuteScalar
                'Insertamos los detalles
                sqlCommand1.Connection = sqlConnection1
                sqlCommand1.CommandText = "INSERT INTO Bancos_Movimientos_Det (banco_movimiento_id, cuenta_contable_id, DEBE, HABER) SELECT @nuevo_id, cuenta_contable_id, DEBE, HABER FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @banco_movimiento_id"
                ' Clearing is needed because @banco_movimiento_id is added again below, and
                ' keeping the old list would declare it twice and make the command fail.
                sqlCommand1.Parameters.Clear()
                sqlCommand1.Parameters.AddWithValue("@nuevo_id", IdRegistro)
                ' For example, copying movement 40 that produced new id 57 inserts every detail
                ' line of 40 with banco_movimiento_id 57, keeping its cuenta_contable_id, DEBE and
                ' HABER values.
                sqlCommand1.Parameters.AddWithValue("@banco_movimiento_id", intIdRegistro)
                sqlCommand1.CommandType = CommandType.Text
                sqlCommand1.ExecuteNonQuery()
                sqlTransaction1.Commit()

                sqlConnection1.Close()

                MsgBox("Se ha copiado el registro", MsgBoxStyle.Information, "Verifique")
                Me.Vw_Consulta_Movimientos_BancosTableAdapter.Fill(Me.GastosDS.Vw_Consulta_Movimientos_Bancos)

            End If
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            sqlConnection1.Close()
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") = True Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") = True Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Annulling keeps the record and only marks it, unlike btnEliminar, which removes the header
    ''' row. As with delete and copy, only the first selected row is affected.
    ''' </summary>
    Private Sub btnAnularDocumento_Click(sender As Object, e As EventArgs) Handles btnAnularDocumento.Click
        Dim intIdRegistro As String = Nothing
        Dim resultado As Integer = 0
        Try
            Cursor = Cursors.WaitCursor

            resultado = MsgBox("Confirma anulación del registro", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ANULACIÓN DE REGISTROS")
            If resultado = MsgBoxResult.Ok Then
                'Verificamos si tiene rows seleccionados
                If Vw_Consulta_Movimientos_BancosUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar una registro", MsgBoxStyle.Information, "Verifique")
                    Cursor = Cursors.Default

                    Exit Sub
                End If
                intIdRegistro = Me.Vw_Consulta_Movimientos_BancosUltraGrid.Selected.Rows(0).Cells("banco_movimiento_id").Value

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                Dim sqlCommand1 As New SqlCommand
                sqlCommand1.Connection = sqlConnection1
                ' Only estatus_id changes; the amounts, the document number and the detail lines
                ' stay as they were.
                sqlCommand1.CommandText = "UPDATE Bancos_Movimientos_Enc SET estatus_id = 'AN' WHERE banco_movimiento_id = @banco_movimiento_id"
                sqlCommand1.Parameters.AddWithValue("@banco_movimiento_id", intIdRegistro)
                sqlCommand1.CommandType = CommandType.Text
                sqlCommand1.ExecuteNonQuery()
                sqlConnection1.Close()

                MsgBox("Se ha anulado el registro", MsgBoxStyle.Information, "Verifique")
                Me.Vw_Consulta_Movimientos_BancosTableAdapter.Fill(Me.GastosDS.Vw_Consulta_Movimientos_Bancos)

            End If
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            sqlConnection1.Close()
            ' This is the same message mapping used by the delete and copy handlers.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") = True Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") = True Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

End Class
