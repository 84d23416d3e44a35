' Records a new set of billing documents from this form and keeps its payment and receivable
' figures up to date. The save button, in "AGREGAR" mode, asks for confirmation and validates the
' input. It then calls one of three stored procedures, for a third party, a student or a family,
' with up to four payment lines. Next it runs the electronic invoicing request and can print each
' document the save created, finding them through a transaction key built at the start of the
' click. The four amount fields recalculate payments as they change, and the delete button removes
' receivable rows from the database and reloads them. All database work goes through the form's
' shared sqlConnection1, which the save and delete paths open only when closed and close when they
' finish.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Microsoft.VisualBasic.Strings
Imports Infragistics.Win

Partial Public Class frmFacturasRecibosAddShort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the documents for the chosen payer and then offers to print them. The only work is
    ''' done when lblAccion reads "AGREGAR"; the "MODIFICAR" case has an empty body.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Try
            Dim transaccion As String = Nothing
            ' The key is the user name joined directly to the current date and time in the default
            ' format, which goes down to the second. It is passed to the insert procedure and
            ' later used to find the header rows that save produced, so each save needs its own
            ' value.
            transaccion = appUser + DateTime.Now.ToString

            Select Case lblAccion.Text

                Case "AGREGAR"

                    Dim retorno As Integer = 0
                    ' The confirmation comes before validation, so declining exits without running
                    ' the checks or opening the connection.
                    retorno = MsgBox("Confirma la generación de documentos", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirme")

                    If retorno = MsgBoxResult.No Then
                        Exit Sub
                    End If

                    ' When validation returns False the click stops here, before any database
                    ' work.
                    If Not f_valida_ingreso() Then Exit Sub

                    ' The connection is shared by the form's handlers. It is opened only when
                    ' closed, so a connection already left open is reused instead of raising an
                    ' error.
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If

                    ' A third party is billed by the data typed on the form alone: no family or
                    ' student id is sent, and this is the only procedure that also receives the
                    ' email.
                    If checkCobrarTercero.Checked = True Then

                        Dim cmd As New SqlClient.SqlCommand
                        cmd.Connection = sqlConnection1
                        cmd.CommandText = "sp_recibos_facturas_inserta_tercero"
                        cmd.CommandType = CommandType.StoredProcedure
                        ' Every procedure gets the same four payment slots, each made of a payment
                        ' form id, an amount, a reference and observations. All four are always
                        ' sent with whatever the controls hold, including slots the user left
                        ' empty.
                        cmd.Parameters.Add("@documento_id", SqlDbType.Decimal)
                        cmd.Parameters.Add("@usuario_id", SqlDbType.Int)
                        cmd.Parameters.Add("@fecha", SqlDbType.DateTime)
                        cmd.Parameters.Add("@documento_nombre", SqlDbType.NVarChar, 100)
                        cmd.Parameters.Add("@documento_nit", SqlDbType.NVarChar, 50)
                        cmd.Parameters.Add("@documento_direccion", SqlDbType.NVarChar, 150)
                        cmd.Parameters.Add("@documento_email", SqlDbType.NVarChar, 50)
                        cmd.Parameters.Add("@forma_pago_id1", SqlDbType.SmallInt)
                        cmd.Parameters.Add("@monto_pago_1", SqlDbType.Decimal)
                        cmd.Parameters.Add("@referencia_1", SqlDbType.NVarChar, 150)
                        cmd.Parameters.Add("@observaciones_1", SqlDbType.NVarChar, 150)
                        cmd.Parameters.Add("@forma_pago_id2", SqlDbType.SmallInt)
                        cmd.Parameters.Add("@monto_pago_2", SqlDbType.Decimal)
                        cmd.Parameters.Add("@referencia_2", SqlDbType.NVarChar, 150)
                        cmd.Parameters.Add("@observaciones_2", SqlDbType.NVarChar, 150)
                        cmd.Parameters.Add("@forma_pago_id3", SqlDbType.SmallInt)
                        cmd.Parameters.Add("@monto_pago_3", SqlDbType.Decimal)
                        cmd.Parameters.Add("@referencia_3", SqlDbType.NVarChar, 150)
                        cmd.Parameters.Add("@observaciones_3", SqlDbType.NVarChar, 150)
                        cmd.Parameters.Add("@forma_pago_id4", SqlDbType.SmallInt)
                        cmd.Parameters.Add("@monto_pago_4", SqlDbType.Decimal)
                        cmd.Parameters.Add("@referencia_4", SqlDbType.NVarChar, 150)
                        cmd.Parameters.Add("@observaciones_4", SqlDbType.NVarChar, 150)
                        cmd.Parameters.Add("@transaccion", SqlDbType.NVarChar, 150)

                        'valores
                        cmd.Parameters("@documento_id").Value = ListaDocumentosValidos.Value
                        cmd.Parameters("@usuario_id").Value = appUserCod
                        cmd.Parameters("@fecha").Value = txtFechaInicio.Value
                        cmd.Parameters("@documento_nombre").Value = txtEncargadoCuenta.Text
                        cmd.Parameters("@documento_nit").Value = txtNit.Text
                        cmd.Parameters("@documento_direccion").Value = txtDireccion.Text
                        cmd.Parameters("@documento_email").Value = txtEmail.Text
                        cmd.Parameters("@forma_pago_id1").Value = ListaFormaPago1.Value
                        cmd.Parameters("@monto_pago_1").Value = txtMontoPago1.Value
                        cmd.Parameters("@referencia_1").Value = txtReferencia1.Text
                        cmd.Parameters("@observaciones_1").Value = txtObservaciones1.Text
                        cmd.Parameters("@forma_pago_id2").Value = ListaFormaPago2.Value
                        cmd.Parameters("@monto_pago_2").Value = txtMontoPago2.Value
                        cmd.Parameters("@referencia_2").Value = txtReferencia2.Text
                        cmd.Parameters("@observaciones_2").Value = txtObservaciones2.Text
                        cmd.Parameters("@forma_pago_id3").Value = ListaFormaPago3.Value
                        cmd.Parameters("@monto_pago_3").Value = txtMontoPago3.Value
                        cmd.Parameters("@referencia_3").Value = txtReferencia3.Text
                        cmd.Parameters("@observaciones_3").Value = txtObservaciones3.Text
                        cmd.Parameters("@forma_pago_id4").Value = ListaFormaPago4.Value
                        cmd.Parameters("@monto_pago_4").Value = txtMontoPago4.Value
                        cmd.Parameters("@referencia_4").Value = txtReferencia4.Text
                        cmd.Parameters("@observaciones_4").Value = txtObservaciones4.Text
                        ' The same key goes to whichever procedure runs, so the print step can
                        ' find the headers it inserted.
                        cmd.Parameters("@transaccion").Value = transaccion

                        cmd.ExecuteNonQuery()

                    Else

                        ' Filled only on the student path, from the student's record.
                        Dim familia_id As Integer = 0

                        ' With no family in the tag, the bill goes to the student. The student's
                        ' tag holds the alumno_id the student search returned, and the family is
                        ' found from the student.
                        If IsNothing(txtFamiliaId.Tag) Then
                            Dim cmds As New SqlClient.SqlCommand
                            Dim alumno_id As Integer = 0
                            cmds.CommandText = "SELECT alumno_id FROM Alumnos_Inscripciones WHERE inscripcion_id = @inscripcion_id"
                            cmds.Parameters.AddWithValue("@inscripcion_id", txtAlumnoId.Tag)
                            cmds.Connection = sqlConnection1
                            cmds.CommandType = CommandType.Text
                            ' The student id is taken straight from the tag. If the tag cannot be
                            ' converted to Integer, the exception goes to the outer Catch before
                            ' anything is inserted.
                            alumno_id = txtAlumnoId.Tag

                            Dim cmd As New SqlClient.SqlCommand
                            cmd.CommandText = "SELECT familia_id FROM Alumnos WHERE alumno_id = @alumno_id"
                            cmd.Parameters.AddWithValue("@alumno_id", alumno_id)
                            cmd.Connection = sqlConnection1
                            cmd.CommandType = CommandType.Text
                            ' The scalar is read as text and assigned to an Integer. A student
                            ' with no row, or with a null family, therefore raises an exception
                            ' that the outer Catch shows as a message, and no document is
                            ' inserted.
                            familia_id = IIf(IsDBNull(cmd.ExecuteScalar.ToString), Nothing, cmd.ExecuteScalar.ToString)

                            Dim cmd1 As New SqlClient.SqlCommand
                            cmd1.Connection = sqlConnection1
                            cmd1.CommandText = "sp_recibos_facturas_inserta_alumno"
                            cmd1.CommandType = CommandType.StoredProcedure
                            cmd1.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                            cmd1.Parameters.Add("@familia_id", SqlDbType.Int)
                            cmd1.Parameters.Add("@documento_id", SqlDbType.Decimal)
                            cmd1.Parameters.Add("@usuario_id", SqlDbType.Int)
                            cmd1.Parameters.Add("@fecha", SqlDbType.DateTime)
                            cmd1.Parameters.Add("@documento_nombre", SqlDbType.NVarChar, 100)
                            cmd1.Parameters.Add("@documento_nit", SqlDbType.NVarChar, 50)
                            cmd1.Parameters.Add("@documento_direccion", SqlDbType.NVarChar, 150)
                            cmd1.Parameters.Add("@forma_pago_id1", SqlDbType.SmallInt)
                            cmd1.Parameters.Add("@monto_pago_1", SqlDbType.Decimal)
                            cmd1.Parameters.Add("@referencia_1", SqlDbType.NVarChar, 150)
                            cmd1.Parameters.Add("@observaciones_1", SqlDbType.NVarChar, 150)
                            cmd1.Parameters.Add("@forma_pago_id2", SqlDbType.SmallInt)
                            cmd1.Parameters.Add("@monto_pago_2", SqlDbType.Decimal)
                            cmd1.Parameters.Add("@referencia_2", SqlDbType.NVarChar, 150)
                            cmd1.Parameters.Add("@observaciones_2", SqlDbType.NVarChar, 150)
                            cmd1.Parameters.Add("@forma_pago_id3", SqlDbType.SmallInt)
                            cmd1.Parameters.Add("@monto_pago_3", SqlDbType.Decimal)
                            cmd1.Parameters.Add("@referencia_3", SqlDbType.NVarChar, 150)
                            cmd1.Parameters.Add("@observaciones_3", SqlDbType.NVarChar, 150)
                            cmd1.Parameters.Add("@forma_pago_id4", SqlDbType.SmallInt)
                            cmd1.Parameters.Add("@monto_pago_4", SqlDbType.Decimal)
                            cmd1.Parameters.Add("@referencia_4", SqlDbType.NVarChar, 150)
                            cmd1.Parameters.Add("@observaciones_4", SqlDbType.NVarChar, 150)
                            cmd1.Parameters.Add("@transaccion", SqlDbType.NVarChar, 150)
                            cmd1.Parameters.Add("@alumno_id", SqlDbType.Int)

                            ' The enrollment id is left without a value; the student goes to the
                            ' procedure through @alumno_id, added last.
                            cmd1.Parameters("@inscripcion_id").Value = Nothing
                            ' This is the family found from the student above, not from
                            ' txtFamiliaId, whose tag is empty on this path.
                            cmd1.Parameters("@familia_id").Value = familia_id
                            cmd1.Parameters("@documento_id").Value = ListaDocumentosValidos.Value
                            cmd1.Parameters("@usuario_id").Value = appUserCod
                            cmd1.Parameters("@fecha").Value = txtFechaInicio.Value
                            cmd1.Parameters("@documento_nombre").Value = txtEncargadoCuenta.Text
                            cmd1.Parameters("@documento_nit").Value = txtNit.Text
                            cmd1.Parameters("@documento_direccion").Value = txtDireccion.Text
                            cmd1.Parameters("@forma_pago_id1").Value = ListaFormaPago1.Value
                            cmd1.Parameters("@monto_pago_1").Value = txtMontoPago1.Value
                            cmd1.Parameters("@referencia_1").Value = txtReferencia1.Text
                            cmd1.Parameters("@observaciones_1").Value = txtObservaciones1.Text
                            cmd1.Parameters("@forma_pago_id2").Value = ListaFormaPago2.Value
                            cmd1.Parameters("@monto_pago_2").Value = txtMontoPago2.Value
                            cmd1.Parameters("@referencia_2").Value = txtReferencia2.Text
                            cmd1.Parameters("@observaciones_2").Value = txtObservaciones2.Text
                            cmd1.Parameters("@forma_pago_id3").Value = ListaFormaPago3.Value
                            cmd1.Parameters("@monto_pago_3").Value = txtMontoPago3.Value
                            cmd1.Parameters("@referencia_3").Value = txtReferencia3.Text
                            cmd1.Parameters("@observaciones_3").Value = txtObservaciones3.Text
                            cmd1.Parameters("@forma_pago_id4").Value = ListaFormaPago4.Value
                            cmd1.Parameters("@monto_pago_4").Value = txtMontoPago4.Value
                            cmd1.Parameters("@referencia_4").Value = txtReferencia4.Text
                            cmd1.Parameters("@observaciones_4").Value = txtObservaciones4.Text
                            cmd1.Parameters("@transaccion").Value = transaccion
                            cmd1.Parameters("@alumno_id").Value = txtAlumnoId.Tag

                            cmd1.ExecuteNonQuery()
                        Else
                            ' A family chosen on the form is billed directly by the id held in
                            ' txtFamiliaId.Tag, with no student and no email.
                            Dim cmd2 As New SqlClient.SqlCommand

                            cmd2.Connection = sqlConnection1
                            cmd2.CommandText = "sp_recibos_facturas_inserta_familia"
                            cmd2.CommandType = CommandType.StoredProcedure
                            cmd2.Parameters.Add("@familia_id", SqlDbType.Int)
                            cmd2.Parameters.Add("@documento_id", SqlDbType.Decimal)
                            cmd2.Parameters.Add("@usuario_id", SqlDbType.Int)
                            cmd2.Parameters.Add("@fecha", SqlDbType.DateTime)
                            cmd2.Parameters.Add("@documento_nombre", SqlDbType.NVarChar, 100)
                            cmd2.Parameters.Add("@documento_nit", SqlDbType.NVarChar, 50)
                            cmd2.Parameters.Add("@documento_direccion", SqlDbType.NVarChar, 150)
                            cmd2.Parameters.Add("@forma_pago_id1", SqlDbType.SmallInt)
                            cmd2.Parameters.Add("@monto_pago_1", SqlDbType.Decimal)
                            cmd2.Parameters.Add("@referencia_1", SqlDbType.NVarChar, 150)
                            cmd2.Parameters.Add("@observaciones_1", SqlDbType.NVarChar, 150)
                            cmd2.Parameters.Add("@forma_pago_id2", SqlDbType.SmallInt)
                            cmd2.Parameters.Add("@monto_pago_2", SqlDbType.Decimal)
                            cmd2.Parameters.Add("@referencia_2", SqlDbType.NVarChar, 150)
                            cmd2.Parameters.Add("@observaciones_2", SqlDbType.NVarChar, 150)
                            cmd2.Parameters.Add("@forma_pago_id3", SqlDbType.SmallInt)
                            cmd2.Parameters.Add("@monto_pago_3", SqlDbType.Decimal)
                            cmd2.Parameters.Add("@referencia_3", SqlDbType.NVarChar, 150)
                            cmd2.Parameters.Add("@observaciones_3", SqlDbType.NVarChar, 150)
                            cmd2.Parameters.Add("@forma_pago_id4", SqlDbType.SmallInt)
                            cmd2.Parameters.Add("@monto_pago_4", SqlDbType.Decimal)
                            cmd2.Parameters.Add("@referencia_4", SqlDbType.NVarChar, 150)
                            cmd2.Parameters.Add("@observaciones_4", SqlDbType.NVarChar, 150)
                            cmd2.Parameters.Add("@transaccion", SqlDbType.NVarChar, 150)

                            cmd2.Parameters("@familia_id").Value = txtFamiliaId.Tag
                            cmd2.Parameters("@documento_id").Value = ListaDocumentosValidos.Value
                            cmd2.Parameters("@usuario_id").Value = appUserCod
                            cmd2.Parameters("@fecha").Value = txtFechaInicio.Value
                            cmd2.Parameters("@documento_nombre").Value = txtEncargadoCuenta.Text
                            cmd2.Parameters("@documento_nit").Value = txtNit.Text
                            cmd2.Parameters("@documento_direccion").Value = txtDireccion.Text
                            cmd2.Parameters("@forma_pago_id1").Value = ListaFormaPago1.Value
                            cmd2.Parameters("@monto_pago_1").Value = txtMontoPago1.Value
                            cmd2.Parameters("@referencia_1").Value = txtReferencia1.Text
                            cmd2.Parameters("@observaciones_1").Value = txtObservaciones1.Text
                            cmd2.Parameters("@forma_pago_id2").Value = ListaFormaPago2.Value
                            cmd2.Parameters("@monto_pago_2").Value = txtMontoPago2.Value
                            cmd2.Parameters("@referencia_2").Value = txtReferencia2.Text
                            cmd2.Parameters("@observaciones_2").Value = txtObservaciones2.Text
                            cmd2.Parameters("@forma_pago_id3").Value = ListaFormaPago3.Value
                            cmd2.Parameters("@monto_pago_3").Value = txtMontoPago3.Value
                            cmd2.Parameters("@referencia_3").Value = txtReferencia3.Text
                            cmd2.Parameters("@observaciones_3").Value = txtObservaciones3.Text
                            cmd2.Parameters("@forma_pago_id4").Value = ListaFormaPago4.Value
                            cmd2.Parameters("@monto_pago_4").Value = txtMontoPago4.Value
                            cmd2.Parameters("@referencia_4").Value = txtReferencia4.Text
                            cmd2.Parameters("@observaciones_4").Value = txtObservaciones4.Text
                            cmd2.Parameters("@transaccion").Value = transaccion

                            cmd2.ExecuteNonQuery()

                        End If
                    End If
                    ' The success message appears as soon as the insert returns, before the
                    ' invoicing request below runs.
                    MsgBox("Se ha realizado el proceso de actualización", MsgBoxStyle.Information, "ALTA DE REGISTROS")

                    Dim cmd3 As New SqlClient.SqlCommand
                    cmd3.Connection = sqlConnection1
                    ' A timeout of 0 lets the command wait without limit, so the form stays
                    ' blocked until the procedure finishes.
                    cmd3.CommandTimeout = 0
                    ' The request takes no parameters from this save; it runs once after each
                    ' successful insert.
                    cmd3.CommandText = "EXEC [dbo].[SP_FEL_REQUEST] "
                    cmd3.ExecuteNonQuery()

                    retorno = MsgBox("Desea imprimir los documentos", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "EMISIÓN DE DOCUMENTOS")

                    If retorno = MsgBoxResult.Yes Then

                        ' All headers carrying this save's transaction key are read, so one save
                        ' can print several documents.
                        Dim cmdReportes As New SqlClient.SqlCommand("select transaccion_id, tipo_doc_id from Facturas_Recibos_Encabezado where transaccion = @transaccion", sqlConnection1)
                        cmdReportes.Parameters.AddWithValue("@transaccion", transaccion)
                        Dim dtrReportes As SqlClient.SqlDataReader
                        dtrReportes = cmdReportes.ExecuteReader()

                        Dim transaccion_id As Double = 0
                        Dim tipo_doc_id As String = Nothing

                        While dtrReportes.Read

                            ' IIf evaluates both branches, and a null id becomes 0 once it is
                            ' stored in the Double.
                            transaccion_id = IIf(IsDBNull(dtrReportes(0)), Nothing, dtrReportes(0))
                            tipo_doc_id = IIf(IsDBNull(dtrReportes(1)), Nothing, dtrReportes(1))

                            ' Only "FV" opens the FV report; any other type, including a null one,
                            ' opens the RE report. For example, a save that created one FV and one
                            ' RE header opens two modal viewers, one after the other.
                            If tipo_doc_id = "FV" Then
                                Using f = New frmReportesCR
                                    ' The viewer receives the header's transaction id through its
                                    ' Tag and the report type through its label.
                                    f.Tag = transaccion_id
                                    f.lblReporte.Text = "FV"
                                    f.ShowDialog()
                                End Using
                            Else
                                Using f = New frmReportesCR
                                    f.Tag = transaccion_id
                                    f.lblReporte.Text = "RE"
                                    f.ShowDialog()
                                End Using
                            End If
                        End While

                    End If

                    ' The connection is closed only after printing, because the reader above still
                    ' uses it while the report windows are open.
                    sqlConnection1.Close()

                    ' Clearing the fields and returning focus to the document list readies the
                    ' form for the next entry.
                    LimpiarCampos()

                    ListaDocumentosValidos.Focus()

                Case "MODIFICAR"


            End Select


        Catch ex As Exception
            ' Any failure above ends here with its message and skips the Close, so the connection
            ' can stay open; the state check before opening allows for that on the next click.
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Each of the four amount fields recalculates the payments as soon as its value changes.
    ''' Errors are swallowed so a partial value typed mid-edit does not raise a message box.
    ''' </summary>
    Private Sub txtMontoPago1_ValueChanged(sender As Object, e As EventArgs) Handles txtMontoPago1.ValueChanged

        Try

            CalculaPagos()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same recalculation as the first amount field.
    ''' </summary>
    Private Sub txtMontoPago2_ValueChanged(sender As Object, e As EventArgs) Handles txtMontoPago2.ValueChanged

        Try

            CalculaPagos()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same recalculation as the first amount field.
    ''' </summary>
    Private Sub txtMontoPago3_ValueChanged(sender As Object, e As EventArgs) Handles txtMontoPago3.ValueChanged

        Try

            CalculaPagos()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same recalculation as the first amount field.
    ''' </summary>
    Private Sub txtMontoPago4_ValueChanged(sender As Object, e As EventArgs) Handles txtMontoPago4.ValueChanged

        Try

            CalculaPagos()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recomputes the total once the grid has removed rows, with errors swallowed as in the amount
    ''' handlers.
    ''' </summary>
    Private Sub gDatosCuentaPorCobrar_AfterRowsDeleted(sender As Object, e As EventArgs) Handles gDatosCuentaPorCobrar.AfterRowsDeleted

        Try

            CalCulaTotal()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Turns off the grid's built-in delete prompt.
    ''' </summary>
    Private Sub gDatosCuentaPorCobrar_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles gDatosCuentaPorCobrar.BeforeRowsDeleted

        e.DisplayPromptMsg = False

    End Sub

    ''' <summary>
    ''' Deletes the selected receivable lines in the database rather than only in the grid, then
    ''' reloads the dataset so the grid and total match what remains.
    ''' </summary>
    Private Sub btnEliminarDetalle_Click(sender As Object, e As EventArgs) Handles btnEliminarDetalle.Click

        Try

            ' With nothing selected, the click stops here without touching the database; the
            ' cursor is reset in case it was changed to a wait cursor.
            If gDatosCuentaPorCobrar.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Cursor = Cursors.Default
                Exit Sub
            End If

            Dim retorno As Integer = 0
            retorno = MsgBox("Confirma quitar el(los) concepto(s)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")
            If retorno = MsgBoxResult.Yes Then

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                ' Each selected row is deleted by its cuenta_por_cobrar_id with its own command.
                ' No transaction wraps them, so a failure partway leaves the earlier deletions in
                ' place.
                For Each row As UltraGridRow In gDatosCuentaPorCobrar.Selected.Rows

                    Dim command As New SqlCommand

                    command.Connection = sqlConnection1
                    command.CommandText = "DELETE FROM Facturas_Recibos_CxC WHERE cuenta_por_cobrar_id = @cuenta_por_cobrar_id"
                    command.Parameters.AddWithValue("@cuenta_por_cobrar_id", row.Cells("cuenta_por_cobrar_id").Value)
                    command.CommandType = CommandType.Text
                    command.ExecuteNonQuery()

                Next

                sqlConnection1.Close()

                ' Refilling from the table brings the deletions into the dataset, and the total is
                ' then computed from the reloaded rows.
                Facturas_Recibos_CxCTableAdapter.Fill(CobrosDS.Facturas_Recibos_CxC)

                CalCulaTotal()
            End If

        Catch ex As Exception
            ' Errors from the deletes or the reload are shown here. The connection stays open in
            ' that case, and the state check before opening allows for it.
            MsgBox(ex.Message)

        End Try

    End Sub


End Class
