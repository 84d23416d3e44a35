' Records a student's withdrawal against an existing enrollment. The caller sets lblAccion and
' lblId before the form loads. In "AGREGAR" mode, Load copies the enrollment id into
' txtInscripcionAnterior and looks up the student, keeping the student id in txtAlumno.Tag. Save
' then passes that id, the enrollment, the start date and the observations to the stored procedure
' with type "R".
Imports System.Data.SqlClient

Public Class frmAlumnosRetirosBajas
    ''' <summary>
    ''' One connection is shared by every method here. Each method opens it only when it is closed
    ''' and closes it when done, including in its error handler.
    ''' </summary>
    Private sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Public Sub CargaDatos()
    End Sub

    ''' <summary>
    ''' Only column 0 (alumno_id) of the enrollment row is used. If several rows match, the last one
    ''' read is kept in txtAlumno.Tag, which the name query and btnGuardar_Click both rely on.
    ''' </summary>
    Public Sub CargaDatosInscripciones(tInscripcion As Double)
        Try
            Dim sqlCommand1 As SqlCommand
            Dim sqlDataReader As SqlDataReader

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            sqlCommand1 = New SqlCommand("select alumno_id, grupo_id, seccion, observaciones, estatus_id, razon_inactivacion from Alumnos_Inscripciones where inscripcion_id = @inscripcion_id", sqlConnection1)
            sqlCommand1.Parameters.AddWithValue("@inscripcion_id", tInscripcion)
            sqlDataReader = sqlCommand1.ExecuteReader

            While sqlDataReader.Read()
                txtAlumno.Tag = IIf(IsDBNull(sqlDataReader(0)), Nothing, sqlDataReader(0))
            End While

            ' Closing the connection also ends the open reader. With default connection settings,
            ' the next command on this connection would fail while that reader is still open.
            sqlConnection1.Close()

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim alumnoCommand1 As New SqlCommand()

            ' isnull turns a missing part into an empty string, so apellidos "X" with null nombres
            ' yields "X ". If no student row exists, ExecuteScalar returns Nothing and ToString
            ' throws, which lands in the Catch.
            alumnoCommand1.CommandText = "SELECT isnull(alumno_apellidos,'') + ' ' + isnull(alumno_nombres,'') FROM Alumnos WHERE alumno_id = @alumno_id"
            alumnoCommand1.Parameters.AddWithValue("@alumno_id", txtAlumno.Tag)
            alumnoCommand1.Connection = sqlConnection1
            alumnoCommand1.CommandType = CommandType.Text
            txtAlumno.Text = alumnoCommand1.ExecuteScalar().ToString()
            sqlConnection1.Close()
        Catch ex As Exception
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If

            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter is marked handled and replaced by a Tab, so it moves focus instead of triggering a
    ''' default action.
    ''' </summary>
    Private Sub frmAlumnosRetirosBajas_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                btnGuardar.PerformClick()
            End If

            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

            If e.KeyCode = Keys.Enter Then
                e.Handled = True
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmAlumnosRetirosBajas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The lookup tables are filled before any mode-specific loading.
            Me.Soporte_SeccionesTableAdapter.Fill(Me.SoporteDS.Soporte_Secciones)
            Me.EstatusTableAdapter.Fill(Me.SoporteDS.Estatus)

            If lblAccion.Text = "AGREGAR" Then
                txtInscripcionAnterior.Text = lblId.Text
                ' Val reads the leading number, so "12a" gives 12 and non-numeric text gives 0.
                CargaDatosInscripciones(Val(lblId.Text))
            ElseIf lblAccion.Text = "MODIFICAR" Then
                CargaDatos()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Dim insertRecord As SqlCommand

            If lblAccion.Text = "AGREGAR" Then

                ' Only emptiness is checked; any non-empty enrollment text is passed through as
                ' the decimal parameter.
                If Len(txtInscripcionAnterior.Text) = 0 Then
                    MsgBox("Debe seleccionar una inscripción", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                insertRecord = New SqlCommand()
                insertRecord.Connection = sqlConnection1
                insertRecord.CommandText = "sp_alumno_retiro_baja"
                insertRecord.CommandType = CommandType.StoredProcedure
                ' The parameters are declared with explicit types and sizes, so @motivo is sent as
                ' NVarChar(255).
                insertRecord.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                insertRecord.Parameters.Add("@tipo", SqlDbType.Char, 1)
                insertRecord.Parameters.Add("@alumno_id", SqlDbType.Int)
                insertRecord.Parameters.Add("@fecha_inicio", SqlDbType.DateTime)
                insertRecord.Parameters.Add("@motivo", SqlDbType.NVarChar, 255)
                insertRecord.Parameters("@inscripcion_id").Value = txtInscripcionAnterior.Value
                insertRecord.Parameters("@tipo").Value = "R"
                ' txtAlumno.Tag holds whatever CargaDatosInscripciones found; if no row matched,
                ' it was never set.
                insertRecord.Parameters("@alumno_id").Value = txtAlumno.Tag
                insertRecord.Parameters("@fecha_inicio").Value = txtFechaInicio.Value
                insertRecord.Parameters("@motivo").Value = txtObservaciones.Text
                insertRecord.ExecuteNonQuery()
                sqlConnection1.Close()

                MsgBox("Se ha agregado el registro", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()
            ElseIf lblAccion.Text = "MODIFICAR" Then
                MsgBox("Se ha actualizado el registro", MsgBoxStyle.Information, "ACTUALIZACIÓN DE REGISTROS")
                Me.Close()
            End If

        Catch ex As Exception
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If

            MsgBox(ex.Message)
        End Try
    End Sub
End Class
