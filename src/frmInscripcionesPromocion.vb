' Promotes students into a following group for the active cycle, for one student, one group, or
' all groups at once. The search buttons open modal lookup forms that hand back the chosen id
' through their Tag. That id is kept in the matching text box's Tag, while the box shows a
' description read from the database. Save checks lblAccion, the check box and which box is filled
' to choose one of three stored procedures. The handlers that query share one connection field,
' opening it only when closed and closing it after their commands.
Imports System.Data.SqlClient

Public Class frmInscripcionesPromocion

    ''' <summary>
    ''' Shared by the lookup and save handlers. Each opens it only if it is closed and closes it
    ''' when done, so it is expected to be closed between clicks.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Switches between promoting everything and promoting a single student or group. Both branches
    ''' clear the Text and Tag of both boxes, so a selection made before toggling never reaches the
    ''' save validation.
    ''' </summary>
    Private Sub checkPromoverTodos_CheckedChanged(sender As Object, e As EventArgs) Handles checkPromoverTodos.CheckedChanged

        Try

            If checkPromoverTodos.Checked = True Then
                btnBuscarAlumno.Enabled = False
                btnBuscarGrupos.Enabled = False
                txtAlumno.Tag = Nothing
                txtAlumno.Text = Nothing
                txtGrupo.Tag = Nothing
                txtGrupo.Text = Nothing
                txtAlumno.Enabled = False
                txtGrupo.Enabled = False
                ' Section is disabled because the all-groups procedure takes no section parameter.
                ListaSecciones.Enabled = False

            Else
                btnBuscarAlumno.Enabled = True
                btnBuscarGrupos.Enabled = True
                txtAlumno.Tag = Nothing
                txtAlumno.Text = Nothing
                txtGrupo.Tag = Nothing
                txtGrupo.Text = Nothing
                txtAlumno.Enabled = True
                txtGrupo.Enabled = True
                ListaSecciones.Enabled = True

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Form-level shortcuts mirror the buttons: F2 saves, F3 searches students, F4 searches groups,
    ''' and Esc closes. Using PerformClick runs the same handler and validations as a mouse click.
    ''' </summary>
    Private Sub frmInscripcionesPromocion_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Try
            If e.KeyCode = Keys.F2 Then
                btnGuardar.PerformClick()
            End If
            If e.KeyCode = Keys.F3 Then
                btnBuscarAlumno.PerformClick()
            End If
            If e.KeyCode = Keys.F4 Then
                btnBuscarGrupos.PerformClick()
            End If
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

            If e.KeyCode = Keys.Enter Then
                ' Handled stops the default Enter processing, and the sent TAB moves focus to the
                ' next control, so Enter works as field navigation.
                e.Handled = True
                SendKeys.SendWait("{TAB}")

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fills the section and status lookup lists before reading lblAccion, which must already hold
    ''' "AGREGAR" or "MODIFICAR" when the form loads.
    ''' </summary>
    Private Sub frmInscripcionesPromocion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Me.Soporte_SeccionesTableAdapter.Fill(Me.SoporteDS.Soporte_Secciones)
            Me.EstatusTableAdapter.Fill(Me.SoporteDS.Estatus)


            If lblAccion.Text = "AGREGAR" Then

                ' New promotions default to the active status; the user can still change it before
                ' saving.
                ListaEstatus.Text = "ACTIVO(A)"


            ElseIf lblAccion.Text = "MODIFICAR" Then

                ' In modify mode the student and group cannot be re-selected.
                btnBuscarAlumno.Enabled = False
                btnBuscarGrupos.Enabled = False

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the student lookup modally. A Tag still at Nothing means the dialog closed without a
    ''' choice, so nothing changes.
    ''' </summary>
    Private Sub btnBuscarAlumno_Click(sender As Object, e As EventArgs) Handles btnBuscarAlumno.Click
        Try

            Dim consultaAlumnos As New frmConsultaAlumnos

            consultaAlumnos.ShowDialog()

            If IsNothing(consultaAlumnos.Tag) Then : Exit Sub : End If

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim sqlCmd As New SqlCommand
            Dim val As String = Nothing
            ' ISNULL keeps a missing surname or given name from making the whole result NULL. With
            ' surnames NULL and a given name set, the text is a leading space plus the given name.
            sqlCmd.CommandText = "SELECT isnull(alumno_apellidos,'') + ' ' + isnull(alumno_nombres,'') FROM Alumnos WHERE alumno_id = @alumno_id"
            sqlCmd.Parameters.AddWithValue("@alumno_id", consultaAlumnos.Tag)
            sqlCmd.Connection = Me.sqlConnection1
            sqlCmd.CommandType = CommandType.Text

            ' If the id matches no row, ExecuteScalar returns Nothing and the ToString call
            ' throws, which the Catch reports. The visible name goes in Text and the id goes in
            ' Tag, which the save handler sends to the database.
            txtAlumno.Text = sqlCmd.ExecuteScalar.ToString
            txtAlumno.Tag = consultaAlumnos.Tag

            Me.sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try

            'AGREGAR ***************************************************************'
            '***********************************************************************'
            If lblAccion.Text = "AGREGAR" Then

                ' Single-selection mode requires exactly one of the student or group boxes to be
                ' filled. For example, a student chosen and the group empty passes both checks,
                ' and only the student branch runs.
                If checkPromoverTodos.Checked = False Then

                    'VALIDAMOS QUE SE HAYA SELECCIONADO ALGO
                    If Len(txtAlumno.Text) = 0 And Len(txtGrupo.Text) = 0 Then

                        MsgBox("Debe seleccionar un alumno o un grupo", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Verifique")
                        Exit Sub

                    End If

                    If Len(txtGrupo.Text) <> 0 And Len(txtAlumno.Text) <> 0 Then

                        'validamos que no tenga las dos cajas llenas
                        MsgBox("Debe seleccionar o un alumno o un grupo, no puede tener ambos seleccionados", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Verifique")
                        Exit Sub

                    End If

                    ' A section is required for individual and group promotion.
                    If IsNothing(ListaSecciones.Value) Then
                        'VALIDAMOS QUE SE HAYA ASIGNADO LA SECCIÓN

                        MsgBox("Debe asignar una Sección", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Verifique")

                        Exit Sub

                    End If

                    ' Because both boxes cannot be filled at this point, at most one of this
                    ' branch and the student branch below runs, even though the form closes before
                    ' the second If is reached.
                    If Len(txtGrupo.Text) <> 0 Then
                        'PROMOCIÓN POR GRUPOS

                        Dim sqlCmd As New SqlCommand
                        Dim grupoNuevo As Int32 = 0

                        'BUSCAMOS EL GRUPO SIGUIENTE
                        sqlCmd.CommandText = "SELECT grupo_siguiente_id FROM grupos WHERE grupo_id = @grupo_id"
                        sqlCmd.Parameters.AddWithValue("@grupo_id", txtGrupo.Tag)
                        sqlCmd.Connection = Me.sqlConnection1
                        sqlCmd.Connection.Open()
                        sqlCmd.CommandType = CommandType.Text

                        grupoNuevo = IIf(IsDBNull(sqlCmd.ExecuteScalar), Nothing, sqlCmd.ExecuteScalar)

                        sqlCmd.Connection.Close()

                        'SI LAS VALIDACIONES ANTERIORES SE PASARON, CORRE EL SP
                        If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

                        Dim InscripcionesCmd As New SqlCommand
                        With InscripcionesCmd
                            .Connection = Me.sqlConnection1
                            ' The procedure receives the selected group id from txtGrupo.Tag
                            ' together with section, observations and status, and creates the
                            ' promotions for that group.
                            .CommandText = "sp_alumno_inscripcion_inserta_grupo"
                            .CommandType = CommandType.StoredProcedure

                            .Parameters.Add("@grupo_id", SqlDbType.Int)
                            .Parameters.Add("@seccion", SqlDbType.Char, 1)
                            .Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)
                            .Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                            .Parameters.Add("@razon_inactivacion", SqlDbType.NVarChar, 150)


                            .Parameters("@grupo_id").Value = txtGrupo.Tag
                            .Parameters("@seccion").Value = ListaSecciones.Value
                            .Parameters("@observaciones").Value = txtObservaciones.Text
                            .Parameters("@estatus_id").Value = ListaEstatus.Value
                            .Parameters("@razon_inactivacion").Value = Nothing


                            .ExecuteNonQuery()

                        End With

                        sqlConnection1.Close()

                        MsgBox("Se han creado las promociones", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALTA DE REGISTROS")
                        Me.Close()

                    End If

                    ' Student promotion finds the student's group in the active cycle, then
                    ' follows grupo_siguiente_id to get the target group.
                    If Len(txtAlumno.Text) <> 0 Then
                        'PROMOCIÓN POR ALUMNO

                        'BUSCAMOS EL GRUPO ACTUAL DEL ALUMNO SELECCIONADO
                        Dim sqlCmd As New SqlCommand
                        Dim grupoActual As Int32 = 0
                        Dim grupoNuevo As Int32 = 0

                        ' The cycle id from g_ciclo_activo is appended to the SQL text, while the
                        ' student id is passed as a parameter.
                        sqlCmd.CommandText = "SELECT grupo_id FROM Vw_Consulta_Inscripciones WHERE alumno_id = @alumno_id and ciclo_id = " & g_ciclo_activo
                        sqlCmd.Parameters.AddWithValue("@alumno_id", txtAlumno.Tag)
                        sqlCmd.Connection = Me.sqlConnection1
                        sqlCmd.Connection.Open()
                        sqlCmd.CommandType = CommandType.Text

                        ' A missing row gives Nothing and a NULL gives DBNull, and both convert to
                        ' 0 in the Int32. Zero is therefore the "not found" marker checked below.
                        grupoActual = IIf(IsDBNull(sqlCmd.ExecuteScalar), Nothing, sqlCmd.ExecuteScalar)

                        sqlCmd.Connection.Close()


                        'BUSCAMOS EL GRUPO SIGUIENTE
                        sqlCmd.CommandText = "SELECT grupo_siguiente_id FROM grupos WHERE grupo_id = " & grupoActual
                        sqlCmd.Connection = Me.sqlConnection1
                        sqlCmd.Connection.Open()
                        sqlCmd.CommandType = CommandType.Text

                        grupoNuevo = IIf(IsDBNull(sqlCmd.ExecuteScalar), Nothing, sqlCmd.ExecuteScalar)

                        sqlCmd.Connection.Close()

                        ' Stops before any insert when either lookup produced 0. For example, a
                        ' student with no enrollment in the active cycle gives grupoActual 0, and
                        ' the message is shown.
                        If grupoActual = 0 Or grupoNuevo = 0 Then
                            MsgBox("El alumno no tiene inscripción en el ciclo activo o su grupo no tiene grupo siguiente", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Verifique")
                            Exit Sub
                        End If


                        'SI LAS VALIDACIONES ANTERIORES SE PASARON, CORRE EL SP
                        If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()


                        Dim InscripcionesCmd As New SqlCommand
                        With InscripcionesCmd

                            .Connection = Me.sqlConnection1
                            .CommandText = "sp_alumno_inscripcion_inserta"
                            .CommandType = CommandType.StoredProcedure

                            .Parameters.Add("@alumno_id", SqlDbType.Int)
                            .Parameters.Add("@grupo_id", SqlDbType.Int)
                            .Parameters.Add("@seccion", SqlDbType.Char, 1)
                            .Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)
                            .Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                            .Parameters.Add("@razon_inactivacion", SqlDbType.NVarChar, 150)


                            .Parameters("@alumno_id").Value = txtAlumno.Tag
                            ' The student is enrolled in the next group, not the current one; that
                            ' step is the promotion.
                            .Parameters("@grupo_id").Value = grupoNuevo
                            .Parameters("@seccion").Value = ListaSecciones.Value
                            .Parameters("@observaciones").Value = txtObservaciones.Text
                            .Parameters("@estatus_id").Value = ListaEstatus.Value
                            .Parameters("@razon_inactivacion").Value = Nothing


                            .ExecuteNonQuery()

                        End With

                        sqlConnection1.Close()

                        MsgBox("Se ha promovido al alumno", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALTA DE REGISTROS")
                        Me.Close()

                    End If
                Else

                    Dim respuesta As Int32 = 0

                    ' MsgBox returns a MsgBoxResult that is stored as an integer and compared with
                    ' Yes. Choosing No leaves the form open and writes nothing.
                    respuesta = MsgBox("Confirma la promoción de todos los grupos del ciclo activo", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "CONFIRME")


                    If respuesta = MsgBoxResult.Yes Then
                        'OPCIÓN SI

                        If sqlConnection1.State = ConnectionState.Closed Then
                            sqlConnection1.Open()
                        End If

                        Dim InscripcionesCmd As New SqlCommand

                        With InscripcionesCmd
                            .Connection = Me.sqlConnection1
                            .CommandText = "sp_alumno_inscripcion_inserta_todos"
                            .CommandType = CommandType.StoredProcedure

                            .Parameters.Add("@ciclo_id", SqlDbType.Int)
                            .Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)
                            .Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                            .Parameters.Add("@razon_inactivacion", SqlDbType.NVarChar, 150)

                            ' The whole cycle is promoted from the active cycle id alone.
                            ' Observations and status apply to every created row, and no section
                            ' is sent.
                            .Parameters("@ciclo_id").Value = g_ciclo_activo
                            .Parameters("@observaciones").Value = txtObservaciones.Text
                            .Parameters("@estatus_id").Value = ListaEstatus.Value
                            .Parameters("@razon_inactivacion").Value = Nothing


                            .ExecuteNonQuery()

                        End With

                        sqlConnection1.Close()

                        MsgBox("Se han promovido los grupos", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALTA DE REGISTROS")

                        Me.Close()
                    End If

                End If
                'MODIFICAR ************************************************************'
                '***********************************************************************'
            ElseIf lblAccion.Text = "MODIFICAR" Then

            End If


        Catch ex As Exception
            ' Closes a connection that a failure left open, so the open-if-closed checks work on
            ' the next attempt.
            If sqlConnection1.State = ConnectionState.Open Then Me.sqlConnection1.Close()

            ' Messages are matched by text. SQL Server key-violation messages contain "duplicate",
            ' and foreign-key conflicts mention a REFERENCE constraint. Any other error is shown
            ' unchanged.
            If ex.Message.ToString().ToUpper().Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString().ToUpper().Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the student search. The group lookup returns an id through its Tag, the box
    ''' shows grupo_dsc, and it keeps the id in Tag for saving.
    ''' </summary>
    Private Sub btnBuscarGrupos_Click(sender As Object, e As EventArgs) Handles btnBuscarGrupos.Click

        Try

            Dim consultaGrupos As New frmConsultaGrupos

            consultaGrupos.ShowDialog()

            If IsNothing(consultaGrupos.Tag) Then : Exit Sub : End If

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim sqlCmd As New SqlCommand
            Dim val As String = Nothing
            sqlCmd.CommandText = "SELECT grupo_dsc FROM Grupos WHERE grupo_id = @grupo_id"
            sqlCmd.Parameters.AddWithValue("@grupo_id", consultaGrupos.Tag)
            sqlCmd.Connection = Me.sqlConnection1
            sqlCmd.CommandType = CommandType.Text

            ' An id with no matching group makes ExecuteScalar return Nothing, so ToString throws
            ' and the Catch shows the message.
            txtGrupo.Text = sqlCmd.ExecuteScalar.ToString
            txtGrupo.Tag = consultaGrupos.Tag

            Me.sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
