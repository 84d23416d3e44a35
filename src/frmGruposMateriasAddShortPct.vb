' Runs a dialog that collects four percentages, shows their running total, and hands them back
' through the shared variables g_pct1 to g_pct4. Saving copies the four values into those
' variables and closes the form. Exiting, or pressing Escape, sets them to Nothing instead. Each
' input's change recomputes the total through SumaPct.
Imports Infragistics.Win

Public Class frmGruposMateriasAddShortPct

    Dim sqlConnection1 As SqlClient.SqlConnection = New SqlClient.SqlConnection(My.Settings.garsazaCS)

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        g_pct1 = Nothing
        g_pct2 = Nothing
        g_pct3 = Nothing
        g_pct4 = Nothing
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try

            ' The values are copied unconverted, so an empty box passes its empty value along. If
            ' an assignment throws, the error is shown and the form stays open, with earlier
            ' variables possibly already set.
            g_pct1 = txtPctP1.Value
            g_pct2 = txtPctP2.Value
            g_pct3 = txtPctP3.Value
            g_pct4 = txtPctP4.Value

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmGruposMateriasAddShortPct_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                btnGuardar.PerformClick()
            End If

            If e.KeyCode = Keys.Escape Then
                ' Escape closes like btnSalir, clearing g_pct1 to g_pct4.
                btnSalir.PerformClick()
            End If

            If e.KeyCode = Keys.Enter Then
                ' Enter moves focus to the next control, so the user can step through the boxes
                ' from the keyboard.
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub frmGruposMateriasAddShortPct_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The form starts with all boxes empty, so SumaPct counts each of them as 0.
            txtPctP1.Value = Nothing
            txtPctP2.Value = Nothing
            txtPctP3.Value = Nothing
            txtPctP4.Value = Nothing

            txtPctP1.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtPctP1_ValueChanged(sender As Object, e As EventArgs) Handles txtPctP1.ValueChanged
        txtPctFinal.Value = SumaPct()
    End Sub

    Private Sub txtPctP2_ValueChanged(sender As Object, e As EventArgs) Handles txtPctP2.ValueChanged
        txtPctFinal.Value = SumaPct()
    End Sub

    Private Sub txtPctP3_ValueChanged(sender As Object, e As EventArgs) Handles txtPctP3.ValueChanged
        txtPctFinal.Value = SumaPct()
    End Sub

    Private Sub txtPctP4_ValueChanged(sender As Object, e As EventArgs) Handles txtPctP4.ValueChanged
        txtPctFinal.Value = SumaPct()
    End Sub

    Private Function SumaPct() As Decimal
        ' For example, entries of 30, 20, empty and 50 give a total of 100.
        Return PctOrZero(txtPctP1.Value) + PctOrZero(txtPctP2.Value) + PctOrZero(txtPctP3.Value) + PctOrZero(txtPctP4.Value)
    End Function

    Private Function PctOrZero(v As Object) As Decimal
        ' Empty editors yield Nothing or DBNull, and both count as 0. CDec throws on any other
        ' non-numeric value.
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return CDec(v)
    End Function

    Private Sub txtPctFinal_ValueChanged(sender As Object, e As EventArgs) Handles txtPctFinal.ValueChanged

    End Sub
End Class
