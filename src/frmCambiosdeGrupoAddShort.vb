' Adds or edits a group change for a student's enrolment, with the mode taken from lblAccion
' ("AGREGAR" or "MODIFICAR") and the record key from lblId. On load it fills the section and
' status lookups. In modify mode it then reads the change row and, through
' CargaDatosInscripciones, the enrolment and the student's name. In add mode two search dialogs
' supply the previous enrolment and the new group through each dialog's Tag, and saving calls a
' stored procedure. In modify mode saving runs two updates in one batch. Every query uses the
' single connection field, opening it only when it is closed.
Imports System.Data.SqlClient

Public Class frmCambiosdeGrupoAddShort
    ''' <summary>
    ''' Shared by all methods. Each opens it only if closed and closes it after its command, so the
    ''' connection is normally closed between user actions.
    ''' </summary>
    Private sqlConnection1 As New SqlConnection(My.MySettings.Default.garsazaCS)

    ''' <summary>
    ''' Reads the change row keyed by lblId. If several rows were read the last one would win. If
    ''' none is found, tInscripcion stays Nothing, which becomes 0 when passed as Double, so
    ''' enrolment 0 is queried.
    ''' </summary>
    Sub CargaDatos()
        Try
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            Dim sqlCommand1 As SqlCommand
            Dim dr1 As SqlDataReader
            Dim tInscripcion As Object = Nothing

            sqlCommand1 = New SqlCommand("select c.inscripcion_anterior_id, c.inscripcion_id, c.grupo_id, g.grupo_dsc, c.fecha_inicio, c.observaciones from Alumnos_Inscripciones_Cambios c inner join Grupos g on g.grupo_id = c.grupo_id where c.cambio_grupo_id = @cambio_grupo_id", sqlConnection1)
            sqlCommand1.Parameters.AddWithValue("@cambio_grupo_id", lblId.Text)
            dr1 = sqlCommand1.ExecuteReader()
            While dr1.Read()
                txtInscripcionAnterior.Value = dr1(0)
                tInscripcion = dr1(1)
                txtGrupo.Tag = dr1(2)
                txtGrupo.Text = dr1(3).ToString
                txtFechaInicio.Value = dr1(4)
                ' IIf evaluates both branches, but only the chosen one is assigned, so a null note
                ' shows as an empty string.
                txtObservaciones.Text = IIf(IsDBNull(dr1(5)), "", dr1(5))
            End While
            sqlConnection1.Close()

            ' The enrolment the change made gives the student, the section and the status.
            CargaDatosInscripciones(tInscripcion)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills student, section and status from one enrolment, then looks up the student's name using
    ''' the id just stored in txtAlumno.Tag. The second query depends on the first having run.
    ''' </summary>
    Sub CargaDatosInscripciones(ByVal tInscripcion As Double)
        Try
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            Dim sqlCommand2 As SqlCommand
            Dim dr2 As SqlDataReader

            sqlCommand2 = New SqlCommand("select alumno_id, grupo_id, seccion, observaciones, estatus_id, razon_inactivacion from Alumnos_Inscripciones where inscripcion_id = @inscripcion_id", sqlConnection1)
            sqlCommand2.Parameters.AddWithValue("@inscripcion_id", tInscripcion)
            dr2 = sqlCommand2.ExecuteReader()
            While dr2.Read()
                ' DBNull is turned into Nothing so the controls receive a .NET empty value rather
                ' than a database null.
                txtAlumno.Tag = IIf(IsDBNull(dr2(0)), Nothing, dr2(0))

                ListaSecciones.Value = IIf(IsDBNull(dr2(2)), Nothing, dr2(2))
                ListaEstatus.Value = IIf(IsDBNull(dr2(4)), Nothing, dr2(4))
            End While
            sqlConnection1.Close()

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            Dim sqlCommand1 As New SqlCommand
            Dim sqlValor As String = Nothing
            ' ISNULL keeps a missing part from nulling the whole name. A student with surnames but
            ' null given names shows the surnames followed by one space.
            sqlCommand1.CommandText = "SELECT isnull(alumno_apellidos,'') + ' ' + isnull(alumno_nombres,'') FROM Alumnos WHERE alumno_id = @alumno_id"
            sqlCommand1.Parameters.AddWithValue("@alumno_id", txtAlumno.Tag)
            sqlCommand1.Connection = sqlConnection1
            sqlCommand1.CommandType = CommandType.Text
            ' If no student matches, ExecuteScalar returns Nothing and ToString raises an error.
            ' The Catch shows that error and the name stays unchanged.
            txtAlumno.Text = sqlCommand1.ExecuteScalar.ToString
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmInscripcionesAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' F2 saves, F3 and F4 open the search dialogs, and Escape closes the form.
            If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()
            If e.KeyCode = Keys.F3 Then btnBuscarInscripcion.PerformClick()
            If e.KeyCode = Keys.F4 Then btnBuscarGrupos.PerformClick()
            If e.KeyCode = Keys.Escape Then Me.Close()
            If e.KeyCode = Keys.Return Then
                ' Enter is marked handled and replaced by a Tab, so it moves focus to the next
                ' control instead of acting on the current one.
                e.Handled = True
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmInscripcionesAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The lookup tables are filled before CargaDatos runs, so the section and status
            ' values it assigns can match a listed row.
            Me.Soporte_SeccionesTableAdapter.Fill(Me.SoporteDS.Soporte_Secciones)
            Me.EstatusTableAdapter.Fill(Me.SoporteDS.Estatus)

            If lblAccion.Text = "AGREGAR" Then
                ListaEstatus.Text = "ACTIVO(A)"
            ElseIf lblAccion.Text = "MODIFICAR" Then
                ' Disabling these buttons also disables F3 and F4, because PerformClick does
                ' nothing on a disabled button. An existing change cannot switch to another
                ' enrolment or reselect its group this way.
                btnBuscarInscripcion.Enabled = False 'clave key-down buscar inscripciones
                btnBuscarGrupos.Enabled = False 'clave key-down buscar grupos
                CargaDatos()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnBuscarAlumno_Click(sender As Object, e As EventArgs) Handles btnBuscarInscripcion.Click
        Try
            Dim c As New frmConsultaInscripciones
            c.ShowDialog()
            ' The search dialog returns the chosen enrolment id in its Tag. The id is displayed
            ' and then used to load the student, section and status.
            txtInscripcionAnterior.Value = c.Tag
            CargaDatosInscripciones(c.Tag)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            ' Add mode checks, in order: a previous enrolment, a group, a section, and a status
            ' other than "IN". The first failure shows a message and stops the save.
            If lblAccion.Text = "AGREGAR" Then
                If Len(txtInscripcionAnterior.Text) = 0 Then
                    MsgBox("Debe seleccionar una inscripción anterior", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If
                If Len(txtGrupo.Value) = 0 Then
                    MsgBox("Debe asignar un Grupo", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If
                If IsNothing(ListaSecciones.Value) Then
                    MsgBox("Debe asignar una Sección", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If
                If ListaEstatus.Value = "IN" Then
                    MsgBox("La inscripción esta inactiva", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

                Dim sqlCommand1 As New SqlCommand
                sqlCommand1.Connection = sqlConnection1
                sqlCommand1.CommandText = "sp_alumno_inscripcion_cambio_inserta"
                sqlCommand1.CommandType = CommandType.StoredProcedure

                ' The parameters are typed explicitly, so values are converted to these SQL types.
                ' The note is limited to 250 characters.
                sqlCommand1.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                sqlCommand1.Parameters.Add("@grupo_nuevo_id", SqlDbType.Int)
                sqlCommand1.Parameters.Add("@fecha_inicio", SqlDbType.Date)
                sqlCommand1.Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)

                sqlCommand1.Parameters("@inscripcion_id").Value = txtInscripcionAnterior.Value
                sqlCommand1.Parameters("@grupo_nuevo_id").Value = txtGrupo.Tag
                sqlCommand1.Parameters("@fecha_inicio").Value = txtFechaInicio.Value
                sqlCommand1.Parameters("@observaciones").Value = txtObservaciones.Text

                sqlCommand1.ExecuteNonQuery()
                sqlConnection1.Close()

                ' The form closes only after the success message, so a failed call leaves the
                ' entered data in place.
                MsgBox("Se ha agregado el registro", MsgBoxStyle.Information, "ALTA DE REGISTROS") : Me.Close()
            ElseIf lblAccion.Text = "MODIFICAR" Then
                ' Modify mode does not recheck the enrolment or its status, since those fields are
                ' loaded from the existing record.
                If Len(txtGrupo.Value) = 0 Then
                    MsgBox("Debe asignar un Grupo", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If
                If IsNothing(ListaSecciones.Value) Then
                    MsgBox("Debe asignar una Sección", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

                ' The change keeps the group; the enrolment it made keeps the group and the section.
                Dim sqlCommand1 As New SqlCommand
                sqlCommand1.Connection = sqlConnection1
                ' The second statement finds the enrolment through the change row. Only
                ' cambio_grupo_id is needed, and both tables receive the same group id.
                sqlCommand1.CommandText = "update Alumnos_Inscripciones_Cambios set grupo_id = @grupo_id where cambio_grupo_id = @cambio_grupo_id; " &
                    "update Alumnos_Inscripciones set grupo_id = @grupo_id, seccion = @seccion where inscripcion_id = (select inscripcion_id from Alumnos_Inscripciones_Cambios where cambio_grupo_id = @cambio_grupo_id)"
                sqlCommand1.CommandType = CommandType.Text
                sqlCommand1.Parameters.AddWithValue("@grupo_id", txtGrupo.Tag)
                sqlCommand1.Parameters.AddWithValue("@seccion", ListaSecciones.Value)
                sqlCommand1.Parameters.AddWithValue("@cambio_grupo_id", lblId.Text)
                sqlCommand1.ExecuteNonQuery()
                sqlConnection1.Close()

                MsgBox("Se ha actualizado el registro", MsgBoxStyle.Information, "ACTUALIZACIÓN DE REGISTROS") : Me.Close()
            End If
        Catch ex As Exception
            ' Closing here after a failure lets the next action reopen the connection through its
            ' closed-state check.
            If sqlConnection1.State = ConnectionState.Open Then sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnBuscarGrupos_Click(sender As Object, e As EventArgs) Handles btnBuscarGrupos.Click
        Try
            Dim s As New frmConsultaGrupos
            ' The group dialog returns the chosen group id in its Tag, and the group's description
            ' is then looked up for display.
            s.ShowDialog()

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            Dim sqlCommand1 As New SqlCommand
            Dim sqlValor As String = Nothing
            sqlCommand1.CommandText = "SELECT grupo_dsc FROM Grupos WHERE grupo_id = @grupo_id"
            sqlCommand1.Parameters.AddWithValue("@grupo_id", s.Tag)
            sqlCommand1.Connection = sqlConnection1
            sqlCommand1.CommandType = CommandType.Text
            txtGrupo.Text = sqlCommand1.ExecuteScalar.ToString
            ' The Tag is set only after the lookup succeeds. If no group matches, ToString raises
            ' an error first, and the previously chosen group id is kept.
            txtGrupo.Tag = s.Tag
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
