Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Add/edit form for one planning entry (Grupos_Materias_Planificacion) of a teacher's subject:
''' description, start and end dates and an optional file. Callers set lblAccion to "AGREGAR" with
''' lblaspectomatid holding the assignment id (asignacion_id), or to "ACTUALIZAR" with lblId holding
''' the planifiacion_id, before it loads.
''' </summary>
Public Class frmGruposMateriasAspectosMaestrosPlanificacionesAddShort

    ''' <summary>
    ''' Opened and closed within each call of CargarDatos and btnGuardar_Click.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>Attached file content; Nothing means no file.</summary>
    Dim bytes() As Byte

    ''' <summary>
    ''' Only the description is required; the dates and the file are not checked here. Both an empty
    ''' text and Nothing stop the save.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        f_valida_ingreso = True
        Try
            If IsNothing(txtObservaciones.Text) OrElse txtObservaciones.Text = "" Then
                MsgBox("Debe ingresar una descripción", MsgBoxStyle.Information, "Verifique")
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies one planning row into the controls and into bytes, and turns each NULL column into
    ''' Nothing. In ACTUALIZAR mode this must run before btnGuardar_Click, because the UPDATE writes
    ''' back whatever file and file name are held at that moment.
    ''' </summary>
    Public Sub CargarDatos()
        Try
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim comando As New SqlCommand("select planifiacion_id, asignacion_id, planificacion_dsc, fecha_inicio, fecha_fin, archivo, archivo_dsc from Grupos_Materias_Planificacion where planifiacion_id = @planifiacion_id", sqlConnection1)
            ' lblId must hold a number CInt accepts; if it does not, the Catch shows the message
            ' and the fields stay empty.
            comando.Parameters.Add("@planifiacion_id", SqlDbType.Int).Value = CInt(lblId.Text)
            Dim reader As SqlDataReader = comando.ExecuteReader
            ' planifiacion_id selects at most one row; with no match the fields stay as they are.
            While reader.Read
                ' The assignment id is taken from the row, so it matches the stored record.
                lblaspectomatid.Text = IIf(IsDBNull(reader(1)), Nothing, reader(1))
                txtObservaciones.Text = IIf(IsDBNull(reader(2)), Nothing, reader(2))
                txtFechaInicio.Value = IIf(IsDBNull(reader(3)), Nothing, reader(3))
                txtFechaFin.Value = IIf(IsDBNull(reader(4)), Nothing, reader(4))
                ' With no stored file, bytes stays Nothing, and btnDescargar_Click then reports
                ' that no file is loaded.
                bytes = IIf(IsDBNull(reader(5)), Nothing, reader(5))
                lblCargado.Text = IIf(IsDBNull(reader(6)), Nothing, reader(6))
            End While
            ' The reader is closed before the connection, which is the order this method needs.
            reader.Close()
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Add mode starts both dates at today, and update mode loads the row. Any other lblAccion
    ''' value leaves the controls as they were designed.
    ''' </summary>
    Private Sub frmGruposMateriasAspectosMaestrosPlanificacionesAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If lblAccion.Text = "AGREGAR" Then
                txtFechaInicio.Value = Date.Today
                txtFechaFin.Value = Date.Today
            ElseIf lblAccion.Text = "ACTUALIZAR" Then
                CargarDatos()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' F2 takes the same path as the button, including the confirmation and the validation.
    ''' </summary>
    Private Sub frmGruposMateriasAspectosMaestrosPlanificacionesAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()
            If e.KeyCode = Keys.Escape Then Me.Close()
            ' KeyPreview is on, so Enter moves focus to the next control.
            If e.KeyCode = Keys.Enter Then SendKeys.SendWait("{TAB}")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnBuscarArchivo_Click(sender As Object, e As EventArgs) Handles btnBuscarArchivo.Click
        Try
            Dim OpenFileDialog1 As New OpenFileDialog
            OpenFileDialog1.Filter = "pdf files (*.pdf)|*.pdf|All files (*.*)|*.*"
            ' FilterIndex is 1-based, so 2 selects "All files" and every file is listed at first.
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.RestoreDirectory = True
            ' Cancel keeps the file already loaded.
            If OpenFileDialog1.ShowDialog() = DialogResult.OK AndAlso OpenFileDialog1.FileName <> "" Then
                ' The whole file is read into memory. Its name, without the folder, is what ends
                ' up in archivo_dsc.
                bytes = File.ReadAllBytes(OpenFileDialog1.FileName)
                lblCargado.Text = Path.GetFileName(OpenFileDialog1.FileName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the held bytes unchanged to the chosen path and suggests the stored file name. This
    ''' works for a file loaded from the database and for one just picked but not yet saved.
    ''' </summary>
    Private Sub btnDescargar_Click(sender As Object, e As EventArgs) Handles btnDescargar.Click
        Try
            If bytes Is Nothing Then
                MsgBox("No hay archivo cargado", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If
            Dim saveFile1 As New SaveFileDialog()
            saveFile1.Title = "Descargar Archivo"
            saveFile1.FileName = lblCargado.Text
            If saveFile1.ShowDialog() = DialogResult.OK AndAlso saveFile1.FileName <> "" Then
                File.WriteAllBytes(saveFile1.FileName, bytes)
                MsgBox("Descarga Realizada", MsgBoxStyle.Information, "Verifique el archivo")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each mode sets its SQL and its own key parameter; after that, one shared block adds the
    ''' common parameters and runs the command. The confirmation comes before validation, so a
    ''' missing description is reported only after OK.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Dim sqlCommand1 As New SqlCommand
            Dim mensaje As String

            If lblAccion.Text = "AGREGAR" Then
                If MsgBox("Confirma la creación de la planificación", MsgBoxStyle.OkCancel, "Planificación") <> vbOK Then Exit Sub
                If Not f_valida_ingreso() Then Exit Sub

                sqlCommand1.CommandText = "INSERT INTO Grupos_Materias_Planificacion (asignacion_id, planificacion_dsc, fecha_inicio, fecha_fin, archivo, archivo_dsc) " & _
                                          "VALUES (@asignacion_id, @planificacion_dsc, @fecha_inicio, @fecha_fin, @archivo, @archivo_dsc)"
                ' lblaspectomatid must hold the assignment id from the caller, or CInt throws.
                sqlCommand1.Parameters.Add("@asignacion_id", SqlDbType.Int).Value = CInt(lblaspectomatid.Text)
                mensaje = "Se ha cargado la planificación"
            ElseIf lblAccion.Text = "ACTUALIZAR" Then
                If MsgBox("Confirma la actualización de la planificación", MsgBoxStyle.OkCancel, "Planificación") <> vbOK Then Exit Sub
                If Not f_valida_ingreso() Then Exit Sub

                sqlCommand1.CommandText = "UPDATE Grupos_Materias_Planificacion SET planificacion_dsc = @planificacion_dsc, fecha_inicio = @fecha_inicio, " & _
                                          "fecha_fin = @fecha_fin, archivo = @archivo, archivo_dsc = @archivo_dsc WHERE planifiacion_id = @planifiacion_id"
                sqlCommand1.Parameters.Add("@planifiacion_id", SqlDbType.Int).Value = CInt(lblId.Text)
                mensaje = "Se ha actualizado la planificación"
            Else
                ' With an unknown mode nothing is saved and the form stays open.
                Exit Sub
            End If

            sqlCommand1.Parameters.Add("@planificacion_dsc", SqlDbType.NVarChar, 250).Value = txtObservaciones.Text
            ' .Date drops the time of day, so a value picked with a time is stored at midnight of
            ' the same day.
            sqlCommand1.Parameters.Add("@fecha_inicio", SqlDbType.DateTime).Value = CDate(txtFechaInicio.Value).Date
            sqlCommand1.Parameters.Add("@fecha_fin", SqlDbType.DateTime).Value = CDate(txtFechaFin.Value).Date
            ' The file loaded by CargarDatos is sent back unchanged unless a new one was picked.
            sqlCommand1.Parameters.Add("@archivo", SqlDbType.VarBinary).Value = If(bytes, CObj(DBNull.Value))
            ' The file name follows bytes: with no file, both archivo and archivo_dsc are NULL, so
            ' a name is never stored without content.
            sqlCommand1.Parameters.Add("@archivo_dsc", SqlDbType.NVarChar, 250).Value = If(bytes Is Nothing, CObj(DBNull.Value), lblCargado.Text)

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            sqlCommand1.Connection = sqlConnection1
            sqlCommand1.CommandType = CommandType.Text
            sqlCommand1.ExecuteNonQuery()
            sqlConnection1.Close()

            MsgBox(mensaje, MsgBoxStyle.Information, "Planificación")
            ' The form closes only after a successful save; on an error the message is shown and
            ' the entered data stays on screen.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

End Class
