' Saves an admission record from the form to SQL Server through stored procedures, choosing insert
' or update by the exact text shown in lblAccion. In add mode only the first-step fields go to
' sp_alumno_admision_inserta: contact data for the father, mother and guardian, the student's
' data, how the family heard, the meeting date and format, and the siblings flag. In modify mode
' those same fields, the record id read from lblId, and the step 2 to step 4 fields go to
' sp_alumno_admision_actualiza. Both paths open the form's shared sqlConnection1 if it is closed,
' run the command once, close the connection, confirm to the user and close the form. On any
' exception the connection is closed if open and the message is shown, while the form stays open.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class frmAdmisionesAddShort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the save button. If lblAccion holds neither "AGREGAR" nor "MODIFICAR", neither
    ''' branch runs, so nothing is saved and no message appears.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' One Try covers both branches, so a failure in opening, in building parameters or in
        ' executing the command ends in the same Catch.
        Try
            ' Add mode sends only the first-step data, because the later steps are sent only by
            ' the update procedure below.
            If lblAccion.Text = "AGREGAR" Then
                ' sqlConnection1 is a form-level field that may still be open from other code;
                ' Open is called only when the state is Closed, because opening an already open
                ' SqlConnection throws.
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                ' A new command is built on each click, so parameters never pile up across
                ' repeated saves. The stored procedure binds them by name, so each name must match
                ' the procedure's parameter list exactly.
                Dim objComando As New SqlCommand
                objComando.Connection = sqlConnection1
                objComando.CommandText = "sp_alumno_admision_inserta"
                objComando.CommandType = CommandType.StoredProcedure

                ' Every parameter is declared with its SQL type first and given a value afterwards
                ' by name lookup. For the NVarChar parameters with an explicit size, longer text
                ' is cut to that size when sent; for example, a 60-character email becomes 50
                ' characters.
                objComando.Parameters.Add("@fecha_inicio", SqlDbType.DateTime)

                objComando.Parameters.Add("@paso_1_padre_nombre", SqlDbType.NVarChar, 75)
                objComando.Parameters.Add("@paso_1_padre_dpi", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_padre_email", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_padre_telefono", SqlDbType.NVarChar, 50)

                objComando.Parameters.Add("@paso_1_madre_nombre", SqlDbType.NVarChar, 75)
                objComando.Parameters.Add("@paso_1_madre_dpi", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_madre_email", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_madre_telefono", SqlDbType.NVarChar, 50)

                objComando.Parameters.Add("@paso_1_encargado_nombre", SqlDbType.NVarChar, 75)
                objComando.Parameters.Add("@paso_1_encargado_dpi", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_encargado_email", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_encargado_telefono", SqlDbType.NVarChar, 50)

                objComando.Parameters.Add("@paso_1_alumno_nombre", SqlDbType.NVarChar, 75)
                objComando.Parameters.Add("@paso_1_alumno_fecha_nac", SqlDbType.DateTime)
                objComando.Parameters.Add("@paso_1_alumno_grado", SqlDbType.Int)
                objComando.Parameters.Add("@paso_1_alumno_colegio", SqlDbType.NVarChar, 50)

                ' How the family heard is sent as SmallInt, so the selected value of ListaMedios
                ' must convert to a small integer when the command runs.
                objComando.Parameters.Add("@paso_1_como_se_entero", SqlDbType.SmallInt)
                objComando.Parameters.Add("@paso_1_otros_comentarios", SqlDbType.NVarChar, 250)

                objComando.Parameters.Add("@paso_1_fecha_asignada_reunion", SqlDbType.DateTime)
                ' The meeting format is a single Char, so the value chosen in
                ' ListaFormaReunionPaso1 is expected to be a one-character code.
                objComando.Parameters.Add("@paso_1_forma_reunion", SqlDbType.Char, 1)
                objComando.Parameters.Add("@paso_1_tiene_hermanos", SqlDbType.Bit)

                ' Date values come from the controls' Value property and are passed as they are.
                ' If a Value is Nothing, SqlClient treats the parameter as not supplied rather
                ' than as DBNull, so the procedure's default is used or an error is raised.
                objComando.Parameters("@fecha_inicio").Value = txtFechaInicio.Value

                ' Text boxes send .Text, so an empty box reaches the procedure as an empty string,
                ' not as NULL.
                objComando.Parameters("@paso_1_padre_nombre").Value = txtNombrePadre.Text
                objComando.Parameters("@paso_1_padre_dpi").Value = txtDPIPadre.Text
                objComando.Parameters("@paso_1_padre_email").Value = txtEmailPadre.Text
                objComando.Parameters("@paso_1_padre_telefono").Value = txtTelefonoPadre.Text

                objComando.Parameters("@paso_1_madre_nombre").Value = txtNombreMadre.Text
                objComando.Parameters("@paso_1_madre_dpi").Value = txtDPIMadre.Text
                objComando.Parameters("@paso_1_madre_email").Value = txtEmailMadre.Text
                objComando.Parameters("@paso_1_madre_telefono").Value = txtTelefonoMadre.Text

                objComando.Parameters("@paso_1_encargado_nombre").Value = txtNombreEncargado.Text
                objComando.Parameters("@paso_1_encargado_dpi").Value = txtDPIEncargado.Text
                objComando.Parameters("@paso_1_encargado_email").Value = txtEmailEncargado.Text
                objComando.Parameters("@paso_1_encargado_telefono").Value = txtTelefonoEncargado.Text

                objComando.Parameters("@paso_1_alumno_nombre").Value = txtNombreAlumno.Text
                objComando.Parameters("@paso_1_alumno_fecha_nac").Value = txtFechaNac.Value
                ' The grade comes from the list's Value and must convert to Int. A value that
                ' cannot convert fails only at ExecuteNonQuery, and that failure lands in the
                ' Catch.
                objComando.Parameters("@paso_1_alumno_grado").Value = ListaGrupos.Value
                objComando.Parameters("@paso_1_alumno_colegio").Value = txtColegioProsedencia.Text

                objComando.Parameters("@paso_1_como_se_entero").Value = ListaMedios.Value
                objComando.Parameters("@paso_1_otros_comentarios").Value = txtOtrosComentarios.Text

                objComando.Parameters("@paso_1_fecha_asignada_reunion").Value = txtFechaAsignadaPaso1.Value
                objComando.Parameters("@paso_1_forma_reunion").Value = ListaFormaReunionPaso1.Value
                ' The checkbox's Boolean maps directly onto the Bit parameter: True is 1 and False
                ' is 0.
                objComando.Parameters("@paso_1_tiene_hermanos").Value = checkHermanos.Checked

                ' The affected-row count is ignored. Any server error thrown here skips the close,
                ' the message and the form close below, and goes to the Catch.
                objComando.ExecuteNonQuery()
                ' The connection is closed before the modal MsgBox, so it is not held open while
                ' the user reads the confirmation. The form closes only after the box is
                ' dismissed.
                sqlConnection1.Close()
                MsgBox("Se ha agregado el registro", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()
            ElseIf lblAccion.Text = "MODIFICAR" Then
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                Dim objComando As New SqlCommand
                objComando.Connection = sqlConnection1
                objComando.CommandText = "sp_alumno_admision_actualiza"
                objComando.CommandType = CommandType.StoredProcedure

                ' @admision_id selects which admission the update procedure changes. It is filled
                ' from lblId below.
                objComando.Parameters.Add("@admision_id", SqlDbType.Int)
                objComando.Parameters.Add("@fecha_inicio", SqlDbType.DateTime)

                objComando.Parameters.Add("@paso_1_padre_nombre", SqlDbType.NVarChar, 75)
                objComando.Parameters.Add("@paso_1_padre_dpi", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_padre_email", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_padre_telefono", SqlDbType.NVarChar, 50)

                objComando.Parameters.Add("@paso_1_madre_nombre", SqlDbType.NVarChar, 75)
                objComando.Parameters.Add("@paso_1_madre_dpi", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_madre_email", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_madre_telefono", SqlDbType.NVarChar, 50)

                objComando.Parameters.Add("@paso_1_encargado_nombre", SqlDbType.NVarChar, 75)
                objComando.Parameters.Add("@paso_1_encargado_dpi", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_encargado_email", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_1_encargado_telefono", SqlDbType.NVarChar, 50)

                objComando.Parameters.Add("@paso_1_alumno_nombre", SqlDbType.NVarChar, 75)
                objComando.Parameters.Add("@paso_1_alumno_fecha_nac", SqlDbType.DateTime)
                objComando.Parameters.Add("@paso_1_alumno_grado", SqlDbType.Int)
                objComando.Parameters.Add("@paso_1_alumno_colegio", SqlDbType.NVarChar, 50)

                objComando.Parameters.Add("@paso_1_como_se_entero", SqlDbType.SmallInt)
                objComando.Parameters.Add("@paso_1_otros_comentarios", SqlDbType.NVarChar, 250)

                objComando.Parameters.Add("@paso_1_fecha_asignada_reunion", SqlDbType.DateTime)
                objComando.Parameters.Add("@paso_1_forma_reunion", SqlDbType.Char, 1)
                objComando.Parameters.Add("@paso_1_tiene_hermanos", SqlDbType.Bit)

                ' Step 2 covers meeting notes, the dates paperwork was received, the form
                ' checkboxes and the payment receipt data.
                objComando.Parameters.Add("@paso_2_observaciones_reunion", SqlDbType.NVarChar, 250)
                objComando.Parameters.Add("@paso_2_cuotas", SqlDbType.DateTime)
                objComando.Parameters.Add("@paso_2_hoja_solicitud", SqlDbType.DateTime)
                objComando.Parameters.Add("@paso_2_formulario_desarrollo", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_2_formulario_referencias", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_2_formulario_desarrollo_2", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_2_formulario_referencias_2", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_2_hoja_solicitud_llena", SqlDbType.DateTime)
                objComando.Parameters.Add("@paso_2_certificado_nac", SqlDbType.DateTime)
                objComando.Parameters.Add("@paso_2_numero_recibo", SqlDbType.NVarChar, 50)
                ' The Decimal parameter is declared without precision or scale, so the amount is
                ' sent with whatever the value carries.
                objComando.Parameters.Add("@paso_2_monto_recibo", SqlDbType.[Decimal])
                objComando.Parameters.Add("@paso_2_fecha_recibo", SqlDbType.DateTime)
                objComando.Parameters.Add("@paso_2_fecha_examen", SqlDbType.DateTime)
                objComando.Parameters.Add("@paso_2_notas", SqlDbType.NVarChar, 250)
                ' The step 3 text fields allow 255 characters, unlike the 250 used for the step 2
                ' notes.
                objComando.Parameters.Add("@paso_3_resultados_pruebas", SqlDbType.NVarChar, 255)
                objComando.Parameters.Add("@paso_3_dpi_padre", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_3_dpi_madre", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_3_dpi_encargado", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_3_certificado_nac", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_3_certificado_med", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_3_informe_califica", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_3_solvencia_colegio", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_3_fotografia", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_3_informe_conducta", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_3_observaciones", SqlDbType.NVarChar, 255)
                objComando.Parameters.Add("@paso_3_carta_aceptacion", SqlDbType.Bit)
                ' Step 4 holds the acceptance flag, the interview date, the person who will
                ' attend, and notes.
                objComando.Parameters.Add("@paso_4_aceptado", SqlDbType.Bit)
                objComando.Parameters.Add("@paso_4_fecha_entrevista", SqlDbType.DateTime)
                objComando.Parameters.Add("@paso_4_persona_atendera", SqlDbType.NVarChar, 50)
                objComando.Parameters.Add("@paso_4_observaciones", SqlDbType.NVarChar, 255)

                ' Val reads the leading numeric part of the label text and returns a Double. For
                ' example, "15" gives 15, "15abc" gives 15, and "" gives 0, so an empty label
                ' sends id 0.
                objComando.Parameters("@admision_id").Value = Val(lblId.Text)
                objComando.Parameters("@fecha_inicio").Value = txtFechaInicio.Value

                objComando.Parameters("@paso_1_padre_nombre").Value = txtNombrePadre.Text
                objComando.Parameters("@paso_1_padre_dpi").Value = txtDPIPadre.Text
                objComando.Parameters("@paso_1_padre_email").Value = txtEmailPadre.Text
                objComando.Parameters("@paso_1_padre_telefono").Value = txtTelefonoPadre.Text

                objComando.Parameters("@paso_1_madre_nombre").Value = txtNombreMadre.Text
                objComando.Parameters("@paso_1_madre_dpi").Value = txtDPIMadre.Text
                objComando.Parameters("@paso_1_madre_email").Value = txtEmailMadre.Text
                objComando.Parameters("@paso_1_madre_telefono").Value = txtTelefonoMadre.Text

                objComando.Parameters("@paso_1_encargado_nombre").Value = txtNombreEncargado.Text
                objComando.Parameters("@paso_1_encargado_dpi").Value = txtDPIEncargado.Text
                objComando.Parameters("@paso_1_encargado_email").Value = txtEmailEncargado.Text
                objComando.Parameters("@paso_1_encargado_telefono").Value = txtTelefonoEncargado.Text

                objComando.Parameters("@paso_1_alumno_nombre").Value = txtNombreAlumno.Text
                objComando.Parameters("@paso_1_alumno_fecha_nac").Value = txtFechaNac.Value
                objComando.Parameters("@paso_1_alumno_grado").Value = ListaGrupos.Value
                objComando.Parameters("@paso_1_alumno_colegio").Value = txtColegioProsedencia.Text

                objComando.Parameters("@paso_1_como_se_entero").Value = ListaMedios.Value
                objComando.Parameters("@paso_1_otros_comentarios").Value = txtOtrosComentarios.Text

                objComando.Parameters("@paso_1_fecha_asignada_reunion").Value = txtFechaAsignadaPaso1.Value
                objComando.Parameters("@paso_1_forma_reunion").Value = ListaFormaReunionPaso1.Value
                objComando.Parameters("@paso_1_tiene_hermanos").Value = checkHermanos.Checked

                objComando.Parameters("@paso_2_observaciones_reunion").Value = txtObservacionesReunionPaso2.Text
                objComando.Parameters("@paso_2_cuotas").Value = txtFechaCuotas.Value
                objComando.Parameters("@paso_2_hoja_solicitud").Value = txtFechaHojaSolicitudIngreso.Value
                objComando.Parameters("@paso_2_formulario_desarrollo").Value = checkFormularioDesarollo.Checked
                objComando.Parameters("@paso_2_formulario_referencias").Value = checkFormularioReferencias.Checked
                objComando.Parameters("@paso_2_formulario_desarrollo_2").Value = checkFormularioDesarollo2.Checked
                objComando.Parameters("@paso_2_formulario_referencias_2").Value = checkFormularioReferencias2.Checked
                objComando.Parameters("@paso_2_hoja_solicitud_llena").Value = txtFechaHojaSolicitudLlena.Value
                objComando.Parameters("@paso_2_certificado_nac").Value = txtFechaCertificadoNac.Value
                ' The receipt number uses the control's Value rather than .Text, and that value is
                ' converted to NVarChar when sent.
                objComando.Parameters("@paso_2_numero_recibo").Value = txtNoRecibo.Value
                objComando.Parameters("@paso_2_monto_recibo").Value = txtMonto.Value
                objComando.Parameters("@paso_2_fecha_recibo").Value = txtFechaPago.Value
                objComando.Parameters("@paso_2_fecha_examen").Value = txtFechaExamenAdmision.Value
                objComando.Parameters("@paso_2_notas").Value = txtNotasPaso2.Text
                objComando.Parameters("@paso_3_resultados_pruebas").Value = txtResultadosPruebas.Text
                objComando.Parameters("@paso_3_dpi_padre").Value = checkDPIPadre.Checked
                objComando.Parameters("@paso_3_dpi_madre").Value = checkDPIMadre.Checked
                objComando.Parameters("@paso_3_dpi_encargado").Value = checkDPIEncargado.Checked
                objComando.Parameters("@paso_3_certificado_nac").Value = checkCertificadoNac.Checked
                objComando.Parameters("@paso_3_certificado_med").Value = checkCertificadoMedico.Checked
                objComando.Parameters("@paso_3_informe_califica").Value = checkInformeCalificaciones.Checked
                objComando.Parameters("@paso_3_solvencia_colegio").Value = checkSolvenciaColegioAnterior.Checked
                objComando.Parameters("@paso_3_fotografia").Value = checkFotografiaReciente.Checked
                objComando.Parameters("@paso_3_informe_conducta").Value = checkInformeConductaColegioAnterior.Checked
                objComando.Parameters("@paso_3_observaciones").Value = txtNotasPaso3.Text
                ' Values are assigned out of declaration order here; this is harmless because each
                ' parameter is looked up by name.
                objComando.Parameters("@paso_4_observaciones").Value = txtNotasPaso4.Text
                objComando.Parameters("@paso_4_aceptado").Value = checkAceptado.Checked
                objComando.Parameters("@paso_4_fecha_entrevista").Value = txtFechaEntrevista.Value
                objComando.Parameters("@paso_4_persona_atendera").Value = txtPersonaAtendera.Text
                ' The acceptance-letter flag is set last even though it is declared among the step
                ' 3 parameters, and it still binds correctly because binding is by name.
                objComando.Parameters("@paso_3_carta_aceptacion").Value = checkCartaAceptacion.Checked

                ' As in add mode, an exception here skips the close and confirmation and goes to
                ' the Catch.
                objComando.ExecuteNonQuery()
                sqlConnection1.Close()
                MsgBox("Se ha actualizado el registro", MsgBoxStyle.Information, "ACTUALIZACIÓN DE REGISTROS")
                Me.Close()
            End If
        Catch ex As Exception
            ' Closing only when the state is Open covers failures that happen before or during
            ' Open, where the connection is still Closed. The form is left open so the user can
            ' correct the data and save again.
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If
            ' Only the exception's message is shown, with no title or icon, and nothing is written
            ' to the database for that attempt.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Wired to the panel's Click event with an empty body, so clicking it does nothing.
    ''' </summary>
    Private Sub cPanelEntregaRequisitos_Click(sender As Object, e As EventArgs) Handles cPanelEntregaRequisitos.Click
    End Sub

    ''' <summary>
    ''' Wired to CheckedChanged with an empty body; the checkbox's state matters only when it is
    ''' read during save.
    ''' </summary>
    Private Sub checkInformeConductaColegioAnterior_CheckedChanged(sender As Object, e As EventArgs) Handles checkInformeConductaColegioAnterior.CheckedChanged
    End Sub

    ''' <summary>
    ''' Wired to tab changes with an empty body, so switching tabs loads and saves nothing.
    ''' </summary>
    Private Sub UltraTabControl1_SelectedTabChanged(sender As Object, e As SelectedTabChangedEventArgs) Handles UltraTabControl1.SelectedTabChanged

    End Sub

    Private Sub checkHermanos_CheckedChanged(sender As Object, e As EventArgs) Handles checkHermanos.CheckedChanged

    End Sub

End Class
