' A dialog that collects four percentages and returns them through the shared variables g_pct1 to
' g_pct4. Saving assigns all four from the inputs and closes the form, while exiting sets all four
' to Nothing. Keyboard shortcuts go through the same button handlers.
Imports System.Data.SqlClient

Public Class frmGruposMateriasAspectosAddShortPct
#Region "VARIABLES"

    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

#End Region

#Region "PROCEDIMIENTOS"

    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click
        ' All four are reset, so a cancel never leaves values from an earlier save.
        g_pct1 = Nothing
        g_pct2 = Nothing
        g_pct3 = Nothing
        g_pct4 = Nothing
        Close()
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Try
            ' If a later conversion throws, the values already assigned stay set, the message is
            ' shown and the form stays open.
            g_pct1 = CDec(txtPctP1.Value)
            g_pct2 = CDec(txtPctP2.Value)
            g_pct3 = CDec(txtPctP3.Value)
            g_pct4 = CDec(txtPctP4.Value)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub frmGruposMateriasAddShortPct_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()
            ' Escape closes through btnSalir, so g_pct1 to g_pct4 are cleared as with the
            ' Exit button.
            If e.KeyCode = Keys.Escape Then btnSalir.PerformClick()
            ' Enter is turned into Tab, so it moves focus to the next input.
            If e.KeyCode = Keys.Enter Then SendKeys.SendWait("{TAB}")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmGruposMateriasAddShortPct_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The inputs start empty on each load rather than showing the previous g_pct values.
            txtPctP1.Value = Nothing
            txtPctP2.Value = Nothing
            txtPctP3.Value = Nothing
            txtPctP4.Value = Nothing
            txtPctP1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub


#End Region

End Class
