' Adds or edits one row of the Colegios table through this form. The caller sets lblAccion to
' AGREGAR or ACTUALIZAR, and lblId for an edit, before the form loads. On load, an edit pulls the
' row into the controls through CargarDatos, and both modes record whether the logo and background
' boxes start empty. Saving asks for confirmation, runs f_valida_ingreso, then calls the insert or
' update stored procedure on the shared sqlConnection1. The two picture buttons load images from
' disk, and ImageToByte turns them into bytes for the procedures.
Imports System.Data.SqlClient
Public Class frmColegiosAddShort

    ''' <summary>
    ''' One connection is shared by loading and saving; each user opens it only when its State is
    ''' Closed, so a call made while it is still open reuses it.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Set in the Load handler: True when the logo box held nothing after loading, which makes the
    ''' update save always send the logo through ImageToByte.
    ''' </summary>
    Dim NoHabiaFoto As Boolean = False
    Dim NoHabiaImagenFondo As Boolean = False


    ''' <summary>
    ''' ImageConverter serializes the image into a byte array, which is the form the Image-typed
    ''' procedure parameters take.
    ''' </summary>
    Public Shared Function ImageToByte(ByVal img As Image) As Byte()
        Dim convertidor As New ImageConverter
        Return convertidor.ConvertTo(img, GetType(Byte()))
    End Function
    Function IsValidEmailFormat(ByVal s As String) As Boolean
        Try
            Dim mailAddress As New System.Net.Mail.MailAddress(s)
        Catch
            Return False
        End Try
        Return True
    End Function

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True only when every check passes; each failing check shows its own message and
    ''' returns False at once, so the user sees one problem per save attempt.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean

        f_valida_ingreso = True

        Try

            If (Len(Me.txtNombre.Text) = 0) Then
                MsgBox("Debe ingresar el nombre del colegio", MsgBoxStyle.Information, "Verifique")
                Return False
            End If

            ' A blank email is accepted, and the format check runs only when something was typed.
            If Me.txtEmail.Text.Length <> 0 Then
                If Not IsValidEmailFormat(Me.txtEmail.Text) Then
                    MsgBox("El formato de la dirección de correo es inválido", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If
            End If

        Catch ex As Exception
            ' A thrown error is only shown; the result keeps the True set at the start, so the
            ' save goes on.
            MsgBox(ex.Message)
        End Try

    End Function
    Sub CargarDatos()
        Try

            If (sqlConnection1.State = ConnectionState.Closed) Then
                sqlConnection1.Open()
            End If

            ' Fetches the row by key, and the column order here must match the reader indexes 0 to
            ' 10 used below.
            Dim comando As New SqlCommand("select colegio_id, colegio_dsc, colegio_direccion, colegio_telefonos, colegio_email, pct_mora, logo, imagen_fondo, email_smtp_server, email_password, email_puerto from Colegios where colegio_id = @colegio_id", sqlConnection1)
            ' CInt throws if lblId does not hold a number, and the catch below then shows that
            ' message.
            comando.Parameters.AddWithValue("@colegio_id", CInt(lblId.Text))
            Dim reader As SqlDataReader = comando.ExecuteReader()

            ' The key should match at most one row; with none the loop never runs and the controls
            ' keep their current values.
            While reader.Read()
                ' Each column maps DBNull to Nothing; IIf evaluates both branches, which is
                ' harmless here because reading reader(n) has no side effects.
                lblId.Text = IIf(IsDBNull(reader(0)), Nothing, reader(0))
                txtNombre.Text = IIf(IsDBNull(reader(1)), Nothing, reader(1))
                txtDireccion.Text = IIf(IsDBNull(reader(2)), Nothing, reader(2))
                txtTelefono.Text = IIf(IsDBNull(reader(3)), Nothing, reader(3))
                txtEmail.Text = IIf(IsDBNull(reader(4)), Nothing, reader(4))
                txtMora.Value = IIf(IsDBNull(reader(5)), Nothing, reader(5))
                txtLogo.Image = IIf(IsDBNull(reader(6)), Nothing, reader(6))
                txtImagenFondo.Image = IIf(IsDBNull(reader(7)), Nothing, reader(7))
                txtMailSMTPServer.Text = IIf(IsDBNull(reader(8)), Nothing, reader(8))
                txtEmailPassword.Text = IIf(IsDBNull(reader(9)), Nothing, reader(9))
                txtPuerto.Value = IIf(IsDBNull(reader(10)), Nothing, reader(10))
            End While
            ' Closing here lets the save handler reopen the same connection later.
            sqlConnection1.Close()

        Catch ex As Exception
            ' Closing the connection closes the reader too, so a later save can use it.
            sqlConnection1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmColegiosAddShort_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' F2 saves through the button's own handler, so it gets the same confirmation and
            ' validation.
            If e.KeyCode = Keys.F2 Then
                Me.btnGuardar.PerformClick()
            End If

            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
            ' Enter sends a Tab, moving focus to the next control instead of submitting.
            If e.KeyCode = Keys.Enter Then
                System.Windows.Forms.SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmColegiosAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' AGREGAR leaves the controls blank, and only ACTUALIZAR reads from the database.
            If Me.lblAccion.Text = "AGREGAR" Then
            ElseIf Me.lblAccion.Text = "ACTUALIZAR" Then
                CargarDatos()
            End If

            ' Checked after CargarDatos so the flags reflect what loading put in the boxes; the
            ' update path in btnGuardar_Click reads them.
            If IsNothing(txtLogo.Image) Then
                NoHabiaFoto = True
            Else
                NoHabiaFoto = False
            End If


            If IsNothing(txtImagenFondo.Image) Then
                NoHabiaImagenFondo = True
            Else
                NoHabiaImagenFondo = False
            End If

            Me.txtNombre.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            If Me.lblAccion.Text = "AGREGAR" Then

                Dim intI As Integer = 0
                ' Confirmation comes before validation, so a rejected save still asked first.
                intI = MsgBox("Confirma la creación del registro", MsgBoxStyle.OkCancel, "ALTA DE REGISTROS")

                If intI = MsgBoxResult.Ok Then

                    ' Exit Sub keeps the form open so the user can correct the field.
                    If f_valida_ingreso() = False Then
                        Exit Sub
                    End If

                    If (sqlConnection1.State = ConnectionState.Closed) Then
                        sqlConnection1.Open()
                    End If

                    Dim comando As New SqlCommand()
                    comando.Connection = sqlConnection1
                    comando.CommandText = "sp_colegios_inserta"
                    comando.CommandType = CommandType.StoredProcedure
                    comando.Parameters.Add("@colegio_dsc", SqlDbType.NVarChar, 75)
                    comando.Parameters.Add("@colegio_direccion", SqlDbType.NVarChar, 150)
                    comando.Parameters.Add("@colegio_telefonos", SqlDbType.NVarChar, 150)
                    comando.Parameters.Add("@colegio_email", SqlDbType.NVarChar, 50)
                    comando.Parameters.Add("@pct_mora", SqlDbType.Decimal)
                    comando.Parameters.Add("@logo", SqlDbType.Image)
                    comando.Parameters.Add("@imagen_fondo", SqlDbType.Image)
                    comando.Parameters.Add("@email_smtp_server", SqlDbType.NVarChar, 150)
                    comando.Parameters.Add("@email_password", SqlDbType.NVarChar, 50)
                    comando.Parameters.Add("@email_puerto", SqlDbType.Int)

                    ' LTrim(RTrim(...)) removes surrounding spaces, so "  Colegio A " is stored as
                    ' "Colegio A"; the SMTP server text is sent untrimmed.
                    comando.Parameters("@colegio_dsc").Value = LTrim(RTrim(txtNombre.Text))
                    comando.Parameters("@colegio_direccion").Value = LTrim(RTrim(txtDireccion.Text))
                    comando.Parameters("@colegio_telefonos").Value = LTrim(RTrim(txtTelefono.Text))
                    comando.Parameters("@colegio_email").Value = LTrim(RTrim(txtEmail.Text))
                    comando.Parameters("@pct_mora").Value = txtMora.Value
                    ' Both images are always converted here, since a new record has no stored
                    ' bytes to pass through.
                    comando.Parameters("@logo").Value = ImageToByte(CType(txtLogo.Image, Image))
                    comando.Parameters("@imagen_fondo").Value = ImageToByte(CType(txtImagenFondo.Image, Image))
                    comando.Parameters("@email_smtp_server").Value = txtMailSMTPServer.Text
                    comando.Parameters("@email_password").Value = LTrim(RTrim(txtEmailPassword.Text))
                    comando.Parameters("@email_puerto").Value = txtPuerto.Value

                    comando.ExecuteNonQuery()
                    sqlConnection1.Close()

                End If
                ' Reached whether the user chose OK or Cancel, so cancelling the confirmation also
                ' closes the form.
                Me.Close()

            ElseIf Me.lblAccion.Text = "ACTUALIZAR" Then

                Dim intI As Integer = 0
                intI = MsgBox("Confirma la actualización del registro", MsgBoxStyle.OkCancel, "ACTUALIZACIÓN DE REGISTROS")

                If intI = MsgBoxResult.Ok Then

                    If f_valida_ingreso() = False Then
                        Exit Sub
                    End If

                    If (sqlConnection1.State = ConnectionState.Closed) Then
                        sqlConnection1.Open()
                    End If

                    Dim comando As New SqlCommand()
                    comando.Connection = sqlConnection1
                    comando.CommandText = "sp_colegios_actualiza"
                    comando.CommandType = CommandType.StoredProcedure
                    comando.Parameters.Add("@colegio_id", SqlDbType.SmallInt)
                    comando.Parameters.Add("@colegio_dsc", SqlDbType.NVarChar, 75)
                    comando.Parameters.Add("@colegio_direccion", SqlDbType.NVarChar, 150)
                    comando.Parameters.Add("@colegio_telefonos", SqlDbType.NVarChar, 150)
                    comando.Parameters.Add("@colegio_email", SqlDbType.NVarChar, 50)
                    comando.Parameters.Add("@pct_mora", SqlDbType.Decimal)
                    comando.Parameters.Add("@logo", SqlDbType.Image)
                    comando.Parameters.Add("@imagen_fondo", SqlDbType.Image)
                    comando.Parameters.Add("@email_smtp_server", SqlDbType.NVarChar, 150)
                    comando.Parameters.Add("@email_password", SqlDbType.NVarChar, 50)
                    comando.Parameters.Add("@email_puerto", SqlDbType.Int)

                    ' Val parses the label's leading digits, so "12" becomes 12, which then goes
                    ' into the SmallInt parameter.
                    comando.Parameters("@colegio_id").Value = Val(lblId.Text)
                    comando.Parameters("@colegio_dsc").Value = LTrim(RTrim(txtNombre.Text))
                    comando.Parameters("@colegio_direccion").Value = LTrim(RTrim(txtDireccion.Text))
                    comando.Parameters("@colegio_telefonos").Value = LTrim(RTrim(txtTelefono.Text))
                    comando.Parameters("@pct_mora").Value = txtMora.Value
                    comando.Parameters("@email_smtp_server").Value = txtMailSMTPServer.Text
                    comando.Parameters("@email_password").Value = LTrim(RTrim(txtEmailPassword.Text))
                    comando.Parameters("@email_puerto").Value = txtPuerto.Value

                    ' A logo picked from a file is an Image and is converted; the bytes CargarDatos
                    ' assigned from the column go back unchanged.
                    If NoHabiaFoto = True OrElse TypeOf txtLogo.Image Is Image Then
                        comando.Parameters("@logo").Value = ImageToByte(CType(txtLogo.Image, Image))
                    Else
                        comando.Parameters("@logo").Value = txtLogo.Image
                    End If

                    ' These four parameters are assigned again here, and the later values are the
                    ' ones sent; the password therefore goes untrimmed on update, unlike on
                    ' insert.
                    comando.Parameters("@colegio_email").Value = LTrim(RTrim(txtEmail.Text))
                    comando.Parameters("@email_smtp_server").Value = txtMailSMTPServer.Text
                    comando.Parameters("@email_password").Value = txtEmailPassword.Text
                    comando.Parameters("@email_puerto").Value = txtPuerto.Value

                    ' Same choice as for the logo, driven by NoHabiaImagenFondo and the type of
                    ' the background box's contents.
                    If NoHabiaImagenFondo = True OrElse TypeOf txtImagenFondo.Image Is Image Then
                        comando.Parameters("@imagen_fondo").Value = ImageToByte(CType(txtImagenFondo.Image, Image))
                    Else
                        comando.Parameters("@imagen_fondo").Value = txtImagenFondo.Image
                    End If

                    comando.ExecuteNonQuery()
                    sqlConnection1.Close()

                End If
                Me.Close()

            End If

        Catch ex As Exception
            ' Matching is case-insensitive because of ToUpper, so a SQL Server message such as
            ' "Cannot insert duplicate key" gets the friendly text; any other error shows its raw
            ' message.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") = True Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            Else
                MsgBox(ex.Message)
            End If
        End Try

    End Sub

    Private Sub btnCargarLogo_Click(sender As Object, e As EventArgs) Handles btnCargarLogo.Click
        Try
            Dim openFileDialog1 As New OpenFileDialog()

            ' FilterIndex is 1-based, so 2 preselects the "All files" entry rather than jpg.
            openFileDialog1.InitialDirectory = "c:\"
            openFileDialog1.Filter = "jpg files (*.jpg)|*.jpg|All files (*.*)|*.*"
            openFileDialog1.FilterIndex = 2
            openFileDialog1.RestoreDirectory = True

            openFileDialog1.ShowDialog()

            ' The dialog's result is not checked; a cancelled dialog leaves FileName empty, and
            ' that empty check alone leaves the box unchanged.
            If openFileDialog1.FileName = "" Then
            Else
                ' Image.FromFile keeps the file open while the image is in use, and a file that is
                ' not an image throws and is reported by the catch.
                Dim ImgImage As Image = Image.FromFile(openFileDialog1.FileName)
                txtLogo.Image = ImgImage
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnBuscarImagen_Click(sender As Object, e As EventArgs) Handles btnBuscarImagen.Click
        Try
            Dim openFileDialog1 As New OpenFileDialog()

            openFileDialog1.InitialDirectory = "c:\"
            openFileDialog1.Filter = "jpg files (*.jpg)|*.jpg|All files (*.*)|*.*"
            openFileDialog1.FilterIndex = 2
            openFileDialog1.RestoreDirectory = True

            openFileDialog1.ShowDialog()

            ' Same dialog handling as the logo button, but the chosen file goes to the background
            ' image box.
            If openFileDialog1.FileName = "" Then
            Else
                Dim ImgImage As Image = Image.FromFile(openFileDialog1.FileName)
                txtImagenFondo.Image = ImgImage
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
