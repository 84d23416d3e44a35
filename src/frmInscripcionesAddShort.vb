' A Windows form for creating or editing one student's enrolment in a group. The text of lblAccion
' picks the mode: "AGREGAR" inserts a record, and "MODIFICAR" loads the record whose id is in
' lblId and then updates it. The student and group ids are kept in the Tag of txtAlumno and
' txtGrupo, while their Text shows the looked-up name or description. Those tags are filled either
' by CargaDatos from the stored enrolment or by the two search dialogs. Saving validates the
' fields, runs a count query as a guard, then calls a stored procedure, and an insert can chain a
' second procedure for the new id.
Imports System.Data.SqlClient
Public Class frmInscripcionesAddShort
    ''' <summary>
    ''' Form-level connection shared by every method; each one opens it only when State is Closed,
    ''' so reaching one method from another does not call Open twice.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    Sub CargaDatos()
        Try
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim myCommand As SqlCommand
            ' CInt throws on non-numeric lblId text, which lands in the Catch below;
            ' razon_inactivacion is selected but never assigned to a control.
            myCommand = New SqlCommand("select alumno_id, grupo_id, seccion, observaciones, estatus_id, razon_inactivacion from Alumnos_Inscripciones where inscripcion_id = " & CInt(lblId.Text), sqlConnection1)

            Dim myReader As SqlDataReader
            myReader = myCommand.ExecuteReader()

            ' Each row read overwrites the controls, so with several rows the last one wins; with
            ' no row the tags keep their previous values and the lookups below run with them.
            While myReader.Read()

                txtAlumno.Tag = IIf(IsDBNull(myReader(0)), Nothing, myReader(0))
                txtGrupo.Tag = IIf(IsDBNull(myReader(1)), Nothing, myReader(1))
                ListaSecciones.Value = IIf(IsDBNull(myReader(2)), Nothing, myReader(2))
                txtObservaciones.Text = IIf(IsDBNull(myReader(3)), Nothing, myReader(3))
                ListaEstatus.Value = IIf(IsDBNull(myReader(4)), Nothing, myReader(4))

            End While

            ' Closing the connection also closes the still-open reader; without this the next
            ' commands on the same connection would fail while a reader is open.
            sqlConnection1.Close()

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            Dim myCommand2 As New SqlCommand
            Dim stSQL2 As String = Nothing
            ' Builds "apellidos nombres" with NULL parts as empty strings; apellidos 'A' and
            ' nombres NULL gives 'A ' with a trailing space.
            myCommand2.CommandText = "SELECT isnull(alumno_apellidos,'') + ' ' + isnull(alumno_nombres,'') FROM Alumnos WHERE alumno_id = @alumno_id"
            myCommand2.Parameters.AddWithValue("@alumno_id", txtAlumno.Tag)
            myCommand2.Connection = sqlConnection1
            myCommand2.CommandType = CommandType.Text
            ' ExecuteScalar returns Nothing when no student matches, and calling ToString on it
            ' then throws into the Catch.
            txtAlumno.Text = myCommand2.ExecuteScalar.ToString

            Dim myCommand3 As New SqlCommand
            Dim stSQL3 As String = Nothing
            myCommand3.CommandText = "SELECT grupo_dsc FROM Grupos WHERE grupo_Id = @grupo_id"
            myCommand3.Parameters.AddWithValue("@grupo_id", txtGrupo.Tag)
            myCommand3.Connection = sqlConnection1
            myCommand3.CommandType = CommandType.Text
            txtGrupo.Text = myCommand3.ExecuteScalar.ToString

            sqlConnection1.Close()
        Catch ex As Exception
            sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' F2 saves, F3 opens the student search, Esc closes the form, and Enter is replaced by a Tab
    ''' so it moves focus to the next control.
    ''' </summary>
    Private Sub frmInscripcionesAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If (e.KeyCode = Keys.F2) Then
                btnGuardar.PerformClick()
            End If

            If (e.KeyCode = Keys.F3) Then
                btnBuscarAlumno.PerformClick()
            End If

            If (e.KeyCode = Keys.Escape) Then
                Me.Close()
            End If

            If (e.KeyCode = Keys.Enter) Then
                ' Marking Enter handled keeps it from its default processing; SendWait waits until
                ' the injected Tab has been processed.
                e.Handled = True
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmInscripcionesAddShort_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Lookup tables are filled first so both lists have their items before a value is set
            ' below or in CargaDatos.
            Me.Soporte_SeccionesTableAdapter.Fill(Me.SoporteDS.Soporte_Secciones)
            Me.EstatusTableAdapter.Fill(Me.SoporteDS.Estatus)

            If (lblAccion.Text = "AGREGAR") Then
                ' Selects the status by its display text, so the Estatus table must contain
                ' exactly this text.
                ListaEstatus.Text = "ACTIVO(A)"
            ElseIf (lblAccion.Text = "MODIFICAR") Then

                ' In modify mode the search buttons are disabled, keeping the loaded student and
                ' group ids fixed.
                btnBuscarAlumno.Enabled = False
                btnBuscarGrupos.Enabled = False

                CargaDatos()

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnBuscarAlumno_Click(sender As Object, e As EventArgs) Handles btnBuscarAlumno.Click
        Try
            Dim formulario As New frmConsultaAlumnos
            ' The dialog returns the chosen student id in its Tag; Nothing means nothing was
            ' chosen and the current selection is kept.
            formulario.ShowDialog()

            If IsNothing(formulario.Tag) Then : Exit Sub : End If

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim myCommand2 As New SqlCommand
            Dim stSQL2 As String = Nothing
            myCommand2.CommandText = "SELECT isnull(alumno_apellidos,'') + ' ' + isnull(alumno_nombres,'') FROM Alumnos WHERE alumno_id = @alumno_id"
            myCommand2.Parameters.AddWithValue("@alumno_id", formulario.Tag)
            myCommand2.Connection = sqlConnection1
            myCommand2.CommandType = CommandType.Text
            txtAlumno.Text = myCommand2.ExecuteScalar.ToString
            ' The Tag is set only after the name lookup succeeds, so a failing lookup leaves the
            ' previous id and name together.
            txtAlumno.Tag = formulario.Tag
            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            If (lblAccion.Text = "AGREGAR") Then

                'ValidacionesDeCampos
                If Len(txtAlumno.Text) = 0 Then
                    MsgBox("Debe seleccionar un alumno", vbInformation, "Verifique")
                    Exit Sub
                End If

                ' Len of an empty or Nothing value is 0, which stops the save.
                If Len(txtGrupo.Value) = 0 Then
                    MsgBox("Debe asignar un Grupo", vbInformation, "Verifique")
                    Exit Sub
                End If

                If IsNothing(Me.ListaSecciones.Value) Then
                    MsgBox("Debe asignar una Sección", vbInformation, "Verifique")
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                'NO DEBE EXISTIR DOS INSCRIPCIONES EN UN MISMO GRUPO ACTIVAS

                Dim myCommand3 As New SqlCommand
                Dim cantidad As Integer = 0

                ' Counts active ('AC') enrolments for this same student and group; any count above
                ' zero cancels the insert before the procedure runs.
                myCommand3.CommandText = "SELECT count(1) FROM Alumnos_Inscripciones WHERE estatus_id = 'AC' and alumno_id = " & Val(txtAlumno.Tag) & " AND grupo_id = " & Val(txtGrupo.Tag)
                myCommand3.Connection = sqlConnection1
                myCommand3.CommandType = CommandType.Text
                cantidad = myCommand3.ExecuteScalar

                If cantidad > 0 Then
                    sqlConnection1.Close()
                    MsgBox("Al parecer ya existe una inscripción activa para ese alumno en ese grupo", vbInformation, "Verifique")
                    Exit Sub
                End If

                Dim myCommand As New SqlCommand
                myCommand.Connection = sqlConnection1
                myCommand.CommandText = "sp_alumno_inscripcion_inserta"
                myCommand.CommandType = CommandType.StoredProcedure
                myCommand.Parameters.Add("@alumno_id", SqlDbType.Int)
                myCommand.Parameters.Add("@grupo_id", SqlDbType.Int)
                ' Sizes follow the codes used here: seccion is one character and estatus_id two,
                ' as in 'AC' or 'IN'.
                myCommand.Parameters.Add("@seccion", SqlDbType.Char, 1)
                myCommand.Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)
                myCommand.Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                myCommand.Parameters.Add("@razon_inactivacion", SqlDbType.NVarChar, 150)

                'ASIGNAMOS VALOR A LOS PARAMETROS
                myCommand.Parameters("@alumno_id").Value = txtAlumno.Tag
                myCommand.Parameters("@grupo_id").Value = txtGrupo.Tag
                myCommand.Parameters("@seccion").Value = Me.ListaSecciones.Value
                myCommand.Parameters("@observaciones").Value = txtObservaciones.Text
                myCommand.Parameters("@estatus_id").Value = Me.ListaEstatus.Value
                ' Nothing, unlike DBNull.Value, means the parameter is sent without a value, so
                ' the procedure uses its own default for it if it declares one.
                myCommand.Parameters("@razon_inactivacion").Value = Nothing

                myCommand.ExecuteNonQuery()

                'APLICAR GENERACION DE CUENTA

                Dim respuesta As Integer = 0
                ' MsgBox returns a MsgBoxResult; choosing Cancel skips the receivable, and the
                ' enrolment inserted above stays saved because the two steps share no transaction.
                respuesta = MsgBox("Desea genera la cuenta por cobrar", vbQuestion + vbOKCancel, "CUENTA POR COBRAR")

                If respuesta = MsgBoxResult.Ok Then

                    Dim myCommand4 As New SqlCommand
                    ' Held as Double and passed to the procedure as a Decimal parameter.
                    Dim Inscripcion_id As Double = 0

                    ' The new enrolment's id is read as the last identity value generated in this
                    ' connection's session, on the still-open connection, after the insert above;
                    ' the receivable procedure is created for that id.
                    myCommand4.CommandText = "SELECT @@IDENTITY"
                    myCommand4.Connection = sqlConnection1
                    myCommand4.CommandType = CommandType.Text
                    Inscripcion_id = myCommand4.ExecuteScalar


                    Dim myCommand5 As New SqlCommand
                    myCommand5.Connection = sqlConnection1
                    myCommand5.CommandText = "sp_alumno_cuenta_inserta"
                    myCommand5.CommandType = CommandType.StoredProcedure
                    myCommand5.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                    ' The receivable procedure gets only the enrolment id; whatever it needs
                    ' beyond that it must find from that id.
                    myCommand5.Parameters("@inscripcion_id").Value = Inscripcion_id
                    myCommand5.ExecuteNonQuery()

                End If

                sqlConnection1.Close()

                MsgBox("Se ha agregado el registro", vbInformation, "ALTA DE REGISTROS")

                ' Closing the form after a successful save leaves no way to save the same record
                ' twice from this instance.
                Me.Close()

            ElseIf (lblAccion.Text = "MODIFICAR") Then

                'ValidacionesDeCampos
                If Len(txtAlumno.Text) = 0 Then
                    MsgBox("Debe seleccionar un alumno", vbInformation, "Verifique")
                    Exit Sub
                End If

                If Len(txtGrupo.Value) = 0 Then
                    MsgBox("Debe asignar un Grupo", vbInformation, "Verifique")
                    Exit Sub
                End If

                If IsNothing(Me.ListaSecciones.Value) Then
                    MsgBox("Debe asignar una Sección", vbInformation, "Verifique")
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                'NO SE PUEDE MODIFICAR UNA INSCRIPCION INACTIVA

                Dim myCommand3 As New SqlCommand
                Dim cantidad As Integer = 0

                ' Counts rows with status 'IN' for this enrolment id; a count above zero means the
                ' record is inactive, and the update is refused.
                myCommand3.CommandText = "SELECT count(1) FROM Alumnos_Inscripciones WHERE estatus_id = 'IN' and inscripcion_id = " & Val(lblId.Text)
                myCommand3.Connection = sqlConnection1
                myCommand3.CommandType = CommandType.Text
                cantidad = myCommand3.ExecuteScalar

                If cantidad > 0 Then
                    MsgBox("Esa inscripción esta inactiva", vbInformation, "Verifique")
                    Exit Sub
                End If

                Dim myCommand As New SqlCommand
                myCommand.Connection = sqlConnection1
                myCommand.CommandText = "sp_alumno_inscripcion_actualiza"
                myCommand.CommandType = CommandType.StoredProcedure
                ' Unlike the insert, no @alumno_id is sent, so an update can change the group,
                ' section, notes and status but not the student.
                myCommand.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                myCommand.Parameters.Add("@grupo_id", SqlDbType.Int)
                myCommand.Parameters.Add("@seccion", SqlDbType.Char, 1)
                myCommand.Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)
                myCommand.Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                myCommand.Parameters.Add("@razon_inactivacion", SqlDbType.NVarChar, 150)

                'ASIGNAMOS VALOR A LOS PARAMETROS
                myCommand.Parameters("@inscripcion_id").Value = Val(lblId.Text)
                myCommand.Parameters("@grupo_id").Value = txtGrupo.Tag
                myCommand.Parameters("@seccion").Value = Me.ListaSecciones.Value
                myCommand.Parameters("@observaciones").Value = txtObservaciones.Text
                myCommand.Parameters("@estatus_id").Value = Me.ListaEstatus.Value
                myCommand.Parameters("@razon_inactivacion").Value = Nothing

                myCommand.ExecuteNonQuery()

                sqlConnection1.Close()

                MsgBox("Se ha actualizado el registro", vbInformation, "ACTUALIZACIÓN DE REGISTROS")

                Me.Close()

            End If
        Catch ex As Exception

            ' Closes the connection only if a failure left it open, so later clicks start from a
            ' closed state.
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If

            ' Classifies by message text, case-insensitively through ToUpper: text containing
            ' "DUPLICATE" gets the already-exists message, and text containing "REFERENCE" gets
            ' the restriction message.
            If ex.Message.ToString.ToUpper().Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", vbExclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper().Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", vbCritical, "Error al Guardar, consulte soporte técnico")
            Else
                ' Any other error is shown with its raw message.
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub btnBuscarGrupos_Click(sender As Object, e As EventArgs) Handles btnBuscarGrupos.Click
        Try
            ' Works like the student search: the dialog's Tag holds the chosen group id, and
            ' Nothing ends the handler without changes.
            Dim formulario As New frmConsultaGrupos
            formulario.ShowDialog()

            If IsNothing(formulario.Tag) Then : Exit Sub : End If

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim myCommand3 As New SqlCommand
            Dim stSQL3 As String = Nothing
            myCommand3.CommandText = "SELECT grupo_dsc FROM Grupos WHERE grupo_id = @grupo_id"
            myCommand3.Parameters.AddWithValue("@grupo_id", formulario.Tag)
            myCommand3.Connection = sqlConnection1
            myCommand3.CommandType = CommandType.Text
            ' As with the student name, a missing group row makes ExecuteScalar return Nothing,
            ' and ToString then throws into the Catch before the Tag is changed.
            txtGrupo.Text = myCommand3.ExecuteScalar.ToString
            txtGrupo.Tag = formulario.Tag
            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListaSecciones_ValueChanged(sender As Object, e As EventArgs) Handles ListaSecciones.ValueChanged

    End Sub
End Class
