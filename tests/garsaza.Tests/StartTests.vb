''' <summary>
''' Shows the main form after Dialogs.Start and checks that txtUsuario, txtClave and btnValidar are
''' visible, then closes it.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainFormShowsTheLoginPanel()
        Dialogs.Start()
        Dim f As New garsaza.frmMain()
        f.Show()
        Pump()
        Assert.True(Find(Of Control)(f, "txtUsuario").Visible)
        Assert.True(Find(Of Control)(f, "txtClave").Visible)
        Assert.True(Find(Of Control)(f, "btnValidar").Visible)
        f.Close()
    End Sub
End Class
