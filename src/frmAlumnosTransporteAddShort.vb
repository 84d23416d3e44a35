''' <summary>
''' Adds or edits one student's bus transport assignment. On load it fills the lookup lists, then
''' reads lblAccion: "AGREGAR" preselects the enrollment passed in Tag and copies the family's
''' billing data, while "MODIFICAR" reloads the saved assignment whose id is in lblId. lblConceptoId
''' then picks the checked transport option and whether the second-route controls are enabled.
''' Saving runs f_valida_ingreso, then calls an insert or update stored procedure with the same
''' eleven values, and the update also sends the assignment id. Every query shares one connection
''' field, which is opened when needed and closed after each load or save.
''' </summary>
Public Class frmAlumnosTransporteAddShort
    ''' <summary>
    ''' Shared by every method below; each opens it only when it is closed, so a method still works
    ''' when an earlier step left it open.
    ''' </summary>
    Dim sqlConnection1 As New SqlClient.SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Returns False when a required field is empty. If an exception is thrown, the message is
    ''' shown and the result is False.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        ' Starts True and turns False only on a failed check or an exception; each failed check
        ' shows its message and leaves through Exit Try, so one call shows at most one message.
        f_valida_ingreso = True
        Dim cmd As SqlClient.SqlCommand
        Dim existe As Integer
        Dim cmd2 As SqlClient.SqlCommand
        Dim existe2 As Integer

        Try
            ' CheckedItem is Nothing when no option is checked. That goes to the Catch block, so
            ' validation fails.
            If opTipoTransporte.CheckedItem.DisplayText = "Completo" Then
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                cmd = New SqlClient.SqlCommand
                existe = 0
                ' Counts payment-plan rows with concepto_id 2 for the selected enrollment; when no
                ' student is selected the parameter is still defined but holds DBNull.
                cmd.CommandText = "SELECT count(1) FROM Alumnos_Plan_Pagos WHERE concepto_id = 2 and inscripcion_id = @inscripcion_id"
                cmd.Parameters.AddWithValue("@inscripcion_id", If(ListaAlumnos.Value, DBNull.Value))
                cmd.Connection = sqlConnection1
                cmd.CommandType = CommandType.Text
                ' The scalar is the count; the IsDBNull guard turns a null result into 0.
                existe = IIf(IsDBNull(cmd.ExecuteScalar()), 0, cmd.ExecuteScalar())

                ' Full transport requires only the second-route fields here, the same controls
                ' that opTipoTransporte_ValueChanged enables when item 0 is not checked.
                If txtDireccion2.TextLength = 0 Then
                    MsgBox("Debe ingresar la segunda dirección si es transporte completo", MsgBoxStyle.Information, "Verifique")
                    f_valida_ingreso = False
                    Exit Try
                End If

                If ListaBuses2.TextLength = 0 Then
                    MsgBox("Debe ingresar el segundo bus si es transporte completo", MsgBoxStyle.Information, "Verifique")
                    f_valida_ingreso = False
                    Exit Try
                End If

                If ListaHorarios2.TextLength = 0 Then
                    MsgBox("Debe ingresar el segundo horario si es transporte completo", MsgBoxStyle.Information, "Verifique")
                    f_valida_ingreso = False
                    Exit Try
                End If

            End If

            ' Checked on its own rather than with ElseIf, so it runs after the "Completo" block
            ' passes or is skipped.
            If opTipoTransporte.CheckedItem.DisplayText = "Medio" Then
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                cmd2 = New SqlClient.SqlCommand
                existe2 = 0
                cmd2.CommandText = "SELECT count(1) FROM Alumnos_Plan_Pagos WHERE concepto_id = 3 and inscripcion_id = @inscripcion_id"
                cmd2.Parameters.AddWithValue("@inscripcion_id", If(ListaAlumnos.Value, DBNull.Value))
                cmd2.Connection = sqlConnection1
                cmd2.CommandType = CommandType.Text
                existe2 = IIf(IsDBNull(cmd2.ExecuteScalar()), 0, cmd2.ExecuteScalar())

                ' Half transport requires the first-route fields.
                If txtDireccion1.TextLength = 0 Then
                    MsgBox("Debe ingresar la primera dirección si es transporte medio", MsgBoxStyle.Information, "Verifique")
                    f_valida_ingreso = False
                    Exit Try
                End If

                If ListaBuses1.TextLength = 0 Then
                    MsgBox("Debe ingresar el primer bus si es transporte medio", MsgBoxStyle.Information, "Verifique")
                    f_valida_ingreso = False
                    Exit Try
                End If

                If ListaHorarios1.TextLength = 0 Then
                    MsgBox("Debe ingresar el primer horario si es transporte medio", MsgBoxStyle.Information, "Verifique")
                    f_valida_ingreso = False
                    Exit Try
                End If

            End If

        Catch ex As Exception
            ' A failed count query also lands here, besides the no-option case; the connection may
            ' stay open, and btnGuardar_Click's Finally closes it.
            MsgBox(ex.Message)
            f_valida_ingreso = False
        End Try
    End Function

    ''' <summary>
    ''' Fills every control from the Transporte_Asignaciones row whose id is in lblId. Columns are
    ''' read by position, so the select list must keep its order for indexes 1 to 11, and column 0
    ''' is not read. DBNull becomes Nothing. If no row matches, the controls keep their values.
    ''' Non-numeric lblId text makes CInt throw, and the error is shown. lblConceptoId, set here,
    ''' drives the option choice in Load.
    ''' </summary>
    Sub CargarDatos()
        Dim sqlCommand1 As SqlClient.SqlCommand
        Dim sqlDataReader1 As SqlClient.SqlDataReader

        Try
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            sqlCommand1 = New SqlClient.SqlCommand("select asignacion_bus_id, inscripcion_id, direccion1, horario_id1, bus_id1, direccion2, horario_id2, bus_id2, factura_nombre, factura_nit, factura_direccion, concepto_id from Transporte_Asignaciones where asignacion_bus_id = " & CInt(lblId.Text), sqlConnection1)
            sqlDataReader1 = sqlCommand1.ExecuteReader()

            While sqlDataReader1.Read()
                ListaAlumnos.Value = IIf(IsDBNull(sqlDataReader1(1)), Nothing, sqlDataReader1(1))
                txtDireccion1.Text = IIf(IsDBNull(sqlDataReader1(2)), Nothing, sqlDataReader1(2))
                ListaHorarios1.Value = IIf(IsDBNull(sqlDataReader1(3)), Nothing, sqlDataReader1(3))
                ListaBuses1.Value = IIf(IsDBNull(sqlDataReader1(4)), Nothing, sqlDataReader1(4))
                txtDireccion2.Text = IIf(IsDBNull(sqlDataReader1(5)), Nothing, sqlDataReader1(5))
                ListaHorarios2.Value = IIf(IsDBNull(sqlDataReader1(6)), Nothing, sqlDataReader1(6))
                ListaBuses2.Value = IIf(IsDBNull(sqlDataReader1(7)), Nothing, sqlDataReader1(7))
                txtNombreFactura.Text = IIf(IsDBNull(sqlDataReader1(8)), Nothing, sqlDataReader1(8))
                txtNitFactura.Text = IIf(IsDBNull(sqlDataReader1(9)), Nothing, sqlDataReader1(9))
                txtDireccionFactura.Text = IIf(IsDBNull(sqlDataReader1(10)), Nothing, sqlDataReader1(10))
                lblConceptoId.Text = IIf(IsDBNull(sqlDataReader1(11)), Nothing, sqlDataReader1(11))
            End While

            sqlConnection1.Close()
        Catch ex As Exception
            ' Closing in the Catch too leaves the shared connection closed for the next method.
            sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the billing name, NIT and address from the family of the selected enrollment by
    ''' joining enrollment to student to family. Load calls it only when adding, so the user starts
    ''' from the family's data and can edit it before saving. If no row matches, the fields are
    ''' unchanged.
    ''' </summary>
    Sub CargaDatosFacturacion()
        Dim sqlCommand1 As SqlClient.SqlCommand
        Dim sqlDataReader1 As SqlClient.SqlDataReader

        Try
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            sqlCommand1 = New SqlClient.SqlCommand("select a.factura_nombre, a.factura_nit, a.factura_direccion from Familias a inner join Alumnos b on a.familia_id = b.familia_id inner join Alumnos_Inscripciones c on b.alumno_id = c.alumno_id where c.inscripcion_id = @inscripcion_id", sqlConnection1)
            sqlCommand1.Parameters.AddWithValue("@inscripcion_id", If(ListaAlumnos.Value, DBNull.Value))
            sqlDataReader1 = sqlCommand1.ExecuteReader()

            While sqlDataReader1.Read()
                txtNombreFactura.Text = IIf(IsDBNull(sqlDataReader1(0)), Nothing, sqlDataReader1(0))
                txtNitFactura.Text = IIf(IsDBNull(sqlDataReader1(1)), Nothing, sqlDataReader1(1))
                txtDireccionFactura.Text = IIf(IsDBNull(sqlDataReader1(2)), Nothing, sqlDataReader1(2))
            End While

            sqlConnection1.Close()
        Catch ex As Exception
            sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' F2 saves through btnGuardar's handler and Escape closes the form. Enter is sent on as Tab,
    ''' so it moves focus to the next control instead of submitting.
    ''' </summary>
    Private Sub frmAlumnosTransporteAddShort_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                btnGuardar.PerformClick()
            End If

            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

            If e.KeyCode = Keys.Enter Then
                SendKeys.SendWait("{TAB}")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The lookup lists are filled first, so the values assigned below can match their entries.
    ''' </summary>
    Private Sub frmAlumnosTransporteAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Vw_Consulta_Alumnos_InscripcionesTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Alumnos_Inscripciones)
            Me.Transporte_HorariosTableAdapter.Fill(Me.TransporteAlumnosDS.Transporte_Horarios)
            Me.Transporte_BusesTableAdapter.Fill(Me.TransporteAlumnosDS.Transporte_Buses)

            If lblAccion.Text = "AGREGAR" Then
                ' When adding, the caller passes the enrollment id in Tag, and the billing fields
                ' are loaded for that enrollment.
                ListaAlumnos.Value = Me.Tag
                CargaDatosFacturacion()
            ElseIf lblAccion.Text = "MODIFICAR" Then
                CargarDatos()
            End If

            ' lblConceptoId maps to an option. For example, "2" checks item 1 and enables the
            ' second route, while "3" or "11" check item 0 and disable it. Any other text checks
            ' nothing, so f_valida_ingreso fails until the user picks an option. When adding, the
            ' label is not set here, so its existing text decides.
            If lblConceptoId.Text = "2" Then
                opTipoTransporte.Items(1).CheckState = CheckState.Checked
                txtDireccion2.Enabled = True
                ListaBuses2.Enabled = True
                ListaHorarios2.Enabled = True
            End If

            If lblConceptoId.Text = "3" Then
                opTipoTransporte.Items(0).CheckState = CheckState.Checked
                txtDireccion2.Enabled = False
                ListaBuses2.Enabled = False
                ListaHorarios2.Enabled = False
            End If

            If lblConceptoId.Text = "11" Then
                opTipoTransporte.Items(0).CheckState = CheckState.Checked
                txtDireccion2.Enabled = False
                ListaBuses2.Enabled = False
                ListaHorarios2.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim cmd As SqlClient.SqlCommand
        Dim cmd2 As SqlClient.SqlCommand

        Try
            If lblAccion.Text = "AGREGAR" Then
                If f_valida_ingreso() = False Then
                    Exit Try
                End If

                ' Validation may already have opened the connection, so it is opened only when
                ' closed.
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                cmd = New SqlClient.SqlCommand
                cmd.Connection = sqlConnection1
                cmd.CommandText = "sp_transporte_alumnos_inserta_asignacion"
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                cmd.Parameters.Add("@direccion1", SqlDbType.NVarChar, 350)
                cmd.Parameters.Add("@horario_id1", SqlDbType.SmallInt)
                cmd.Parameters.Add("@bus_id1", SqlDbType.SmallInt)
                cmd.Parameters.Add("@direccion2", SqlDbType.NVarChar, 350)
                cmd.Parameters.Add("@horario_id2", SqlDbType.SmallInt)
                cmd.Parameters.Add("@bus_id2", SqlDbType.SmallInt)
                cmd.Parameters.Add("@factura_nombre", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@factura_nit", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@factura_direccion", SqlDbType.NVarChar, 150)
                cmd.Parameters.Add("@concepto_id", SqlDbType.Int)
                cmd.Parameters("@inscripcion_id").Value = ListaAlumnos.Value
                cmd.Parameters("@direccion1").Value = txtDireccion1.Text
                cmd.Parameters("@horario_id1").Value = ListaHorarios1.Value
                cmd.Parameters("@bus_id1").Value = ListaBuses1.Value
                cmd.Parameters("@direccion2").Value = txtDireccion2.Value
                cmd.Parameters("@horario_id2").Value = ListaHorarios2.Value
                cmd.Parameters("@bus_id2").Value = ListaBuses2.Value
                cmd.Parameters("@factura_nombre").Value = txtNombreFactura.Text
                cmd.Parameters("@factura_nit").Value = txtNitFactura.Text
                cmd.Parameters("@factura_direccion").Value = txtDireccionFactura.Text
                cmd.Parameters("@concepto_id").Value = CInt(lblConceptoId.Text)
                cmd.ExecuteNonQuery()
                sqlConnection1.Close()
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                ' The form closes only after the procedure ran without an exception; on failure it
                ' stays open with the user's input.
                Me.Close()

            ElseIf lblAccion.Text = "MODIFICAR" Then
                If f_valida_ingreso() = False Then
                    Exit Try
                End If

                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                cmd2 = New SqlClient.SqlCommand
                cmd2.Connection = sqlConnection1
                cmd2.CommandText = "sp_transporte_alumnos_actualiza_asignacion"
                cmd2.CommandType = CommandType.StoredProcedure
                cmd2.Parameters.Add("@asignacion_bus_id", SqlDbType.Decimal)
                cmd2.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                cmd2.Parameters.Add("@direccion1", SqlDbType.NVarChar, 350)
                cmd2.Parameters.Add("@horario_id1", SqlDbType.SmallInt)
                cmd2.Parameters.Add("@bus_id1", SqlDbType.SmallInt)
                cmd2.Parameters.Add("@direccion2", SqlDbType.NVarChar, 350)
                cmd2.Parameters.Add("@horario_id2", SqlDbType.SmallInt)
                cmd2.Parameters.Add("@bus_id2", SqlDbType.SmallInt)
                cmd2.Parameters.Add("@factura_nombre", SqlDbType.NVarChar, 50)
                cmd2.Parameters.Add("@factura_nit", SqlDbType.NVarChar, 50)
                cmd2.Parameters.Add("@factura_direccion", SqlDbType.NVarChar, 150)
                cmd2.Parameters.Add("@concepto_id", SqlDbType.Int)
                ' Val gives 0 for non-numeric text instead of throwing, unlike the CInt used on
                ' the same label in CargarDatos.
                cmd2.Parameters("@asignacion_bus_id").Value = Val(lblId.Text)
                cmd2.Parameters("@inscripcion_id").Value = ListaAlumnos.Value
                cmd2.Parameters("@direccion1").Value = txtDireccion1.Text
                cmd2.Parameters("@horario_id1").Value = ListaHorarios1.Value
                cmd2.Parameters("@bus_id1").Value = ListaBuses1.Value
                cmd2.Parameters("@direccion2").Value = txtDireccion2.Value
                cmd2.Parameters("@horario_id2").Value = ListaHorarios2.Value
                cmd2.Parameters("@bus_id2").Value = ListaBuses2.Value
                cmd2.Parameters("@factura_nombre").Value = txtNombreFactura.Text
                cmd2.Parameters("@factura_nit").Value = txtNitFactura.Text
                cmd2.Parameters("@factura_direccion").Value = txtDireccionFactura.Text
                cmd2.Parameters("@concepto_id").Value = CInt(lblConceptoId.Text)
                cmd2.ExecuteNonQuery()
                sqlConnection1.Close()
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Also runs when validation failed after opening the connection, so the shared
            ' connection ends closed.
            sqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Item 0 checked disables the second-route controls. Any other state, including none checked,
    ''' enables them. Disabling clears nothing, so whatever those controls hold is still sent on
    ''' save.
    ''' </summary>
    Private Sub opTipoTransporte_ValueChanged(sender As Object, e As EventArgs) Handles opTipoTransporte.ValueChanged
        If opTipoTransporte.Items(0).CheckState = CheckState.Checked Then
            txtDireccion2.Enabled = False
            ListaBuses2.Enabled = False
            ListaHorarios2.Enabled = False
        Else
            txtDireccion2.Enabled = True
            ListaBuses2.Enabled = True
            ListaHorarios2.Enabled = True
        End If

    End Sub
End Class
