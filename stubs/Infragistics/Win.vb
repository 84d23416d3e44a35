' Stands in for the Infragistics control suite (Infragistics.Win, .Misc, .AppStyling,
' .UltraWinProgressBar, .UltraWinMaskedEdit, .UltraWinDock, .UltraWinTabbedMdi): shared types,
' appearances (plain properties), labels, buttons, panels, group boxes and the docking and tabbed-MDI
' components, which draw nothing of their own.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum AutoCompleteMode
        [Default]
        None
        Suggest
        Append
        SuggestAppend
    End Enum

    Public Enum UIElementBorderStyle
        [Default]
        None
        Solid
        Dotted
    End Enum

    Public Enum GradientStyle
        [Default]
        None
        Horizontal
        Vertical
        Elliptical
    End Enum

    Public Enum GradientAlignment
        [Default]
        Element
    End Enum

    Public Enum DropDownStyle
        [Default]
        DropDown
        DropDownList
    End Enum

    Public Enum TextTrimming
        [Default]
        None
        Character
        EllipsisCharacter
    End Enum

    Public Enum HeaderStyle
        [Default]
        Standard
        XPThemed
        WindowsXPCommand
        WindowsVista
    End Enum

    Public Enum ScaleImage
        [Default]
        Never
        Always
    End Enum

    Public Enum HAlign
        [Default]
        Left
        Center
        Right
    End Enum

    ''' <summary>Colours, images and alignment of an element: kept, not drawn.</summary>
    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public Property ForeColor As Color
        Public Property Image As Object
        Public Property ImageBackground As Image
        Public Property TextHAlign As HAlign
        Public Property TextHAlignAsString As String
        Public Property TextTrimming As TextTrimming
    End Class

    ''' <summary>An item of a value list, a combo editor or an option set.</summary>
    Public Class ValueListItem
        Private _checkState As CheckState

        Public Sub New()
        End Sub

        Friend Sub New(dataValue As Object, displayText As String)
            Me.DataValue = dataValue
            Me.DisplayText = displayText
        End Sub

        Public Property DataValue As Object
        Public Property DisplayText As String
        Friend Property Owner As ValueListItemsCollection

        Public Property CheckState As CheckState
            Get
                Return _checkState
            End Get
            Set(value As CheckState)
                _checkState = value
                If Owner IsNot Nothing Then Owner.ItemChecked(Me)
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return If(DisplayText, If(DataValue, "").ToString())
        End Function
    End Class

    Public Class ValueListItemsCollection
        Implements IEnumerable

        Private ReadOnly _items As New List(Of ValueListItem)
        Friend Event Checked(item As ValueListItem)
        Friend Event Added()

        Public Sub AddRange(items As ValueListItem())
            For Each i In items
                i.Owner = Me
                _items.Add(i)
            Next
            RaiseEvent Added()
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As ValueListItem
            Get
                Return _items(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Friend Function IndexOf(item As ValueListItem) As Integer
            Return _items.IndexOf(item)
        End Function

        Friend Sub ItemChecked(item As ValueListItem)
            RaiseEvent Checked(item)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

End Namespace

Namespace Infragistics.Win.AppStyling
    Public NotInheritable Class StyleManager
        Private Sub New()
        End Sub

        ''' <summary>Loads an application style library; styles are not drawn here.</summary>
        Public Shared Sub Load(fileName As String)
        End Sub
    End Class
End Namespace

Namespace Infragistics.Win.Misc

    Public Class UltraLabel
        Inherits Label
        Private _borderStyleOuter As UIElementBorderStyle

        Public Property BorderStyleOuter As UIElementBorderStyle
            Get
                Return _borderStyleOuter
            End Get
            Set(value As UIElementBorderStyle)
                _borderStyleOuter = value
                ' Solid and Dotted both become the Label's single-line border, so a dotted outer
                ' border is drawn as a solid line here, unlike the Infragistics label, which draws
                ' it dotted; every other value leaves no border in this stub.
                BorderStyle = If(value = UIElementBorderStyle.Solid OrElse value = UIElementBorderStyle.Dotted, BorderStyle.FixedSingle, BorderStyle.None)
            End Set
        End Property
    End Class

    Public Class UltraButton
        Inherits Button
    End Class

    ''' <summary>A panel whose child controls live in its ClientArea.</summary>
    Public Class UltraPanel
        Inherits Panel

        Public Event PaintClient(sender As Object, e As PaintEventArgs)

        Public Sub New()
            ClientArea = New Panel With {.Dock = DockStyle.Fill}
            AddHandler ClientArea.Paint, Sub(s, e) RaiseEvent PaintClient(Me, e)
            Controls.Add(ClientArea)
        End Sub

        Public ReadOnly Property ClientArea As Panel
        Public Property Appearance As Appearance = New Appearance()
    End Class

    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinProgressBar
    Public Class UltraProgressBar
        Inherits ProgressBar
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinMaskedEdit
    Public Enum MaskedEditTabNavigation
        NextControl
        NextSection
    End Enum
End Namespace

Namespace Infragistics.Win.UltraWinDock

    Public Enum DragWindowStyle
        [Default]
    End Enum

    Public Enum WindowStyle
        [Default]
    End Enum

    ''' <summary>Docks no panes here: the form keeps its own layout.</summary>
    Public Class UltraDockManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property CompressUnpinnedTabs As Boolean
        Public Property DragWindowStyle As DragWindowStyle
        Public Property HostControl As Control
        Public Property WindowStyle As WindowStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UnpinnedTabArea
        Inherits Control
        Public Property Owner As UltraDockManager
    End Class

    Public Class AutoHideControl
        Inherits Control
        Public Property Owner As UltraDockManager
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinTabbedMdi
    ''' <summary>The MDI children keep their own windows here.</summary>
    Public Class UltraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property MdiParent As Form

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
