' Assigns the teacher chosen in ListaMaestros to each grid row the user selects, calling a stored
' procedure once per row. On load it fills the cycle, section and teacher lists, then preselects
' g_ciclo_activo and the teacher id passed in the form's Tag. Saving acts only when lblAccion
' reads AGREGAR and the user confirms. The form-level connection is opened for the loop and closed
' in Finally.
Imports Infragistics.Win
Imports Infragistics.Win.Misc

Public Class frmUsuariosMateriasAddShort

    Dim sqlConnection1 As New SqlClient.SqlConnection(My.Settings.garsazaCS)

    'validacion de variables
    Private Function f_valida_ingreso() As Boolean
        f_valida_ingreso = True
        Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub frmUsuariosMaterias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)
            Me.ListaCiclos.Value = g_ciclo_activo
            Me.Vw_Consulta_Grupos_Materias_SeccionesTableAdapter.FillByCicloActivo(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Secciones)
            Me.MaestrosTableAdapter.Fill(Me.SeguridadDS.Maestros)
            ' Tag must hold a value CInt accepts, such as 12 or "12"; otherwise the Catch shows
            ' the error and the focus step below is skipped.
            Me.ListaMaestros.Value = CInt(Me.Tag)

            If lblAccion.Text = "AGREGAR" Then
                Me.ListaCiclos.Focus()
            ElseIf lblAccion.Text = "MODIFICAR" Then

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            'inserta
            If lblAccion.Text = "AGREGAR" Then
                Dim reply_guardar As Integer = 0

                reply_guardar = MsgBox("Confirma la asignación de materias", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirme el proceso")
                ' Any answer but Yes leaves the form open with nothing saved.
                If reply_guardar = vbYes Then
                    'valida entradas
                    If f_valida_ingreso() = False Then
                        Exit Sub
                    End If

                    ' The connection belongs to the form, so it is opened only when closed,
                    ' because opening an already open connection raises an error.
                    If sqlConnection1.State = ConnectionState.Closed Then
                        sqlConnection1.Open()
                    End If

                    ' Each row supplies its own asignacion_id and seccion with the same teacher.
                    ' With no rows selected nothing is inserted, yet the success message still
                    ' shows. Each call runs on its own, so rows written before a failure stay
                    ' written.
                    For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.Selected.Rows
                        Dim sqlCommand1 As New SqlClient.SqlCommand
                        sqlCommand1.Connection = sqlConnection1
                        sqlCommand1.CommandText = "sp_grupo_materia_maestro_inserta"
                        sqlCommand1.CommandType = CommandType.StoredProcedure

                        sqlCommand1.Parameters.Add("@asignacion_id", SqlDbType.Int)
                        sqlCommand1.Parameters.Add("@maestro_id", SqlDbType.Int)
                        sqlCommand1.Parameters.Add("@seccion", SqlDbType.Char)

                        sqlCommand1.Parameters("@asignacion_id").Value = row.Cells("asignacion_id").Value
                        sqlCommand1.Parameters("@maestro_id").Value = Me.ListaMaestros.Value
                        sqlCommand1.Parameters("@seccion").Value = row.Cells("seccion").Value

                        sqlCommand1.ExecuteNonQuery()
                    Next

                    sqlConnection1.Close()
                    MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")

                    Me.Close()

                End If

            ElseIf lblAccion.Text = "MODIFICAR" Then
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' This also runs after an error, so the connection is released; closing an already
            ' closed connection does nothing.
            sqlConnection1.Close()
        End Try
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_SeccionesUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.InitializeLayout
        ' Columns resize to fill the grid width each time the layout initializes.
        Vw_Consulta_Grupos_Materias_SeccionesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
End Class
