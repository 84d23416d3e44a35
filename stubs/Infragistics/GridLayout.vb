' Stands in for the Infragistics control suite (Infragistics.Win.UltraWinGrid): the grid's layout,
' bands, columns, overrides, enumerations and event arguments. Appearance-only members are plain
' properties.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data

Namespace Infragistics.Win.UltraWinGrid

    Public Enum AllowAddNew
        [Default]
        No
        Yes
        TemplateOnBottom
        FixedAddRowOnBottom
    End Enum

    Public Enum AllowRowSummaries
        [Default]
        [False]
        [True]
        SingleSummary
    End Enum

    Public Enum AutoFitStyle
        None
        ResizeAllColumns
        ExtendLastColumn
    End Enum

    Public Enum CellClickAction
        [Default]
        Edit
        EditAndSelectText
        RowSelect
        CellSelect
    End Enum

    Public Enum ColumnStyle
        [Default]
        Edit
        EditButton
        CheckBox
        DropDown
        DropDownList
        DropDownValidate
        URL
    End Enum

    Public Enum FilterUIType
        [Default]
        HeaderIcons
        FilterRow
    End Enum

    Public Enum HeaderClickAction
        [Default]
        [Select]
        SortSingle
        SortMulti
    End Enum

    Public Enum ViewStyle
        MultiBand
        SingleBand
    End Enum

    Public Enum ViewStyleBand
        Vertical
        Horizontal
        OutlookGroupBy
    End Enum

    Public Enum ScrollStyle
        [Default]
        Deferred
        Immediate
    End Enum

    Public Enum ScrollBounds
        ScrollToLastItem
        ScrollToFill
    End Enum

    Public Enum UpdateMode
        OnRowChangeOrLostFocus
        OnRowChange
        OnCellChange
        OnCellChangeOrLostFocus
        OnUpdate
    End Enum

    Public Enum SortIndicator
        None
        Ascending
        Descending
        Disabled
    End Enum

    Public Enum Activation
        AllowEdit
        ActivateOnly
        NoEdit
        Disabled
    End Enum

    Public Enum SummaryType
        Sum
        Average
        Count
        Minimum
        Maximum
    End Enum

    Public Enum SummaryPosition
        UseSummaryPositionColumn
        Left
        Center
        Right
    End Enum

    Public Enum ChildRow
        First
        Last
    End Enum

    ''' <summary>The keyboard actions the forms ask the grid to perform.</summary>
    Public Enum UltraGridAction
        AboveCell
        BelowCell
        NextCell
        PrevCell
        NextCellByTab
        PrevCellByTab
        AboveRow
        BelowRow
        NextRow
        PrevRow
        NextRowIntoEdit
        FirstCellInRow
        LastCellInBand
        DataAreaFirstRow
        ActivateCell
        EnterEditMode
        ExitEditMode
        ToggleEditMode
        ExpandRow
        CollapseRow
        Enter
    End Enum

    ' ---------------------------------------------------------------- layout

    Public Class UltraGridLayout
        Private ReadOnly _grid As ILayoutHost
        Private ReadOnly _bands As New BandsCollection(Me)
        Private _autoFit As AutoFitStyle = AutoFitStyle.None
        Private _viewStyle As ViewStyle = ViewStyle.MultiBand

        Friend Sub New(grid As ILayoutHost)
            _grid = grid
            Override = New UltraGridOverride(Me)
        End Sub

        Friend ReadOnly Property Grid As ILayoutHost
            Get
                Return _grid
            End Get
        End Property

        Public ReadOnly Property Bands As BandsCollection
            Get
                Return _bands
            End Get
        End Property

        ''' <summary>The designer adds its bands here.</summary>
        Public ReadOnly Property BandsSerializer As BandsCollection
            Get
                Return _bands
            End Get
        End Property

        Public ReadOnly Property Override As UltraGridOverride

        Public Property AutoFitStyle As AutoFitStyle
            Get
                Return _autoFit
            End Get
            Set(value As AutoFitStyle)
                _autoFit = value
                Changed()
            End Set
        End Property

        Public Property ViewStyle As ViewStyle
            Get
                Return _viewStyle
            End Get
            Set(value As ViewStyle)
                _viewStyle = value
            End Set
        End Property

        Public Property ViewStyleBand As ViewStyleBand = ViewStyleBand.Vertical
        Public ReadOnly Property GroupByBox As New GroupByBox()
        Public Property Appearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle

        Friend Sub Changed()
            If _grid IsNot Nothing Then _grid.LayoutChanged()
        End Sub
    End Class

    Public Class GroupByBox
        Public Property Hidden As Boolean
        Public Property Prompt As String
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property PromptAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
    End Class

    Public Class UltraGridOverride
        Private ReadOnly _layout As UltraGridLayout
        Private _allowAddNew As AllowAddNew = AllowAddNew.Default
        Private _allowDelete As DefaultableBoolean = DefaultableBoolean.Default
        Private _allowUpdate As DefaultableBoolean = DefaultableBoolean.Default
        Private _cellClick As CellClickAction = CellClickAction.Default
        Private _filterUI As FilterUIType = FilterUIType.Default
        Private _allowFiltering As DefaultableBoolean = DefaultableBoolean.Default

        Friend Sub New(layout As UltraGridLayout)
            _layout = layout
        End Sub

        Public Property AllowAddNew As AllowAddNew
            Get
                Return _allowAddNew
            End Get
            Set(value As AllowAddNew)
                _allowAddNew = value
                Changed()
            End Set
        End Property

        Public Property AllowDelete As DefaultableBoolean
            Get
                Return _allowDelete
            End Get
            Set(value As DefaultableBoolean)
                _allowDelete = value
                Changed()
            End Set
        End Property

        Public Property AllowUpdate As DefaultableBoolean
            Get
                Return _allowUpdate
            End Get
            Set(value As DefaultableBoolean)
                _allowUpdate = value
                Changed()
            End Set
        End Property

        Public Property CellClickAction As CellClickAction
            Get
                Return _cellClick
            End Get
            Set(value As CellClickAction)
                _cellClick = value
                Changed()
            End Set
        End Property

        Public Property FilterUIType As FilterUIType
            Get
                Return _filterUI
            End Get
            Set(value As FilterUIType)
                _filterUI = value
                Changed()
            End Set
        End Property

        Public Property AllowRowFiltering As DefaultableBoolean
            Get
                Return _allowFiltering
            End Get
            Set(value As DefaultableBoolean)
                _allowFiltering = value
                Changed()
            End Set
        End Property

        Public Property AllowGroupBy As DefaultableBoolean
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowSelectors As DefaultableBoolean
        Public Property CellPadding As Integer
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property RowAppearance As Appearance
        Public Property TemplateAddRowAppearance As Appearance

        Private Sub Changed()
            If _layout IsNot Nothing Then _layout.Changed()
        End Sub
    End Class

    Public Class BandsCollection
        Implements IEnumerable

        Private ReadOnly _layout As UltraGridLayout
        Private ReadOnly _items As New List(Of UltraGridBand)

        Friend Sub New(layout As UltraGridLayout)
            _layout = layout
        End Sub

        Public Sub Add(band As UltraGridBand)
            band.Layout = _layout
            _items.Add(band)
        End Sub

        ''' <summary>Band 0 always exists: it is made empty when nothing is bound yet.</summary>
        Default Public ReadOnly Property Item(index As Integer) As UltraGridBand
            Get
                If index = 0 AndAlso _items.Count = 0 Then Add(New UltraGridBand("", -1))
                Return _items(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class UltraGridBand
        Private ReadOnly _columns As ColumnsCollection
        Private _override As UltraGridOverride

        ''' <summary>
        ''' parentIndex is ignored, so every band stands alone in this stub, whereas the real
        ''' UltraGridBand uses it to place the band under its parent band (with -1 meaning no
        ''' parent).
        ''' </summary>
        Public Sub New(key As String, parentIndex As Integer)
            Me.Key = key
            _columns = New ColumnsCollection(Me)
            Summaries = New SummarySettingsCollection(Me)
        End Sub

        Public Property Key As String
        Friend Property Layout As UltraGridLayout

        Public ReadOnly Property Columns As ColumnsCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property Override As UltraGridOverride
            Get
                If _override Is Nothing Then _override = New UltraGridOverride(Layout)
                Return _override
            End Get
        End Property

        Friend ReadOnly Property HasOverride As Boolean
            Get
                Return _override IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property Summaries As SummarySettingsCollection

        Friend Sub Changed()
            If Layout IsNot Nothing Then Layout.Changed()
        End Sub
    End Class

    Public Class ColumnsCollection
        Implements IEnumerable

        Private ReadOnly _band As UltraGridBand
        Private ReadOnly _items As New List(Of UltraGridColumn)

        Friend Sub New(band As UltraGridBand)
            _band = band
        End Sub

        Public Sub AddRange(columns As Object())
            For Each c As UltraGridColumn In columns
                Add(c)
            Next
        End Sub

        Friend Sub Add(column As UltraGridColumn)
            column.Band = _band
            _items.Add(column)
        End Sub

        Friend Sub Remove(column As UltraGridColumn)
            _items.Remove(column)
        End Sub

        Friend Function Find(key As String) As UltraGridColumn
            For Each c In _items
                If String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Default Public ReadOnly Property Item(key As String) As UltraGridColumn
            Get
                Dim c = Find(key)
                If c Is Nothing Then Throw New ArgumentException("Key not found: " & key, "key")
                Return c
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As UltraGridColumn
            Get
                Return _items(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Friend Function ToList() As List(Of UltraGridColumn)
            Return New List(Of UltraGridColumn)(_items)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class ColumnHeader
        Private ReadOnly _column As UltraGridColumn
        Private _caption As String
        Private _position As Integer = -1

        Friend Sub New(column As UltraGridColumn)
            _column = column
        End Sub

        Public Property Caption As String
            Get
                Return If(_caption, _column.Key)
            End Get
            Set(value As String)
                _caption = value
                _column.Changed()
            End Set
        End Property

        Public Property VisiblePosition As Integer
            Get
                Return _position
            End Get
            Set(value As Integer)
                _position = value
                _column.Changed()
            End Set
        End Property
    End Class

    Public Class UltraGridColumn
        Private _hidden As Boolean
        Private _width As Integer
        Private _activation As Activation = Activation.AllowEdit
        Private _style As ColumnStyle = ColumnStyle.Default
        Private _format As String
        Private _valueList As Object

        Public Sub New(key As String)
            Me.Key = key
            Header = New ColumnHeader(Me)
        End Sub

        ''' <summary>
        ''' index is ignored, and the column simply goes to the end of its band's list when it is
        ''' added, unlike the real UltraGridColumn, which keeps this value as the column's index.
        ''' </summary>
        Public Sub New(key As String, index As Integer, valueList As String)
            Me.New(key)
            _valueList = valueList
        End Sub

        ''' <summary>
        ''' sortPosition is ignored, so sorted columns keep no order among themselves in this stub,
        ''' whereas the real column uses it to rank the columns of a multi-column sort.
        ''' </summary>
        Public Sub New(key As String, index As Integer, valueList As String, sortPosition As Integer, sortIndicator As SortIndicator, hidden As Boolean)
            Me.New(key, index, valueList)
            Me.SortIndicator = sortIndicator
            _hidden = hidden
        End Sub

        Public Property Key As String
        Public ReadOnly Property Header As ColumnHeader
        Public Property Band As UltraGridBand
        Public Property DataType As Type = GetType(String)
        Public Property SortIndicator As SortIndicator
        Public Property DefaultCellValue As Object
        Public Property AllowRowSummaries As AllowRowSummaries
        Public Property CellAppearance As Appearance
        Public Property PadChar As Char
        Public Property EditorComponent As Object
        Friend Property IsBound As Boolean

        Public Property Hidden As Boolean
            Get
                Return _hidden
            End Get
            Set(value As Boolean)
                _hidden = value
                Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                Changed()
            End Set
        End Property

        Public Property CellActivation As Activation
            Get
                Return _activation
            End Get
            Set(value As Activation)
                _activation = value
                Changed()
            End Set
        End Property

        Public Property Style As ColumnStyle
            Get
                Return _style
            End Get
            Set(value As ColumnStyle)
                _style = value
                Changed()
            End Set
        End Property

        Public Property Format As String
            Get
                Return _format
            End Get
            Set(value As String)
                _format = value
                Changed()
            End Set
        End Property

        ''' <summary>A drop-down (or its name, as the designer gives it) whose rows list the values.</summary>
        Friend Property ValueList As Object
            Get
                Return _valueList
            End Get
            Set(value As Object)
                _valueList = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Band IsNot Nothing AndAlso Band.Layout IsNot Nothing AndAlso Band.Layout.Grid IsNot Nothing Then
                Band.Layout.Grid.ColumnChanged(Me)
            End If
        End Sub
    End Class

    Public Class SummarySettingsCollection
        Private ReadOnly _band As UltraGridBand
        Private ReadOnly _items As New List(Of SummarySettings)

        Friend Sub New(band As UltraGridBand)
            _band = band
        End Sub

        ''' <summary>
        ''' key, summaryType, sourceColumn and position are all ignored, so the returned
        ''' SummarySettings holds none of them and nothing is ever computed, unlike the real
        ''' collection, whose Add builds a summary of that type over that column.
        ''' </summary>
        Public Function Add(key As String, summaryType As SummaryType, sourceColumn As UltraGridColumn, position As SummaryPosition) As SummarySettings
            Dim s As New SummarySettings()
            _items.Add(s)
            Return s
        End Function
    End Class

    ''' <summary>A summary the forms add under a column: kept, not drawn.</summary>
    Public Class SummarySettings
        Public Property DisplayFormat As String
        Public ReadOnly Property Appearance As New Appearance()
    End Class

    ' ---------------------------------------------------------------- event arguments

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs
        Public Sub New(layout As UltraGridLayout)
            Me.Layout = layout
        End Sub
        Public ReadOnly Property Layout As UltraGridLayout
    End Class

    Public Class RowEventArgs
        Inherits EventArgs
        Public Sub New(row As UltraGridRow)
            Me.Row = row
        End Sub
        Public ReadOnly Property Row As UltraGridRow
    End Class

    Public Class CancelableRowEventArgs
        Inherits CancelEventArgs
        Public Sub New(row As UltraGridRow)
            Me.Row = row
        End Sub
        Public ReadOnly Property Row As UltraGridRow
    End Class

    Public Class InitializeRowEventArgs
        Inherits EventArgs
        Public Sub New(row As UltraGridRow)
            Me.Row = row
        End Sub
        Public ReadOnly Property Row As UltraGridRow
    End Class

    Public Class DoubleClickRowEventArgs
        Inherits EventArgs
        Public Sub New(row As UltraGridRow)
            Me.Row = row
        End Sub
        Public ReadOnly Property Row As UltraGridRow
    End Class

    Public Class CellEventArgs
        Inherits EventArgs
        Public Sub New(cell As UltraGridCell)
            Me.Cell = cell
        End Sub
        Public ReadOnly Property Cell As UltraGridCell
    End Class

    Public Class BeforeCellUpdateEventArgs
        Inherits CancelEventArgs
        Public Sub New(cell As UltraGridCell, newValue As Object)
            Me.Cell = cell
            Me.NewValue = newValue
        End Sub
        Public ReadOnly Property Cell As UltraGridCell
        Public ReadOnly Property NewValue As Object
    End Class

    Public Class BeforeExitEditModeEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class BeforeRowsDeletedEventArgs
        Inherits CancelEventArgs
        Public Sub New(rows As UltraGridRow(), displayPromptMsg As Boolean)
            Me.Rows = rows
            Me.DisplayPromptMsg = displayPromptMsg
        End Sub
        Public ReadOnly Property Rows As UltraGridRow()
        Public Property DisplayPromptMsg As Boolean
    End Class

    Public Class BeforeRowInsertEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class InitializeTemplateAddRowEventArgs
        Inherits EventArgs
        Public Sub New(templateAddRow As UltraGridRow)
            Me.TemplateAddRow = templateAddRow
        End Sub
        Public ReadOnly Property TemplateAddRow As UltraGridRow
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinGrid
    ''' <summary>What a layout tells the control that owns it when it changes.</summary>
    Friend Interface ILayoutHost
        Sub LayoutChanged()
        Sub ColumnChanged(column As UltraGridColumn)
    End Interface
End Namespace

Namespace Infragistics.Win
    ''' <summary>Finds the list behind a data source and its columns.</summary>
    Friend Module ListHelper
        Friend Function GetList(source As Object, Optional member As String = "") As IList
            If source Is Nothing Then Return Nothing
            Dim ds = TryCast(source, DataSet)
            If ds IsNot Nothing AndAlso Not String.IsNullOrEmpty(member) Then Return ds.Tables(member).DefaultView
            Dim listSource = TryCast(source, IListSource)
            If listSource IsNot Nothing Then Return listSource.GetList()
            Return TryCast(source, IList)
        End Function

        Friend Function ItemProperties(list As IList) As PropertyDescriptorCollection
            Dim typed = TryCast(list, ITypedList)
            If typed IsNot Nothing Then Return typed.GetItemProperties(Nothing)
            If list IsNot Nothing AndAlso list.Count > 0 Then Return TypeDescriptor.GetProperties(list(0))
            Return New PropertyDescriptorCollection(Nothing)
        End Function

        Friend Function ListName(list As IList) As String
            Dim typed = TryCast(list, ITypedList)
            Return If(typed IsNot Nothing, typed.GetListName(Nothing), "")
        End Function
    End Module
End Namespace
