' Shows a FastReport report inside the form's Reporte preview control, choosing the .frx file by
' the form's caption in Me.Text. Every branch runs the same sequence: attach the preview, load the
' file, set parameters from module-level g_ variables or from Me.Tag, replace the first connection
' string with the garsazaCS setting, then Show. Any exception is reported in a message box.
Imports System.Data.SqlClient
Imports FastReport

Public Class frmReportesShow


    Private sqlConnection1 As SqlConnection = New SqlConnection(My.Settings.garsazaCS)

    Private Sub frmReportesShow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim vnombrereporte As String = Nothing

            ' This path is built from the process's working directory, not necessarily the
            ' executable's folder. The trailing backslash lets file names be appended directly.
            vnombrereporte = My.Computer.FileSystem.CurrentDirectory.ToString + "\reportes\"

            ' Matching is on the exact caption text. A caption that matches no Case loads nothing
            ' and leaves the preview empty.
            Select Case Me.Text
                Case "REPORTE BOLETAS"
                    ' For example, g_tipo_boleta = "GRAFICA" loads BoletaPreprimaria.frx and any
                    ' other value loads BoletaPrimariaSecundaria.frx. Both files get the same four
                    ' parameters.
                    If g_tipo_boleta = "GRAFICA" Then

                        ' Assigning Preview makes Show render into the embedded Reporte control
                        ' instead of a separate window.
                        Me.Report1.Preview = Me.Reporte
                        ' Load must come before the parameter and connection calls, because
                        ' loading replaces the report's contents and would discard values set
                        ' earlier.
                        Me.Report1.Load(vnombrereporte + "BoletaPreprimaria.frx")
                        Me.Report1.SetParameterValue("pCiclo", g_codigo_ciclo_reporte)
                        Me.Report1.SetParameterValue("pPeriodo", g_periodo_reporte)
                        Me.Report1.SetParameterValue("pInscripcion", g_codigo_alumno_reporte)
                        Me.Report1.SetParameterValue("pGrupo", g_codigo_grupo_reporte)


                        ' Overriding the connection string saved in the .frx makes the report read
                        ' from the database configured in application settings. Connections(0)
                        ' requires the file to define at least one connection; otherwise the index
                        ' error lands in the Catch.
                        Me.Report1.Dictionary.Connections(0).ConnectionString = My.Settings.garsazaCS
                        Me.Report1.Show()

                    Else

                        Me.Report1.Preview = Me.Reporte
                        Me.Report1.Load(vnombrereporte + "BoletaPrimariaSecundaria.frx")
                        Me.Report1.SetParameterValue("pCiclo", g_codigo_ciclo_reporte)
                        Me.Report1.SetParameterValue("pPeriodo", g_periodo_reporte)
                        Me.Report1.SetParameterValue("pInscripcion", g_codigo_alumno_reporte)
                        Me.Report1.SetParameterValue("pGrupo", g_codigo_grupo_reporte)
                        Me.Report1.Dictionary.Connections(0).ConnectionString = My.Settings.garsazaCS
                        Me.Report1.Show()

                    End If

                Case "FICHA DE FAMILIAS TODAS"
                    Me.Report1.Preview = Me.Reporte
                    Me.Report1.Load(vnombrereporte + "Ficha_Familias_Llena_Todas.frx")
                    Me.Report1.SetParameterValue("pCiclo", g_ciclo_activo)
                    Me.Report1.Dictionary.Connections(0).ConnectionString = My.Settings.garsazaCS
                    Me.Report1.Show()
                Case "FICHA DE FAMILIAS LLENA"
                    Me.Report1.Preview = Me.Reporte
                    Me.Report1.Load(vnombrereporte + "Ficha_Familias_Llena.frx")
                    ' CInt(Me.Tag) turns the family id held in the form's Tag into an Integer. A
                    ' Tag that cannot convert raises an error handled by the Catch.
                    Me.Report1.SetParameterValue("pFamiliaId", CInt(Me.Tag))
                    Me.Report1.Dictionary.Connections(0).ConnectionString = My.Settings.garsazaCS
                    Me.Report1.Show()
                Case "FICHA DE FAMILIAS VACIA"
                    Me.Report1.Preview = Me.Reporte
                    Me.Report1.Load(vnombrereporte + "Ficha_Familias_Vacia.frx")
                    Me.Report1.SetParameterValue("pFamiliaId", CInt(Me.Tag))
                    Me.Report1.Dictionary.Connections(0).ConnectionString = My.Settings.garsazaCS
                    Me.Report1.Show()

                Case "ESTADO DE CUENTA FAMILIA"

                    Me.Report1.Preview = Me.Reporte
                    Me.Report1.Load(vnombrereporte + "EstadodeCuentaFamilia.frx")
                    Me.Report1.SetParameterValue("pFamiliaId", CInt(Me.Tag))
                    Me.Report1.SetParameterValue("pFechaVencimiento", g_fecha_vencimiento_reporte)
                    Me.Report1.Dictionary.Connections(0).ConnectionString = My.Settings.garsazaCS
                    Me.Report1.Show()

                Case "ESTADO DE CUENTA TODOS"

                    Me.Report1.Preview = Me.Reporte
                    Me.Report1.Load(vnombrereporte + "EstadodeCuentaTodos.frx")
                    Me.Report1.SetParameterValue("pFechaVencimiento", g_fecha_vencimiento_reporte)
                    Me.Report1.Dictionary.Connections(0).ConnectionString = My.Settings.garsazaCS
                    Me.Report1.Show()

                Case "ESTADO DE CUENTA"

                    ' "Familia" selects EstadodeCuenta.frx and any other group value selects
                    ' EstadodeCuentaAlumno.frx. The same five parameters are passed either way.
                    If g_grupo_reporte = "Familia" Then

                        Me.Report1.Preview = Me.Reporte
                        Me.Report1.Load(vnombrereporte + "EstadodeCuenta.frx")

                        Me.Report1.SetParameterValue("pFecha1", g_fecha_inicio_reporte)
                        Me.Report1.SetParameterValue("pFecha2", g_fecha_vencimiento_reporte)
                        Me.Report1.SetParameterValue("pFamilia", g_codigo_familia_reporte)
                        Me.Report1.SetParameterValue("pAlumno", g_codigo_alumno_reporte)
                        Me.Report1.SetParameterValue("pCiclo", g_codigo_ciclo_reporte)

                        Me.Report1.Dictionary.Connections(0).ConnectionString = My.Settings.garsazaCS

                        Me.Report1.Show()

                    Else

                        Me.Report1.Preview = Me.Reporte
                        Me.Report1.Load(vnombrereporte + "EstadodeCuentaAlumno.frx")

                        Me.Report1.SetParameterValue("pFecha1", g_fecha_inicio_reporte)
                        Me.Report1.SetParameterValue("pFecha2", g_fecha_vencimiento_reporte)
                        Me.Report1.SetParameterValue("pFamilia", g_codigo_familia_reporte)
                        Me.Report1.SetParameterValue("pAlumno", g_codigo_alumno_reporte)
                        Me.Report1.SetParameterValue("pCiclo", g_codigo_ciclo_reporte)

                        Me.Report1.Dictionary.Connections(0).ConnectionString = My.Settings.garsazaCS

                        Me.Report1.Show()

                    End If

            End Select
        Catch ex As Exception
            ' Only the exception message is shown, and the report is left unloaded or partly set
            ' up.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
