' Lets a user create or edit one task record in Alumnos_Tareas, with an optional attached file, a
' delivery date, a key, a description and a URL. On Load, the text of lblAccion picks the mode:
' "AGREGAR" sets the defaults and "ACTUALIZAR" reads the row whose id is already in lblId. The
' file chooser and CargarDatos both fill the shared bytes buffer, which the download button writes
' to disk and the save button sends to the database. Saving confirms, validates, then runs stored
' procedures over the one shared connection, which the form's closing also closes.
Imports System.Data.SqlClient
Imports System.IO

Public Class frmNotasTareasAddShort

    ''' <summary>
    ''' Built from the application setting when the form is created and reused by every query here,
    ''' so each method checks State before opening it.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Holds the attached file's content in memory and is the only copy the save and download
    ''' buttons use; it stays Nothing until a file is chosen or a loaded row has one.
    ''' </summary>
    Dim bytes() As Byte

    ''' <summary>
    ''' Used in add mode so the date picker starts at the current date and time instead of any
    ''' designer value.
    ''' </summary>
    Public Sub ValoresIniciales()
        Try
            txtFechaEntrega.Value = DateTime.Now

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False when one of the three checks fails, after telling the user which field is
    ''' missing.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        Dim valida As Boolean
        valida = True

        Try
            If IsNothing(txtFechaEntrega.Value) Then
                MsgBox("Debe ingresar una fecha de entrega", MsgBoxStyle.Information, "Verifique")
                valida = False
                ' Exit Function leaves with the function's implicit result, whose default is
                ' False, so a failed check returns False even though valida is not what is
                ' returned here; when all checks pass, Return valida gives True.
                Exit Function
            End If

            If IsNothing(ListaClaves.Value) Then
                MsgBox("Debe seleccionar una clave de asignación", MsgBoxStyle.Information, "Verifique")
                valida = False
                Exit Function
            End If

            ' Both conditions are needed: the OrElse stops the empty-string comparison from
            ' running when Text is Nothing, and the second catches a box that was cleared.
            If IsNothing(txtObservaciones.Text) OrElse txtObservaciones.Text = "" Then
                MsgBox("Debe ingresar una descripción", MsgBoxStyle.Information, "Verifique")
                valida = False
                Exit Function
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return valida
    End Function

    ''' <summary>
    ''' Expects lblId to hold the task id already; if the query finds no row, the loop never runs
    ''' and every control keeps its current value.
    ''' </summary>
    Public Sub CargarDatos()

        Dim comando As SqlCommand
        Dim reader As SqlDataReader = Nothing

        Try
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            comando = New SqlCommand("select tarea_id, aspecto_mat_id, clave, descripcion, fecha_entrega, archivo, archivo_dsc, url from Alumnos_Tareas where tarea_id = @tarea_id", sqlConnection1)
            ' CDbl turns the label text into the parameter value, e.g. "15" becomes 15.0; text
            ' that is not a number throws, and the Catch below shows the message.
            comando.Parameters.AddWithValue("@tarea_id", CDbl(lblId.Text))
            reader = comando.ExecuteReader
            ' The filter is on tarea_id, so at most one row is expected; if more came back, the
            ' last one read would win.
            While reader.Read
                ' IIf evaluates both branches before choosing, so each column is read once either
                ' way; DBNull becomes Nothing so the control is cleared instead of raising a cast
                ' error.
                lblId.Text = IIf(IsDBNull(reader(0)), Nothing, (reader(0)))
                lblaspectomatid.Text = IIf(IsDBNull(reader(1)), Nothing, (reader(1)))
                ListaClaves.Value = IIf(IsDBNull(reader(2)), Nothing, (reader(2)))
                txtObservaciones.Text = IIf(IsDBNull(reader(3)), Nothing, (reader(3)))
                txtFechaEntrega.Value = IIf(IsDBNull(reader(4)), Nothing, (reader(4)))
                ' Reloads the stored file into the shared buffer, so a later update sends the same
                ' file back unless the user picks a new one.
                bytes = IIf(IsDBNull(reader(5)), Nothing, (reader(5)))
                lblCargado.Text = IIf(IsDBNull(reader(6)), Nothing, (reader(6)))
                txtUrl.Text = IIf(IsDBNull(reader(7)), Nothing, (reader(7)))
            End While
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike, so the reader is released and the connection
            ' closed even when the query throws.
            If reader IsNot Nothing Then reader.Close()
            sqlConnection1.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Reads the whole chosen file into bytes and shows its name in lblCargado; the database is
    ''' untouched until the save button is pressed.
    ''' </summary>
    Private Sub btnBuscarContacto_Click(sender As Object, e As EventArgs) Handles btnBuscarContacto.Click

        Try
            Dim OpenFileDialog1 As New OpenFileDialog
            OpenFileDialog1.InitialDirectory = "c:\"
            OpenFileDialog1.Filter = "pdf files (*.pdf)|*.pdf|All files (*.*)|*.*"
            ' Index 2 selects the second filter entry, "All files", so PDF is offered but not
            ' forced.
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.RestoreDirectory = True
            OpenFileDialog1.ShowDialog()

            ' Cancelling the dialog leaves FileName empty, so bytes and lblCargado keep their
            ' previous values.
            If OpenFileDialog1.FileName <> "" Then
                Dim BR As BinaryReader
                Using Stream As New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
                BR = New BinaryReader(Stream)
                ' The length is converted to Int32 because ReadBytes takes an Int32; a file longer
                ' than Int32.MaxValue bytes makes the conversion throw, and the Catch reports it.
                bytes = BR.ReadBytes(Convert.ToInt32(Stream.Length))
                lblCargado.Text = System.IO.Path.GetFileName(OpenFileDialog1.FileName)
                End Using

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' F2 saves through the button's own handler, Escape closes the form, and Enter is turned into
    ''' Tab so it moves focus to the next control.
    ''' </summary>
    Private Sub frmNotasTareasAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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

    Private Sub frmNotasTareasAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The period table is loaded first in both modes, so any control bound to it has its
            ' data before the task values are set.
            Me.Soporte_Periodos_AcademicosTableAdapter.Fill(Me.SoporteDS.Soporte_Periodos_Academicos)

            ' Any other text in lblAccion leaves the form without defaults and without loaded
            ' data.
            If lblAccion.Text = "AGREGAR" Then
                ValoresIniciales()
            ElseIf lblAccion.Text = "ACTUALIZAR" Then
                CargarDatos()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the in-memory bytes to a path the user picks, suggesting the stored file name; if
    ''' bytes is Nothing, reading its Length throws and the outer Catch shows the message.
    ''' </summary>
    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click

        Try
            Dim imageData As Byte() = bytes
            Dim FICUENTA As FileStream
            ' Create a SaveFileDialog to request a path and file name to save to.
            Dim saveFile1 As New System.Windows.Forms.SaveFileDialog()

            saveFile1.Title = "Descargar Archivo"
            saveFile1.FileName = lblCargado.Text

            ' On Cancel nothing is written.
            If saveFile1.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If

            Dim appPath = Application.StartupPath & "\" & lblCargado.Text
            ' Create a new file stream.
            FICUENTA = New FileStream(saveFile1.FileName, FileMode.Create, FileAccess.Write)

            Try

                ' Save the file.
                FICUENTA.Write(imageData, 0, imageData.Length)
                FICUENTA.Flush()

                FICUENTA.Close()
                MsgBox("Descarga Realizada", MsgBoxStyle.Information, "Verifique el archivo")

            Finally
                If Not (FICUENTA Is Nothing) Then
                    FICUENTA.Dispose()
                End If

            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Both modes ask for confirmation before validating, so a cancelled prompt never shows
    ''' validation messages.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try

            If lblAccion.Text = "AGREGAR" Then
                Dim val_advertencia As Integer = 0

                val_advertencia = MsgBox("Confirma la creación de la tarea", MsgBoxStyle.OkCancel, "Alta de Archivos")

                If val_advertencia = vbOK Then

                    If f_valida_ingreso() = False Then
                        Exit Sub
                    End If

                    ' The connection is opened here and left open after saving; it is closed when
                    ' the form closes.
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If

                    Dim sqlCommandInsertaTarea As New SqlCommand

                    sqlCommandInsertaTarea.Connection = sqlConnection1
                    sqlCommandInsertaTarea.CommandText = "sp_alumno_tareas_inserta"
                    sqlCommandInsertaTarea.CommandType = CommandType.StoredProcedure

                    sqlCommandInsertaTarea.Parameters.Add("@aspecto_mat_id", SqlDbType.Decimal)
                    sqlCommandInsertaTarea.Parameters.Add("@clave", SqlDbType.Char, 5)
                    sqlCommandInsertaTarea.Parameters.Add("@descripcion", SqlDbType.NVarChar, 255)
                    sqlCommandInsertaTarea.Parameters.Add("@fecha_entrega", SqlDbType.DateTime)
                    sqlCommandInsertaTarea.Parameters.Add("@archivo", SqlDbType.VarBinary)
                    sqlCommandInsertaTarea.Parameters.Add("@archivo_dsc", SqlDbType.NVarChar, 255)
                    sqlCommandInsertaTarea.Parameters.Add("@url", SqlDbType.NVarChar)

                    sqlCommandInsertaTarea.Parameters("@aspecto_mat_id").Value = CDbl(lblaspectomatid.Text)
                    sqlCommandInsertaTarea.Parameters("@clave").Value = ListaClaves.Text
                    sqlCommandInsertaTarea.Parameters("@descripcion").Value = txtObservaciones.Text
                    sqlCommandInsertaTarea.Parameters("@fecha_entrega").Value = txtFechaEntrega.Value
                    ' The parameter is VarBinary without a size, so the full buffer is sent; bytes
                    ' is Nothing when no file was chosen.
                    sqlCommandInsertaTarea.Parameters("@archivo").Value = bytes
                    sqlCommandInsertaTarea.Parameters("@archivo_dsc").Value = lblCargado.Text
                    sqlCommandInsertaTarea.Parameters("@url").Value = txtUrl.Text

                    sqlCommandInsertaTarea.ExecuteNonQuery()

                    'Guardar la clave de tarea
                    Dim comando As New SqlCommand
                    Dim maxTareaId As Double = 0
                    ' Reads the id generated by the insert just above; it depends on the same open
                    ' connection, because @@IDENTITY is scoped to the session, and on nothing else
                    ' inserting on that session in between.
                    comando.CommandText = "SELECT @@IDENTITY"
                    comando.Connection = sqlConnection1
                    comando.CommandType = CommandType.Text
                    ' The scalar is converted to Double and then used as the Decimal @tarea_id for
                    ' every tracking row below.
                    maxTareaId = CDbl(comando.ExecuteScalar())

                    'Buscar secciones que el checkbox esta activo para guardar en cada una el registro de la tarea
                    If checkA.Checked Then
                        Dim sqlCommandInsertaTareaTrackin As New SqlCommand

                        sqlCommandInsertaTareaTrackin.Connection = sqlConnection1
                        sqlCommandInsertaTareaTrackin.CommandText = "sp_alumno_tareas_inserta_tracking"
                        sqlCommandInsertaTareaTrackin.CommandType = CommandType.StoredProcedure

                        sqlCommandInsertaTareaTrackin.Parameters.Add("@tarea_id", SqlDbType.Decimal)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@seccion", SqlDbType.Char, 1)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@grupo_dsc", SqlDbType.NVarChar, 255)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@aspecto_mat_id", SqlDbType.Decimal)

                        sqlCommandInsertaTareaTrackin.Parameters("@tarea_id").Value = maxTareaId
                        sqlCommandInsertaTareaTrackin.Parameters("@seccion").Value = "A"
                        ' g_grupo_dsc is not defined in this class and is passed exactly as it
                        ' stands.
                        sqlCommandInsertaTareaTrackin.Parameters("@grupo_dsc").Value = g_grupo_dsc
                        ' Val is used here where the insert above used CDbl: Val("12abc") gives 12
                        ' and Val("") gives 0, while CDbl on those strings throws.
                        sqlCommandInsertaTareaTrackin.Parameters("@aspecto_mat_id").Value = Val(lblaspectomatid.Text)

                        sqlCommandInsertaTareaTrackin.ExecuteNonQuery()

                    End If

                    If checkB.Checked Then
                        Dim sqlCommandInsertaTareaTrackin As New SqlCommand

                        sqlCommandInsertaTareaTrackin.Connection = sqlConnection1
                        sqlCommandInsertaTareaTrackin.CommandText = "sp_alumno_tareas_inserta_tracking"
                        sqlCommandInsertaTareaTrackin.CommandType = CommandType.StoredProcedure

                        sqlCommandInsertaTareaTrackin.Parameters.Add("@tarea_id", SqlDbType.Decimal)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@seccion", SqlDbType.Char, 1)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@grupo_dsc", SqlDbType.NVarChar, 255)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@aspecto_mat_id", SqlDbType.Decimal)

                        sqlCommandInsertaTareaTrackin.Parameters("@tarea_id").Value = maxTareaId
                        sqlCommandInsertaTareaTrackin.Parameters("@seccion").Value = "B"
                        sqlCommandInsertaTareaTrackin.Parameters("@grupo_dsc").Value = g_grupo_dsc
                        sqlCommandInsertaTareaTrackin.Parameters("@aspecto_mat_id").Value = Val(lblaspectomatid.Text)

                        sqlCommandInsertaTareaTrackin.ExecuteNonQuery()

                    End If

                    If checkC.Checked Then
                        Dim sqlCommandInsertaTareaTrackin As New SqlCommand

                        sqlCommandInsertaTareaTrackin.Connection = sqlConnection1
                        sqlCommandInsertaTareaTrackin.CommandText = "sp_alumno_tareas_inserta_tracking"
                        sqlCommandInsertaTareaTrackin.CommandType = CommandType.StoredProcedure

                        sqlCommandInsertaTareaTrackin.Parameters.Add("@tarea_id", SqlDbType.Decimal)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@seccion", SqlDbType.Char, 1)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@grupo_dsc", SqlDbType.NVarChar, 255)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@aspecto_mat_id", SqlDbType.Decimal)

                        sqlCommandInsertaTareaTrackin.Parameters("@tarea_id").Value = maxTareaId
                        sqlCommandInsertaTareaTrackin.Parameters("@seccion").Value = "C"
                        sqlCommandInsertaTareaTrackin.Parameters("@grupo_dsc").Value = g_grupo_dsc
                        sqlCommandInsertaTareaTrackin.Parameters("@aspecto_mat_id").Value = Val(lblaspectomatid.Text)

                        sqlCommandInsertaTareaTrackin.ExecuteNonQuery()

                    End If

                    If checkD.Checked Then
                        Dim sqlCommandInsertaTareaTrackin As New SqlCommand

                        sqlCommandInsertaTareaTrackin.Connection = sqlConnection1
                        sqlCommandInsertaTareaTrackin.CommandText = "sp_alumno_tareas_inserta_tracking"
                        sqlCommandInsertaTareaTrackin.CommandType = CommandType.StoredProcedure

                        sqlCommandInsertaTareaTrackin.Parameters.Add("@tarea_id", SqlDbType.Decimal)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@seccion", SqlDbType.Char, 1)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@grupo_dsc", SqlDbType.NVarChar, 255)
                        sqlCommandInsertaTareaTrackin.Parameters.Add("@aspecto_mat_id", SqlDbType.Decimal)

                        sqlCommandInsertaTareaTrackin.Parameters("@tarea_id").Value = maxTareaId
                        sqlCommandInsertaTareaTrackin.Parameters("@seccion").Value = "D"
                        sqlCommandInsertaTareaTrackin.Parameters("@grupo_dsc").Value = g_grupo_dsc
                        sqlCommandInsertaTareaTrackin.Parameters("@aspecto_mat_id").Value = Val(lblaspectomatid.Text)

                        sqlCommandInsertaTareaTrackin.ExecuteNonQuery()

                    End If


                    ' The form closes only after every selected tracking insert has finished; a
                    ' failure in any of them jumps to the Catch and leaves the form open, with the
                    ' task row already saved.
                    MsgBox("Se ha cargado la tarea para las secciones seleccionadas", MsgBoxStyle.Information, "Gestión de Tareas")
                    Me.Close()

                Else
                    Exit Sub
                End If

            ElseIf lblAccion.Text = "ACTUALIZAR" Then

                Dim val_advertencia As Integer = 0

                ' MsgBox returns a MsgBoxResult, which is compared with vbOK; Cancel skips the
                ' rest of the block and the form stays open.
                val_advertencia = MsgBox("Confirma la actualización de la tarea", MsgBoxStyle.OkCancel, "Gestión de Tareas")

                If val_advertencia = vbOK Then

                    If f_valida_ingreso() = False Then
                        Exit Sub
                    End If

                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If

                    Dim sqlCommand1 As New SqlCommand

                    sqlCommand1.Connection = sqlConnection1
                    sqlCommand1.CommandText = "sp_alumno_tareas_actualiza"
                    sqlCommand1.CommandType = CommandType.StoredProcedure

                    sqlCommand1.Parameters.Add("@tarea_id", SqlDbType.Decimal)
                    sqlCommand1.Parameters.Add("@aspecto_mat_id", SqlDbType.Decimal)
                    sqlCommand1.Parameters.Add("@clave", SqlDbType.Char, 5)
                    sqlCommand1.Parameters.Add("@descripcion", SqlDbType.NVarChar, 255)
                    sqlCommand1.Parameters.Add("@fecha_entrega", SqlDbType.DateTime)
                    sqlCommand1.Parameters.Add("@archivo", SqlDbType.VarBinary)
                    ' The update procedure names this parameter @descripcion_dsc, but it receives
                    ' the same file name that the insert sends as @archivo_dsc.
                    sqlCommand1.Parameters.Add("@descripcion_dsc", SqlDbType.NVarChar, 255)
                    sqlCommand1.Parameters.Add("@url", SqlDbType.NVarChar, 255)

                    ' The update is keyed by the id that CargarDatos showed in lblId, so editing
                    ' that label before saving changes which row is updated.
                    sqlCommand1.Parameters("@tarea_id").Value = CDbl(lblId.Text)
                    sqlCommand1.Parameters("@aspecto_mat_id").Value = CDbl(lblaspectomatid.Text)
                    sqlCommand1.Parameters("@clave").Value = ListaClaves.Text
                    sqlCommand1.Parameters("@descripcion").Value = txtObservaciones.Text
                    sqlCommand1.Parameters("@fecha_entrega").Value = txtFechaEntrega.Value
                    ' Sends whatever is in the buffer: the file loaded with the row, or the one
                    ' chosen afterwards.
                    sqlCommand1.Parameters("@archivo").Value = bytes
                    sqlCommand1.Parameters("@descripcion_dsc").Value = lblCargado.Text
                    sqlCommand1.Parameters("@url").Value = txtUrl.Text

                    sqlCommand1.ExecuteNonQuery()

                    MsgBox("Se ha actualizado la tarea para las secciones seleccionadas", MsgBoxStyle.Information, "Gestión de Tareas")
                    Me.Close()

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the shared connection whichever way the form was closed (Escape, btnSalir or after a
    ''' save), releasing a connection the save path left open.
    ''' </summary>
    Private Sub frmNotasTareasAddShort_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        sqlConnection1.Close()
    End Sub



End Class
