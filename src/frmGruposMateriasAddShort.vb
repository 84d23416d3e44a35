' Inserts a Grupos_Materias row for the chosen subject and group, then passes that row's new
' identity and the four period weights to sp_grupo_materia_actualiza. Loading fills the cycle and
' subject lists, clears the weight editors and selects g_ciclo_activo, whose ValueChanged handler
' refills the groups. Any change to a weight recomputes txtPctFinal as their sum. The single
' form-level connection is opened for the two save commands and closed after them or when the save
' fails.
Imports System.Data.SqlClient
''' <summary>
''' Adds a subject to a group (a Grupos_Materias assignment) with the weight of each period. The
''' caller sets lblAccion to "AGREGAR" before the form loads.
''' </summary>
Public Class frmGruposMateriasAddShort
    ''' <summary>
    ''' Both save commands run on this connection, so the INSERT and the procedure call use the same
    ''' open session.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Stops at the first missing choice after its message: the group is checked before the
    ''' subject, and Value is Nothing when a combo has no row selected.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        f_valida_ingreso = True
        Try
            If IsNothing(ListaGrupos.Value) Then
                MsgBox("Debe seleccionar un grupo", MsgBoxStyle.Information, "Verifique")
                Return False
            End If
            If IsNothing(ListaMaterias.Value) Then
                MsgBox("Debe seleccionar una materia", MsgBoxStyle.Information, "Verifique")
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>An empty editor counts as zero in the total.</summary>
    Private Function Pct(ByVal valor As Object) As Decimal
        If IsNothing(valor) OrElse IsDBNull(valor) Then Return 0
        ' CDec throws on a non-numeric value, and SumaPct's Catch shows that message.
        Return CDec(valor)
    End Function

    Private Sub SumaPct(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPctP1.ValueChanged, txtPctP2.ValueChanged, txtPctP3.ValueChanged, txtPctP4.ValueChanged
        Try
            ' One handler serves all four editors and re-adds every weight, so the total follows
            ' each edit. For example, 25, 25, 25 and an empty P4 show 75.
            txtPctFinal.Value = Pct(txtPctP1.Value) + Pct(txtPctP2.Value) + Pct(txtPctP3.Value) + Pct(txtPctP4.Value)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmGruposMateriasAddShort_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' PerformClick runs btnGuardar_Click, so F2 goes through the same lblAccion check and
            ' validation as the button.
            If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()
            If e.KeyCode = Keys.Escape Then Me.Close()
            ' KeyPreview is on, so Enter moves focus to the next control.
            If e.KeyCode = Keys.Enter Then SendKeys.SendWait("{TAB}")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmGruposMateriasAddShort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)
            Me.MateriasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Materias)

            txtPctP1.Value = Nothing
            txtPctP2.Value = Nothing
            txtPctP3.Value = Nothing
            txtPctP4.Value = Nothing

            ' Choosing the cycle fills its groups (ListaCiclos_ValueChanged).
            ListaCiclos.Value = g_ciclo_activo
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListaCiclos_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListaCiclos.ValueChanged
        Try
            ' With no cycle selected, the group list keeps its previous rows. CShort overflows for
            ' an id above 32767, and the Catch shows that error.
            If IsNothing(ListaCiclos.Value) Then Exit Sub
            Me.Vw_Consulta_GruposTableAdapter.FillByCiclo(Me.ConsultasDS.Vw_Consulta_Grupos, CShort(ListaCiclos.Value))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            ' Any other lblAccion value makes the button do nothing.
            If lblAccion.Text = "AGREGAR" Then

                If Not f_valida_ingreso() Then
                    Exit Sub
                End If

                ' Opening only a closed connection avoids the exception Open throws on one that is
                ' already open.
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If

                Dim myCommand As New SqlCommand()
                myCommand.Connection = sqlConnection1
                ' SCOPE_IDENTITY in the same batch returns the id this insert generated.
                ' ExecuteScalar reads it from the first column, and CInt converts its decimal
                ' value.
                myCommand.CommandText = "INSERT INTO Grupos_Materias (materia_id, grupo_id) VALUES (@materia_id, @grupo_id); SELECT SCOPE_IDENTITY()"
                myCommand.CommandType = CommandType.Text
                myCommand.Parameters.Add("@materia_id", SqlDbType.Int).Value = ListaMaterias.Value
                myCommand.Parameters.Add("@grupo_id", SqlDbType.Int).Value = ListaGrupos.Value
                ' The two commands share no transaction, so if the procedure fails, the inserted
                ' Grupos_Materias row remains.
                Dim asignacion_id As Integer = CInt(myCommand.ExecuteScalar())

                ' The period weights go through the same procedure frmGruposMateriasUpdShort
                ' saves them with, as the editors show them.
                Dim cmdPct As New SqlCommand()
                cmdPct.Connection = sqlConnection1
                cmdPct.CommandText = "sp_grupo_materia_actualiza"
                cmdPct.CommandType = CommandType.StoredProcedure
                cmdPct.Parameters.Add("@asignacion_id", SqlDbType.Int).Value = asignacion_id
                cmdPct.Parameters.Add("@p1", SqlDbType.Decimal).Value = If(txtPctP1.Value, DBNull.Value)
                cmdPct.Parameters.Add("@p2", SqlDbType.Decimal).Value = If(txtPctP2.Value, DBNull.Value)
                cmdPct.Parameters.Add("@p3", SqlDbType.Decimal).Value = If(txtPctP3.Value, DBNull.Value)
                cmdPct.Parameters.Add("@p4", SqlDbType.Decimal).Value = If(txtPctP4.Value, DBNull.Value)
                cmdPct.ExecuteNonQuery()

                sqlConnection1.Close()
                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                ' Closing after a successful save means each opening of the form adds one
                ' assignment.
                Me.Close()

            End If
        Catch ex As Exception
            sqlConnection1.Close()
            ' A group holds each subject once.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub
End Class
