Imports System.Data.SqlClient

''' <summary>
''' The program's globals: the logged-in user, the school, cycle and period chosen at the start,
''' the rights of the open form, and the values the filter dialogs hand to the forms and reports.
''' </summary>
Public Module moduloGlobal

    'Usuario
    Public appUser As String
    Public appUserPerfil As String
    Public appUserCod As Integer

    'Colegio, ciclo y periodo
    Public g_colegio_id As Integer
    Public g_ciclo_activo As Integer
    Public g_ciclo_activo_siguiente As Integer
    Public g_periodo_activo As Integer

    'Permisos del formulario
    Public g_Deja_Agregar As Boolean
    Public g_Deja_Modificar As Boolean
    Public g_Deja_Eliminar As Boolean

    'Filtros y reportes
    Public g_codigo_alumno_reporte As Integer
    Public g_codigo_familia_reporte As Integer
    Public g_codigo_ciclo_reporte As Object
    Public g_codigo_grupo_reporte As Integer
    Public g_codigo_concepto_reporte As Integer
    Public g_grupo_reporte As String
    Public g_periodo_reporte As Integer
    Public g_documento_reporte As Integer
    Public g_fecha_inicio_reporte As Date
    Public g_fecha_vencimiento_reporte As Date
    Public g_Filtro_Fecha_Inicial As Date?
    Public g_Filtro_Fecha_Final As Date?
    Public g_numero_factura As Integer
    Public g_numero_recibo As Integer
    Public g_tipo_boleta As String

    'Documentos
    Public g_Numero_Documento As Object
    Public g_Serie_Documento As String
    Public g_Monto_Documento As Decimal
    Public g_Empresa_Id As Integer
    Public g_fecha_pago_cargo As Object
    Public g_documento_pago_cargo As String

    'Notas y tareas
    Public g_pct1 As Object
    Public g_pct2 As Object
    Public g_pct3 As Object
    Public g_pct4 As Object
    Public g_grupo_id As Integer
    Public g_grupo_dsc As String
    Public g_seccion As String
    Public g_periodo_seleccionado As Integer
    Public g_inscripcion_id As Integer
    Public g_aspecto_mat_id As Integer
    Public g_clave As String

    ''' <summary>
    ''' Sets g_Deja_Agregar, g_Deja_Modificar and g_Deja_Eliminar from the option of the profile
    ''' whose form is the one given. A form the profile has no option for gets no rights, and so
    ''' does a form whose rights cannot be read: the error is shown and the form stays restricted.
    ''' </summary>
    Public Sub g_valida_acceso(ByVal formulario As String, ByVal perfil As String)
        g_Deja_Agregar = False
        g_Deja_Modificar = False
        g_Deja_Eliminar = False
        Try
            Using con As New SqlConnection(My.Settings.garsazaCS)
                Dim cmd As New SqlCommand("SELECT a.agregar, a.actualizar, a.eliminar FROM Seguridad_Perfiles_Opciones a " & _
                    "INNER JOIN Soporte_Opciones b ON a.opcion_id = b.opcion_id " & _
                    "INNER JOIN Seguridad_Perfiles c ON a.perfil_id = c.perfil_id " & _
                    "WHERE b.formulario = @formulario AND c.perfil_dsc = @perfil", con)
                cmd.Parameters.AddWithValue("@formulario", formulario)
                cmd.Parameters.AddWithValue("@perfil", If(perfil, ""))
                con.Open()
                Using r As SqlDataReader = cmd.ExecuteReader()
                    While r.Read()
                        g_Deja_Agregar = g_Deja_Agregar Or (Not IsDBNull(r(0)) AndAlso CBool(r(0)))
                        g_Deja_Modificar = g_Deja_Modificar Or (Not IsDBNull(r(1)) AndAlso CBool(r(1)))
                        g_Deja_Eliminar = g_Deja_Eliminar Or (Not IsDBNull(r(2)) AndAlso CBool(r(2)))
                    End While
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Module
