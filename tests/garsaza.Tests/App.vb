Imports Infragistics.Win.UltraWinToolbars

''' <summary>Starts the program as a person does: frmMain, user and password, Validar, school, Ingresar.</summary>
Public Module App
    Public Const Admin As String = "admin"
    Public Const AdminPassword As String = "admin"

    ''' <summary>Shows frmMain and presses Validar with the user and password given.</summary>
    Public Function Validate(user As String, password As String) As garsaza.frmMain
        Dialogs.Start()
        UseTestConnection()
        Dim main As New garsaza.frmMain()
        main.Show()
        Pump()
        Find(Of Control)(main, "txtUsuario").Text = user
        Find(Of Control)(main, "txtClave").Text = password
        Find(Of Button)(main, "btnValidar").PerformClick()
        Pump()
        Return main
    End Function

    ''' <summary>
    ''' Points the program's My.Settings.garsazaCS at the test config's connection string (the one
    ''' tests/run.sh sets to GARSAZA_DB and GARSAZA_PORT): in the test's AppDomain Mono's settings
    ''' provider finds no entry assembly and would keep the compiled-in default.
    ''' </summary>
    Private Sub UseTestConnection()
        Dim kind = GetType(garsaza.frmMain).Assembly.GetType("garsaza.My.MySettings")
        Dim settings = CType(kind.GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
        settings("garsazaCS") = System.Configuration.ConfigurationManager.ConnectionStrings("garsaza.My.MySettings.garsazaCS").ConnectionString
    End Sub

    ''' <summary>Validates, picks the first school and presses Ingresar.</summary>
    Public Function Login(Optional user As String = Admin, Optional password As String = AdminPassword) As garsaza.frmMain
        Dim main = Validate(user, password)
        Dim schools = Find(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(main, "ListaColegios")
        schools.SelectedIndex = 0
        Find(Of Button)(main, "btnIngresar").PerformClick()
        Pump()
        Return main
    End Function

    ''' <summary>The ribbon's menu entries, one per tool, with the tool each stands for.</summary>
    Public Function ToolItems(main As Form) As List(Of ToolStripMenuItem)
        Dim items As New List(Of ToolStripMenuItem)
        For Each strip In FindMenus(main)
            For Each tabItem As ToolStripMenuItem In strip.Items
                items.AddRange(tabItem.DropDownItems.OfType(Of ToolStripMenuItem)())
            Next
        Next
        Return items
    End Function

    Private Function FindMenus(parent As Control) As IEnumerable(Of MenuStrip)
        Dim found As New List(Of MenuStrip)
        For Each c As Control In parent.Controls
            If TypeOf c Is MenuStrip Then found.Add(CType(c, MenuStrip))
            found.AddRange(FindMenus(c))
        Next
        Return found
    End Function

    ''' <summary>Keys of the tools the ribbon shows.</summary>
    Public Function VisibleTools(main As Form) As List(Of String)
        Return ToolItems(main).Where(Function(i) CType(i.Tag, ToolBase).SharedProps.Visible).Select(Function(i) CType(i.Tag, ToolBase).Key).Distinct().ToList()
    End Function

    ''' <summary>Clicks the ribbon tool with this key, as a person clicks it, and returns the form it opened.</summary>
    Public Function Tool(main As Form, key As String) As Form
        Dim before = main.MdiChildren.ToList()
        ToolItems(main).First(Function(i) CType(i.Tag, ToolBase).Key = key).PerformClick()
        Pump()
        Return main.MdiChildren.FirstOrDefault(Function(f) Not before.Contains(f))
    End Function
End Module
