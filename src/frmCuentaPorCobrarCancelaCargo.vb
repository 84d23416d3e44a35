' A small dialog collects a payment date and document reference for cancelling a charge and
' returns them through the shared variables g_fecha_pago_cargo and g_documento_pago_cargo. Saving
' by button or F2 fills them, while Exit or Escape sets both to Nothing, so code reading them
' after the form closes can tell a confirmed entry from a cancellation.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Public Class frmCuentaPorCobrarCancelaCargo

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try

            ' The values are copied as entered, without validation.
            g_fecha_pago_cargo = Me.txtFechaPago.Value
            g_documento_pago_cargo = Me.txtDocumentoPago.Text

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Try

            ' Clearing both variables marks the dialog as cancelled for whatever reads them
            ' afterwards.
            g_fecha_pago_cargo = Nothing
            g_documento_pago_cargo = Nothing

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmCuentaPorCobrarCancelaCargo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                Me.btnGuardar.PerformClick()
            End If

            If e.KeyCode = Keys.Escape Then
                g_fecha_pago_cargo = Nothing
                g_documento_pago_cargo = Nothing
                Me.Close()
            End If

            If e.KeyCode = Keys.Enter Then
                ' Enter moves focus to the next control, as Tab would, rather than saving.
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmCuentaPorCobrarCancelaCargo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' The date starts at the current date and time, so saving without editing it records
            ' that moment.
            Me.txtFechaPago.Value = DateTime.Now
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
End Class
