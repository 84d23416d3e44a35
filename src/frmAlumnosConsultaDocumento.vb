''' <summary>
''' Windows Forms dialog that closes on its exit button or Escape, and turns Enter into Tab so focus
''' moves to the next control.
''' </summary>
Public Class frmAlumnosConsultaDocumento

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub frmAlumnosConsultaDocumento_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
            If e.KeyCode = Keys.Enter Then
                ' Marking Enter as handled keeps the focused control from also acting on it before
                ' the Tab is sent.
                e.Handled = True
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmAlumnosConsultaDocumento_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
