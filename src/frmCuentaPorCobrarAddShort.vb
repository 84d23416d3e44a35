' A form for adding or editing charges owed by students. `lblAccion.Text` picks the mode. In
' "AGREGAR" mode it inserts a new charge through `sp_alumnos_plan_pago_inserta`, and the charge
' can target an inscription, a group or a family, together with a cycle. In "MODIFICAR" mode it
' loads the existing row whose id is in `lblId` and updates it through
' `sp_alumnos_plan_pago_actualiza`. The caller sets both labels and, when adding, the form's `Tag`
' before the form loads. The search buttons open modal lookup forms that return the chosen id
' through their `Tag`, and each one clears the other targets so that only one kind of target is
' selected.
Imports System.Data.SqlClient
Public Class frmCuentaPorCobrarAddShort

    ''' <summary>
    ''' Every database method in the form shares this one connection. Each one opens it only when
    ''' its state is `Closed` and closes it when its work is done, so no method can assume another
    ''' left it open.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Returns `True` unless a check fails, stopping at the first failure with a message box. The
    ''' target, installment, exclusivity and concept checks run only when adding, and the amount and
    ''' date checks run in both modes. Any exception shows its message and counts as invalid.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        f_valida_ingreso = True
        Try

            If lblAccion.Text = "AGREGAR" Then
                ' Visual Basic `And` does not short-circuit, so all four conditions are evaluated.
                ' The charge is rejected only when the student list, cycle, group and family are
                ' all empty.
                If IsNothing(ListaCiclos.Value) And IsNothing(ListaAlumnos.Value) And txtGrupoId.Text.Length = 0 And txtCodFamilia.Text.Length = 0 Then
                    MsgBox("Debe seleccionar a quien le cargara el concepto", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If

                ' Load sets the default to 1, so this fails only if the user clears the field or
                ' sets it to zero.
                If txtCantidadCuotas.Value = 0 Or IsNothing(txtCantidadCuotas.Value) Then
                    MsgBox("Debe ingresar una cantidad de cuotas", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If

                ' A family charge also needs a cycle, while a student or group charge does not.
                ' Example: family code filled and cycle empty gives this message.
                If IsNothing(ListaCiclos.Value) And txtCodFamilia.Text.Length <> 0 Then
                    MsgBox("Para ralizar cargos a una familia debe seleccionar el ciclo", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If

                ' These three pairwise checks together allow at most one of student, group and
                ' family. The cycle may be combined with any of them.
                If txtGrupoId.Text.Length <> 0 And txtCodFamilia.Text.Length <> 0 Then
                    MsgBox("No puede seleccionar un grupo y una familia al mismo tiempo", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If

                If txtGrupoId.Text.Length <> 0 And Not IsNothing(ListaAlumnos.Value) Then
                    MsgBox("No puede seleccionar un grupo y un alumno al mismo tiempo", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If

                If Not IsNothing(ListaAlumnos.Value) And txtCodFamilia.Text.Length <> 0 Then
                    MsgBox("No puede seleccionar un alumno y una familia al mismo tiempo", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If

                If IsNothing(ListaConceptos.Value) Then
                    MsgBox("Debe seleccionar un concepto", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If

            End If


            ' Runs in both modes, so an edit cannot save a zero amount.
            If IsNothing(txtMonto.Value) Or txtMonto.Value = 0 Then
                MsgBox("El monto no puede ser 0", MsgBoxStyle.Information, "Verifique")
                Return False
            End If

            If IsNothing(txtFechaInicio.Value) Then
                MsgBox("La fecha de inicio no puede estar vacia", MsgBoxStyle.Information, "Verifique")
                Return False
            End If

            If IsNothing(txtFechaFin.Value) Then
                MsgBox("La fecha de finalización no puede estar vacia", MsgBoxStyle.Information, "Verifique")
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Reads the single charge with the id in `lblId` from the view and copies selected columns
    ''' into the controls by ordinal position, turning `DBNull` into `Nothing`. Load calls it only
    ''' in edit mode, after setting the defaults, so the loaded values overwrite them.
    ''' </summary>
    Sub CargarDatos()

        Try

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            ' `CInt` throws when `lblId.Text` is not numeric. The `Catch` below shows the message,
            ' and the controls keep the defaults set by Load.
            Dim sqlCommand1 As New SqlCommand("select cuenta_por_cobrar_id, inscripcion_id, alumno_id, cod_alumno, Alumno_Nombre, grupo_id, grupo_dsc, ciclo_dsc, concepto_dsc, concepto_caja, monto, fecha_inicio, fecha_vencimiento, familia_id, cod_fam, estatus_id, estatus_dsc, observaciones, usuario, concepto_id, fecha_pago, documento_pago from Vw_Consulta_Cuenta_Por_Cobrar where cuenta_por_cobrar_id = " & CInt(lblId.Text), sqlConnection1)
            Dim sqlDataReader As SqlDataReader = sqlCommand1.ExecuteReader


            ' The ordinals follow the select list: 1 is `inscripcion_id`, 10 is `monto`, 11 and 12
            ' are the start and due dates, 15 is `estatus_id`, 17 is `observaciones`, 19 is
            ' `concepto_id`, 20 is `fecha_pago` and 21 is `documento_pago`. Reordering or
            ' inserting columns in the query shifts these indexes. If there is no row the controls
            ' stay unchanged, and if there are several rows the last one read wins.
            Do While sqlDataReader.Read

                Me.ListaAlumnos.Value = IIf(IsDBNull(sqlDataReader.Item(1)), Nothing, sqlDataReader.Item(1))
                Me.ListaConceptos.Value = IIf(IsDBNull(sqlDataReader.Item(19)), Nothing, sqlDataReader.Item(19))
                Me.txtMonto.Value = IIf(IsDBNull(sqlDataReader.Item(10)), Nothing, sqlDataReader.Item(10))
                Me.txtFechaInicio.Value = IIf(IsDBNull(sqlDataReader.Item(11)), Nothing, sqlDataReader.Item(11))
                Me.txtFechaFin.Value = IIf(IsDBNull(sqlDataReader.Item(12)), Nothing, sqlDataReader.Item(12))
                Me.ListaEstatus.Value = IIf(IsDBNull(sqlDataReader.Item(15)), Nothing, sqlDataReader.Item(15))
                Me.txtObservaciones.Text = IIf(IsDBNull(sqlDataReader.Item(17)), Nothing, sqlDataReader.Item(17))
                Me.txtFechaPago.Value = IIf(IsDBNull(sqlDataReader.Item(20)), Nothing, sqlDataReader.Item(20))
                Me.txtDocumentoPago.Text = IIf(IsDBNull(sqlDataReader.Item(21)), Nothing, sqlDataReader.Item(21))

            Loop
            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts for the whole form: F2 saves, F3 to F5 open the student, family and group
    ''' searches, Escape closes the form, and Enter moves focus like Tab.
    ''' </summary>
    Private Sub frmCuentaPorCobrarAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Try

            If e.KeyCode = Keys.F2 Then
                ' `PerformClick` runs through the button's own `Click` handler, so shortcuts
                ' follow the same validation and flow as mouse clicks. When a button is disabled,
                ' as the search buttons are in edit mode, `PerformClick` does nothing.
                btnGuardar.PerformClick()
            End If

            If e.KeyCode = Keys.F3 Then
                btnBuscarAlumno.PerformClick()
            End If

            If e.KeyCode = Keys.F4 Then
                btnBuscarFamilia.PerformClick()
            End If

            If e.KeyCode = Keys.F5 Then
                btnBuscarGrupo.PerformClick()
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
    ''' Fills the lookup tables before any value is assigned, so the lists can match the ids set
    ''' afterwards. It then applies the defaults and finally the mode-specific setup.
    ''' </summary>
    Private Sub frmCuentaPorCobrarAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Me.Vw_Consulta_Alumnos_InscripcionesTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Alumnos_Inscripciones)
            Me.ConceptosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Conceptos)
            Me.EstatusTableAdapter.FillByPC(Me.SoporteDS.Estatus)
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)
            Me.Documentos_ValidosTableAdapter.FillBySoloActivos(Me.CobrosDS.Documentos_Validos)

            ' Start and end dates default to now and installments to 1. The amount starts empty,
            ' which the amount check rejects until the user enters one.
            Me.txtMonto.Value = Nothing
            Me.txtFechaInicio.Value = Date.Now
            Me.txtFechaFin.Value = Date.Now
            Me.txtCantidadCuotas.Value = 1

            If lblAccion.Text = "AGREGAR" Then

                ' The caller passes the inscription id in the form's `Tag`. `CInt` yields 0 when
                ' `Tag` is `Nothing` and throws when `Tag` is not numeric, and the `Catch` reports
                ' that error.
                Me.ListaAlumnos.Value = CInt(Me.Tag)
                ' New charges always start with status "PP", and the user cannot change it. The
                ' payment date and document stay disabled because a new charge is saved without
                ' them.
                Me.ListaEstatus.Value = "PP"
                Me.ListaEstatus.Enabled = False
                Me.txtFechaPago.Enabled = False
                Me.txtDocumentoPago.Enabled = False

            ElseIf lblAccion.Text = "MODIFICAR" Then

                ' In edit mode the concept, installment count, target searches and cycle are
                ' locked, leaving the amount, dates, observations and status editable. Status is
                ' enabled only after `CargarDatos` so that the loaded value is in place first.
                Me.ListaConceptos.Enabled = False
                Me.txtCantidadCuotas.Enabled = False
                Me.btnBuscarAlumno.Enabled = False
                Me.btnBuscarFamilia.Enabled = False
                Me.btnBuscarGrupo.Enabled = False
                Me.ListaCiclos.Enabled = False
                Me.txtFechaPago.Enabled = False
                Me.txtDocumentoPago.Enabled = False
                CargarDatos()
                ListaEstatus.Enabled = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Both branches validate first, open the shared connection if needed, run a stored procedure
    ''' with typed parameters, close the connection, confirm with a message and close the form. If
    ''' anything throws, the message is shown and the form stays open with its input, so the user
    ''' can correct it and save again.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        Try

            If lblAccion.Text = "AGREGAR" Then

                If f_valida_ingreso() = False Then
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If


                Dim sqlCommand1 As New SqlCommand
                sqlCommand1.Connection = sqlConnection1
                sqlCommand1.CommandText = ("sp_alumnos_plan_pago_inserta")
                sqlCommand1.CommandType = CommandType.StoredProcedure
                sqlCommand1.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)

                sqlCommand1.Parameters.Add("@concepto_id", SqlDbType.Int)
                sqlCommand1.Parameters.Add("@monto", SqlDbType.Decimal)
                sqlCommand1.Parameters.Add("@fecha_inicio", SqlDbType.DateTime)
                sqlCommand1.Parameters.Add("@fecha_vencimiento", SqlDbType.DateTime)
                sqlCommand1.Parameters.Add("@observaciones", SqlDbType.NVarChar)
                sqlCommand1.Parameters.Add("@usuario_id", SqlDbType.Int)
                sqlCommand1.Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                sqlCommand1.Parameters.Add("@ciclo_id", SqlDbType.SmallInt)
                sqlCommand1.Parameters.Add("@grupo_id", SqlDbType.Int)
                sqlCommand1.Parameters.Add("@familia_id", SqlDbType.Int)
                sqlCommand1.Parameters.Add("@cantidad_cuotas", SqlDbType.Int)

                ' Group and family ids come from the `Tag` of their text boxes, because the `Text`
                ' holds only the displayed description or code. The student id comes from
                ' `ListaAlumnos.Value`, and status and user come from the status list and
                ' `moduloGlobal.appUserCod`.
                sqlCommand1.Parameters("@inscripcion_id").Value = Me.ListaAlumnos.Value
                sqlCommand1.Parameters("@concepto_id").Value = Me.ListaConceptos.Value
                sqlCommand1.Parameters("@monto").Value = Me.txtMonto.Value
                sqlCommand1.Parameters("@fecha_inicio").Value = Me.txtFechaInicio.Value
                sqlCommand1.Parameters("@fecha_vencimiento").Value = Me.txtFechaFin.Value
                sqlCommand1.Parameters("@observaciones").Value = Me.txtObservaciones.Text
                sqlCommand1.Parameters("@usuario_id").Value = moduloGlobal.appUserCod
                sqlCommand1.Parameters("@estatus_id").Value = Me.ListaEstatus.Value
                sqlCommand1.Parameters("@ciclo_id").Value = Me.ListaCiclos.Value
                sqlCommand1.Parameters("@grupo_id").Value = Me.txtGrupoId.Tag
                sqlCommand1.Parameters("@familia_id").Value = Me.txtCodFamilia.Tag
                ' The installment count goes to the procedure, so a value of 3 asks the procedure
                ' to produce the installments from a single call.
                sqlCommand1.Parameters("@cantidad_cuotas").Value = Me.txtCantidadCuotas.Value

                sqlCommand1.ExecuteNonQuery()
                sqlConnection1.Close()

                MsgBox("Se ha realizado el proceso de actualización", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()

            ElseIf lblAccion.Text = "MODIFICAR" Then

                If f_valida_ingreso() = False Then
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                Dim sqlCommand2 As New SqlCommand
                sqlCommand2.Connection = sqlConnection1
                sqlCommand2.CommandText = ("sp_alumnos_plan_pago_actualiza")
                sqlCommand2.CommandType = CommandType.StoredProcedure

                ' The update identifies the row with `Val(lblId.Text)`. Unlike `CInt` in
                ' `CargarDatos`, `Val` returns 0 for non-numeric text instead of throwing. Cycle,
                ' group, family and installment count are not sent because edit mode locks them.
                sqlCommand2.Parameters.Add("@cuenta_por_cobrar_id", SqlDbType.Decimal)
                sqlCommand2.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                sqlCommand2.Parameters.Add("@concepto_id", SqlDbType.Int)
                sqlCommand2.Parameters.Add("@monto", SqlDbType.Decimal)
                sqlCommand2.Parameters.Add("@fecha_inicio", SqlDbType.DateTime)
                sqlCommand2.Parameters.Add("@fecha_vencimiento", SqlDbType.DateTime)
                sqlCommand2.Parameters.Add("@observaciones", SqlDbType.NVarChar)
                sqlCommand2.Parameters.Add("@usuario_id", SqlDbType.Int)
                sqlCommand2.Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                sqlCommand2.Parameters.Add("@fecha_pago", SqlDbType.DateTime)
                sqlCommand2.Parameters.Add("@documento_pago", SqlDbType.NVarChar, 50)

                sqlCommand2.Parameters("@cuenta_por_cobrar_id").Value = Val(lblId.Text)
                sqlCommand2.Parameters("@inscripcion_id").Value = Me.ListaAlumnos.Value
                sqlCommand2.Parameters("@concepto_id").Value = Me.ListaConceptos.Value
                sqlCommand2.Parameters("@monto").Value = Me.txtMonto.Value
                sqlCommand2.Parameters("@fecha_inicio").Value = Me.txtFechaInicio.Value
                sqlCommand2.Parameters("@fecha_vencimiento").Value = Me.txtFechaFin.Value
                sqlCommand2.Parameters("@observaciones").Value = Me.txtObservaciones.Text
                sqlCommand2.Parameters("@usuario_id").Value = moduloGlobal.appUserCod
                sqlCommand2.Parameters("@estatus_id").Value = Me.ListaEstatus.Value
                ' The payment date and document controls are disabled in edit mode, so these
                ' parameters send whatever `CargarDatos` loaded.
                sqlCommand2.Parameters("@fecha_pago").Value = Me.txtFechaPago.Value
                sqlCommand2.Parameters("@documento_pago").Value = Me.txtDocumentoPago.Text

                sqlCommand2.ExecuteNonQuery()
                sqlConnection1.Close()

                MsgBox("Se ha realizado el proceso de actualización", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears any group or family before opening the search, which keeps the student the only
    ''' target. The dialog returns the inscription id in its `Tag`. If the user cancels and `Tag` is
    ''' `Nothing`, the student stays unchanged but the group and family remain cleared.
    ''' </summary>
    Private Sub btnBuscarAlumno_Click(sender As Object, e As EventArgs) Handles btnBuscarAlumno.Click
        Try
            txtGrupoId.Tag = Nothing
            txtGrupoId.Text = Nothing
            txtCodFamilia.Text = Nothing
            txtCodFamilia.Tag = Nothing
            ' `Using` disposes the dialog even on the early `Exit Sub`, and the selection is read
            ' from `Tag` before disposal.
            Using frmConsultaInscripciones As New frmConsultaInscripciones
            frmConsultaInscripciones.ShowDialog()

            If IsNothing(frmConsultaInscripciones.Tag) Then
                Exit Sub

            Else
                Me.ListaAlumnos.Value = frmConsultaInscripciones.Tag
            End If
            End Using

            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the student and group, then stores the chosen family id in `txtCodFamilia.Tag`. After
    ''' that it looks up the family's `codigo_alterno` to show in the text box. Save sends the
    ''' `Tag`, while validation reads the `Text`.
    ''' </summary>
    Private Sub btnBuscarFamilia_Click(sender As Object, e As EventArgs) Handles btnBuscarFamilia.Click
        Try

            txtGrupoId.Tag = Nothing
            txtGrupoId.Text = Nothing
            ListaAlumnos.Value = Nothing

            Using frmConsultaFamilias As New frmConsultaFamilias
            frmConsultaFamilias.ShowDialog()

            If IsNothing(frmConsultaFamilias.Tag) Then
                Exit Sub
            End If

            Me.txtCodFamilia.Tag = frmConsultaFamilias.Tag
            End Using

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim cmComando As New SqlCommand
            Dim result As String = Nothing

            ' The query uses a parameter built from the id just stored in `Tag`, so it runs only
            ' after the dialog returned a selection.
            cmComando.CommandText = "SELECT codigo_alterno FROM Familias WHERE familia_id = @familia_id"
            cmComando.Parameters.AddWithValue("@familia_id", Me.txtCodFamilia.Tag)
            cmComando.Connection = sqlConnection1
            cmComando.CommandType = CommandType.Text
            Me.txtCodFamilia.Text = IIf(IsDBNull(cmComando.ExecuteScalar.ToString), Nothing, cmComando.ExecuteScalar.ToString)

            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the family and student, shows the chosen group's `grupo_dsc` in the text box and
    ''' keeps the id in `Tag`. `Tag` is assigned only after the description lookup succeeds, so a
    ''' failed lookup leaves both the text and the id cleared.
    ''' </summary>
    Private Sub btnBuscarGrupo_Click(sender As Object, e As EventArgs) Handles btnBuscarGrupo.Click
        Try

            txtCodFamilia.Tag = Nothing
            txtCodFamilia.Text = Nothing
            ListaAlumnos.Value = Nothing

            Using infrmConsultaGrupo As New frmConsultaGrupos
            infrmConsultaGrupo.ShowDialog()

            If IsNothing(infrmConsultaGrupo.Tag) Then
                Exit Sub
            End If

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim cmComando As New SqlCommand
            Dim result As String = Nothing

            cmComando.CommandText = "SELECT grupo_dsc FROM Grupos WHERE grupo_id = @grupo_id"
            cmComando.Parameters.AddWithValue("@grupo_id", infrmConsultaGrupo.Tag)
            cmComando.Connection = sqlConnection1
            cmComando.CommandType = CommandType.Text
            Me.txtGrupoId.Text = cmComando.ExecuteScalar.ToString

            Me.txtGrupoId.Tag = infrmConsultaGrupo.Tag
            End Using

            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListaCiclos_ValueChanged(sender As Object, e As EventArgs) Handles ListaCiclos.ValueChanged
        If lblAccion.Text = "AGREGAR" Then

        End If
    End Sub

    Private Sub txtGrupoId_ValueChanged(sender As Object, e As EventArgs) Handles txtGrupoId.ValueChanged
        If lblAccion.Text = "AGREGAR" Then

        End If
    End Sub


    Private Sub txtCodFamilia_ValueChanged(sender As Object, e As EventArgs) Handles txtCodFamilia.ValueChanged
        If lblAccion.Text = "AGREGAR" Then

        End If
    End Sub

    Private Sub ListaAlumnos_ValueChanged(sender As Object, e As EventArgs) Handles ListaAlumnos.ValueChanged
        If lblAccion.Text = "AGREGAR" Then

        End If
    End Sub
End Class
