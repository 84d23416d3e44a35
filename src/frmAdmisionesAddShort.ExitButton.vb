' Handles the btnSalir button's Click event by calling Close on this form.
Imports Infragistics.Win

Partial Public Class frmAdmisionesAddShort
    Inherits System.Windows.Forms.Form

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

End Class
