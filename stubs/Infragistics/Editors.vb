' Stands in for the Infragistics control suite (Infragistics.Win.UltraWinEditors, .UltraWinSchedule,
' .UltraWinTabControl, .UltraWinListView): text, combo, numeric, check, picture and option-set
' editors, the calendar combo, the tab control and the check-box list view, each over the nearest
' Windows Forms control.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms

Namespace Infragistics.Win.UltraWinEditors

    Public Enum NumericType
        [Integer]
        [Double]
        [Decimal]
    End Enum

    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize

        Public Event ValueChanged(sender As Object, e As EventArgs)

        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A combo whose items are ValueListItems: added by the designer or read from DataSource through
    ''' ValueMember and DisplayMember. Value is the chosen item's DataValue; nothing is chosen until
    ''' the user or the code chooses.
    ''' </summary>
    Public Class UltraComboEditor
        Inherits ComboBox
        Implements ISupportInitialize

        Private _dataSource As Object
        Private _valueMember As String = ""
        Private _displayMember As String = ""
        Private _bindingList As IBindingList
        Private _initializing As Boolean
        Private _filling As Boolean
        Private _lastValue As Object
        Private _style As DropDownStyle = DropDownStyle.Default

        Public Event ValueChanged(sender As Object, e As EventArgs)

        ''' <summary>
        ''' Setting AutoCompleteMode has no effect in this stub, unlike the Infragistics combo
        ''' editor, which completes typed text according to it.
        ''' </summary>
        Public Shadows Property AutoCompleteMode As AutoCompleteMode

        Public Shadows Property DropDownStyle As DropDownStyle
            Get
                Return _style
            End Get
            Set(value As DropDownStyle)
                _style = value
                MyBase.DropDownStyle = If(value = DropDownStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
                _dataSource = value
                _bindingList = TryCast(ListHelper.GetList(value), IBindingList)
                If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf OnListChanged
                Fill()
            End Set
        End Property

        Public Shadows Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                Fill()
            End Set
        End Property

        Public Shadows Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                Fill()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return Not Enabled
            End Get
            Set(value As Boolean)
                ' Read-only is mapped onto Enabled in this stub, so the box greys out and takes no
                ' focus, unlike the Infragistics combo editor, which stays enabled and only
                ' refuses edits while ReadOnly is set.
                Enabled = Not value
            End Set
        End Property

        Public ReadOnly Property TextLength As Integer
            Get
                Return Text.Length
            End Get
        End Property

        Public Property Value As Object
            Get
                Dim item = TryCast(SelectedItem, ValueListItem)
                If item IsNot Nothing Then Return item.DataValue
                If MyBase.DropDownStyle = ComboBoxStyle.DropDown AndAlso Text <> "" Then Return Text
                Return Nothing
            End Get
            Set(value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    SelectedIndex = -1
                    If MyBase.DropDownStyle = ComboBoxStyle.DropDown Then Text = ""
                Else
                    Dim index = IndexOfValue(value)
                    If index >= 0 Then
                        SelectedIndex = index
                    Else
                        SelectedIndex = -1
                        If MyBase.DropDownStyle = ComboBoxStyle.DropDown Then Text = value.ToString()
                    End If
                End If
                CheckValueChanged()
            End Set
        End Property

        Private Function IndexOfValue(value As Object) As Integer
            For i = 0 To Items.Count - 1
                Dim item = TryCast(Items(i), ValueListItem)
                If item Is Nothing OrElse item.DataValue Is Nothing Then Continue For
                If Equals(item.DataValue, value) OrElse String.Equals(item.DataValue.ToString(), value.ToString()) Then Return i
            Next
            Return -1
        End Function

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            Fill()
        End Sub

        Private Sub Fill()
            If _initializing OrElse _dataSource Is Nothing Then Return
            Dim list = ListHelper.GetList(_dataSource)
            If list Is Nothing Then Return
            Dim props = ListHelper.ItemProperties(list)
            Dim vp = If(_valueMember = "", Nothing, props.Find(_valueMember, True))
            Dim dp = If(_displayMember = "", vp, props.Find(_displayMember, True))
            Dim keep = Value
            _filling = True
            Try
                BeginUpdate()
                Items.Clear()
                For Each o In list
                    Dim v = If(vp IsNot Nothing, vp.GetValue(o), o)
                    Dim d = If(dp IsNot Nothing, dp.GetValue(o), v)
                    Items.Add(New ValueListItem(v, If(d Is Nothing OrElse TypeOf d Is DBNull, "", d.ToString())))
                Next
                EndUpdate()
                If keep IsNot Nothing Then
                    Dim index = IndexOfValue(keep)
                    If index >= 0 Then SelectedIndex = index
                End If
            Finally
                _filling = False
            End Try
            CheckValueChanged()
        End Sub

        Private Sub CheckValueChanged()
            If _filling Then Return
            Dim v = Value
            If Equals(v, _lastValue) Then Return
            _lastValue = v
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            CheckValueChanged()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            CheckValueChanged()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Fill()
        End Sub
    End Class

    ''' <summary>A text box that takes numbers of its NumericType; empty is Nothing when Nullable.</summary>
    Public Class UltraNumericEditor
        Inherits TextBox
        Implements ISupportInitialize

        Public Event ValueChanged(sender As Object, e As EventArgs)

        Public Sub New()
            TextAlign = HorizontalAlignment.Right
            Text = "0"
        End Sub

        Public Property NumericType As NumericType = NumericType.Integer
        Public Property Nullable As Boolean
        ''' <summary>
        ''' MaskInput, MinValue and PromptChar are only stored in this stub: typed text is never
        ''' formatted by a mask or held at or above MinValue, unlike the Infragistics numeric
        ''' editor, which applies them.
        ''' </summary>
        Public Property MaskInput As String
        Public Property MinValue As Object
        Public Property PromptChar As Char
        Public Property TabNavigation As UltraWinMaskedEdit.MaskedEditTabNavigation

        Public Property Value As Object
            Get
                Dim t = Text.Trim()
                If t = "" Then Return If(Nullable, Nothing, Convert.ChangeType(0, TargetType()))
                Try
                    Return Convert.ChangeType(Decimal.Parse(t, NumberStyles.Number, CultureInfo.CurrentCulture), TargetType())
                Catch ex As Exception
                    Return If(Nullable, Nothing, Convert.ChangeType(0, TargetType()))
                End Try
            End Get
            Set(value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull OrElse value.ToString().Trim() = "" Then
                    Text = If(Nullable, "", "0")
                Else
                    Text = Convert.ToDecimal(value, CultureInfo.CurrentCulture).ToString(If(NumericType = NumericType.Integer, "0", "0.##########"), CultureInfo.CurrentCulture)
                End If
            End Set
        End Property

        Private Function TargetType() As Type
            Select Case NumericType
                Case NumericType.Double : Return GetType(Double)
                Case NumericType.Decimal : Return GetType(Decimal)
                Case Else : Return GetType(Integer)
            End Select
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            Dim sep = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "-"c AndAlso
               Not (NumericType <> NumericType.Integer AndAlso sep.Contains(e.KeyChar)) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraCheckEditor
        Inherits CheckBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A picture box whose Image may be an image or the bytes of one.</summary>
    Public Class UltraPictureBox
        Inherits PictureBox

        Private _image As Object
        Private _border As UIElementBorderStyle

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub

        Public Shadows Property Image As Object
            Get
                Return _image
            End Get
            Set(value As Object)
                _image = value
                Dim shown = TryCast(value, Image)
                Dim bytes = TryCast(value, Byte())
                If shown Is Nothing AndAlso bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                    Try
                        shown = Drawing.Image.FromStream(New IO.MemoryStream(bytes))
                    Catch ex As Exception
                    End Try
                End If
                MyBase.Image = shown
            End Set
        End Property

        Public Shadows Property BorderStyle As UIElementBorderStyle
            Get
                Return _border
            End Get
            Set(value As UIElementBorderStyle)
                _border = value
                MyBase.BorderStyle = If(value = UIElementBorderStyle.Solid, Windows.Forms.BorderStyle.FixedSingle, Windows.Forms.BorderStyle.None)
            End Set
        End Property

        Public Property BorderShadowColor As Color
        ''' <summary>
        ''' ScaleImage, BorderShadowColor and UseAppStyling are only stored in this stub, and the
        ''' picture is always zoomed to fit as set in New, unlike the Infragistics picture box,
        ''' where ScaleImage decides whether it is scaled.
        ''' </summary>
        Public Property ScaleImage As ScaleImage
        Public Property UseAppStyling As Boolean
    End Class

    ''' <summary>A group of radio buttons, one per item.</summary>
    Public Class UltraOptionSet
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _items As New ValueListItemsCollection()
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _checked As ValueListItem
        Private _syncing As Boolean

        Public Event ValueChanged(sender As Object, e As EventArgs)

        Public Sub New()
            AddHandler _items.Added, AddressOf BuildButtons
            AddHandler _items.Checked, AddressOf OnItemChecked
        End Sub

        Public ReadOnly Property Items As ValueListItemsCollection
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property CheckedItem As ValueListItem
            Get
                Return _checked
            End Get
        End Property

        Public Property CheckedIndex As Integer
            Get
                Return If(_checked Is Nothing, -1, _items.IndexOf(_checked))
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= _items.Count Then SetChecked(Nothing) Else SetChecked(_items(value))
            End Set
        End Property

        Private Sub BuildButtons()
            For Each b In _buttons
                Controls.Remove(b)
            Next
            _buttons.Clear()
            Dim y = 2
            For Each item As ValueListItem In _items
                Dim b As New RadioButton With {.Text = item.DisplayText, .Tag = item, .Location = New Point(4, y), .AutoSize = True}
                AddHandler b.CheckedChanged, Sub(s, e) If b.Checked AndAlso Not _syncing Then SetChecked(DirectCast(b.Tag, ValueListItem))
                _buttons.Add(b)
                Controls.Add(b)
                y += 22
            Next
            Dim first As ValueListItem = Nothing
            For Each item As ValueListItem In _items
                If item.CheckState = CheckState.Checked Then first = item : Exit For
            Next
            If first IsNot Nothing Then SetChecked(first)
        End Sub

        Private Sub OnItemChecked(item As ValueListItem)
            If _syncing Then Return
            If item.CheckState = CheckState.Checked Then
                SetChecked(item)
            ElseIf item Is _checked Then
                SetChecked(Nothing)
            End If
        End Sub

        Private Sub SetChecked(item As ValueListItem)
            If item Is _checked Then Return
            _checked = item
            _syncing = True
            Try
                For Each i As ValueListItem In _items
                    i.CheckState = If(i Is item, CheckState.Checked, CheckState.Unchecked)
                Next
                For Each b In _buttons
                    b.Checked = b.Tag Is item
                Next
            Finally
                _syncing = False
            End Try
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinSchedule.CalendarCombo
    Public Class DateButton
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinSchedule

    ''' <summary>A date picker whose Value is the chosen date.</summary>
    Public Class UltraCalendarCombo
        Inherits DateTimePicker
        Implements ISupportInitialize

        Public Event BeforeDropDown(sender As Object, e As CancelEventArgs)

        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        ''' <summary>
        ''' The stub never reads DateButtons, so buttons added to it never appear, unlike the
        ''' Infragistics calendar combo, which shows its date buttons in the drop-down calendar.
        ''' </summary>
        Public ReadOnly Property DateButtons As New List(Of CalendarCombo.DateButton)
        Public Property NonAutoSizeHeight As Integer

        Public Property [ReadOnly] As Boolean
            Get
                Return Not Enabled
            End Get
            Set(value As Boolean)
                ' ReadOnly disables the picker in this stub, so it greys out and takes no focus,
                ' unlike the Infragistics calendar combo, which stays enabled and only refuses a
                ' new date.
                Enabled = Not value
            End Set
        End Property

        ''' <summary>Nothing (or DBNull) empties the box, and Value is Nothing until a date is chosen.</summary>
        Public Shadows Property Value As Object
            Get
                If _empty Then Return Nothing
                Return MyBase.Value
            End Get
            Set(value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    _empty = True
                    ' An empty value is imitated here by a blank custom format while the
                    ' underlying picker still holds a date, whereas the Infragistics calendar
                    ' combo holds a null value itself.
                    Format = DateTimePickerFormat.Custom
                    CustomFormat = " "
                    Return
                End If
                If Not IsDate(value) Then Return
                Dim d = CDate(value)
                If d < MinDate Then d = MinDate
                If d > MaxDate Then d = MaxDate
                Shown()
                MyBase.Value = d
            End Set
        End Property

        Private _empty As Boolean

        Private Sub Shown()
            If Not _empty Then Return
            _empty = False
            Format = DateTimePickerFormat.Short
        End Sub

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            Shown()
            MyBase.OnValueChanged(e)
        End Sub

        Protected Overrides Sub OnCloseUp(e As EventArgs)
            Shown()
            MyBase.OnCloseUp(e)
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            ' Setting Cancel in a handler does not stop the drop-down in this stub, unlike
            ' Infragistics, where cancelling BeforeDropDown keeps the calendar closed.
            RaiseEvent BeforeDropDown(Me, New CancelEventArgs())
            MyBase.OnDropDown(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinTabControl

    Public Class UltraTabPageControl
        Inherits TabPage
    End Class

    ''' <summary>Holds controls shared by every page; it shows no tab of its own.</summary>
    Public Class UltraTabSharedControlsPage
        Inherits TabPage
    End Class

    Public Class UltraTab
        Private _page As UltraTabPageControl
        Private _text As String = ""
        Private _enabled As Boolean = True

        Public Property TabPage As UltraTabPageControl
            Get
                Return _page
            End Get
            Set(value As UltraTabPageControl)
                _page = value
                If _page IsNot Nothing Then _page.Text = _text
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If _page IsNot Nothing Then _page.Text = value
            End Set
        End Property

        ''' <summary>A disabled tab cannot be selected.</summary>
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If _page IsNot Nothing Then _page.Enabled = value
            End Set
        End Property
    End Class

    Public Class UltraTabsCollection
        Private ReadOnly _items As New List(Of UltraTab)

        Public Sub AddRange(tabs As UltraTab())
            _items.AddRange(tabs)
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As UltraTab
            Get
                Return _items(index)
            End Get
        End Property

        Friend Function Find(page As TabPage) As UltraTab
            Return _items.Find(Function(t) t.TabPage Is page)
        End Function
    End Class

    Public Class SelectedTabChangedEventArgs
        Inherits EventArgs
        Public Sub New(tab As UltraTab, previousSelectedTab As UltraTab)
            Me.Tab = tab
            Me.PreviousSelectedTab = previousSelectedTab
        End Sub
        Public ReadOnly Property Tab As UltraTab
        Public ReadOnly Property PreviousSelectedTab As UltraTab
    End Class

    Public Class UltraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _shared As UltraTabSharedControlsPage
        Private _previous As UltraTab

        Public Event SelectedTabChanged(sender As Object, e As SelectedTabChangedEventArgs)

        Public ReadOnly Property Tabs As New UltraTabsCollection()

        Public Property SharedControlsPage As UltraTabSharedControlsPage
            Get
                Return _shared
            End Get
            Set(value As UltraTabSharedControlsPage)
                _shared = value
                ' The shared page is only taken out of the tab pages in this stub, so its controls
                ' show on no page, unlike Infragistics, where the shared controls appear on every
                ' tab.
                If value IsNot Nothing AndAlso TabPages.Contains(value) Then TabPages.Remove(value)
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control Is _shared AndAlso _shared IsNot Nothing Then TabPages.Remove(_shared)
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            Dim t = Tabs.Find(e.TabPage)
            If t IsNot Nothing AndAlso Not t.Enabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim t = Tabs.Find(SelectedTab)
            RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs(t, _previous))
            _previous = t
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _shared IsNot Nothing AndAlso TabPages.Contains(_shared) Then TabPages.Remove(_shared)
            _previous = Tabs.Find(SelectedTab)
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinListView

    Public Enum UltraListViewStyle
        Details
        List
    End Enum

    Public Enum CheckBoxStyle
        None
        CheckBox
    End Enum

    Public Class UltraListViewSettingsList
        Private ReadOnly _owner As UltraListView
        Private _style As CheckBoxStyle

        Friend Sub New(owner As UltraListView)
            _owner = owner
        End Sub

        Public Property CheckBoxStyle As CheckBoxStyle
            Get
                Return _style
            End Get
            Set(value As CheckBoxStyle)
                _style = value
                _owner.CheckBoxes = value = CheckBoxStyle.CheckBox
            End Set
        End Property

        ''' <summary>
        ''' ImageSize is stored but never applied to the list view in this stub.
        ''' </summary>
        Public Property ImageSize As Size
    End Class

    ''' <summary>An item keyed by its Key, showing its Value.</summary>
    Public Class UltraListViewItem
        Friend ReadOnly ListItem As ListViewItem

        Friend Sub New(key As String, value As Object)
            Me.Key = key
            Me.Value = value
            ListItem = New ListViewItem(If(value Is Nothing, "", value.ToString())) With {.Tag = Me}
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property Value As Object

        Public Property CheckState As CheckState
            Get
                Return If(ListItem.Checked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(value As CheckState)
                ListItem.Checked = value = CheckState.Checked
            End Set
        End Property
    End Class

    Public Class UltraListViewItemsCollection
        Private ReadOnly _owner As UltraListView

        Friend Sub New(owner As UltraListView)
            _owner = owner
        End Sub

        Public Function Add(key As String, value As Object) As UltraListViewItem
            Dim item As New UltraListViewItem(key, value)
            _owner.BaseItems.Add(item.ListItem)
            Return item
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return _owner.BaseItems.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As UltraListViewItem
            Get
                Return DirectCast(_owner.BaseItems(index).Tag, UltraListViewItem)
            End Get
        End Property
    End Class

    Public Class UltraListViewCheckedItemsCollection
        Private ReadOnly _items As New List(Of UltraListViewItem)

        Friend Sub New(owner As UltraListView)
            For Each li As ListViewItem In owner.BaseItems
                If li.Checked Then _items.Add(DirectCast(li.Tag, UltraListViewItem))
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As UltraListViewItem
            Get
                Return _items(index)
            End Get
        End Property
    End Class

    Public Class UltraListView
        Inherits ListView
        Implements ISupportInitialize

        Private _style As UltraListViewStyle

        Public Sub New()
            MyBase.View = Windows.Forms.View.List
            ViewSettingsList = New UltraListViewSettingsList(Me)
            Items = New UltraListViewItemsCollection(Me)
        End Sub

        Friend ReadOnly Property BaseItems As ListViewItemCollection
            Get
                Return MyBase.Items
            End Get
        End Property

        Public Shadows ReadOnly Property Items As UltraListViewItemsCollection
        Public ReadOnly Property ViewSettingsList As UltraListViewSettingsList

        Public Shadows ReadOnly Property CheckedItems As UltraListViewCheckedItemsCollection
            Get
                Return New UltraListViewCheckedItemsCollection(Me)
            End Get
        End Property

        Public Shadows Property View As UltraListViewStyle
            Get
                Return _style
            End Get
            Set(value As UltraListViewStyle)
                _style = value
                MyBase.View = If(value = UltraListViewStyle.List, Windows.Forms.View.List, Windows.Forms.View.Details)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
