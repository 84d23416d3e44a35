Public Class SecurityTests
    <Fact>
    Public Sub AdministratorLogsInAndSeesEveryTool()
        Dim main = Login()
        Assert.DoesNotContain("Las credenciales para accesar el sistema son incorrectas", Dialogs.Messages)
        Assert.Contains("grpGeneralesRegiones", VisibleTools(main))
        Assert.Equal(Admin, Find(Of Control)(main, "txtEstadoUsuario").Text)
        Assert.Equal("ADMINISTRADOR", garsaza.appUserPerfil)
        Assert.NotEqual(0, garsaza.g_ciclo_activo)
        main.Close()
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndShowsNoTool()
        Dim main = Validate(Admin, "wrong")
        Assert.Equal("Las credenciales para accesar el sistema son incorrectas", Dialogs.Last)
        Assert.Empty(VisibleTools(main))
        main.Close()
    End Sub

    <Fact>
    Public Sub ToolOpensItsFormAsChild()
        Dim main = Login()
        Dim f = Tool(main, "grpGeneralesRegiones")
        Assert.IsType(Of garsaza.frmRegiones)(f)
        main.Close()
    End Sub
End Class
