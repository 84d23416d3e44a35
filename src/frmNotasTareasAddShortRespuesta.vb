' Windows Forms dialog that shows one task response record and lets the user save its attached
' file to disk. The load handler reads lblAccion: "AGREGAR" only presets the delivery date, and
' "ACTUALIZAR" fills the controls from a database view filtered by the global values
' g_inscripcion_id, g_aspecto_mat_id and g_clave. CargarDatos keeps the file's bytes in a form
' field, and btnPreview later writes them out. Shortcut keys map F2 to save, Escape to close and
' Enter to Tab.
Imports System.Data.SqlClient
Public Class frmNotasTareasAddShortRespuesta
    ''' <summary>
    ''' Used only by CargarDatos, which opens it if it is closed and always closes it in Finally.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Holds the file bytes from the last row CargarDatos read; stays Nothing when no row was
    ''' loaded or the column was null, which btnPreview checks.
    ''' </summary>
    Dim bytes() As Byte
    Public Sub ValoresIniciales()
        Try
            txtFechaEntrega.Value = Date.Now()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the date, then the key, then the description, showing a message and returning False
    ''' at the first empty one.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        f_valida_ingreso = True
        Try
            If IsNothing(txtFechaEntrega.Value) Then
                MsgBox("Debe ingresar una fecha de entrega", vbInformation, "Verifique")
                f_valida_ingreso = False
                Exit Function
            End If
            If IsNothing(ListaClaves.Value) Then
                MsgBox("Debe seleccionar una clave de asignación", vbInformation, "Verifique")
                f_valida_ingreso = False
                Exit Function
            End If
            If String.IsNullOrEmpty(txtObservaciones.Text) Then
                MsgBox("Debe ingresar una descripción", vbInformation, "Verifique")
                f_valida_ingreso = False
                Exit Function
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    'funciones para cargar datos
    Public Sub CargarDatos()

        Dim comando1 As SqlCommand
        Dim dr As SqlDataReader = Nothing
        Try
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            comando1 = New SqlCommand("select tracking_id, inscripcion_id, archivo, comentario, archivo_dsc, fecha_tracking, clave, aspecto_mat_id, url from Vw_Consulta_Alumnos_Tareas_Asignadas_Respuestas where inscripcion_id = @inscripcion_id AND aspecto_mat_id = @aspecto_mat_id AND clave = @clave", sqlConnection1)
            comando1.Parameters.AddWithValue("@inscripcion_id", g_inscripcion_id)
            comando1.Parameters.AddWithValue("@aspecto_mat_id", g_aspecto_mat_id)
            ' A Nothing key is sent as an empty string so the parameter always has a value.
            comando1.Parameters.AddWithValue("@clave", If(g_clave, ""))

            dr = comando1.ExecuteReader()
            ' If several rows match, each one overwrites the controls, so the last row read wins;
            ' if none match, the controls keep their current values.
            While dr.Read
                ' Indexes follow the SELECT order, for example 7 is aspecto_mat_id and 2 is
                ' archivo; IIf turns DBNull into Nothing.
                lblId.Text = IIf(IsDBNull(dr(0)), Nothing, dr(0))
                lblaspectomatid.Text = IIf(IsDBNull(dr(7)), Nothing, dr(7))
                ListaClaves.Value = IIf(IsDBNull(dr(6)), Nothing, dr(6))
                txtObservaciones.Text = IIf(IsDBNull(dr(3)), Nothing, dr(3))
                txtFechaEntrega.Value = IIf(IsDBNull(dr(5)), Nothing, dr(5))
                bytes = IIf(IsDBNull(dr(2)), Nothing, dr(2))
                lblCargado.Text = IIf(IsDBNull(dr(4)), Nothing, dr(4))
                txtLink.Text = IIf(IsDBNull(dr(8)), Nothing, dr(8))
            End While
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs even after an error; the reader is closed before the connection.
            If dr IsNot Nothing Then dr.Close()
            sqlConnection1.Close()
        End Try
    End Sub

    Private Sub frmNotasTareasAddShortRespuesta_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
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

    Private Sub frmNotasTareasAddShortRespuesta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Only these two exact uppercase values do anything; any other text leaves the
            ' controls as designed.
            If lblAccion.Text = "AGREGAR" Then
                Call ValoresIniciales()
            ElseIf lblAccion.Text = "ACTUALIZAR" Then
                Call CargarDatos()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        Try
            Dim b As Byte() = bytes
            If b Is Nothing Then
                MsgBox("No hay archivo para descargar", vbInformation, "Verifique")
                Exit Sub
            End If

            Dim dlg As New SaveFileDialog()
            dlg.Title = "Descargar Archivo"
            dlg.FileName = lblCargado.Text
            If dlg.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If
            ' FileMode.Create replaces an existing file of that name, and Using disposes the
            ' stream even if the write throws.
            Using fs As New System.IO.FileStream(dlg.FileName, IO.FileMode.Create, IO.FileAccess.Write)

                fs.Write(b, 0, b.Length)
                fs.Flush()
                fs.Close()
                MsgBox("Descarga Realizada", vbInformation, "Verifique el archivo")
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
