' Adds or edits one student record in a SQL Server database, choosing the mode from the text of
' lblAccion ("AGREGAR" or "MODIFICAR") and the record from the integer in lblId. On load it fills
' the lookup tables behind the combo lists and lists every disease and medication as a checkable
' item. In edit mode it also reads the student row into the controls and then checks the items
' already linked to that student. Saving runs one stored procedure for the main row, then writes
' one link row per checked disease and medication. All database work goes through the single
' shared connection, which each routine opens when closed and closes at the end of its normal
' path; the photo and the emergency document travel as JPEG bytes.
Imports System.IO
Imports Infragistics.Win.UltraWinListView
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinDock

Public Class frmAlumnosAddShort

    ''' <summary>
    ''' One connection serves every loader and both save paths. Each routine opens it only when its
    ''' state is Closed, and closing it at the end of a loader also ends that loader's data reader,
    ''' so the next loader can run its own reader on the same connection.
    ''' </summary>
    Dim sqlConnection1 As New SqlClient.SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Load sets this from whether txtFoto holds an image once the data is read, and choosing a
    ''' photo file sets it to True.
    ''' </summary>
    Dim NoHabiaFoto As Boolean = False
    ''' <summary>
    ''' Set the same way as the photo flag, but from txtDocumentoEmergencia and from choosing a
    ''' document file.
    ''' </summary>
    Dim NoHabiaFileEmergencia As Boolean = False


    Public Sub CargarMedicamentosAgregar()
        Try

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("select distinct medicamento_id, medicamento_dsc from Medicamentos", sqlConnection1)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()

            ' An empty image size leaves no picture area beside each text item.
            ListaMedicamentos.ViewSettingsList.ImageSize = System.Drawing.Size.Empty

            While reader.Read()
                ListaMedicamentos.Items.Add(reader(0), reader(1))
            End While

            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the disease checklist the same way as the medication list: key is enfermedad_id, text
    ''' is enfermedad_dsc, and nothing is cleared beforehand.
    ''' </summary>
    Public Sub CargarEnfermedadesAgregar()
        Try

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("select distinct enfermedad_id, enfermedad_dsc from Enfermedades", sqlConnection1)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()

            ListaEnfermedades.ViewSettingsList.ImageSize = System.Drawing.Size.Empty

            While reader.Read()
                ListaEnfermedades.Items.Add(reader(0), reader(1))
            End While

            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Only checks items that already exist, so CargarEnfermedadesAgregar must have filled the list
    ''' first. For each disease id linked to the student, every item is scanned and the ones whose
    ''' key matches are checked. Example: with links 3 and 5, the items keyed 3 and 5 become Checked
    ''' and the rest keep their state. A linked id with no item in the list is ignored.
    ''' </summary>
    Public Sub CargarEnfermedadesActualizar()

        Try

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            ' CInt throws if lblId does not hold a number; the catch below only shows the message.
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("select distinct enfermedad_id from Alumnos_Enfermedades where alumno_id = " & CInt(lblId.Text), sqlConnection1)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()

            While reader.Read()
                For i As Integer = 0 To ListaEnfermedades.Items.Count - 1
                    ' The item key holds the id as it was stored when the item was added, and VB's
                    ' loose comparison lets a key such as "3" match a database value of 3.
                    If ListaEnfermedades.Items.Item(i).Key = reader(0) Then
                        ListaEnfermedades.Items.Item(i).CheckState = CheckState.Checked
                    End If
                Next i
            End While

            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same matching as the disease version, against ListaMedicamentos and Alumnos_Medicamentos,
    ''' and it also depends on the list being filled beforehand.
    ''' </summary>
    Public Sub CargarMedicamentosActualizar()

        Try

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("select distinct medicamento_id from Alumnos_Medicamentos where alumno_id = " & CInt(lblId.Text), sqlConnection1)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()

            While reader.Read()
                For i As Integer = 0 To ListaMedicamentos.Items.Count - 1
                    If ListaMedicamentos.Items.Item(i).Key = reader(0) Then
                        ListaMedicamentos.Items.Item(i).CheckState = CheckState.Checked
                    End If
                Next i
            End While

            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' ImageConverter decodes a byte array holding an encoded picture into an Image.
    ''' </summary>
    Public Function ByteArrayToImage(byteArrayIn() As Byte) As Image
        Dim ic As New ImageConverter
        Dim img As Image = ic.ConvertFrom(byteArrayIn)
        Return img
    End Function

    ''' <summary>
    ''' Encodes the image as JPEG into memory, and ToArray returns exactly the bytes written.
    ''' </summary>
    Public Function ImageToByteArray(imageIn As System.Drawing.Image) As Byte()
        Dim ms As New MemoryStream()
        imageIn.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
        Return ms.ToArray()
    End Function


    ''' <summary>
    ''' Reads the Alumnos row for the id in lblId and copies its columns into the controls by
    ''' position, so reader(n) must stay in step with the order of the SELECT list. Each DBNull
    ''' becomes Nothing. If no row matches, the loop never runs and the controls keep their current
    ''' values.
    ''' </summary>
    Public Sub CargaDatos()
        Try

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("select familia_id, codigo_alterno, alumno_nombres, alumno_apellidos, alumno_fecha_nac, alumno_fotografia, alumno_direccion, alumno_email, religion_id, nacionalidad_id, alumno_medico_nombre, alumno_medico_direccion, alumno_medico_telefonos, alumno_medico_hospital, alumno_tipo_sangre, alumno_servicio_emergencia, alumno_servicio_emergencia_afiliacion, alumno_servicio_emergencia_telefono, fecha_ultima_actualizacion, file_emergencia, alumno_genero, alumno_vive_con, modalidad_id from Alumnos where alumno_id = " & CInt(lblId.Text), sqlConnection1)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()

            Dim imgb() As Byte
            Dim mStream As MemoryStream
            Dim img As Image

            While reader.Read()
                ' Tag carries the family id that save sends as @familia_id; Text only displays it.
                txtCodFamilia.Tag = IIf(IsDBNull(reader(0)), Nothing, reader(0))
                txtCodFamilia.Text = IIf(IsDBNull(reader(0)), Nothing, reader(0))
                txtCodigoAlterno.Text = IIf(IsDBNull(reader(1)), Nothing, reader(1))
                txtNombres.Text = IIf(IsDBNull(reader(2)), Nothing, reader(2))
                txtApellidos.Text = IIf(IsDBNull(reader(3)), Nothing, reader(3))
                txtFechaNac.Value = IIf(IsDBNull(reader(4)), Nothing, reader(4))

                ' A null photo column clears the picture box; otherwise the stored bytes are
                ' decoded into an image.
                If IsDBNull(reader(5)) Then
                    txtFoto.Image = Nothing
                Else
                    imgb = IIf(IsDBNull(reader(5)), Nothing, reader(5))
                    ' The MemoryStream is left open because Image.FromStream needs its stream for
                    ' as long as the image is in use.
                    mStream = New MemoryStream(imgb)
                    img = Bitmap.FromStream(mStream)
                    txtFoto.Image = img
                End If

                txtResidencia.Text = IIf(IsDBNull(reader(6)), Nothing, reader(6))
                txtEmail.Text = IIf(IsDBNull(reader(7)), Nothing, reader(7))
                ListaReligiones.Value = IIf(IsDBNull(reader(8)), Nothing, reader(8))
                ListaNacionalidades.Value = IIf(IsDBNull(reader(9)), Nothing, reader(9))
                txtNombreMedico.Text = IIf(IsDBNull(reader(10)), Nothing, reader(10))
                txtDireccionMedico.Text = IIf(IsDBNull(reader(11)), Nothing, reader(11))
                txtTelefonoMedico.Text = IIf(IsDBNull(reader(12)), Nothing, reader(12))
                txtHospitalTraslado.Text = IIf(IsDBNull(reader(13)), Nothing, reader(13))
                ListaTiposSangre.Value = IIf(IsDBNull(reader(14)), Nothing, reader(14))
                txtServicioEmergencia.Text = IIf(IsDBNull(reader(15)), Nothing, reader(15))
                txtAfiliacionEmergencia.Text = IIf(IsDBNull(reader(16)), Nothing, reader(16))
                txtTelefonoEmergencia.Text = IIf(IsDBNull(reader(17)), Nothing, reader(17))
                txtFechaUltimaAct.Value = IIf(IsDBNull(reader(18)), Nothing, reader(18))

                ' The emergency document is decoded as a picture too, so its stored bytes must be
                ' an image format; other data makes FromStream throw, and the catch reports it.
                If IsDBNull(reader(19)) Then
                    txtDocumentoEmergencia.Image = Nothing
                Else
                    Dim FileBytes() As Byte = IIf(IsDBNull(reader(19)), Nothing, reader(19))
                    If Not IsNothing(FileBytes) Then
                        Dim mStream2 As MemoryStream
                        Dim img2 As Image

                        mStream2 = New MemoryStream(FileBytes)
                        img2 = Bitmap.FromStream(mStream2)
                        txtDocumentoEmergencia.Image = (img2)
                    End If
                End If

                ' The three lists take the stored codes directly as their Value.
                ListaGenero.Value = IIf(IsDBNull(reader(20)), Nothing, reader(20))
                ListaResponsables.Value = IIf(IsDBNull(reader(21)), Nothing, reader(21))
                ListaModalidades.Value = IIf(IsDBNull(reader(22)), Nothing, reader(22))


            End While
            sqlConnection1.Close()

        Catch ex As Exception
            ' Closing here lets the next routine reopen the connection after a failed read.
            If sqlConnection1.State = ConnectionState.Open Then sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: F2 saves, F3 opens the family search, Escape closes the form, and Enter
    ''' moves focus like Tab.
    ''' </summary>
    Private Sub frmAlumnosAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                btnGuardar.PerformClick()
            End If
            If e.KeyCode = Keys.F3 Then
                btnBuscarFamilia.PerformClick()
            End If
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
            If e.KeyCode = Keys.Enter Then
                ' Marking the key handled stops Enter from being processed further, and SendWait
                ' queues a Tab so focus moves to the next control in tab order.
                e.Handled = True
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The lookup tables are filled before CargaDatos assigns Values to the combo lists. In edit
    ''' mode the full checklists are built before the Actualizar calls, because those calls only
    ''' check items that already exist. Any other text in lblAccion leaves just the lookups loaded.
    ''' </summary>
    Private Sub frmAlumnosAddShort_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Soporte_Tipos_SangreTableAdapter.Fill(SoporteDS.Soporte_Tipos_Sangre)
            NacionalidadesTableAdapter.Fill(ConfiguracionGeneralDS.Nacionalidades)
            ReligionesTableAdapter.Fill(ConfiguracionGeneralDS.Religiones)
            Soporte_GeneroTableAdapter.Fill(SoporteDS.Soporte_Genero)
            Soporte_ResponsablesTableAdapter.Fill(SoporteDS.Soporte_Responsables)
            Soporte_ModalidadesTableAdapter.Fill(SoporteDS.Soporte_Modalidades)

            If lblAccion.Text = "AGREGAR" Then
                txtCodigoAlterno.Focus()
                CargarEnfermedadesAgregar()
                CargarMedicamentosAgregar()
            ElseIf lblAccion.Text = "MODIFICAR" Then
                CargaDatos()
                CargarEnfermedadesAgregar()
                CargarMedicamentosAgregar()
                CargarMedicamentosActualizar()
                CargarEnfermedadesActualizar()
                ' The alternate code cannot be edited in edit mode, but its text is still sent to
                ' sp_alumno_actualiza unchanged.
                txtCodigoAlterno.Enabled = False
            End If

            ' Recorded after loading, so in edit mode these flags reflect what the database row
            ' held.
            If IsNothing(txtFoto.Image) Then
                NoHabiaFoto = True
            Else
                NoHabiaFoto = False
            End If

            If IsNothing(txtDocumentoEmergencia.Image) Then
                NoHabiaFileEmergencia = True
            Else
                NoHabiaFileEmergencia = False
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Both modes run the same two checks first and send the same field set. Add inserts the main
    ''' row and then its link rows under the new id. Modify updates the row for lblId, deletes all
    ''' of its disease and medication links and reinserts the checked ones. Success closes the
    ''' connection and the form; any exception closes the connection and leaves the form open.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            If lblAccion.Text = "AGREGAR" Then
                ' The length is checked after the same trim that is applied when the parameter is
                ' filled.
                If Len(Trim(txtNombres.Text)) = 0 Then
                    MsgBox("Debe colocar el nombre del alumno", vbInformation, "Verifique")
                    Exit Sub
                End If
                ' Len of Nothing is 0, so a family that was never chosen through the search or
                ' loaded from the row fails this check.
                If Len(txtCodFamilia.Value) = 0 Then
                    MsgBox("Debe asignar una familia", vbInformation, "Verifique")
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

                ' Each parameter is declared with its SQL type and, for text, a maximum size;
                ' SqlClient cuts longer input strings to that size, so a 60-character email is
                ' sent as its first 50.
                Dim cmd As New SqlClient.SqlCommand

                cmd.Connection = sqlConnection1
                cmd.CommandText = "sp_alumno_inserta"
                cmd.CommandType = CommandType.StoredProcedure

                cmd.Parameters.Add("@familia_id", SqlDbType.Int)
                cmd.Parameters.Add("@codigo_alterno", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@alumno_nombres", SqlDbType.NVarChar, 75)
                cmd.Parameters.Add("@alumno_apellidos", SqlDbType.NVarChar, 75)
                cmd.Parameters.Add("@alumno_fecha_nac", SqlDbType.DateTime)
                cmd.Parameters.Add("@alumno_fotografia", SqlDbType.Image)
                cmd.Parameters.Add("@alumno_direccion", SqlDbType.NVarChar, 150)
                cmd.Parameters.Add("@alumno_email", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@religion_id", SqlDbType.SmallInt)
                cmd.Parameters.Add("@nacionalidad_id", SqlDbType.SmallInt)
                cmd.Parameters.Add("@alumno_medico_nombre", SqlDbType.NVarChar, 75)
                cmd.Parameters.Add("@alumno_medico_direccion", SqlDbType.NVarChar, 150)
                cmd.Parameters.Add("@alumno_medico_telefonos", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@alumno_medico_hospital", SqlDbType.NVarChar, 75)
                cmd.Parameters.Add("@alumno_tipo_sangre", SqlDbType.NVarChar, 5)
                cmd.Parameters.Add("@alumno_servicio_emergencia", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@alumno_servicio_emergencia_afiliacion", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@alumno_servicio_emergencia_telefono", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@file_emergencia", SqlDbType.Image)
                cmd.Parameters.Add("@fecha_ultima_actualizacion", SqlDbType.DateTime)
                cmd.Parameters.Add("@alumno_genero", SqlDbType.Char, 1)
                cmd.Parameters.Add("@alumno_vive_con", SqlDbType.Char, 1)
                cmd.Parameters.Add("@modalidad_id", SqlDbType.SmallInt)

                ' The family id comes from Tag, not from the displayed text.
                cmd.Parameters("@familia_id").Value = txtCodFamilia.Tag
                ' LTrim(RTrim(...)) strips spaces at both ends of every text field before it is
                ' stored.
                cmd.Parameters("@codigo_alterno").Value = LTrim(RTrim(txtCodigoAlterno.Text))
                cmd.Parameters("@alumno_nombres").Value = LTrim(RTrim(txtNombres.Text))
                cmd.Parameters("@alumno_apellidos").Value = LTrim(RTrim(txtApellidos.Text))
                cmd.Parameters("@alumno_fecha_nac").Value = txtFechaNac.Value

                If IsNothing(txtFoto.Image) Then
                    cmd.Parameters("@alumno_fotografia").Value = Nothing
                Else
                    Dim imgb1 As New System.IO.MemoryStream
                    ' The picture is re-encoded as JPEG on every save, whatever format it was
                    ' loaded from.
                    txtFoto.Image.Save(imgb1, System.Drawing.Imaging.ImageFormat.Jpeg)
                    cmd.Parameters("@alumno_fotografia").Value = imgb1.GetBuffer()
                End If

                cmd.Parameters("@alumno_direccion").Value = LTrim(RTrim(txtResidencia.Text))
                cmd.Parameters("@alumno_email").Value = LTrim(RTrim(txtEmail.Text))
                ' List values go straight into the SmallInt and Char parameters, so each list's
                ' value must be a code of the matching type.
                cmd.Parameters("@religion_id").Value = ListaReligiones.Value
                cmd.Parameters("@nacionalidad_id").Value = ListaNacionalidades.Value
                cmd.Parameters("@alumno_medico_nombre").Value = LTrim(RTrim(txtNombreMedico.Text))
                cmd.Parameters("@alumno_medico_direccion").Value = LTrim(RTrim(txtDireccionMedico.Text))
                cmd.Parameters("@alumno_medico_telefonos").Value = LTrim(RTrim(txtTelefonoMedico.Text))
                cmd.Parameters("@alumno_medico_hospital").Value = LTrim(RTrim(txtHospitalTraslado.Text))
                cmd.Parameters("@alumno_tipo_sangre").Value = ListaTiposSangre.Value
                cmd.Parameters("@alumno_servicio_emergencia").Value = LTrim(RTrim(txtServicioEmergencia.Text))
                cmd.Parameters("@alumno_servicio_emergencia_afiliacion").Value = LTrim(RTrim(txtAfiliacionEmergencia.Text))
                cmd.Parameters("@alumno_servicio_emergencia_telefono").Value = LTrim(RTrim(txtTelefonoEmergencia.Text))

                If IsNothing(txtDocumentoEmergencia.Image) Then
                    cmd.Parameters("@file_emergencia").Value = Nothing
                Else
                    Dim imgb1 As New System.IO.MemoryStream
                    txtDocumentoEmergencia.Image.Save(imgb1, System.Drawing.Imaging.ImageFormat.Jpeg)
                    cmd.Parameters("@file_emergencia").Value = imgb1.GetBuffer()
                End If

                ' The last-update stamp comes from the client machine's clock at save time.
                cmd.Parameters("@fecha_ultima_actualizacion").Value = Date.Now
                cmd.Parameters("@alumno_genero").Value = ListaGenero.Value
                cmd.Parameters("@alumno_vive_con").Value = ListaResponsables.Value
                cmd.Parameters("@modalidad_id").Value = ListaModalidades.Value
                ' The main row must be inserted before the identity query below, which reads the
                ' id that this insert generated.
                cmd.ExecuteNonQuery()

                Dim AlumnoIdSiguiente As New SqlClient.SqlCommand
                Dim AlumnoId As Integer = 0
                ' @@IDENTITY gives the last identity value generated on this connection's session. The
                ' enfermedad and medicamento rows below are written under that id, and the numeric
                ' result is converted to Integer on assignment.
                AlumnoIdSiguiente.CommandText = "SELECT @@IDENTITY"
                AlumnoIdSiguiente.Connection = sqlConnection1
                AlumnoIdSiguiente.CommandType = CommandType.Text

                AlumnoId = AlumnoIdSiguiente.ExecuteScalar()

                ' One sp_alumno_enfermedad_inserta call per checked item, using the item key as
                ' the disease id and a null observation. Three checked items give three calls, and
                ' none checked gives no link rows.
                Dim ListaSeleccionadaAlumnoEnfermedades As Infragistics.Win.UltraWinListView.UltraListViewCheckedItemsCollection = ListaEnfermedades.CheckedItems
                For i As Integer = 0 To ListaSeleccionadaAlumnoEnfermedades.Count - 1
                    Dim ListaItemEnfermedad As UltraListViewItem = ListaSeleccionadaAlumnoEnfermedades.Item(i)

                    Dim cmdDetalle As New SqlClient.SqlCommand

                    cmdDetalle.Connection = sqlConnection1
                    cmdDetalle.CommandText = "sp_alumno_enfermedad_inserta"
                    cmdDetalle.CommandType = CommandType.StoredProcedure
                    cmdDetalle.Parameters.Add("@alumno_id", SqlDbType.Int)
                    cmdDetalle.Parameters.Add("@enfermedad_id", SqlDbType.SmallInt)
                    cmdDetalle.Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)
                    cmdDetalle.Parameters("@alumno_id").Value = AlumnoId
                    cmdDetalle.Parameters("@enfermedad_id").Value = ListaItemEnfermedad.Key
                    cmdDetalle.Parameters("@observaciones").Value = Nothing
                    cmdDetalle.ExecuteNonQuery()

                Next i


                ' Same loop for medications, writing through sp_alumno_medicamento_inserta.
                Dim ListaSeleccionadaAlumnoMedicamentos As Infragistics.Win.UltraWinListView.UltraListViewCheckedItemsCollection = ListaMedicamentos.CheckedItems
                For i As Integer = 0 To ListaSeleccionadaAlumnoMedicamentos.Count - 1
                    Dim ListaItemMedicamento As UltraListViewItem = ListaSeleccionadaAlumnoMedicamentos.Item(i)

                    Dim cmdDetalle As New SqlClient.SqlCommand

                    cmdDetalle.Connection = sqlConnection1
                    cmdDetalle.CommandText = "sp_alumno_medicamento_inserta"
                    cmdDetalle.CommandType = CommandType.StoredProcedure
                    cmdDetalle.Parameters.Add("@alumno_id", SqlDbType.Int)
                    cmdDetalle.Parameters.Add("@medicamento_id", SqlDbType.SmallInt)
                    cmdDetalle.Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)
                    cmdDetalle.Parameters("@alumno_id").Value = AlumnoId
                    cmdDetalle.Parameters("@medicamento_id").Value = ListaItemMedicamento.Key
                    cmdDetalle.Parameters("@observaciones").Value = Nothing
                    cmdDetalle.ExecuteNonQuery()

                Next i

                ' The connection is closed before the message box, and the form closes after it is
                ' dismissed.
                sqlConnection1.Close()
                MsgBox("Se ha agregado el registro", vbInformation, "ALTA DE REGISTROS")
                Me.Close()

            ElseIf lblAccion.Text = "MODIFICAR" Then
                ' Edit mode repeats the add-mode checks before touching the database.
                If Len(Trim(txtNombres.Text)) = 0 Then
                    MsgBox("Debe colocar el nombre del alumno", vbInformation, "Verifique")
                    Exit Sub
                End If
                If Len(txtCodFamilia.Value) = 0 Then
                    MsgBox("Debe asignar una familia", vbInformation, "Verifique")
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

                Dim cmd As New SqlClient.SqlCommand

                cmd.Connection = sqlConnection1
                cmd.CommandText = "sp_alumno_actualiza"
                cmd.CommandType = CommandType.StoredProcedure

                cmd.Parameters.Add("@alumno_id", SqlDbType.Int)
                cmd.Parameters.Add("@familia_id", SqlDbType.Int)
                cmd.Parameters.Add("@codigo_alterno", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@alumno_nombres", SqlDbType.NVarChar, 75)
                cmd.Parameters.Add("@alumno_apellidos", SqlDbType.NVarChar, 75)
                cmd.Parameters.Add("@alumno_fecha_nac", SqlDbType.DateTime)
                cmd.Parameters.Add("@alumno_fotografia", SqlDbType.Image)
                cmd.Parameters.Add("@alumno_direccion", SqlDbType.NVarChar, 150)
                cmd.Parameters.Add("@alumno_email", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@religion_id", SqlDbType.SmallInt)
                cmd.Parameters.Add("@nacionalidad_id", SqlDbType.SmallInt)
                cmd.Parameters.Add("@alumno_medico_nombre", SqlDbType.NVarChar, 75)
                cmd.Parameters.Add("@alumno_medico_direccion", SqlDbType.NVarChar, 150)
                cmd.Parameters.Add("@alumno_medico_telefonos", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@alumno_medico_hospital", SqlDbType.NVarChar, 75)
                cmd.Parameters.Add("@alumno_tipo_sangre", SqlDbType.NVarChar, 5)
                cmd.Parameters.Add("@alumno_servicio_emergencia", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@alumno_servicio_emergencia_afiliacion", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@alumno_servicio_emergencia_telefono", SqlDbType.NVarChar, 50)
                cmd.Parameters.Add("@file_emergencia", SqlDbType.Image)
                cmd.Parameters.Add("@fecha_ultima_actualizacion", SqlDbType.DateTime)
                cmd.Parameters.Add("@alumno_genero", SqlDbType.Char, 1)
                cmd.Parameters.Add("@alumno_vive_con", SqlDbType.Char, 1)
                cmd.Parameters.Add("@modalidad_id", SqlDbType.SmallInt)

                ' The record being updated is identified by the number in lblId.
                cmd.Parameters("@alumno_id").Value = CInt(lblId.Text)
                cmd.Parameters("@familia_id").Value = txtCodFamilia.Tag
                cmd.Parameters("@codigo_alterno").Value = LTrim(RTrim(txtCodigoAlterno.Text))
                cmd.Parameters("@alumno_nombres").Value = LTrim(RTrim(txtNombres.Text))
                cmd.Parameters("@alumno_apellidos").Value = LTrim(RTrim(txtApellidos.Text))
                cmd.Parameters("@alumno_fecha_nac").Value = txtFechaNac.Value

                If IsNothing(txtFoto.Image) Then
                    cmd.Parameters("@alumno_fotografia").Value = Nothing
                Else
                    Dim imgb1 As New System.IO.MemoryStream
                    txtFoto.Image.Save(imgb1, System.Drawing.Imaging.ImageFormat.Jpeg)
                    cmd.Parameters("@alumno_fotografia").Value = imgb1.GetBuffer()
                End If

                cmd.Parameters("@alumno_direccion").Value = LTrim(RTrim(txtResidencia.Text))
                cmd.Parameters("@alumno_email").Value = LTrim(RTrim(txtEmail.Text))
                cmd.Parameters("@religion_id").Value = ListaReligiones.Value
                cmd.Parameters("@nacionalidad_id").Value = ListaNacionalidades.Value
                cmd.Parameters("@alumno_medico_nombre").Value = LTrim(RTrim(txtNombreMedico.Text))
                cmd.Parameters("@alumno_medico_direccion").Value = LTrim(RTrim(txtDireccionMedico.Text))
                cmd.Parameters("@alumno_medico_telefonos").Value = LTrim(RTrim(txtTelefonoMedico.Text))
                cmd.Parameters("@alumno_medico_hospital").Value = LTrim(RTrim(txtHospitalTraslado.Text))
                cmd.Parameters("@alumno_tipo_sangre").Value = ListaTiposSangre.Value
                cmd.Parameters("@alumno_servicio_emergencia").Value = LTrim(RTrim(txtServicioEmergencia.Text))
                cmd.Parameters("@alumno_servicio_emergencia_afiliacion").Value = LTrim(RTrim(txtAfiliacionEmergencia.Text))
                cmd.Parameters("@alumno_servicio_emergencia_telefono").Value = LTrim(RTrim(txtTelefonoEmergencia.Text))

                ' As in add mode, the document is re-encoded as JPEG on every save.
                If IsNothing(txtDocumentoEmergencia.Image) Then
                    cmd.Parameters("@file_emergencia").Value = Nothing
                Else
                    Dim imgb1 As New System.IO.MemoryStream
                    txtDocumentoEmergencia.Image.Save(imgb1, System.Drawing.Imaging.ImageFormat.Jpeg)
                    cmd.Parameters("@file_emergencia").Value = imgb1.GetBuffer()
                End If

                cmd.Parameters("@fecha_ultima_actualizacion").Value = Date.Now
                cmd.Parameters("@alumno_genero").Value = ListaGenero.Value
                cmd.Parameters("@alumno_vive_con").Value = ListaResponsables.Value
                cmd.Parameters("@modalidad_id").Value = ListaModalidades.Value
                cmd.ExecuteNonQuery()

                ' Every existing disease link is deleted before the checked items are reinserted,
                ' so the stored set always ends up equal to what is checked. Example: links 3 and
                ' 5 exist and the user unchecks 5 and checks 8; both rows are deleted, then 3 and
                ' 8 are inserted.
                Dim cmdDeleteEnfermedades As New SqlClient.SqlCommand
                cmdDeleteEnfermedades.Connection = sqlConnection1
                cmdDeleteEnfermedades.CommandText = "DELETE FROM Alumnos_Enfermedades WHERE alumno_id = " & CInt(lblId.Text)
                cmdDeleteEnfermedades.CommandType = CommandType.Text
                cmdDeleteEnfermedades.ExecuteNonQuery()

                Dim ListaSeleccionadaAlumnoEnfermedades As Infragistics.Win.UltraWinListView.UltraListViewCheckedItemsCollection = ListaEnfermedades.CheckedItems
                For i As Integer = 0 To ListaSeleccionadaAlumnoEnfermedades.Count - 1
                    Dim ListaItemEnfermedad As UltraListViewItem = ListaSeleccionadaAlumnoEnfermedades.Item(i)

                    Dim cmdDetalle As New SqlClient.SqlCommand

                    cmdDetalle.Connection = sqlConnection1
                    cmdDetalle.CommandText = "sp_alumno_enfermedad_inserta"
                    cmdDetalle.CommandType = CommandType.StoredProcedure
                    cmdDetalle.Parameters.Add("@alumno_id", SqlDbType.Int)
                    cmdDetalle.Parameters.Add("@enfermedad_id", SqlDbType.SmallInt)
                    cmdDetalle.Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)
                    cmdDetalle.Parameters("@alumno_id").Value = CInt(lblId.Text)
                    cmdDetalle.Parameters("@enfermedad_id").Value = ListaItemEnfermedad.Key
                    cmdDetalle.Parameters("@observaciones").Value = Nothing
                    cmdDetalle.ExecuteNonQuery()

                Next i


                ' The medication links are replaced the same way, with the delete first.
                Dim cmdDeleteMedicamentos As New SqlClient.SqlCommand
                cmdDeleteMedicamentos.Connection = sqlConnection1
                cmdDeleteMedicamentos.CommandText = "DELETE FROM Alumnos_Medicamentos WHERE alumno_id = " & CInt(lblId.Text)
                cmdDeleteMedicamentos.CommandType = CommandType.Text
                cmdDeleteMedicamentos.ExecuteNonQuery()

                Dim ListaSeleccionadaAlumnoMedicamentos As Infragistics.Win.UltraWinListView.UltraListViewCheckedItemsCollection = ListaMedicamentos.CheckedItems
                For i As Integer = 0 To ListaSeleccionadaAlumnoMedicamentos.Count - 1
                    Dim ListaItemMedicamento As UltraListViewItem = ListaSeleccionadaAlumnoMedicamentos.Item(i)

                    Dim cmdDetalle As New SqlClient.SqlCommand

                    cmdDetalle.Connection = sqlConnection1
                    cmdDetalle.CommandText = "sp_alumno_medicamento_inserta"
                    cmdDetalle.CommandType = CommandType.StoredProcedure
                    cmdDetalle.Parameters.Add("@alumno_id", SqlDbType.Int)
                    cmdDetalle.Parameters.Add("@medicamento_id", SqlDbType.SmallInt)
                    cmdDetalle.Parameters.Add("@observaciones", SqlDbType.NVarChar, 250)
                    cmdDetalle.Parameters("@alumno_id").Value = CInt(lblId.Text)
                    cmdDetalle.Parameters("@medicamento_id").Value = ListaItemMedicamento.Key
                    cmdDetalle.Parameters("@observaciones").Value = Nothing
                    cmdDetalle.ExecuteNonQuery()

                Next i

                sqlConnection1.Close()
                MsgBox("Se ha actualizado el registro", vbInformation, "ACTUALIZACIÓN DE REGISTROS")
                Me.Close()
            End If
        Catch ex As Exception
            ' The commands here run one by one with no transaction, so rows written before a
            ' failure stay in the database. Closing the connection lets another save attempt
            ' reopen it.
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick an image file for the student photo. FilterIndex 2 preselects "All
    ''' files". ShowDialog's result is not checked; a cancelled dialog leaves FileName empty, and in
    ''' that case nothing changes.
    ''' </summary>
    Private Sub btnCargarFotografia_Click(sender As Object, e As EventArgs) Handles btnCargarFotografia.Click
        Try
            Dim openFileDialog1 As New OpenFileDialog()

            openFileDialog1.InitialDirectory = "c:\"
            openFileDialog1.Filter = "jpg files (*.jpg)|*.jpg|All files (*.*)|*.*"
            openFileDialog1.FilterIndex = 2
            openFileDialog1.RestoreDirectory = True
            openFileDialog1.ShowDialog()

            If openFileDialog1.FileName = "" Then

            Else
                ' Bitmap.FromFile keeps the chosen file open for as long as the image exists, and
                ' it throws on files that are not images, which the catch reports.
                Dim img As Image = Bitmap.FromFile(openFileDialog1.FileName)
                txtFoto.Image = img
                NoHabiaFoto = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The search dialog returns the chosen family id in its Tag; Nothing means no choice was made,
    ''' and the current family is kept.
    ''' </summary>
    Private Sub btnBuscarFamilia_Click(sender As Object, e As EventArgs) Handles btnBuscarFamilia.Click
        Try
            Dim objConsultaFamilia As New frmConsultaFamilias
            objConsultaFamilia.ShowDialog()
            If IsNothing(objConsultaFamilia.Tag) Then Exit Sub

            txtCodFamilia.Tag = objConsultaFamilia.Tag
            txtCodFamilia.Text = objConsultaFamilia.Tag
            ' Focus moves to the alternate code after a family is set.
            txtCodigoAlterno.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the current emergency document in a separate viewer; if there is no document, the
    ''' viewer receives Nothing.
    ''' </summary>
    Private Sub btnVerDocumento_Click(sender As Object, e As EventArgs) Handles btnVerDocumento.Click
        Try
            Dim objFoto As New frmAlumnosConsultaDocumento
            objFoto.txtFoto.Image = txtDocumentoEmergencia.Image
            objFoto.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same file picking as the photo, but for the emergency document; a cancelled dialog leaves
    ''' the current document in place.
    ''' </summary>
    Private Sub btnCargarScanDocumento_Click(sender As Object, e As EventArgs) Handles btnCargarScanDocumento.Click
        Try
            Dim openFileDialog1 As New OpenFileDialog()

            openFileDialog1.InitialDirectory = "c:\"
            openFileDialog1.Filter = "jpg files (*.jpg)|*.jpg|All files (*.*)|*.*"
            openFileDialog1.FilterIndex = 2
            openFileDialog1.RestoreDirectory = True
            openFileDialog1.ShowDialog()

            If openFileDialog1.FileName = "" Then

            Else
                Dim img As Image = Bitmap.FromFile(openFileDialog1.FileName)
                txtDocumentoEmergencia.Image = img
                NoHabiaFileEmergencia = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
