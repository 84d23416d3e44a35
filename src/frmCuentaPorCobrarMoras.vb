' A Windows form that runs a stored procedure to generate late-fee receivables from a chosen
' concept, a generation date, a payment date and free-text notes. On load it sets both dates to
' now and fills the concepts table. Save, or F2, checks the inputs and then passes them, with the
' current user id, to sp_alumno_inserta_cxc_moras over the form's shared connection. On success it
' closes the form. Checking and saving happen only while lblAccion reads "AGREGAR".
Imports System.Data.SqlClient

Public Class frmCuentaPorCobrarMoras
    ''' <summary>
    ''' One connection serves the whole form. It is opened only in btnGuardar_Click, which closes it
    ''' after the call or when an error occurs.
    ''' </summary>
    Dim sqlConnection1 As SqlConnection = New SqlConnection(My.Settings.garsazaCS)

    Private Function f_valida_ingreso() As Boolean
        ' The result starts as True, and each failed check shows a message and returns False. When
        ' the action is not AGREGAR, no check runs and the input counts as valid.
        f_valida_ingreso = True

        Try
            If lblAccion.Text = "AGREGAR" Then
                If IsNothing(ListaConceptos.Value) Then
                    MsgBox("Debe seleccionar un concepto", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If

                If IsNothing(txtFechaGeneracion.Value) Then
                    MsgBox("La fecha de generación no puede estar vacia", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If

                If IsNothing(txtFechaPago.Value) Then
                    MsgBox("La fecha de pago no puede estar vacia", MsgBoxStyle.Information, "Verifique")
                    Return False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Function

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub frmCuentaPorCobrarMoras_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                ' Goes through the button so F2 follows the same validation and save path as a
                ' click.
                btnGuardar.PerformClick()
            End If

            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

            If e.KeyCode = Keys.Enter Then
                ' Turns Enter into Tab so the user moves on to the next control.
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            If lblAccion.Text = "AGREGAR" Then
                If Not f_valida_ingreso() Then
                    Exit Sub
                End If

                ' Opens the connection only if it is closed, so an already open connection is
                ' reused rather than opened again.
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                Dim command1 As New SqlCommand
                command1.Connection = sqlConnection1
                command1.CommandText = "sp_alumno_inserta_cxc_moras"
                command1.CommandType = CommandType.StoredProcedure

                command1.Parameters.Add("@fecha_generacion", SqlDbType.DateTime)
                command1.Parameters.Add("@fecha_pago", SqlDbType.DateTime)
                command1.Parameters.Add("@concepto_id", SqlDbType.SmallInt)
                command1.Parameters.Add("@observaciones", SqlDbType.NVarChar, 150)
                command1.Parameters.Add("@usuario_id", SqlDbType.SmallInt)

                command1.Parameters("@fecha_generacion").Value = txtFechaGeneracion.Value
                command1.Parameters("@fecha_pago").Value = txtFechaPago.Value
                command1.Parameters("@concepto_id").Value = ListaConceptos.Value
                command1.Parameters("@observaciones").Value = txtObservaciones.Text
                command1.Parameters("@usuario_id").Value = appUserCod
                command1.ExecuteNonQuery()
                ' The catch block also closes the connection, so a failed call does not leave it
                ' open.
                sqlConnection1.Close()

                MsgBox("Se ha realizado el proceso de generación de moras", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            sqlConnection1.Close()
        End Try
    End Sub

    Private Sub frmCuentaPorCobrarMoras_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            txtFechaGeneracion.Value = Date.Now()
            txtFechaPago.Value = Date.Now()
            ' If this load fails, the message is shown and the form stays open without concepts.
            Me.ConceptosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Conceptos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
