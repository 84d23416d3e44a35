' Records a bank movement (a cheque document) as a header plus accounting detail lines. The lines
' are staged in Bancos_Movimientos_Det_Temp under the key in tTran and shown in
' gDatosCuentasContables. In AGREGAR mode, Load builds a new tTran and clears its staged rows.
' btnCargarCuenta then stages the bank account's ledger line, the user adds the balancing lines,
' and CalCulaTotal keeps the totals. btnGuardar validates, writes the grid back to the temp table,
' and calls stored procedures to insert the header and then the detail. In MODIFICAR mode,
' CargaDatos copies an existing movement's detail into staging and the form is view-only.
Imports System.Data.SqlClient

Public Class frmBancosMovimientosAddShort
    ''' <summary>
    ''' One connection is shared by every handler. Each opens it only if it is closed and closes it
    ''' when done, so nested calls such as LimpiarCampos after a save can reopen it.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' This is the key of this form's staged detail rows. It stays Nothing until Load (AGREGAR) or
    ''' CargaDatos (MODIFICAR) sets it, and the SQL commands pass an empty string while it is
    ''' Nothing.
    ''' </summary>
    Dim tTran As String = Nothing
    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Loads the movement whose id is in lblId.Text into the header controls. It then replaces the
    ''' rows staged under its saved transaccion with a copy of its real detail, reloads the grid and
    ''' recomputes the totals. Load calls it only in MODIFICAR mode.
    ''' </summary>
    Public Sub CargaDatos()
        Try

            Dim Bono_Id As Double

            Dim cmd As SqlCommand

            Dim rd As SqlDataReader

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If


            cmd = New SqlCommand("select  banco_movimiento_id, fecha, tercero_id, monto, observaciones, cuenta_id, no_documento, transaccion from Bancos_Movimientos_Enc where banco_movimiento_id = @banco_movimiento_id", sqlConnection1)
            ' A blank or non-numeric lblId.Text makes CInt throw, and the catch below shows the
            ' message.
            cmd.Parameters.AddWithValue("@banco_movimiento_id", CInt(lblId.Text))

            rd = cmd.ExecuteReader

            ' If no header matches, Bono_Id stays 0 and tTran keeps its prior value, so the copy
            ' below stages nothing.
            Bono_Id = 0

            Do While rd.Read

                ' IIf converts a DBNull id to Nothing, which the Double stores as 0.
                Bono_Id = IIf(IsDBNull(rd(0)), Nothing, rd(0))
                txtFechaInicio.Value = IIf(IsDBNull(rd(1)), Nothing, rd(1))
                ListaBeneficiarios.Value = IIf(IsDBNull(rd(2)), Nothing, rd(2))
                txtMonto.Value = IIf(IsDBNull(rd(3)), Nothing, rd(3))
                txtObservaciones.Text = IIf(IsDBNull(rd(4)), Nothing, rd(4))
                ListaCuentasBancarias.Value = IIf(IsDBNull(rd(5)), Nothing, rd(5))
                txtNoDocumento.Value = IIf(IsDBNull(rd(6)), Nothing, rd(6))
                ' Reusing the header's saved transaccion as tTran lets the staged copy and the
                ' grid share the original key.
                tTran = IIf(IsDBNull(rd(7)), Nothing, rd(7))

            Loop

            ' Closing the connection also ends the open reader, which must be done before another
            ' command runs on this connection.
            sqlConnection1.Close()

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim CMD2 As New SqlCommand

            CMD2.Connection = sqlConnection1
            ' Clearing first means loading the same movement twice does not duplicate its staged
            ' lines.
            CMD2.CommandText = "DELETE FROM Bancos_Movimientos_Det_Temp WHERE transaccion = @transaccion"
            CMD2.CommandType = CommandType.Text
            CMD2.Parameters.AddWithValue("@transaccion", If(tTran, ""))

            CMD2.ExecuteNonQuery()

            Dim CMD3 As New SqlCommand

            CMD3.Connection = sqlConnection1
            ' Copies each saved detail line into staging with tTran stamped on it, so
            ' FillByTransaccion below can find it.
            CMD3.CommandText = "INSERT INTO Bancos_Movimientos_Det_Temp (cuenta_contable_id, DEBE, HABER, transaccion) SELECT cuenta_contable_id, DEBE, HABER, @transaccion FROM Bancos_Movimientos_Det WHERE banco_movimiento_id = @banco_movimiento_id"
            CMD3.CommandType = CommandType.Text
            CMD3.Parameters.AddWithValue("@transaccion", If(tTran, ""))
            CMD3.Parameters.AddWithValue("@banco_movimiento_id", Bono_Id)

            CMD3.ExecuteNonQuery()

            sqlConnection1.Close()

            Me.Bancos_Movimientos_Det_TempTableAdapter.FillByTransaccion(Me.GastosDS.Bancos_Movimientos_Det_Temp, tTran)
            CalCulaTotal()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sums DEBE and HABER over every grid row and stores the absolute difference as the saldo. For
    ''' example, rows (0, 1500) and (1500, 0) give totals of 1500 and 1500 and a saldo of 0. Rows
    ''' (0, 1500) and (1000, 0) give a saldo of 500. An empty grid gives 0 for all three.
    ''' </summary>
    Public Sub CalCulaTotal()

        Try
            Dim fila As Integer

            Dim Debe As Double
            Dim Haber As Double


            Debe = 0
            Haber = 0


            For fila = 0 To gDatosCuentasContables.Rows.Count - 1

                Debe = Debe + gDatosCuentasContables.Rows(fila).Cells("DEBE").Value
                Haber = Haber + gDatosCuentasContables.Rows(fila).Cells("HABER").Value

            Next fila

            txtTotalDEBE.Value = Debe
            txtTotalHABER.Value = Haber

            ' The saldo ignores which side is larger, so f_valida_ingreso_2 can only check that it
            ' is zero.
            txtSaldo.Value = Math.Abs(txtTotalDEBE.Value - txtTotalHABER.Value)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the header before btnCargarCuenta stages the bank line: beneficiary, bank account and
    ''' a positive amount. Only the first failure is reported. In MODIFICAR mode, or any other
    ''' lblAccion text, it returns True.
    ''' </summary>
    Private Function f_valida_ingreso_1() As Boolean
        Dim band As Boolean = True
        Try

            If lblAccion.Text = "AGREGAR" Then

                If IsNothing(ListaBeneficiarios.Value) Then
                    MsgBox("Debe seleccionar un tercero/beneficiario", MsgBoxStyle.Information, "Verifique")
                    band = False
                    Return band
                End If

                If IsNothing(ListaCuentasBancarias.Value) Then
                    MsgBox("Debe seleccionar una cuenta bancaria", MsgBoxStyle.Information, "Verifique")
                    band = False
                    Return band
                End If

                ' A zero or negative amount is refused, so the staged HABER line is always
                ' positive.
                If txtMonto.Value <= 0 Then
                    MsgBox("El monto del cheque debe ser mayor a 0", MsgBoxStyle.Information, "Verifique")
                    band = False
                    Return band
                End If


            ElseIf lblAccion.Text = "MODIFICAR" Then


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return band
    End Function

    ''' <summary>
    ''' Runs the same header checks as f_valida_ingreso_1, then requires at least one grid line and
    ''' a balanced entry. btnGuardar calls it before anything is written.
    ''' </summary>
    Private Function f_valida_ingreso_2() As Boolean
        Dim band As Boolean = True
        Try

            If lblAccion.Text = "AGREGAR" Then

                If IsNothing(ListaBeneficiarios.Value) Then
                    MsgBox("Debe seleccionar un tercero/beneficiario", MsgBoxStyle.Information, "Verifique")
                    band = False
                    Return band
                End If

                If IsNothing(ListaCuentasBancarias.Value) Then
                    MsgBox("Debe seleccionar una cuenta bancaria", MsgBoxStyle.Information, "Verifique")
                    band = False
                    Return band
                End If

                If txtMonto.Value <= 0 Then
                    MsgBox("El monto del cheque debe ser mayor a 0", MsgBoxStyle.Information, "Verifique")
                    band = False
                    Return band
                End If

                If gDatosCuentasContables.Rows.Count = 0 Then
                    MsgBox("Debe asignar las cuentas contables", MsgBoxStyle.Information, "Verifique")
                    band = False
                    Return band
                End If

                ' A saldo of 0 means total DEBE equals total HABER, as computed by CalCulaTotal.
                If txtSaldo.Value <> 0 Then
                    MsgBox("La partida debe estar cuadrada", MsgBoxStyle.Information, "Verifique")
                    band = False
                    Return band
                End If


            ElseIf lblAccion.Text = "MODIFICAR" Then


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return band
    End Function


    ''' <summary>
    ''' Resets the header controls to their defaults and starts a fresh tTran. It deletes anything
    ''' staged under that new key and reloads the grid, which leaves it empty. btnGuardar calls it
    ''' after a save, with the connection already closed.
    ''' </summary>
    Public Sub LimpiarCampos()
        Try
            ListaBeneficiarios.Value = Nothing
            ListaCuentasBancarias.Value = Nothing
            txtObservaciones.Text = Nothing
            txtMonto.Value = 0
            txtFechaInicio.Value = Date.Now
            txtNoDocumento.Value = Nothing

            ' The key is the user name followed by the current date and time in the culture's
            ' default text format.
            tTran = appUser & Date.Now.ToString

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim CMD2 As New SqlCommand

            CMD2.Connection = sqlConnection1
            ' This deletes only the rows of Bancos_Movimientos_Det_Temp staged under tTran, so
            ' lines other open forms have staged there are kept.
            CMD2.CommandText = "DELETE FROM Bancos_Movimientos_Det_Temp WHERE transaccion = @transaccion"
            CMD2.CommandType = CommandType.Text
            CMD2.Parameters.AddWithValue("@transaccion", If(tTran, ""))

            CMD2.ExecuteNonQuery()


            sqlConnection1.Close()

            Me.Bancos_Movimientos_Det_TempTableAdapter.FillByTransaccion(Me.GastosDS.Bancos_Movimientos_Det_Temp, tTran)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The lookup tables are filled first so the combos can show names for the ids that are set
    ''' next. lblAccion.Text then chooses between a new entry and viewing an existing one.
    ''' </summary>
    Private Sub frmBancosMovimientosAddShort_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            Me.Bancos_CuentasTableAdapter.Fill(Me.GastosDS.Bancos_Cuentas)
            Me.Bancos_TercerosTableAdapter.Fill(Me.GastosDS.Bancos_Terceros)
            Me.Cuentas_ContablesTableAdapter.FillByDetalle(Me.GastosDS.Cuentas_Contables)

            If lblAccion.Text = "AGREGAR" Then

                txtFechaInicio.Value = Date.Now
                ' This builds the key the same way as LimpiarCampos. The delete below removes any
                ' rows already staged under it before the grid is filled.
                tTran = appUser & Date.Now.ToString


                'BORRA TEMPORAL

                If sqlConnection1.State = ConnectionState.Closed Then

                    sqlConnection1.Open()

                End If

                Dim CMD2 As New SqlCommand

                CMD2.Connection = sqlConnection1
                CMD2.CommandText = "DELETE FROM Bancos_Movimientos_Det_Temp WHERE transaccion = @transaccion"
                CMD2.CommandType = CommandType.Text
                CMD2.Parameters.AddWithValue("@transaccion", If(tTran, ""))

                CMD2.ExecuteNonQuery()

                sqlConnection1.Close()


                Me.Bancos_Movimientos_Det_TempTableAdapter.FillByTransaccion(Me.GastosDS.Bancos_Movimientos_Det_Temp, tTran)


            End If

            If lblAccion.Text = "MODIFICAR" Then

                ' In MODIFICAR mode the header, save button and statement group are disabled, so
                ' the loaded movement can only be viewed.
                grpEncabezado.Enabled = False
                btnGuardar.Enabled = False
                grupoEstadodeCuenta.Enabled = False


                CargaDatos()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears all lines staged under tTran, then validates the header. It looks up the ledger
    ''' account tied to the chosen bank account and stages one line for it with DEBE 0 and HABER
    ''' equal to the amount. For example, an amount of 1500 gives a saldo of 1500 until DEBE lines
    ''' totalling 1500 are added. Pressing it again discards any user-added lines.
    ''' </summary>
    Private Sub btnCargarCuenta_Click(sender As System.Object, e As System.EventArgs) Handles btnCargarCuenta.Click
        Try
            Dim CMD2 As SqlCommand
            Dim CMD3 As SqlCommand
            Dim CMD As SqlCommand

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            CMD2 = New SqlCommand

            CMD2.Connection = sqlConnection1
            CMD2.CommandText = "DELETE FROM Bancos_Movimientos_Det_Temp WHERE transaccion = @transaccion"
            CMD2.CommandType = CommandType.Text
            CMD2.Parameters.AddWithValue("@transaccion", If(tTran, ""))

            CMD2.ExecuteNonQuery()

            ' The grid is reloaded before validation, so it appears empty even when validation
            ' then stops the click.
            Me.Bancos_Movimientos_Det_TempTableAdapter.FillByTransaccion(Me.GastosDS.Bancos_Movimientos_Det_Temp, tTran)

            If f_valida_ingreso_1() = False Then
                sqlConnection1.Close()
                Exit Sub
            End If

            'OBTIENE LA CUENTA CONTABLE DE LA CUENTA BANCARIA'
            CMD = New SqlCommand

            Dim Campo_Ven As String

            Campo_Ven = Nothing

            CMD.CommandText = "SELECT cuenta_contable_id FROM Bancos_Cuentas WHERE cuenta_id = @cuenta_id"
            CMD.Parameters.AddWithValue("@cuenta_id", ListaCuentasBancarias.Value)
            CMD.Connection = sqlConnection1
            CMD.CommandType = CommandType.Text
            ' The ledger account id is read as text to match the NVarChar(10) parameter of the
            ' stored procedure.
            Campo_Ven = IIf(IsDBNull(CMD.ExecuteScalar.ToString), Nothing, CMD.ExecuteScalar.ToString)

            CMD3 = New SqlCommand

            CMD3.Connection = sqlConnection1
            CMD3.CommandText = "sp_inserta_banco_movimiento_detalle_temp"
            CMD3.CommandType = CommandType.StoredProcedure
            CMD3.Parameters.Add("@cuenta_contable_id", SqlDbType.NVarChar, 10)
            CMD3.Parameters.Add("@DEBE", SqlDbType.Decimal)
            CMD3.Parameters.Add("@HABER", SqlDbType.Decimal)
            CMD3.Parameters.Add("@transaccion", SqlDbType.NVarChar, 150)

            CMD3.Parameters("@cuenta_contable_id").Value = Campo_Ven
            CMD3.Parameters("@DEBE").Value = 0
            CMD3.Parameters("@HABER").Value = txtMonto.Value
            CMD3.Parameters("@transaccion").Value = tTran

            CMD3.ExecuteNonQuery()

            Me.Bancos_Movimientos_Det_TempTableAdapter.FillByTransaccion(Me.GastosDS.Bancos_Movimientos_Det_Temp, tTran)

            sqlConnection1.Close()

            CalCulaTotal()

            ' The grid is enabled only here, so detail lines can be edited once the bank line has
            ' been staged.
            gDatosCuentasContables.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the totals each time the user commits a row edit. Any error here is ignored
    ''' silently.
    ''' </summary>
    Private Sub gDatosCuentasContables_AfterRowUpdate(sender As System.Object, e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles gDatosCuentasContables.AfterRowUpdate
        Try
            CalCulaTotal()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gDatosCuentasContables_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles gDatosCuentasContables.InitializeLayout
    End Sub


    ''' <summary>
    ''' New grid rows start with tTran and zero amounts, so they belong to this form's staging key
    ''' and CalCulaTotal never sums empty amount cells.
    ''' </summary>
    Private Sub gDatosCuentasContables_InitializeTemplateAddRow(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeTemplateAddRowEventArgs) Handles gDatosCuentasContables.InitializeTemplateAddRow
        Try
            e.TemplateAddRow.Cells("transaccion").Value = tTran

            e.TemplateAddRow.Cells("DEBE").Value = 0
            e.TemplateAddRow.Cells("HABER").Value = 0

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then validates and pushes the grid edits into the temp table. It then
    ''' inserts the header, reads its id and inserts the detail. The detail procedure receives only
    ''' that id and tTran, so the grid must be saved to the temp table before it runs. Afterwards it
    ''' offers to print, clears the form and closes it. MODIFICAR mode does nothing here.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Dim intResp As Integer = 0
            Dim CMD1 As SqlCommand
            Dim CMD2 As SqlCommand

            If lblAccion.Text = "AGREGAR" Then

                intResp = MsgBox("Confirma la generación del documento", vbQuestion + vbYesNo, "Confirme")
                If intResp = MsgBoxResult.No Then
                    Exit Sub
                End If

                If f_valida_ingreso_2() = False Then
                    Exit Sub
                End If


                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If


                ' UpdateData commits the grid cell being edited, and EndEdit commits the binding.
                ' Without them, the last edit would not reach the table adapter's Update.
                Me.gDatosCuentasContables.UpdateData()
                Me.Validate()
                Me.BancosMovimientosDetTempBindingSource.EndEdit()
                Me.Bancos_Movimientos_Det_TempTableAdapter.Update(Me.GastosDS)

                CMD1 = New SqlCommand

                CMD1.Connection = sqlConnection1
                CMD1.CommandText = "sp_inserta_banco_movimiento_enc"
                CMD1.CommandType = CommandType.StoredProcedure

                CMD1.Parameters.Add("@fecha", SqlDbType.DateTime)
                CMD1.Parameters.Add("@tercero_id", SqlDbType.Int)
                CMD1.Parameters.Add("@monto", SqlDbType.Decimal)
                CMD1.Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)
                CMD1.Parameters.Add("@cuenta_id", SqlDbType.SmallInt)
                ' The document number comes from txtNoDocumento, which
                ' ListaCuentasBancarias_SelectionChangeCommitted fills with the account's
                ' correlativo.
                CMD1.Parameters.Add("@no_documento", SqlDbType.Decimal)
                CMD1.Parameters.Add("@transaccion", SqlDbType.NVarChar, 150)

                CMD1.Parameters("@fecha").Value = txtFechaInicio.Value
                CMD1.Parameters("@tercero_id").Value = ListaBeneficiarios.Value
                CMD1.Parameters("@monto").Value = txtMonto.Value
                CMD1.Parameters("@observaciones").Value = txtObservaciones.Text
                CMD1.Parameters("@cuenta_id").Value = ListaCuentasBancarias.Value
                CMD1.Parameters("@no_documento").Value = txtNoDocumento.Value
                CMD1.Parameters("@transaccion").Value = tTran

                CMD1.ExecuteNonQuery()

                Dim _id As Long
                _id = 0
                Dim CMD4 As SqlCommand

                CMD4 = New SqlCommand
                ' This reads the id of the Bancos_Movimientos_Enc header saved under tTran. It links
                ' the detail lines and the printed cheque to the header inserted just above.
                CMD4.CommandText = "SELECT MAX(banco_movimiento_id) FROM Bancos_Movimientos_Enc WHERE transaccion = @transaccion"
                CMD4.Parameters.AddWithValue("@transaccion", If(tTran, ""))
                CMD4.Connection = sqlConnection1
                CMD4.CommandType = CommandType.Text
                ' If no header has this transaccion, MAX returns DBNull and converting it to Long
                ' throws, so the catch stops the save before the detail insert.
                _id = CMD4.ExecuteScalar()

                CMD2 = New SqlCommand

                CMD2.Connection = sqlConnection1
                CMD2.CommandText = "sp_inserta_banco_movimiento_detalle"
                CMD2.CommandType = CommandType.StoredProcedure
                CMD2.Parameters.Add("@banco_movimiento_id", SqlDbType.Decimal)
                CMD2.Parameters.Add("@transaccion", SqlDbType.NVarChar, 150)

                CMD2.Parameters("@banco_movimiento_id").Value = _id
                CMD2.Parameters("@transaccion").Value = tTran

                CMD2.ExecuteNonQuery()


                MsgBox("Se ha realizado el proceso de actualización", MsgBoxStyle.Information, "ALTA DE REGISTROS")

                intResp = MsgBox("Desea imprimir el documento", vbQuestion + vbYesNo, "EMISIÓN DE DOCUMENTOS")
                If intResp = vbYes Then
                    ' The report form receives the new header id through Tag and the report code
                    ' through lblReporte. It is shown modally and disposed by Using.
                    Using reportePl As New frmReportesCR()
                        reportePl.Tag = _id
                        reportePl.lblReporte.Text = "CH"
                        reportePl.ShowDialog()
                    End Using
                End If

                ' The connection is closed here because LimpiarCampos opens and closes it on its
                ' own.
                sqlConnection1.Close()

                LimpiarCampos()
                Me.Close()

            ElseIf lblAccion.Text = "MODIFICAR" Then

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListaCuentasContables_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ListaCuentasContables.InitializeLayout
        ' Adds row filtering to the ledger-account list so long account lists can be searched.
        e.Layout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]

    End Sub

    Private Sub ListaBeneficiarios_ValueChanged(sender As System.Object, e As System.EventArgs) Handles ListaBeneficiarios.ValueChanged

    End Sub


    ''' <summary>
    ''' Deletes each selected grid row from the temp table by its detail id, then reloads the grid
    ''' and recomputes totals. With nothing selected it only shows a message. If a delete fails
    ''' partway, earlier deletes stay done and the grid is not reloaded.
    ''' </summary>
    Private Sub btnEliminarDetalle_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminarDetalle.Click
        Try


            If gDatosCuentasContables.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If


            Dim CMD As SqlCommand
            Dim Resp As Integer = 0

            Resp = MsgBox("Confirma quitar la(s) cuenta(s) contables", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")

            If Resp = vbYes Then


                If sqlConnection1.State = ConnectionState.Closed Then

                    sqlConnection1.Open()

                End If


                ' Each selected row gets its own DELETE command, keyed only by
                ' banco_movimiento_det_id.
                For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In gDatosCuentasContables.Selected.Rows

                    CMD = New SqlCommand


                    CMD.Connection = sqlConnection1
                    CMD.CommandText = "DELETE FROM Bancos_Movimientos_Det_Temp WHERE banco_movimiento_det_id = @banco_movimiento_det_id"
                    CMD.Parameters.AddWithValue("@banco_movimiento_det_id", row.Cells("banco_movimiento_det_id").Value)
                    CMD.CommandType = CommandType.Text
                    CMD.ExecuteNonQuery()

                Next


                sqlConnection1.Close()

                Me.Bancos_Movimientos_Det_TempTableAdapter.FillByTransaccion(Me.GastosDS.Bancos_Movimientos_Det_Temp, tTran)

                CalCulaTotal()


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the document number with the correlativo stored for the chosen bank account each time
    ''' the user commits a new choice. If no account row matches, ExecuteScalar returns Nothing and
    ''' the number becomes 0. A DBNull correlativo throws and is shown as a message.
    ''' </summary>
    Private Sub ListaCuentasBancarias_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles ListaCuentasBancarias.SelectionChangeCommitted
        Try
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If


            Dim _ID As Long
            _ID = 0
            Dim CMD4 As SqlCommand

            CMD4 = New SqlCommand
            CMD4.CommandText = "SELECT correlativo FROM Bancos_Cuentas WHERE cuenta_id = @cuenta_id"
            CMD4.Parameters.AddWithValue("@cuenta_id", ListaCuentasBancarias.Value)
            CMD4.Connection = sqlConnection1
            CMD4.CommandType = CommandType.Text
            ' ExecuteScalar returns the first column of the first row, which converts to Long
            ' here.
            _ID = CMD4.ExecuteScalar()

            sqlConnection1.Close()

            txtNoDocumento.Value = _ID

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListaCuentasBancarias_ValueChanged(sender As Object, e As System.EventArgs) Handles ListaCuentasBancarias.ValueChanged

    End Sub
End Class
