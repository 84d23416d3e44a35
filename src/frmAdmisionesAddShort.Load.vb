' Fills a form for adding or editing an admission record, which moves through four steps shown as
' tabs. On load, it fills the group list for the active cycle and the publicity-source list. In
' "MODIFICAR" mode, it then reads one Alumnos_Admisiones row by the id in lblId into the controls.
' Each of the last three tabs is enabled only once the earlier step has recorded its key data.
' Keyboard shortcuts let F2 save, Escape close, and Enter move focus forward.
Imports System.Data.SqlClient
Partial Public Class frmAdmisionesAddShort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the admission whose id is in lblId into the controls, and enables or disables tabs 1
    ''' to 3 by how far the record has progressed; any error, including a non-numeric lblId, is
    ''' shown in a message box.
    ''' </summary>
    Sub CargaDatos()
        Try
            ' The connection is shared with the form, so it is opened only if it is closed and is
            ' closed again in Finally whether the read succeeds or fails.
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            ' Every lector.Item index below depends on the column order of this SELECT, so a
            ' column added or moved here must be matched in each index. The id is converted with
            ' CInt before being joined into the text, so a non-integer label throws before any
            ' query runs.
            Dim cmd As New SqlCommand("select admision_id, fecha_inicio, paso_1_padre_nombre, paso_1_padre_dpi, paso_1_padre_email, paso_1_padre_telefono, paso_1_madre_nombre, paso_1_madre_dpi, paso_1_madre_email, paso_1_madre_telefono, paso_1_encargado_nombre, paso_1_encargado_dpi, paso_1_encargado_email, paso_1_encargado_telefono, paso_1_alumno_nombre, paso_1_alumno_fecha_nac, paso_1_alumno_grado, paso_1_alumno_colegio, paso_1_como_se_entero, paso_1_otros_comentarios, paso_1_fecha_asignada_reunion, paso_1_forma_reunion, paso_2_observaciones_reunion, paso_2_cuotas, paso_2_hoja_solicitud, paso_2_formulario_desarrollo, paso_2_formulario_referencias, paso_2_formulario_desarrollo_2, paso_2_formulario_referencias_2, paso_2_hoja_solicitud_llena, paso_2_certificado_nac, paso_2_numero_recibo, paso_2_monto_recibo, paso_2_fecha_recibo, paso_2_fecha_examen, paso_2_notas, paso_3_resultados_pruebas, paso_3_dpi_padre, paso_3_dpi_madre, paso_3_dpi_encargado, paso_3_certificado_nac, paso_3_certificado_med, paso_3_informe_califica, paso_3_solvencia_colegio, paso_3_fotografia, paso_3_informe_conducta, paso_3_observaciones, paso_4_aceptado, paso_4_fecha_entrevista, paso_4_persona_atendera, paso_4_observaciones, paso_1_tiene_hermanos, paso_3_carta_aceptacion from Alumnos_Admisiones where admision_id = " & CInt(lblId.Text), sqlConnection1)
            Dim lector As SqlDataReader

            lector = cmd.ExecuteReader

            ' If no row matches, the loop body never runs and the controls keep their current
            ' values; if several rows matched, the last one read would win.
            While lector.Read

                ' A database NULL becomes Nothing. IIf evaluates both branches before choosing, so
                ' the column is read twice.
                txtFechaInicio.Value = IIf(IsDBNull(lector.Item(1)), Nothing, lector.Item(1))
                txtNombrePadre.Text = IIf(IsDBNull(lector.Item(2)), Nothing, lector.Item(2))
                txtDPIPadre.Text = IIf(IsDBNull(lector.Item(3)), Nothing, lector.Item(3))
                txtEmailPadre.Text = IIf(IsDBNull(lector.Item(4)), Nothing, lector.Item(4))
                txtTelefonoPadre.Text = IIf(IsDBNull(lector.Item(5)), Nothing, lector.Item(5))
                txtNombreMadre.Text = IIf(IsDBNull(lector.Item(6)), Nothing, lector.Item(6))
                txtDPIMadre.Text = IIf(IsDBNull(lector.Item(7)), Nothing, lector.Item(7))
                txtEmailMadre.Text = IIf(IsDBNull(lector.Item(8)), Nothing, lector.Item(8))
                txtTelefonoMadre.Text = IIf(IsDBNull(lector.Item(9)), Nothing, lector.Item(9))
                txtNombreEncargado.Text = IIf(IsDBNull(lector.Item(10)), Nothing, lector.Item(10))
                txtDPIEncargado.Text = IIf(IsDBNull(lector.Item(11)), Nothing, lector.Item(11))
                txtEmailEncargado.Text = IIf(IsDBNull(lector.Item(12)), Nothing, lector.Item(12))
                txtTelefonoEncargado.Text = IIf(IsDBNull(lector.Item(13)), Nothing, lector.Item(13))
                txtNombreAlumno.Text = IIf(IsDBNull(lector.Item(14)), Nothing, lector.Item(14))
                txtFechaNac.Value = IIf(IsDBNull(lector.Item(15)), Nothing, lector.Item(15))
                ListaGrupos.Value = IIf(IsDBNull(lector.Item(16)), Nothing, lector.Item(16))
                txtColegioProsedencia.Text = IIf(IsDBNull(lector.Item(17)), Nothing, lector.Item(17))
                ListaMedios.Value = IIf(IsDBNull(lector.Item(18)), Nothing, lector.Item(18))
                txtOtrosComentarios.Text = IIf(IsDBNull(lector.Item(19)), Nothing, lector.Item(19))
                txtFechaAsignadaPaso1.Value = IIf(IsDBNull(lector.Item(20)), Nothing, lector.Item(20))
                ListaFormaReunionPaso1.Value = IIf(IsDBNull(lector.Item(21)), Nothing, lector.Item(21))
                ' Step 2 (tab 1) opens only after a meeting date has been assigned in step 1.
                If IsNothing(txtFechaAsignadaPaso1.Value) Then
                    UltraTabControl1.Tabs(1).Enabled = False
                Else
                    UltraTabControl1.Tabs(1).Enabled = True
                End If
                ' Columns 51 and 52 are read out of order because checkCartaAceptacion must
                ' already hold its value when the tab-3 check below runs. Assigning Nothing to a
                ' Boolean Checked gives False, so a NULL flag shows unchecked.
                checkHermanos.Checked = IIf(IsDBNull(lector.Item(51)), Nothing, lector.Item(51))
                checkCartaAceptacion.Checked = IIf(IsDBNull(lector.Item(52)), Nothing, lector.Item(52))

                txtObservacionesReunionPaso2.Text = IIf(IsDBNull(lector.Item(22)), Nothing, lector.Item(22))
                txtFechaCuotas.Value = IIf(IsDBNull(lector.Item(23)), Nothing, lector.Item(23))
                txtFechaHojaSolicitudIngreso.Value = IIf(IsDBNull(lector.Item(24)), Nothing, lector.Item(24))
                checkFormularioDesarollo.Checked = IIf(IsDBNull(lector.Item(25)), Nothing, lector.Item(25))
                checkFormularioReferencias.Checked = IIf(IsDBNull(lector.Item(26)), Nothing, lector.Item(26))
                checkFormularioDesarollo2.Checked = IIf(IsDBNull(lector.Item(27)), Nothing, lector.Item(27))
                checkFormularioReferencias2.Checked = IIf(IsDBNull(lector.Item(28)), Nothing, lector.Item(28))
                txtFechaHojaSolicitudLlena.Value = IIf(IsDBNull(lector.Item(29)), Nothing, lector.Item(29))
                txtFechaCertificadoNac.Value = IIf(IsDBNull(lector.Item(30)), Nothing, lector.Item(30))
                txtNoRecibo.Value = IIf(IsDBNull(lector.Item(31)), Nothing, lector.Item(31))
                txtMonto.Value = IIf(IsDBNull(lector.Item(32)), Nothing, lector.Item(32))
                txtFechaPago.Value = IIf(IsDBNull(lector.Item(33)), Nothing, lector.Item(33))
                txtFechaExamenAdmision.Value = IIf(IsDBNull(lector.Item(34)), Nothing, lector.Item(34))
                ' Step 3 (tab 2) opens only once an admission exam date exists.
                If IsNothing(txtFechaExamenAdmision.Value) Then
                    UltraTabControl1.Tabs(2).Enabled = False
                Else
                    UltraTabControl1.Tabs(2).Enabled = True
                End If

                txtNotasPaso2.Text = IIf(IsDBNull(lector.Item(35)), Nothing, lector.Item(35))
                txtResultadosPruebas.Text = IIf(IsDBNull(lector.Item(36)), Nothing, lector.Item(36))
                checkDPIPadre.Checked = IIf(IsDBNull(lector.Item(37)), Nothing, lector.Item(37))
                checkDPIMadre.Checked = IIf(IsDBNull(lector.Item(38)), Nothing, lector.Item(38))
                checkDPIEncargado.Checked = IIf(IsDBNull(lector.Item(39)), Nothing, lector.Item(39))
                checkCertificadoNac.Checked = IIf(IsDBNull(lector.Item(40)), Nothing, lector.Item(40))
                checkCertificadoMedico.Checked = IIf(IsDBNull(lector.Item(41)), Nothing, lector.Item(41))
                checkInformeCalificaciones.Checked = IIf(IsDBNull(lector.Item(42)), Nothing, lector.Item(42))
                checkSolvenciaColegioAnterior.Checked = IIf(IsDBNull(lector.Item(43)), Nothing, lector.Item(43))
                checkFotografiaReciente.Checked = IIf(IsDBNull(lector.Item(44)), Nothing, lector.Item(44))
                checkInformeConductaColegioAnterior.Checked = IIf(IsDBNull(lector.Item(45)), Nothing, lector.Item(45))
                txtNotasPaso3.Text = IIf(IsDBNull(lector.Item(46)), Nothing, lector.Item(46))
                ' Step 4 (tab 3) opens only when all ten document boxes are checked, including the
                ' acceptance letter read earlier. For example, nine checked and
                ' checkFotografiaReciente unchecked leaves the tab disabled.
                If (checkDPIPadre.Checked And checkDPIMadre.Checked And checkDPIEncargado.Checked And checkCertificadoNac.Checked And checkCertificadoMedico.Checked And checkInformeCalificaciones.Checked And checkSolvenciaColegioAnterior.Checked And checkFotografiaReciente.Checked And checkInformeConductaColegioAnterior.Checked And checkCartaAceptacion.Checked) Then
                    UltraTabControl1.Tabs(3).Enabled = True
                Else
                    UltraTabControl1.Tabs(3).Enabled = False
                End If

                checkAceptado.Checked = IIf(IsDBNull(lector.Item(47)), Nothing, lector.Item(47))
                txtFechaEntrevista.Value = IIf(IsDBNull(lector.Item(48)), Nothing, lector.Item(48))
                txtPersonaAtendera.Text = IIf(IsDBNull(lector.Item(49)), Nothing, lector.Item(49))
                txtNotasPaso4.Text = IIf(IsDBNull(lector.Item(50)), Nothing, lector.Item(50))

            End While
            ' This Close and the one in Finally both run on success; closing an already closed
            ' SqlConnection does nothing more.
            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Handles keys at form level: F2 triggers the save button's Click handler, Escape closes the
    ''' form, and Enter is turned into Tab so data entry moves to the next control.
    ''' </summary>
    Private Sub frmAdmisionesAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If (e.KeyCode = Keys.F2) Then
                btnGuardar.PerformClick()
            End If
            If (e.KeyCode = Keys.Escape) Then
                Close()
            End If
            If (e.KeyCode = Keys.Enter) Then
                ' The integer 1 converts to True, which stops the Enter key from being processed
                ' further before the Tab keystroke is sent.
                e.Handled = 1
                ' SendWait blocks until the simulated Tab has been processed, so focus has already
                ' moved when this handler returns.
                SendKeys.SendWait("{TAB}")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The lookup tables are filled before any record is loaded, so the combo values set by
    ''' CargaDatos have list rows to match.
    ''' </summary>
    Private Sub frmAdmisionesAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' The group list holds only groups from the cycle in g_ciclo_activo.
            Vw_Consulta_GruposTableAdapter.FillByCiclo(ConsultasDS.Vw_Consulta_Grupos, g_ciclo_activo)
            Medios_PublicitariosTableAdapter.Fill(ConfiguracionGeneralDS.Medios_Publicitarios)

            ' lblAccion chooses the mode: "AGREGAR" starts a blank record with today's dates and
            ' no meeting date, while "MODIFICAR" loads the stored record. Any other text leaves
            ' the controls as the designer set them.
            If lblAccion.Text = "AGREGAR" Then
                ' Clearing the assigned meeting date leaves the field empty, since a new record
                ' has no meeting scheduled yet.
                txtFechaAsignadaPaso1.Value = Nothing
                txtFechaInicio.Value = Date.Now
                txtFechaNac.Value = Date.Now
            ElseIf lblAccion.Text = "MODIFICAR" Then
                ' CargaDatos runs only here, after both lookup fills, and it reads its id from
                ' lblId, which must already be set.
                CargaDatos()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
