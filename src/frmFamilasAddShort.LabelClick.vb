' Wires a label's Click event to an empty handler, so clicking it does nothing.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Partial Public Class frmFamilasAddShort
    Inherits Form

    Private Sub lblTelefonoEmpresaPadre_Click(sender As Object, e As EventArgs) Handles lblTelefonoEmpresaPadre.Click

    End Sub
End Class
