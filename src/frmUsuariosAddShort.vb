' Provides a small dialog for adding or editing one user record in SQL Server. The caller sets
' lblAccion to "AGREGAR" or "MODIFICAR", and for edits also sets lblId. Load fills the profile and
' status lists, then applies role-based field locking. In edit mode it also reads the existing
' row. Saving validates the inputs and then calls an insert or update stored procedure on the same
' connection field, which each step opens if it is closed and closes when done.
Imports System.Data.SqlClient

Public Class frmUsuariosAddShort
    ''' <summary>
    ''' Shared by CargarDatos and btnGuardar_Click. Each step opens it only when its state is
    ''' Closed, so a connection left open after an earlier failure is reused rather than opened
    ''' twice.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    Public Sub HabilitarCampos()
        Try
            ' Only a profile exactly equal to "ADMINISTRADOR" may edit profile, status and name.
            ' Every other profile can still edit the user name and password.
            If appUserPerfil <> "ADMINISTRADOR" Then
                ListaPerfiles.Enabled = False
                ListaEstatus.Enabled = False
                txtNombre.Enabled = False
            Else
                ListaPerfiles.Enabled = True
                ListaEstatus.Enabled = True
                txtNombre.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function f_valida_ingreso() As Boolean
        ' Starts as True. If an exception is caught below, the function still returns True.
        f_valida_ingreso = True

        Try
            ' Checks run in order: name, profile, user, password. The first failure shows its
            ' message and returns False, so only one problem is reported per attempt.
            If txtNombre.Text.Length = 0 Then
                MsgBox("El nombre del usuario no puede estar vacío", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Verifique")
                f_valida_ingreso = False
                Exit Function
            End If

            If IsNothing(ListaPerfiles.Value) Then
                MsgBox("Debe ingresar el perfil del usuario", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Verifique")
                f_valida_ingreso = False
                Exit Function
            End If

            If txtUsuario.Text.Length = 0 Then
                MsgBox("El usuario no puede estar vacío", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Verifique")
                f_valida_ingreso = False
                Exit Function
            End If

            If txtClave.Text.Length = 0 Then
                MsgBox("La clave no puede estar vacía", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Verifique")
                f_valida_ingreso = False
                Exit Function
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Public Sub CargarDatos()
        Try
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            Dim comando As New SqlCommand("select maestro_id, maestro_nombre, usuario, pwd, estatus_id, perfil_id, pwd_encrypt from Maestros where maestro_id = @maestro_id", sqlConnection1)
            ' The caller must have put a numeric id in lblId. Text such as "abc" makes CInt throw,
            ' which is caught below and shown.
            comando.Parameters.AddWithValue("@maestro_id", CInt(lblId.Text))
            Dim resultado As SqlDataReader
            resultado = comando.ExecuteReader()
            ' The filter is on maestro_id, so at most one row is expected. If several rows came
            ' back, the last one read would win.
            While resultado.Read()
                Me.lblId.Text = IIf(IsDBNull(resultado(0)), Nothing, resultado(0))
                Me.txtNombre.Text = IIf(IsDBNull(resultado(1)), Nothing, resultado(1))
                Me.txtUsuario.Text = IIf(IsDBNull(resultado(2)), Nothing, resultado(2))
                ' The password box is always cleared. Because validation rejects an empty
                ' password, every edit must enter a password again before it can be saved.
                Me.txtClave.Text = Nothing
                Me.ListaEstatus.Value = IIf(IsDBNull(resultado(4)), Nothing, resultado(4))
                Me.ListaPerfiles.Value = IIf(IsDBNull(resultado(5)), Nothing, resultado(5))
            End While

            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmUsuariosAddShort_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()
            If e.KeyCode = Keys.Escape Then Me.Close()
            ' Enter moves focus to the next control instead of confirming. F2 is the save shortcut
            ' and Escape closes without saving.
            If e.KeyCode = Keys.Enter Then SendKeys.SendWait("{TAB}")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmUsuariosAddShort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The lookup tables are filled first so the list controls already hold their items
            ' when CargarDatos assigns their Value. If lblAccion is neither mode, nothing else
            ' runs.
            Me.Seguridad_PerfilesTableAdapter.Fill(Me.SeguridadDS.Seguridad_Perfiles)
            Me.EstatusTableAdapter.FillByCA(Me.SoporteDS.Estatus)

            If Me.lblAccion.Text = "AGREGAR" Then
                HabilitarCampos()
            ElseIf Me.lblAccion.Text = "MODIFICAR" Then
                HabilitarCampos()
                CargarDatos()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            If Me.lblAccion.Text = "AGREGAR" Then
                'Comprobar antes de hacer el insert
                If Not f_valida_ingreso() Then Exit Sub
                Dim comando As New SqlCommand
                comando.Connection = sqlConnection1
                If comando.Connection.State = ConnectionState.Closed Then comando.Connection.Open()
                comando.CommandText = "sp_seguridad_usuarios_insert"
                comando.CommandType = CommandType.StoredProcedure
                Dim prmPma1 As SqlParameter = comando.Parameters.Add("@maestro_nombre", SqlDbType.NVarChar)
                Dim prmPma2 As SqlParameter = comando.Parameters.Add("@usuario_dsc", SqlDbType.NVarChar)
                Dim prmPma3 As SqlParameter = comando.Parameters.Add("@usuario_pwd_encrypt", SqlDbType.NVarChar)
                Dim prmPma4 As SqlParameter = comando.Parameters.Add("@perfil_id", SqlDbType.SmallInt)
                ' The status id is sent as a two-character code, while the profile id is a
                ' SmallInt.
                Dim prmPma5 As SqlParameter = comando.Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                Dim prmPma6 As SqlParameter = comando.Parameters.Add("@usuario_pwd", SqlDbType.NVarChar)

                prmPma1.Value = Me.txtNombre.Text
                prmPma2.Value = Me.txtUsuario.Text
                ' The text typed in txtClave goes to @usuario_pwd_encrypt.
                prmPma3.Value = Me.txtClave.Text
                prmPma4.Value = Me.ListaPerfiles.Value
                prmPma5.Value = Me.ListaEstatus.Value
                ' The value is Nothing rather than DBNull.Value, so SqlClient treats @usuario_pwd
                ' as not supplied.
                prmPma6.Value = Nothing

                comando.ExecuteNonQuery()
                comando.Connection.Close()
                ' The form closes only after ExecuteNonQuery succeeds. On an exception it stays
                ' open with the message shown, so the user can correct the input and retry.
                Me.Close()

            ElseIf Me.lblAccion.Text = "MODIFICAR" Then
                'Comprobar antes de hacer el update
                If Not f_valida_ingreso() Then Exit Sub
                Dim comando As New SqlCommand
                comando.Connection = sqlConnection1
                If comando.Connection.State = ConnectionState.Closed Then comando.Connection.Open()
                comando.CommandText = "sp_seguridad_usuarios_update"
                comando.CommandType = CommandType.StoredProcedure
                Dim prmPma0 As SqlParameter = comando.Parameters.Add("@maestro_id", SqlDbType.SmallInt)
                Dim prmPma1 As SqlParameter = comando.Parameters.Add("@maestro_nombre", SqlDbType.NVarChar)
                Dim prmPma2 As SqlParameter = comando.Parameters.Add("@usuario_dsc", SqlDbType.NVarChar)
                Dim prmPma3 As SqlParameter = comando.Parameters.Add("@usuario_pwd_encrypt", SqlDbType.NVarChar)
                Dim prmPma4 As SqlParameter = comando.Parameters.Add("@perfil_id", SqlDbType.SmallInt)
                Dim prmPma5 As SqlParameter = comando.Parameters.Add("@estatus_id", SqlDbType.Char, 2)
                Dim prmPma6 As SqlParameter = comando.Parameters.Add("@usuario_pwd", SqlDbType.NVarChar)

                ' The id must fit in SmallInt. For example, "40000" overflows CShort and is
                ' reported by the Catch, while CargarDatos accepted it through CInt.
                prmPma0.Value = CShort(Me.lblId.Text)
                prmPma1.Value = Me.txtNombre.Text
                prmPma2.Value = Me.txtUsuario.Text
                prmPma3.Value = Me.txtClave.Text
                prmPma4.Value = Me.ListaPerfiles.Value
                prmPma5.Value = Me.ListaEstatus.Value
                prmPma6.Value = Nothing

                comando.ExecuteNonQuery()
                comando.Connection.Close()
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cPanel_PaintClient(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles cPanel.PaintClient

    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        ' Closes the form without validating or saving anything.
        Me.Close()
    End Sub

End Class
