' Stands in for the Infragistics control suite (Infragistics.Win.UltraWinToolbars): the ribbon's
' tabs, groups and button tools, shown on the manager's form as a menu strip (one menu per tab,
' one item per tool, groups apart by separators). A tool shows only while its shared Visible is
' True, a tab only while one of its tools shows, and clicking a tool raises ToolClick.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Infragistics.Win.UltraWinToolbars

    Public Enum RibbonToolSize
        [Default]
        Normal
        Large
    End Enum

    Public Enum DockedPosition
        Top
        Bottom
        Left
        Right
    End Enum

    Public Class AppearancesLarge
        Public Property Appearance As Appearance
    End Class

    ''' <summary>Caption and visibility of a tool, shared by every place the tool appears.</summary>
    Public Class SharedProps
        Private _caption As String = ""
        Private _visible As Boolean = True
        Friend Event Changed()

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                RaiseEvent Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RaiseEvent Changed()
            End Set
        End Property

        Public ReadOnly Property AppearancesLarge As New AppearancesLarge()
    End Class

    Public Class InstanceProps
        ''' <summary>
        ''' This value is only stored, because the menu built by the manager never reads it, so
        ''' every tool shows as the same plain menu item, whereas the real ribbon sizes the tool by
        ''' it.
        ''' </summary>
        Public Property PreferredSizeOnRibbon As RibbonToolSize
    End Class

    Public MustInherit Class ToolBase
        Protected Sub New(key As String)
            Me.Key = key
            SharedPropsInternal = New SharedProps()
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property InstanceProps As New InstanceProps()

        ''' <summary>The designer's name for SharedProps.</summary>
        Public Property SharedPropsInternal As SharedProps

        Public ReadOnly Property SharedProps As SharedProps
            Get
                Return SharedPropsInternal
            End Get
        End Property
    End Class

    Public Class ButtonTool
        Inherits ToolBase
        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class ToolsCollection
        Implements IEnumerable

        Private ReadOnly _items As New List(Of ToolBase)

        Public Sub AddRange(tools As ToolBase())
            _items.AddRange(tools)
        End Sub

        ''' <summary>The tool with this key; an unknown key throws.</summary>
        Default Public ReadOnly Property Item(key As String) As ToolBase
            Get
                Dim t = _items.Find(Function(x) String.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase))
                If t Is Nothing Then Throw New KeyNotFoundException("Key not found: " & key)
                Return t
            End Get
        End Property

        Friend Function Contains(key As String) As Boolean
            Return _items.Exists(Function(x) String.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class RibbonGroup
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As String
        Public Property Caption As String = ""
        Public ReadOnly Property Tools As New ToolsCollection()
    End Class

    Public Class RibbonGroupCollection
        Implements IEnumerable

        Private ReadOnly _items As New List(Of RibbonGroup)

        Public Sub AddRange(groups As RibbonGroup())
            _items.AddRange(groups)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class RibbonTab
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As String
        Public Property Caption As String = ""
        Public ReadOnly Property Groups As New RibbonGroupCollection()
    End Class

    Public Class RibbonTabCollection
        Implements IEnumerable

        Private ReadOnly _items As New List(Of RibbonTab)

        Public Sub AddRange(tabs As RibbonTab())
            _items.AddRange(tabs)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class Ribbon
        Private ReadOnly _manager As UltraToolbarsManager
        Private _visible As Boolean = True

        Friend Sub New(manager As UltraToolbarsManager)
            _manager = manager
        End Sub

        ''' <summary>
        ''' This image is only stored and is never shown, unlike the real ribbon, which draws it on
        ''' its application menu button.
        ''' </summary>
        Public Property ApplicationMenuButtonImage As Image
        Public ReadOnly Property NonInheritedRibbonTabs As New RibbonTabCollection()

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                _manager.Refresh()
            End Set
        End Property
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
        Public Sub New(tool As ToolBase)
            Me.Tool = tool
        End Sub
        Public ReadOnly Property Tool As ToolBase
    End Class

    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _areas As New List(Of UltraToolbarsDockArea)
        Private _menu As MenuStrip
        Private _enabled As Boolean = True

        Public Event ToolClick(sender As Object, e As ToolClickEventArgs)

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
            Ribbon = New Ribbon(Me)
        End Sub

        Public ReadOnly Property Ribbon As Ribbon
        Public ReadOnly Property Tools As New ToolsCollection()
        Public Property DesignerFlags As Integer
        Public Property DockWithinContainer As Control
        Public Property DockWithinContainerBaseType As Type
        Public Property ShowFullMenusDelay As Integer

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Refresh()
            End Set
        End Property

        Friend Sub AddArea(area As UltraToolbarsDockArea)
            If Not _areas.Contains(area) Then _areas.Add(area)
        End Sub

        ''' <summary>The tool that carries the shared properties of every tool with this key.</summary>
        Private Function RootOf(tool As ToolBase) As ToolBase
            If Tools.Contains(tool.Key) Then Return Tools(tool.Key)
            Return tool
        End Function

        Private Sub BuildMenu()
            _menu = New MenuStrip With {.Dock = DockStyle.Top}
            For Each tab As RibbonTab In Ribbon.NonInheritedRibbonTabs
                Dim tabItem As New ToolStripMenuItem(tab.Caption) With {.Tag = tab}
                For Each group As RibbonGroup In tab.Groups
                    If tabItem.DropDownItems.Count > 0 Then tabItem.DropDownItems.Add(New ToolStripSeparator())
                    For Each tool As ToolBase In group.Tools
                        Dim root = RootOf(tool)
                        tool.SharedPropsInternal = root.SharedPropsInternal
                        Dim instance = tool
                        Dim item As New ToolStripMenuItem() With {.Tag = root}
                        AddHandler item.Click, Sub() RaiseEvent ToolClick(Me, New ToolClickEventArgs(instance))
                        AddHandler root.SharedPropsInternal.Changed, AddressOf Refresh
                        tabItem.DropDownItems.Add(item)
                    Next
                Next
                _menu.Items.Add(tabItem)
            Next
            Dim top = _areas.Find(Function(a) a.DockedPosition = DockedPosition.Top)
            If top IsNot Nothing Then
                top.Controls.Add(_menu)
            ElseIf DockWithinContainer IsNot Nothing Then
                DockWithinContainer.Controls.Add(_menu)
            End If
            Refresh()
        End Sub

        Friend Sub Refresh()
            If _menu Is Nothing Then Return
            _menu.Enabled = _enabled
            For Each tabItem As ToolStripMenuItem In _menu.Items
                Dim anyShown = False
                For Each entry As ToolStripItem In tabItem.DropDownItems
                    Dim root = TryCast(entry.Tag, ToolBase)
                    If root Is Nothing Then Continue For
                    entry.Text = root.SharedProps.Caption
                    entry.Visible = root.SharedProps.Visible
                    anyShown = anyShown OrElse root.SharedProps.Visible
                Next
                tabItem.Visible = anyShown
            Next
            _menu.Visible = Ribbon.Visible
            For Each area In _areas
                Select Case area.DockedPosition
                    Case DockedPosition.Top
                        area.Height = If(_menu.Visible AndAlso _menu.Parent Is area, _menu.PreferredSize.Height, 0)
                    Case DockedPosition.Bottom
                        area.Height = 0
                    Case Else
                        area.Width = 0
                End Select
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>The designer has set every tab, group and tool: the menu is built now.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The menu is built only on the first EndInit, from the tabs, groups and tools present
            ' at that moment. Tabs, groups or tools added afterwards never appear in this stub,
            ' and neither do later tab captions, whereas the real ribbon shows them as they are
            ' added or changed.
            If _menu Is Nothing Then BuildMenu()
        End Sub
    End Class

    ''' <summary>The strip along one side of the form where the manager's menu docks.</summary>
    Public Class UltraToolbarsDockArea
        Inherits Panel

        Private _position As DockedPosition
        Private _manager As UltraToolbarsManager

        Public Property DockedPosition As DockedPosition
            Get
                Return _position
            End Get
            Set(value As DockedPosition)
                _position = value
                Select Case value
                    Case DockedPosition.Top : Dock = DockStyle.Top
                    Case DockedPosition.Bottom : Dock = DockStyle.Bottom
                    Case DockedPosition.Left : Dock = DockStyle.Left
                    Case Else : Dock = DockStyle.Right
                End Select
            End Set
        End Property

        Public Property InitialResizeAreaExtent As Integer

        Public Property ToolbarsManager As UltraToolbarsManager
            Get
                Return _manager
            End Get
            Set(value As UltraToolbarsManager)
                _manager = value
                If value IsNot Nothing Then value.AddArea(Me)
            End Set
        End Property
    End Class

End Namespace
