' Assigns one payment plan (description, concept, amount, start and due dates) to every group the
' user selects in the grid. On load, the form fills the group grid and the concept list. In
' AGREGAR mode it also sets both dates to now. Saving is started by the button or by F2. It
' validates the inputs, then calls an insert stored procedure once per selected group over a
' connection held by the form, and closes the form after the commit. The text of lblAccion decides
' the mode, so it must be set before the form loads.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Public Class frmGruposPlanesPagoAddShort
    Dim tSeleccionoAlgo As Boolean = False

    ''' <summary>
    ''' Both dates get the current date and time of day. Load calls this only in AGREGAR mode.
    ''' </summary>
    Public Sub InicializaCampos()
        Try
            txtFechaInicio.Value = DateTime.Now
            txtFechaFin.Value = DateTime.Now
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure, which shows its message. Exit
    ''' Function leaves with the function's implicit return value, which is False, so each failed
    ''' check yields False.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        Dim valida As Boolean = True

        Try
            ' The selected grid rows are the groups that the save loops over, so at least one must
            ' be selected.
            If Vw_Consulta_GruposUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un grupo", vbInformation, "Verifique")
                valida = False
                Exit Function
            End If

            If txtDescripcion.Text.Length = 0 Then
                MsgBox("Debe ingresar una descripción", vbInformation, "Verifique")
                valida = False
                Exit Function
            End If
            If IsNothing(txtFechaInicio.Value) Then
                MsgBox("Debe colocar una fecha de inicio", vbInformation, "Verifique")
                valida = False
                Exit Function
            End If
            If IsNothing(txtFechaFin.Value) Then
                MsgBox("Debe colocar una fecha de finalización", vbInformation, "Verifique")
                valida = False
                Exit Function
            End If
            If IsNothing(ListaConceptos.Value) Then
                MsgBox("Debe colocar un concepto", vbInformation, "Verifique")
                valida = False
                Exit Function
            End If

            ' Only an amount of exactly zero is rejected, so negative amounts pass this check.
            If txtMonto.Value = 0 Then
                MsgBox("El monto no puede ser 0", vbInformation, "Verifique")
                valida = False
                Exit Function
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return valida
    End Function

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' F2 goes through btnGuardar so that a keyboard save runs the same validation and transaction.
    ''' Enter is marked handled and sent as Tab, which moves focus to the next control.
    ''' </summary>
    Private Sub frmGruposPlanesPagoAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                btnGuardar.PerformClick()
            End If
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
            If e.KeyCode = Keys.Enter Then
                e.Handled = True
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmGruposPlanesPagoAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both fills run before the mode check, so the grid and the concept list hold data in
            ' every mode. The grid rows supply the grupo_id values used when saving.
            Vw_Consulta_GruposTableAdapter.Fill(ConsultasDS.Vw_Consulta_Grupos)
            ConceptosTableAdapter.Fill(ConfiguracionGeneralDS.Conceptos)

            ' The mode match is exact and case-sensitive against "AGREGAR".
            If lblAccion.Text = "AGREGAR" Then
                InicializaCampos()
            ElseIf lblAccion.Text = "MODIFICAR" Then

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' This connection lives as long as the form. Each save opens it and closes it after the commit
    ''' or the failure. The closed-state check before opening lets a later attempt reuse it.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim transaccion As SqlTransaction = Nothing
        Try
            If lblAccion.Text = "AGREGAR" Then
                If Not f_valida_ingreso() Then
                    Exit Sub
                End If

                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                Dim row As UltraGridRow

                ' Each selected group is inserted by its own call inside one enclosing transaction.
                ' If one call fails, no group stays saved and the form stays open.
                transaccion = sqlConnection1.BeginTransaction()
                ' With three selected rows, the procedure runs three times with the same
                ' description, concept, amount and dates. Only @grupo_id changes, taken from each
                ' row's grupo_id cell.
                For Each row In Vw_Consulta_GruposUltraGrid.Selected.Rows
                    Dim command As SqlCommand
                    command = New SqlCommand()
                    command.Connection = sqlConnection1
                    command.Transaction = transaccion
                    command.CommandText = "sp_grupo_plan_pago_inserta"
                    command.CommandType = CommandType.StoredProcedure
                    command.Parameters.Clear()
                    command.Parameters.Add("@plan_pago_dsc", SqlDbType.NVarChar, 150)
                    command.Parameters.Add("@grupo_id", SqlDbType.Int)
                    command.Parameters.Add("@concepto_id", SqlDbType.Int)
                    command.Parameters.Add("@monto", SqlDbType.Decimal)
                    command.Parameters.Add("@fecha_inicio", SqlDbType.DateTime)
                    command.Parameters.Add("@fecha_vencimiento", SqlDbType.DateTime)


                    command.Parameters("@plan_pago_dsc").Value = txtDescripcion.Text
                    ' The column name must match the grupo_id field of Vw_Consulta_Grupos loaded
                    ' into the grid.
                    command.Parameters("@grupo_id").Value = row.Cells("grupo_id").Value
                    command.Parameters("@concepto_id").Value = ListaConceptos.Value
                    command.Parameters("@monto").Value = txtMonto.Value
                    command.Parameters("@fecha_inicio").Value = txtFechaInicio.Value
                    command.Parameters("@fecha_vencimiento").Value = txtFechaFin.Value

                    command.ExecuteNonQuery()

                Next row
                ' Commit runs only after every row has been inserted. The success message and
                ' closing the form come after it.
                transaccion.Commit()
                sqlConnection1.Close()
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()

            ElseIf lblAccion.Text = "MODIFICAR" Then
            End If

        Catch ex As Exception
            ' Rollback runs only while the connection is open and the transaction is still bound
            ' to it. After Commit the transaction's Connection is Nothing, so a failure after
            ' committing does not attempt a rollback. An exception before BeginTransaction leaves
            ' transaccion as Nothing.
            If sqlConnection1.State = ConnectionState.Open Then
                If transaccion IsNot Nothing AndAlso transaccion.Connection IsNot Nothing Then
                    transaccion.Rollback()
                End If
                sqlConnection1.Close()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub



End Class
