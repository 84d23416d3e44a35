' Windows Forms dialog that adds or edits one payment plan row, which links a group, a concept, an
' amount and a date range. The text of lblAccion picks the mode, and the rest of the form follows
' it. On load, both lookup lists are filled, and in "MODIFICAR" mode CargarDatos copies the row
' whose id is in lblId into the controls. btnGuardar_Click runs f_valida_ingreso and then calls
' the insert or update stored procedure. Every database step shares one SqlConnection, opening it
' on demand and closing it afterwards.
Imports System.Data.SqlClient

Public Class frmGruposPlanesPagoAddShortModifica
    Dim tSeleccionoAlgo As Boolean = False
    ''' <summary>
    ''' One connection per form instance, shared by CargarDatos and both save paths. Each opens it
    ''' only when closed and closes it again, on success or in the Catch.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Checks the inputs in a fixed order and stops at the first one that fails, after showing a
    ''' message for it. The result is False when any check fails, so callers leave before touching
    ''' the database.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        Dim regresa As Boolean = True

        Try
            If IsNothing(ListaGrupos.Value) Then
                MsgBox("Debe seleccionar un grupo", MsgBoxStyle.Information, "Verifique")
                regresa = False
                Return regresa
            End If

            If txtDescripcion.Text.Length = 0 Then
                MsgBox("Debe ingresar una descripción", MsgBoxStyle.Information, "Verifique")
                regresa = False
                Return regresa
            End If

            If IsNothing(txtFechaInicio.Value) Then
                MsgBox("Debe colocar una fecha de inicio", MsgBoxStyle.Information, "Verifique")
                regresa = False
                Return regresa
            End If

            If IsNothing(txtFechaFin.Value) Then
                MsgBox("Debe colocar una fecha de finalización", MsgBoxStyle.Information, "Verifique")
                regresa = False
                Return regresa
            End If

            If IsNothing(ListaConceptos.Value) Then
                MsgBox("Debe colocar un concepto", MsgBoxStyle.Information, "Verifique")
                regresa = False
                Return regresa
            End If

            ' Only zero is rejected here: 0 fails, while 150.5 or a negative amount passes on to
            ' the stored procedure.
            If txtMonto.Value = 0 Then
                MsgBox("El monto no puede ser 0", MsgBoxStyle.Information, "Verifique")
                regresa = False
                Return regresa
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return regresa
    End Function

    Public Sub CargarDatos()
        Try
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim sqlCmd As New SqlCommand("select plan_pago_id, plan_pago_dsc, grupo_id, concepto_id, monto, fecha_inicio, fecha_vencimiento from Grupos_Planes_Pago where plan_pago_id = @plan_pago_id", sqlConnection1)
            ' Val reads the leading number of the label text, so "12" gives 12. An empty label
            ' gives 0, which the query will likely not match, and then the controls keep their
            ' current values.
            sqlCmd.Parameters.AddWithValue("@plan_pago_id", Val(lblId.Text))
            Dim sdr As SqlDataReader = sqlCmd.ExecuteReader

            ' If no row matches, nothing is copied. If several rows matched, the last row's values
            ' would stay in the controls.
            While sdr.Read()
                ' Indexes follow the SELECT column order, and column 0 (the id) is not copied. A
                ' DBNull becomes Nothing, so a control is cleared rather than given a DBNull.
                txtDescripcion.Text = IIf(IsDBNull(sdr(1)), Nothing, sdr(1))
                ListaGrupos.Value = IIf(IsDBNull(sdr(2)), Nothing, sdr(2))
                ListaConceptos.Value = IIf(IsDBNull(sdr(3)), Nothing, sdr(3))
                txtMonto.Value = IIf(IsDBNull(sdr(4)), Nothing, sdr(4))
                txtFechaInicio.Value = IIf(IsDBNull(sdr(5)), Nothing, sdr(5))
                txtFechaFin.Value = IIf(IsDBNull(sdr(6)), Nothing, sdr(6))

            End While
            sqlConnection1.Close()
        Catch ex As Exception
            ' Closing here on failure leaves the connection closed, ready for the open-if-closed
            ' check in btnGuardar_Click.
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: F2 saves through btnGuardar's own handler, Escape closes the form, and
    ''' Enter acts like Tab to move through the fields.
    ''' </summary>
    Private Sub frmGruposPlanesPagoAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                btnGuardar.PerformClick()
            End If

            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

            If e.KeyCode = Keys.Enter Then
                ' Marking Enter as handled keeps the focused control from processing it, so only
                ' the sent Tab takes effect.
                e.Handled = True
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmGruposPlanesPagoAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both lookup tables are filled before CargarDatos runs. This way the grupo_id and
            ' concepto_id it assigns land on lists that already hold their data.
            Me.Vw_Consulta_GruposTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos)

            Me.ConceptosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Conceptos)

            ' In add mode the controls keep their designer defaults.
            If lblAccion.Text = "AGREGAR" Then

            ElseIf lblAccion.Text = "MODIFICAR" Then
                CargarDatos()

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            ' Both modes validate first, so invalid input exits before the connection is opened.
            If lblAccion.Text = "AGREGAR" Then
                If f_valida_ingreso() = False Then
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                Dim sqlCmd As New SqlCommand()
                With sqlCmd
                    .Connection = sqlConnection1
                    .CommandText = "sp_grupo_plan_pago_inserta"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.Clear()
                    .Parameters.Add("@plan_pago_dsc", SqlDbType.NVarChar, 150)
                    .Parameters.Add("@grupo_id", SqlDbType.Int)
                    .Parameters.Add("@concepto_id", SqlDbType.Int)
                    .Parameters.Add("@monto", SqlDbType.Decimal)
                    .Parameters.Add("@fecha_inicio", SqlDbType.DateTime)
                    .Parameters.Add("@fecha_vencimiento", SqlDbType.DateTime)

                    .Parameters("@plan_pago_dsc").Value = txtDescripcion.Text
                    .Parameters("@grupo_id").Value = ListaGrupos.Value
                    .Parameters("@concepto_id").Value = ListaConceptos.Value
                    .Parameters("@monto").Value = txtMonto.Value
                    .Parameters("@fecha_inicio").Value = txtFechaInicio.Value
                    .Parameters("@fecha_vencimiento").Value = txtFechaFin.Value

                    ' The connection is closed below only when the call succeeds; if it throws,
                    ' the Catch at the end closes it.
                    .ExecuteNonQuery()
                End With
                sqlConnection1.Close()
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                ' The form closes only after a successful insert. On an error it stays open with
                ' its values, so the user can retry.
                Me.Close()

            ElseIf lblAccion.Text = "MODIFICAR" Then
                If f_valida_ingreso() = False Then
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                Dim sqlCmd As New SqlCommand()
                With sqlCmd
                    .Connection = sqlConnection1
                    .CommandText = "sp_grupo_plan_pago_actualiza"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.Clear()
                    ' The id is read from lblId, the same source CargarDatos used, so the update
                    ' targets the row that was loaded into the form.
                    .Parameters.Add("@plan_pago_id", SqlDbType.Decimal)
                    .Parameters.Add("@plan_pago_dsc", SqlDbType.NVarChar, 150)
                    .Parameters.Add("@grupo_id", SqlDbType.Int)
                    .Parameters.Add("@concepto_id", SqlDbType.Int)
                    .Parameters.Add("@monto", SqlDbType.Decimal)
                    .Parameters.Add("@fecha_inicio", SqlDbType.DateTime)
                    .Parameters.Add("@fecha_vencimiento", SqlDbType.DateTime)

                    .Parameters("@plan_pago_id").Value = Val(lblId.Text)
                    .Parameters("@plan_pago_dsc").Value = txtDescripcion.Text
                    .Parameters("@grupo_id").Value = ListaGrupos.Value
                    .Parameters("@concepto_id").Value = ListaConceptos.Value
                    .Parameters("@monto").Value = txtMonto.Value
                    .Parameters("@fecha_inicio").Value = txtFechaInicio.Value
                    .Parameters("@fecha_vencimiento").Value = txtFechaFin.Value

                    .ExecuteNonQuery()
                End With
                sqlConnection1.Close()
                ' The update path reuses the insert path's confirmation text and title.
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()

            End If
        Catch ex As Exception
            ' If validation fails, the connection is never opened. If it was opened, it is closed
            ' here, and the form stays open so the user can correct the values and save again.
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
