' Runs the main MDI window of the school system: it encrypts the connection strings in the
' application configuration, validates a user against the database, and shows only the menu tools
' granted to that user's profile. Login takes two steps. btnValidar_Click checks the credentials,
' stores the profile and teacher id, and loads the school list. btnIngresar_Click then reads the
' active cycle, the next cycle and the active period, and applies the chosen school's background
' image. Menu clicks look up a form name by tool key and create that form by reflection as an MDI
' child. All queries share one connection field, which each handler opens and closes around its
' own commands.
Imports System.IO
Imports Microsoft.Win32
Imports System.Net.Mail
Imports Infragistics.Win
Imports Infragistics.Win.AppStyling
Imports System.Configuration
Imports System.Reflection

Public Class frmMain

    ''' <summary>
    ''' One connection built from the garsazaCS setting and shared by every handler; each query
    ''' opens it just before executing and closes it right after, so it should be closed between
    ''' handlers.
    ''' </summary>
    Dim sqlConnection1 As New SqlClient.SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Holds the stream behind the last image made by byteArrayToImage, since an image read with
    ''' Image.FromStream keeps reading from its stream.
    ''' </summary>
    Dim ms As New MemoryStream()

    ''' <summary>
    ''' Encrypts the connectionStrings section of the running executable's config file with the
    ''' DPAPI provider, saves the file, and reports the protection state with the product version;
    ''' any failure is shown as a message and does not stop startup.
    ''' </summary>
    Public Sub ProtegeCadenaConexion()
        Dim versionActual As String = Nothing
        Try
            Dim configFile As Configuration = ConfigurationManager.OpenExeConfiguration(Application.ExecutablePath)

            ' Get the section.
            Dim section As ConnectionStringsSection = DirectCast(configFile.GetSection("connectionStrings"), ConnectionStringsSection)

            ' Protect the section.
            section.SectionInformation.ProtectSection("DataProtectionConfigurationProvider")
            configFile.Save()
            'version del sistema
            versionActual = Application.ProductVersion.ToString

            ' IsProtected is read after Save, so the message reflects the state that was just
            ' written.
            If section.SectionInformation.IsProtected Then
                MessageBox.Show("System Protected" & " Versión: " & versionActual)
            Else
                MessageBox.Show("System UnProtected" & " Versión: " & versionActual)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Public Sub New()

        ' Runs before InitializeComponent, so the config file is encrypted before any
        ' designer-created data adapter is built.
        ProtegeCadenaConexion()

        InitializeComponent()

        ' Loads the Infragistics application style library from a file named relative to the
        ' working directory.
        Infragistics.Win.AppStyling.StyleManager.Load("Metro.isl")

    End Sub
    ''' <summary>
    ''' Decodes raw image bytes, such as those read from the Colegios.imagen_fondo column, into an
    ''' Image; an empty array gives Nothing.
    ''' </summary>
    Public Function byteArrayToImage(ByVal byteArrayIn As Byte()) As Image
        Dim returnImage As Image = Nothing

        If byteArrayIn.Length() = 0 Then


        Else
            ms = New MemoryStream(byteArrayIn)
            Dim img As Image = Image.FromStream(ms)
            returnImage = CType(img, Image)
        End If

        Return returnImage
    End Function

    Public Shared Function BytToImage(ByVal img As Byte) As Image()
        Dim c As New System.Drawing.ImageConverter
        BytToImage = c.ConvertTo(img, GetType(Image()))
    End Function

    ''' <summary>
    ''' ImageConverter encodes the image into a byte array in its image format, the reverse of
    ''' byteArrayToImage.
    ''' </summary>
    Public Shared Function ImageToByte(ByVal img As Image) As Byte()
        Dim c As New System.Drawing.ImageConverter
        ImageToByte = c.ConvertTo(img, GetType(Byte()))
    End Function

    Public Sub AbrirFormulario(ByVal Formulario As String, ByRef Padre As Form)
        Try
            ' The name must be a class in namespace garsaza with a parameterless constructor. If
            ' it is not found, t is Nothing, CreateInstance throws, and the message is shown.
            Dim t As Type = Type.GetType("garsaza." & Formulario)
            Dim myNewForm As Object = Activator.CreateInstance(t)

            ' The parent is set before Show: under Mono a form shown first and parented after
            ' runs its Load twice, and a tool-window form then fails with an invalid cast.
            CType(myNewForm, Form).MdiParent = Padre
            ' Show is called through reflection on the created type, after MdiParent has been set
            ' above.
            t.InvokeMember("Show", BindingFlags.InvokeMethod, Nothing, myNewForm, Nothing)

        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Maps a clicked tool's key to a form name through Soporte_Opciones, then opens that form as a
    ''' child of this window.
    ''' </summary>
    Private Sub MenuPrincipal_ToolClick(sender As Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MenuPrincipal.ToolClick
        Try

            Cursor = Cursors.WaitCursor
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            Dim cmdFormulariosMenu As New SqlClient.SqlCommand
            Dim formBD As String = Nothing

            'Formulario
            cmdFormulariosMenu.CommandText = "SELECT formulario FROM Soporte_Opciones WHERE llave = @llave"
            ' The tool key is passed as a parameter, so the llave column must hold the same text
            ' as the toolbar tool keys.
            cmdFormulariosMenu.Parameters.AddWithValue("@llave", e.Tool.Key.ToString())
            cmdFormulariosMenu.Connection = sqlConnection1
            cmdFormulariosMenu.CommandType = CommandType.Text
            ' A missing row or a DBNull result becomes Nothing, and the handler then exits without
            ' opening a form.
            Dim resultadoFormulario As Object = cmdFormulariosMenu.ExecuteScalar()
            formBD = If(resultadoFormulario Is Nothing OrElse IsDBNull(resultadoFormulario), Nothing, resultadoFormulario.ToString())
            ' The connection is closed before the form opens, so the new form's own loading does
            ' not find it still open.
            sqlConnection1.Close()

            If IsNothing(formBD) Then Exit Sub

            ' frmConsultaInscripciones is built directly so that its lblAccion can be set to
            ' COORDINACION; every other name goes through AbrirFormulario, which leaves the form's
            ' defaults.
            Select Case formBD
                Case "frmConsultaInscripciones"
                    Dim f As New frmConsultaInscripciones()
                    f.lblAccion.Text = "COORDINACION"
                    f.MdiParent = Me
                    f.Show()
                Case Else
                    AbrirFormulario(formBD, Me)
            End Select

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Turns Enter into a simulated TAB, so pressing Enter moves focus to the next control in tab
    ''' order.
    ''' </summary>
    Private Sub frmMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                e.Handled = True
                SendKeys.SendWait("{TAB}")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' First login step: checks the credentials with a stored procedure and reads the user's
    ''' profile and teacher id. If the check passes, it shows the granted menu tools, loads the
    ''' schools and locks the credential boxes.
    ''' </summary>
    Private Sub btnValidar_Click(sender As Object, e As EventArgs) Handles btnValidar.Click

        Try
            Cursor = Cursors.WaitCursor
            MenuPrincipal.Enabled = True

            Dim i As Integer
            Dim perfilBD As Int16

            appUser = txtUsuario.Text

            Dim cmdFormulariosModulo As New SqlClient.SqlCommand
            cmdFormulariosModulo.Connection = sqlConnection1
            cmdFormulariosModulo.CommandTimeout = 0
            cmdFormulariosModulo.Connection.Open()

            cmdFormulariosModulo.CommandText = "sp_seguridad_usuarios_checkpass"
            cmdFormulariosModulo.CommandType = CommandType.StoredProcedure

            Dim usr As SqlClient.SqlParameter = cmdFormulariosModulo.Parameters.Add("@uid", SqlDbType.NVarChar)
            Dim pwd As SqlClient.SqlParameter = cmdFormulariosModulo.Parameters.Add("@pwd", SqlDbType.NVarChar)
            ' @error is an output parameter; the procedure is expected to set it to 1 for valid
            ' credentials, and any other value leads to the rejection message.
            Dim ierror As SqlClient.SqlParameter = cmdFormulariosModulo.Parameters.Add("@error", SqlDbType.Int)

            usr.Value = txtUsuario.Text
            pwd.Value = txtClave.Text
            ierror.Value = ""
            ierror.Direction = ParameterDirection.Output

            cmdFormulariosModulo.ExecuteNonQuery()

            i = ierror.Value
            cmdFormulariosModulo.Connection.Close()

            'Perfil Usuarios

            Dim cmdPerfilesModulo As New SqlClient.SqlCommand
            cmdPerfilesModulo.CommandText = "SELECT perfil_id FROM Maestros WHERE usuario = @usuario"
            cmdPerfilesModulo.Parameters.AddWithValue("@usuario", txtUsuario.Text)
            cmdPerfilesModulo.Connection = sqlConnection1
            cmdPerfilesModulo.Connection.Open()
            cmdPerfilesModulo.CommandType = CommandType.Text
            ' When the user has no Maestros row, ExecuteScalar gives Nothing and Convert.ToInt32
            ' turns it into 0, so the profile lookups below run with id 0.
            perfilBD = Convert.ToInt32(cmdPerfilesModulo.ExecuteScalar())
            cmdPerfilesModulo.Connection.Close()


            cmdPerfilesModulo.CommandText = "SELECT perfil_dsc FROM Seguridad_Perfiles WHERE perfil_id = @perfil_id"
            ' The command still carries @usuario from the first query, and the new parameter is
            ' added beside it; the unused one is passed to the server but the query does not read
            ' it.
            cmdPerfilesModulo.Parameters.AddWithValue("@perfil_id", perfilBD)
            cmdPerfilesModulo.Connection = sqlConnection1
            cmdPerfilesModulo.Connection.Open()
            cmdPerfilesModulo.CommandType = CommandType.Text
            appUserPerfil = cmdPerfilesModulo.ExecuteScalar()
            cmdPerfilesModulo.Connection.Close()

            ' No parameter is added here, because @usuario was added for the perfil_id query and
            ' is still on the command.
            cmdPerfilesModulo.CommandText = "SELECT maestro_id FROM Maestros WHERE usuario = @usuario"
            cmdPerfilesModulo.Connection = sqlConnection1
            cmdPerfilesModulo.Connection.Open()
            cmdPerfilesModulo.CommandType = CommandType.Text
            ' appUserPerfil and appUserCod are set here before the check on i; btnIngresar_Click
            ' reads the profile and txtEstadoUsuario_DoubleClick reads the teacher id.
            appUserCod = cmdPerfilesModulo.ExecuteScalar()
            cmdPerfilesModulo.Connection.Close()

            If i = 1 Then
                Dim loadPermisos As String = "SELECT b.llave FROM Seguridad_Perfiles_Opciones a INNER JOIN Soporte_Opciones b on a.opcion_id = b.opcion_id WHERE a.perfil_id = @perfil_id"
                ' A separate connection with the same connection string is used, so the reader
                ' does not tie up the shared connection.
                Using con As New SqlClient.SqlConnection(sqlConnection1.ConnectionString)
                    Dim cmd As New SqlClient.SqlCommand(loadPermisos, con)
                    cmd.Parameters.AddWithValue("@perfil_id", perfilBD)
                    con.Open()
                    Dim r As SqlClient.SqlDataReader = cmd.ExecuteReader
                    Try
                        While r.Read
                            Try
                                ' Each granted option key makes the toolbar tool with that key
                                ' visible. A key with no matching tool throws, and the empty Catch
                                ' skips it so the remaining keys are still applied.
                                MenuPrincipal.Tools.Item(r(0)).SharedProps.Visible = True
                            Catch ex As Exception

                            End Try
                        End While
                    Finally
                        r.Close()
                    End Try
                End Using
            Else
                MsgBox("Las credenciales para accesar el sistema son incorrectas", MsgBoxStyle.Information, "Verifique")
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' Schools are loaded only after a successful check, because the rejection branch exits
            ' above.
            ColegiosTableAdapter.Fill(ConfiguracionGeneralDS.Colegios)

            ListaColegios.Enabled = True
            btnIngresar.Enabled = True
            txtUsuario.Enabled = False
            txtClave.Enabled = False
            ListaColegios.Focus()
            Cursor = Cursors.Default

        Catch ex As Exception
            sqlConnection1.Close()
            MsgBox(ex.Message)
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Second login step: reads the active school cycle, the next cycle and the active academic
    ''' period into shared values, applies the selected school's background image, and hides the
    ''' login panels.
    ''' </summary>
    Private Sub btnIngresar_Click(sender As Object, e As EventArgs) Handles btnIngresar.Click
        Try
            Cursor = Cursors.WaitCursor

            'Consultar Ciclo Escolar Activo
            Dim cmdCicloEscolarActivo As New SqlClient.SqlCommand
            cmdCicloEscolarActivo.CommandText = "SELECT ciclo_id FROM ciclos WHERE estatus_id = 'AC'"
            cmdCicloEscolarActivo.Connection = sqlConnection1
            cmdCicloEscolarActivo.Connection.Open()
            cmdCicloEscolarActivo.CommandType = CommandType.Text
            ' A query with no row gives Nothing rather than DBNull, so g_ciclo_activo is Nothing
            ' in both the no-row and the NULL case.
            g_ciclo_activo = IIf(IsDBNull(cmdCicloEscolarActivo.ExecuteScalar), Nothing, cmdCicloEscolarActivo.ExecuteScalar())
            cmdCicloEscolarActivo.Connection.Close()

            'Consultar Ciclo Escolar Siguiente

            cmdCicloEscolarActivo.CommandText = "SELECT min(ciclo_id) FROM ciclos WHERE ciclo_id > @ciclo_id"
            cmdCicloEscolarActivo.Parameters.AddWithValue("@ciclo_id", g_ciclo_activo)
            cmdCicloEscolarActivo.Connection = sqlConnection1
            cmdCicloEscolarActivo.Connection.Open()
            cmdCicloEscolarActivo.CommandType = CommandType.Text
            g_ciclo_activo_siguiente = IIf(IsDBNull(cmdCicloEscolarActivo.ExecuteScalar), Nothing, cmdCicloEscolarActivo.ExecuteScalar())
            cmdCicloEscolarActivo.Connection.Close()

            Dim cmdPeriodoEscolarActivo As New SqlClient.SqlCommand
            cmdPeriodoEscolarActivo.CommandText = "SELECT periodo_id FROM Soporte_Periodos_Academicos WHERE estatus_id = 'AC'"
            cmdPeriodoEscolarActivo.Connection = sqlConnection1
            cmdPeriodoEscolarActivo.Connection.Open()
            cmdPeriodoEscolarActivo.CommandType = CommandType.Text
            g_periodo_activo = IIf(IsDBNull(cmdPeriodoEscolarActivo.ExecuteScalar), Nothing, cmdPeriodoEscolarActivo.ExecuteScalar())
            cmdPeriodoEscolarActivo.Connection.Close()

            Dim cmdFondo As New SqlClient.SqlCommand
            cmdFondo.CommandText = "SELECT imagen_fondo FROM Colegios WHERE colegio_id = @colegio_id"
            cmdFondo.Parameters.AddWithValue("@colegio_id", ListaColegios.Value)
            cmdFondo.Connection = sqlConnection1
            cmdFondo.Connection.Open()
            cmdFondo.CommandType = CommandType.Text

            ' A NULL image column leaves no background; otherwise the panel and the form each
            ' receive their own image decoded from the same bytes.
            cpanelAcceso.Appearance.ImageBackground = If(IsDBNull(cmdFondo.ExecuteScalar), Nothing, byteArrayToImage(cmdFondo.ExecuteScalar()))

            Me.BackgroundImage = If(IsDBNull(cmdFondo.ExecuteScalar), Nothing, byteArrayToImage(cmdFondo.ExecuteScalar()))
            cmdFondo.Connection.Close()

            txtFecha.Value = DateTime.Now
            txtEstadoUsuario.Text = txtUsuario.Text
            txtEstadoColegio.Text = ListaColegios.Text
            ' The school id is taken from the list value, while the status box shows its display
            ' text.
            g_colegio_id = ListaColegios.Value

            cpanelAcceso.Visible = False
            backPanel.Visible = False

            ' Users whose profile description is exactly MAESTRO are sent straight to the teacher
            ' form as a maximized modal dialog; other profiles continue through the menu.
            If appUserPerfil = "MAESTRO" Then
                Dim frmGruposMateriasAspectosMaestros As New frmGruposMateriasAspectosMaestros
                frmGruposMateriasAspectosMaestros.WindowState = FormWindowState.Maximized
                frmGruposMateriasAspectosMaestros.StartPosition = FormStartPosition.CenterScreen
                frmGruposMateriasAspectosMaestros.ShowDialog()
            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            sqlConnection1.Close()
            MsgBox(ex.Message)
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the short user form in MODIFICAR mode for the logged-in user, identified by the
    ''' maestro_id read during validation.
    ''' </summary>
    Private Sub txtEstadoUsuario_DoubleClick(sender As Object, e As EventArgs) Handles txtEstadoUsuario.DoubleClick
        Try

            Dim FormUsuarioForm As New frmUsuariosAddShort
            FormUsuarioForm.lblAccion.Text = "MODIFICAR"
            FormUsuarioForm.lblId.Text = appUserCod
            FormUsuarioForm.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtEstadoUsuario_Click(sender As Object, e As EventArgs) Handles txtEstadoUsuario.Click

    End Sub
End Class
