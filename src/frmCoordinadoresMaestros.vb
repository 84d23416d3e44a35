' Lists teacher-coordinator assignments for one coordinator, taken from the form's Tag or, when
' Tag is Nothing, from appUserCod, and lets the user delete or add assignments. On load the table
' adapter fills the dataset, then ValidaSeguridad calls g_valida_acceso and reads the
' g_Deja_Eliminar and g_Deja_Agregar flags to restrict the grid and the navigator buttons.
' Deleting runs one parameterized DELETE per selected row on the form's shared connection. Both
' deleting and adding reload the grid with the same coordinator filter afterwards.
Imports Infragistics.Win

Public Class frmCoordinadoresMaestros

    'CONECTANDO AL ORIGEN DE DATOS
    Dim sqlConnection1 As New SqlClient.SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Validación de seguridad
    ''' </summary>
    Sub ValidaSeguridad()
        Try

            ' The permission flags are read only after this call.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim vBoton As New BindingNavigator
            Dim vGrid As New UltraWinGrid.UltraGrid
            ' Me.Controls holds only top-level controls, so a grid or navigator inside a container
            ' is not visited.
            For Each vControl In Me.Controls
                '------VALIDA EL OBJETO GRID
                If TypeOf vControl Is UltraWinGrid.UltraGrid Then
                    vGrid = vControl
                    If g_Deja_Eliminar = False Then
                        ' Only band 0 is restricted; any child bands keep their own settings.
                        vGrid.DisplayLayout.Bands(0).Override.AllowDelete = DefaultableBoolean.[False]
                    End If

                    If g_Deja_Agregar = False Then
                        vGrid.DisplayLayout.Bands(0).Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
                    End If
                End If

                '------VALIDA EL OBJETO TOOLSTRIP
                If TypeOf vControl Is BindingNavigator Then

                    ' Finding any BindingNavigator is enough; the named buttons are disabled
                    ' whichever navigator matched.
                    vBoton = vControl

                    If Not g_Deja_Eliminar Then
                        btnEliminar.Enabled = False
                    End If

                    If Not g_Deja_Agregar Then
                        btnAgregar.Enabled = False
                    End If

                End If

            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmCoordinadoresMaestros_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' IIf evaluates both arguments, so CInt(Me.Tag) also runs when Tag is Nothing, where
            ' it yields 0 without error. With Tag 15 the view is filtered by 15; with no Tag it is
            ' filtered by appUserCod.
            Me.Vw_Consulta_Maestros_CoordinadoresTableAdapter.FillByCoordinador(Me.SeguridadDS.Vw_Consulta_Maestros_Coordinadores, IIf(IsNothing(Me.Tag), appUserCod, CInt(Me.Tag)))
            'SE VALIDA SEGURIDAD DE LA VENTANA
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Runs even when the fill fails, so the button restrictions still apply.
            ValidaSeguridad()
        End Try

    End Sub

    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click
        Try
            Dim valor_maestro As String = Nothing
            Dim asignacion_maestro_id As String = Nothing

            If Vw_Consulta_Maestros_CoordinadoresUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Cursor = Cursors.Default
            Else
                Dim x As Integer = 0
                x = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Verifique")

                If x = MsgBoxResult.Yes Then
                    ' Every selected row is deleted, one command each.
                    For Each fila As Infragistics.Win.UltraWinGrid.UltraGridRow In Vw_Consulta_Maestros_CoordinadoresUltraGrid.Selected.Rows
                    asignacion_maestro_id = fila.Cells("coordinacion_asignacion_id").Value
                    ' Skips rows whose id is empty or non-numeric, such as an unsaved new row, and
                    ' warns instead of sending a DELETE.
                    If IsNumeric(asignacion_maestro_id) Then
                        If sqlConnection1.State = ConnectionState.Closed Then : sqlConnection1.Open() : End If
                        Using comando As New SqlClient.SqlCommand

                            comando.Connection = sqlConnection1
                            comando.CommandText = "DELETE FROM Maestros_Coordinadores WHERE coordinacion_asignacion_id = @coordinacion_asignacion_id"
                            comando.Parameters.AddWithValue("@coordinacion_asignacion_id", asignacion_maestro_id)
                            comando.CommandType = CommandType.Text
                            ' The Finally closes the connection after each row, so the next row
                            ' reopens it. If a row fails, the remaining rows are skipped and the
                            ' grid is not reloaded.
                            Try
                                comando.ExecuteNonQuery()
                            Finally
                                sqlConnection1.Close()
                            End Try
                        End Using
                    Else
                        MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
                    End If
                    Next
                    ' Runs once after the loop, rereading the view with the same filter as on
                    ' load.
                    Me.Vw_Consulta_Maestros_CoordinadoresTableAdapter.FillByCoordinador(Me.SeguridadDS.Vw_Consulta_Maestros_Coordinadores, IIf(IsNothing(Me.Tag), appUserCod, CInt(Me.Tag)))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Maestros_CoordinadoresUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Maestros_CoordinadoresUltraGrid.InitializeLayout
        ' Columns are resized to fill the grid width.
        Vw_Consulta_Maestros_CoordinadoresUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Try
            Dim m_frmCoordinadoresMaestrosAdd As New frmCoordinadoresMaestrosAdd
            m_frmCoordinadoresMaestrosAdd.lblAccion.Text = "AGREGAR"
            ' With no Tag the dialog receives appUserCod; otherwise the id is passed as an Integer.
            m_frmCoordinadoresMaestrosAdd.Tag = CInt(IIf(IsNothing(Me.Tag), appUserCod, CInt(Me.Tag)))
            ' ShowDialog blocks, so the refill below runs only after the dialog closes, whatever
            ' its result.
            m_frmCoordinadoresMaestrosAdd.ShowDialog()

            Me.Vw_Consulta_Maestros_CoordinadoresTableAdapter.FillByCoordinador(Me.SeguridadDS.Vw_Consulta_Maestros_Coordinadores, IIf(IsNothing(Me.Tag), appUserCod, CInt(Me.Tag)))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
