' Stands in for the Infragistics control suite (Infragistics.Win.UltraWinGrid.UltraGrid): a
' DataGridView that shows the rows of its DataSource (a BindingSource or a DataTable) in the columns
' of its band 0, writes the user's edits, new rows and deletions into the bound list, keeps the
' active row in step with the binding's position, offers a filter row and raises the grid's events.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Namespace Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' UltraGrid derives from DataGridView in this stub, so the members it inherits (Columns,
    ''' CurrentCell, SelectedRows, Sort) are those of WinForms; Infragistics' UltraGrid is not a
    ''' DataGridView.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView
        Implements ISupportInitialize, ILayoutHost

        Private ReadOnly _layout As UltraGridLayout
        Private ReadOnly _rows As RowsCollection
        Private ReadOnly _selected As SelectedHolder
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _list As IList
        Private _bindingList As IBindingList
        Private _cm As CurrencyManager
        Private _props As PropertyDescriptorCollection
        Private _initializing As Boolean
        Private _bound As Boolean
        Private _quiet As Integer
        Private _dirtyRow As DataGridViewRow
        Private _lastRow As DataGridViewRow
        Private _templateRow As DataGridViewRow
        Private _addRowEdited As Boolean
        Private _editorOverride As Object
        Private _hasEditorOverride As Boolean
        ' The cell's text when its edit began: Mono never sets IsCurrentCellDirty for typed text.
        Private _editStart As String
        Private ReadOnly _filterBoxes As New Dictionary(Of DataGridViewColumn, TextBox)
        Private _filterColumn As UltraGridColumn
        Private ReadOnly _hookedEditors As New List(Of Control)

        Public Event InitializeLayout(sender As Object, e As InitializeLayoutEventArgs)
        Public Event InitializeRow(sender As Object, e As InitializeRowEventArgs)
        Public Event DoubleClickRow(sender As Object, e As DoubleClickRowEventArgs)
        Public Event BeforeRowsDeleted(sender As Object, e As BeforeRowsDeletedEventArgs)
        Public Event AfterRowsDeleted(sender As Object, e As EventArgs)
        Public Event BeforeExitEditMode(sender As Object, e As BeforeExitEditModeEventArgs)
        Public Event BeforeCellUpdate(sender As Object, e As BeforeCellUpdateEventArgs)
        Public Event CellChange(sender As Object, e As CellEventArgs)
        Public Event BeforeRowUpdate(sender As Object, e As CancelableRowEventArgs)
        Public Event AfterRowUpdate(sender As Object, e As RowEventArgs)
        Public Event BeforeRowInsert(sender As Object, e As BeforeRowInsertEventArgs)
        Public Event AfterRowInsert(sender As Object, e As RowEventArgs)
        Public Event InitializeTemplateAddRow(sender As Object, e As InitializeTemplateAddRowEventArgs)
        Public Event ClickCellButton(sender As Object, e As CellEventArgs)
        ''' <summary>Raised for every key pressed in the grid, its cell editors and its filter row.</summary>
        Public Shadows Event KeyDown(sender As Object, e As KeyEventArgs)
        Public Shadows Event KeyPress(sender As Object, e As KeyPressEventArgs)

        Public Sub New()
            _layout = New UltraGridLayout(Me)
            _rows = New RowsCollection(Me)
            _selected = New SelectedHolder(Me)
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            MultiSelect = True
            SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            RowHeadersWidth = 25
            BackgroundColor = SystemColors.Window
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        End Sub

        ' ------------------------------------------------------------ public members

        Public ReadOnly Property DisplayLayout As UltraGridLayout
            Get
                Return _layout
            End Get
        End Property

        ''' <summary>
        ''' UpdateMode is kept but never read here. Each cell's value goes to its item as it
        ''' changes, and a row is committed when it is left or on UpdateData, whatever this value
        ''' is. In Infragistics, UpdateMode picks when updates are committed.
        ''' </summary>
        Public Property UpdateMode As UpdateMode = UpdateMode.OnRowChangeOrLostFocus

        Public Shadows Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If Not _initializing Then Bind()
            End Set
        End Property

        Public Shadows Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                If Not _initializing AndAlso _dataSource IsNot Nothing Then Bind()
            End Set
        End Property

        Public Shadows ReadOnly Property Rows As RowsCollection
            Get
                Return _rows
            End Get
        End Property

        Public ReadOnly Property Selected As SelectedHolder
            Get
                Return _selected
            End Get
        End Property

        Public Property ActiveRow As UltraGridRow
            Get
                If _filterColumn IsNot Nothing AndAlso CurrentRow Is Nothing Then Return New UltraGridFilterRow(Me)
                Return WrapRow(CurrentRow)
            End Get
            Set(value As UltraGridRow)
                If value Is Nothing Then
                    CurrentCell = Nothing
                ElseIf value.GridRow IsNot Nothing Then
                    Dim c = FirstVisibleColumn()
                    If CurrentCell IsNot Nothing Then c = Columns(CurrentCell.ColumnIndex)
                    If c IsNot Nothing Then CurrentCell = value.GridRow.Cells(c.Index)
                End If
            End Set
        End Property

        Public Property ActiveCell As UltraGridCell
            Get
                If _filterColumn IsNot Nothing Then Return New UltraGridCell(New UltraGridFilterRow(Me), _filterColumn)
                If CurrentCell Is Nothing Then Return Nothing
                Return New UltraGridCell(WrapRow(CurrentRow), ColumnOf(Columns(CurrentCell.ColumnIndex)))
            End Get
            Set(value As UltraGridCell)
                If value Is Nothing Then
                    _filterColumn = Nothing
                    CurrentCell = Nothing
                ElseIf value.Row.IsFilterRow Then
                    _filterColumn = value.Column
                    Dim box = FilterBoxOf(value.Column)
                    If box IsNot Nothing AndAlso box.CanFocus Then box.Focus()
                Else
                    _filterColumn = Nothing
                    Dim dc = GridColumnOf(value.Column)
                    If dc IsNot Nothing AndAlso dc.Visible AndAlso value.Row.GridRow IsNot Nothing Then
                        CurrentCell = value.Row.GridRow.Cells(dc.Index)
                    End If
                End If
            End Set
        End Property

        ''' <summary>Commits the cell being edited and the active row's changes to the bound list.</summary>
        Public Sub UpdateData()
            If IsCurrentCellInEditMode Then EndEdit()
            For Each r In MyBase.Rows.Cast(Of DataGridViewRow)().Where(Function(x) x.Tag Is Nothing OrElse x Is _dirtyRow).ToList()
                LeaveRow(r)
            Next
        End Sub

        Public Function GetRow(child As ChildRow) As UltraGridRow
            If _rows.Count = 0 Then Return Nothing
            Return _rows(If(child = ChildRow.First, 0, _rows.Count - 1))
        End Function

        Public Function PerformAction(action As UltraGridAction) As Boolean
            Return PerformAction(action, False, False)
        End Function

        Public Function PerformAction(action As UltraGridAction, shift As Boolean, control As Boolean) As Boolean
            Select Case action
                Case UltraGridAction.ExitEditMode
                    If _filterColumn Is Nothing AndAlso IsCurrentCellInEditMode Then Return EndEdit()
                    Return True
                Case UltraGridAction.EnterEditMode
                    If _filterColumn IsNot Nothing Then Return FocusFilter(_filterColumn)
                    If CurrentCell Is Nothing Then Return False
                    Return BeginEdit(True)
                Case UltraGridAction.ToggleEditMode
                    If IsCurrentCellInEditMode Then Return EndEdit()
                    Return CurrentCell IsNot Nothing AndAlso BeginEdit(True)
                Case UltraGridAction.AboveCell, UltraGridAction.AboveRow, UltraGridAction.PrevRow
                    Return MoveRow(-1)
                Case UltraGridAction.BelowCell, UltraGridAction.BelowRow, UltraGridAction.NextRow
                    Return MoveRow(1)
                Case UltraGridAction.NextCell, UltraGridAction.NextCellByTab
                    Return MoveCell(1)
                Case UltraGridAction.PrevCell, UltraGridAction.PrevCellByTab
                    Return MoveCell(-1)
                Case UltraGridAction.NextRowIntoEdit
                    If _filterColumn IsNot Nothing Then Return True
                    Return MoveRow(1) AndAlso BeginEdit(True)
                Case UltraGridAction.FirstCellInRow
                    Dim c = FirstVisibleColumn()
                    If CurrentRow Is Nothing OrElse c Is Nothing Then Return False
                    CurrentCell = CurrentRow.Cells(c.Index)
                    Return True
                Case UltraGridAction.LastCellInBand
                    Dim r = LastDataRowIndex()
                    Dim c = VisibleColumns().LastOrDefault()
                    If r < 0 OrElse c Is Nothing Then Return False
                    _filterColumn = Nothing
                    CurrentCell = MyBase.Rows(r).Cells(c.Index)
                    Return True
                Case UltraGridAction.DataAreaFirstRow
                    Dim r = If(VisibleRowIndexes().Count > 0, VisibleRowIndexes()(0), -1)
                    Dim c = If(CurrentCell IsNot Nothing, Columns(CurrentCell.ColumnIndex), FirstVisibleColumn())
                    If r < 0 OrElse c Is Nothing Then Return False
                    _filterColumn = Nothing
                    CurrentCell = MyBase.Rows(r).Cells(c.Index)
                    Return True
                Case UltraGridAction.ActivateCell
                    If _filterColumn IsNot Nothing Then Return FocusFilter(_filterColumn)
                    Return CurrentCell IsNot Nothing
                ' Any action not handled above does nothing and gives False in this stub, whereas
                ' Infragistics carries out each UltraGridAction.
                Case Else
                    Return False
            End Select
        End Function

        ' ------------------------------------------------------------ initialisation and binding

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Bind()
        End Sub

        Private Sub Unhook()
            If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
            If _cm IsNot Nothing Then RemoveHandler _cm.PositionChanged, AddressOf OnPositionChanged
            _bindingList = Nothing
            _cm = Nothing
        End Sub

        Private Sub Bind()
            Unhook()
            _bound = False
            _list = Nothing
            _props = Nothing
            If _dataSource Is Nothing Then
                _quiet += 1
                Try
                    MyBase.Rows.Clear()
                Finally
                    _quiet -= 1
                End Try
                Return
            End If
            Dim provider = TryCast(_dataSource, ICurrencyManagerProvider)
            If provider IsNot Nothing AndAlso _dataMember = "" Then _cm = provider.CurrencyManager
            _list = If(_cm IsNot Nothing, _cm.List, ListHelper.GetList(_dataSource, _dataMember))
            _props = ListHelper.ItemProperties(_list)
            _bindingList = TryCast(_list, IBindingList)
            If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf OnListChanged
            If _cm IsNot Nothing Then AddHandler _cm.PositionChanged, AddressOf OnPositionChanged

            ' Band 0 takes the list's columns: the designer's settings stay for the keys it knows.
            Dim band = _layout.Bands(0)
            If String.IsNullOrEmpty(band.Key) Then band.Key = ListHelper.ListName(_list)
            Dim seen As New List(Of UltraGridColumn)
            For Each pd As PropertyDescriptor In _props
                ' List-typed properties are skipped, so only band 0 is ever built, unlike
                ' Infragistics, which shows a child band for each related list.
                If GetType(IList).IsAssignableFrom(pd.PropertyType) Then Continue For
                Dim col = band.Columns.Find(pd.Name)
                If col Is Nothing Then
                    col = New UltraGridColumn(pd.Name)
                    band.Columns.Add(col)
                End If
                col.DataType = If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType)
                col.IsBound = True
                seen.Add(col)
            Next
            ' A list that shows no columns yet (a binding source before its EndInit) keeps the
            ' designer's columns and their settings for the list it will show.
            If seen.Count > 0 Then
                For Each col In band.Columns.ToList()
                    If Not seen.Contains(col) Then band.Columns.Remove(col)
                Next
            End If

            RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(_layout))
            _bound = True
            BuildColumns()
            LoadRows()
        End Sub

        Private Sub BuildColumns()
            _quiet += 1
            Try
                For Each box In _filterBoxes.Values
                    Controls.Remove(box)
                    box.Dispose()
                Next
                _filterBoxes.Clear()
                MyBase.Rows.Clear()
                Columns.Clear()
                Dim ordered = _layout.Bands(0).Columns.ToList() _
                    .OrderBy(Function(c) If(c.Header.VisiblePosition < 0, Integer.MaxValue, c.Header.VisiblePosition)).ToList()
                For Each col In ordered
                    Columns.Add(MakeColumn(col))
                Next
                ApplyLayout()
            Finally
                _quiet -= 1
            End Try
        End Sub

        Private Function MakeColumn(col As UltraGridColumn) As DataGridViewColumn
            Dim dc As DataGridViewColumn
            Dim dd = ResolveDropDown(col)
            Dim numeric = col.DataType.IsPrimitive OrElse col.DataType Is GetType(Decimal)
            If dd IsNot Nothing Then
                Dim cc As New DataGridViewComboBoxColumn()
                cc.DataSource = dd.GetList()
                cc.ValueMember = dd.ValueMember
                cc.DisplayMember = If(String.IsNullOrEmpty(dd.DisplayMember), dd.ValueMember, dd.DisplayMember)
                cc.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton
                dc = cc
            ElseIf col.DataType Is GetType(Boolean) Then
                dc = New DataGridViewCheckBoxColumn()
            ElseIf col.Style = ColumnStyle.CheckBox AndAlso numeric Then
                dc = New DataGridViewCheckBoxColumn() With {
                    .TrueValue = Convert.ChangeType(1, col.DataType),
                    .FalseValue = Convert.ChangeType(0, col.DataType)}
            ElseIf col.Style = ColumnStyle.EditButton Then
                dc = New DataGridViewTextBoxColumn() With {.CellTemplate = New EditButtonCell()}
            Else
                ' Any other Style gets a plain text box column here, unlike Infragistics, which
                ' gives each ColumnStyle its own editor.
                dc = New DataGridViewTextBoxColumn()
            End If
            dc.Name = col.Key
            dc.Tag = col
            dc.ValueType = col.DataType
            dc.SortMode = DataGridViewColumnSortMode.Automatic
            ApplyColumn(col, dc)
            Return dc
        End Function

        Private Sub ApplyColumn(col As UltraGridColumn, dc As DataGridViewColumn)
            dc.HeaderText = col.Header.Caption
            dc.Visible = Not col.Hidden
            If col.Width > 0 Then
                dc.Width = col.Width
                dc.FillWeight = Math.Max(1, Math.Min(col.Width, 1000))
            End If
            ' Every activation but AllowEdit only makes the column read-only, so a Disabled cell
            ' can still become current here, unlike Infragistics, where it cannot be activated.
            dc.ReadOnly = col.CellActivation <> Activation.AllowEdit
            If Not String.IsNullOrEmpty(col.Format) Then dc.DefaultCellStyle.Format = col.Format
        End Sub

        Private Sub ApplyLayout()
            If Not _bound Then Return
            Dim fit = _layout.AutoFitStyle
            For Each dc As DataGridViewColumn In Columns
                dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
            Next
            AutoSizeColumnsMode = If(fit = AutoFitStyle.ResizeAllColumns, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If fit = AutoFitStyle.ExtendLastColumn Then
                Dim last = VisibleColumns().LastOrDefault()
                If last IsNot Nothing Then last.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            End If
            AllowUserToAddRows = AllowAddNewResolved() AndAlso (_bindingList Is Nothing OrElse _bindingList.AllowNew)
            Dim click = Resolve(Function(o) o.CellClickAction, CellClickAction.Default)
            SelectionMode = If(click = CellClickAction.RowSelect, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.RowHeaderSelect)
            EditMode = If(click = CellClickAction.Edit OrElse click = CellClickAction.EditAndSelectText,
                          DataGridViewEditMode.EditOnEnter, DataGridViewEditMode.EditOnKeystrokeOrF2)
            Dim filterRow = Resolve(Function(o) o.FilterUIType, FilterUIType.Default) = FilterUIType.FilterRow
            If filterRow Then
                ColumnHeadersHeight = 50
                ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.TopLeft
                For Each dc As DataGridViewColumn In Columns
                    If Not _filterBoxes.ContainsKey(dc) Then
                        Dim box As New TextBox With {.Tag = dc, .BorderStyle = BorderStyle.FixedSingle}
                        AddHandler box.TextChanged, Sub() ApplyFilter()
                        AddHandler box.GotFocus, Sub() _filterColumn = ColumnOf(dc)
                        AddHandler box.KeyPress, Sub(s, ke) RaiseEvent KeyPress(Me, ke)
                        _filterBoxes(dc) = box
                        Controls.Add(box)
                    End If
                Next
            Else
                ColumnHeadersHeight = 23
                For Each box In _filterBoxes.Values
                    Controls.Remove(box)
                Next
                _filterBoxes.Clear()
            End If
            PlaceFilterBoxes()
        End Sub

        Private Function Resolve(Of T As Structure)(getter As Func(Of UltraGridOverride, T), defaultValue As T) As T
            Dim band = _layout.Bands(0)
            If band.HasOverride AndAlso Not getter(band.Override).Equals(defaultValue) Then Return getter(band.Override)
            Return getter(_layout.Override)
        End Function

        Private Function AllowAddNewResolved() As Boolean
            Return Resolve(Function(o) o.AllowAddNew, AllowAddNew.Default) <> AllowAddNew.No
        End Function

        Private Function AllowUpdateResolved() As Boolean
            Return Resolve(Function(o) o.AllowUpdate, DefaultableBoolean.Default) <> DefaultableBoolean.False
        End Function

        Private Function AllowDeleteResolved() As Boolean
            Return Resolve(Function(o) o.AllowDelete, DefaultableBoolean.Default) <> DefaultableBoolean.False
        End Function

        Friend Sub LayoutChanged() Implements ILayoutHost.LayoutChanged
            If Not _initializing Then ApplyLayout()
        End Sub

        Friend Sub ColumnChanged(column As UltraGridColumn) Implements ILayoutHost.ColumnChanged
            Dim dc = GridColumnOf(column)
            If dc Is Nothing Then Return
            ApplyColumn(column, dc)
            PlaceFilterBoxes()
        End Sub

        Private Function ResolveDropDown(col As UltraGridColumn) As UltraDropDown
            Dim dd = TryCast(col.ValueList, UltraDropDown)
            Dim name = TryCast(col.ValueList, String)
            If dd IsNot Nothing OrElse String.IsNullOrEmpty(name) Then Return dd
            Dim top As Control = Me
            While top.Parent IsNot Nothing
                top = top.Parent
            End While
            Dim found = top.Controls.Find(name, True)
            If found.Length > 0 Then Return TryCast(found(0), UltraDropDown)
            Dim p = top.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
            If p IsNot Nothing Then Return TryCast(p.GetValue(top, Nothing), UltraDropDown)
            Return Nothing
        End Function

        ' ------------------------------------------------------------ rows

        Private Shared Function ItemKey(item As Object) As Object
            Dim drv = TryCast(item, DataRowView)
            Return If(drv IsNot Nothing, drv.Row, item)
        End Function

        Private Function IndexOfItem(item As Object) As Integer
            If _list Is Nothing OrElse item Is Nothing Then Return -1
            Dim key = ItemKey(item)
            For i = 0 To _list.Count - 1
                If ItemKey(_list(i)) Is key Then Return i
            Next
            Return -1
        End Function

        Private Function RowOfItem(item As Object) As DataGridViewRow
            Dim key = ItemKey(item)
            For Each r As DataGridViewRow In MyBase.Rows
                If r.Tag IsNot Nothing AndAlso ItemKey(r.Tag) Is key Then Return r
            Next
            Return Nothing
        End Function

        Private Function PropertyOf(dc As DataGridViewColumn) As PropertyDescriptor
            If _props Is Nothing Then Return Nothing
            Return _props.Find(dc.Name, True)
        End Function

        Private Shared Function ToCell(value As Object) As Object
            Return If(TypeOf value Is DBNull, Nothing, value)
        End Function

        Private Shared Function FromCell(value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            Return value
        End Function

        Private Function CellValuesOf(item As Object) As Object()
            Dim values(Columns.Count - 1) As Object
            For Each dc As DataGridViewColumn In Columns
                Dim pd = PropertyOf(dc)
                If pd IsNot Nothing Then values(dc.Index) = ToCell(pd.GetValue(item))
            Next
            Return values
        End Function

        Private Sub LoadRows()
            If Not _bound Then Return
            Dim keep = If(CurrentRow IsNot Nothing, CurrentRow.Tag, Nothing)
            Dim dirty = If(_dirtyRow IsNot Nothing, _dirtyRow.Tag, Nothing)
            Dim keepColumn = If(CurrentCell IsNot Nothing, CurrentCell.ColumnIndex, -1)
            Dim sortColumn = SortedColumn
            Dim sortOrder = Me.SortOrder
            Dim pending = MyBase.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Tag Is Nothing AndAlso Not r.IsNewRow AndAlso Not RowIsEmpty(r)) _
                .Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray()).ToList()
            _quiet += 1
            Try
                MyBase.Rows.Clear()
                _dirtyRow = Nothing
                _lastRow = Nothing
                If _list Is Nothing OrElse Columns.Count = 0 Then Return
                Dim newRows As New List(Of DataGridViewRow)
                For i = 0 To _list.Count - 1
                    Dim item = _list(i)
                    Dim r As New DataGridViewRow()
                    r.CreateCells(Me, CellValuesOf(item))
                    r.Tag = item
                    newRows.Add(r)
                Next
                For Each values In pending
                    Dim r As New DataGridViewRow()
                    r.CreateCells(Me, values)
                    newRows.Add(r)
                Next
                MyBase.Rows.AddRange(newRows.ToArray())
                ' A changed row keeps its pending update through the rebuild.
                _dirtyRow = RowOfItem(dirty)
                Try
                    If sortColumn IsNot Nothing AndAlso sortOrder <> SortOrder.None AndAlso Columns.Contains(sortColumn) Then
                        Sort(sortColumn, If(sortOrder = SortOrder.Ascending, ListSortDirection.Ascending, ListSortDirection.Descending))
                    Else
                        Dim initial = Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(
                            Function(c) ColumnOf(c).SortIndicator = SortIndicator.Ascending OrElse ColumnOf(c).SortIndicator = SortIndicator.Descending)
                        If initial IsNot Nothing Then Sort(initial, If(ColumnOf(initial).SortIndicator = SortIndicator.Ascending, ListSortDirection.Ascending, ListSortDirection.Descending))
                    End If
                Catch ex As Exception
                End Try
                ApplyFilter()
                Dim target As DataGridViewRow = Nothing
                If _cm IsNot Nothing AndAlso _cm.Position >= 0 AndAlso _cm.Position < _list.Count Then target = RowOfItem(_list(_cm.Position))
                If target Is Nothing AndAlso keep IsNot Nothing Then target = RowOfItem(keep)
                If target IsNot Nothing AndAlso target.Visible Then
                    Dim c = If(keepColumn >= 0 AndAlso keepColumn < Columns.Count AndAlso Columns(keepColumn).Visible, Columns(keepColumn), FirstVisibleColumn())
                    If c IsNot Nothing Then CurrentCell = target.Cells(c.Index)
                End If
                ' The rows come in with none selected, as the grid's own rows do: a DataGridView
                ' selecting full rows selects its current row.
                ClearSelection()
            Finally
                _quiet -= 1
            End Try
            ' InitializeRow is raised for every row on each rebuild, and RefreshRow raises none
            ' when an item's values change. Infragistics raises it once as a row is created and
            ' again, with ReInitialize set, when its data changes.
            If InitializeRowEvent IsNot Nothing Then
                For Each r As DataGridViewRow In MyBase.Rows
                    If Not r.IsNewRow Then RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(WrapRow(r)))
                Next
            End If
        End Sub

        Private Sub RefreshRow(r As DataGridViewRow)
            If r Is Nothing OrElse r.Tag Is Nothing Then Return
            _quiet += 1
            Try
                Dim values = CellValuesOf(r.Tag)
                For i = 0 To values.Length - 1
                    If r.Index = If(CurrentCell IsNot Nothing, CurrentCell.RowIndex, -1) AndAlso i = CurrentCell.ColumnIndex AndAlso IsCurrentCellInEditMode Then Continue For
                    If Not Equals(r.Cells(i).Value, values(i)) Then r.Cells(i).Value = values(i)
                Next
            Finally
                _quiet -= 1
            End Try
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If _quiet > 0 Then Return
            Select Case e.ListChangedType
                Case ListChangedType.ItemChanged
                    If e.NewIndex >= 0 AndAlso e.NewIndex < _list.Count Then
                        Dim r = RowOfItem(_list(e.NewIndex))
                        If r IsNot Nothing Then
                            RefreshRow(r)
                            Return
                        End If
                    End If
                    LoadRows()
                Case ListChangedType.PropertyDescriptorAdded, ListChangedType.PropertyDescriptorChanged, ListChangedType.PropertyDescriptorDeleted
                    Bind()
                Case ListChangedType.ItemAdded
                    LoadRows()
                    ' A row added to the list by AddNew (the navigator's "+") becomes the active row.
                    Dim added = If(e.NewIndex >= 0 AndAlso e.NewIndex < _list.Count, TryCast(_list(e.NewIndex), DataRowView), Nothing)
                    If added IsNot Nothing AndAlso added.IsNew Then
                        Dim r = RowOfItem(added)
                        Dim c = FirstVisibleColumn()
                        If r IsNot Nothing AndAlso r.Visible AndAlso c IsNot Nothing Then CurrentCell = r.Cells(c.Index)
                    End If
                Case Else
                    LoadRows()
            End Select
        End Sub

        Private Sub OnPositionChanged(sender As Object, e As EventArgs)
            If _quiet > 0 OrElse _cm Is Nothing OrElse _cm.Position < 0 OrElse _cm.Position >= _list.Count Then Return
            Dim r = RowOfItem(_list(_cm.Position))
            If r Is Nothing OrElse Not r.Visible OrElse r Is CurrentRow Then Return
            Dim c = If(CurrentCell IsNot Nothing, Columns(CurrentCell.ColumnIndex), FirstVisibleColumn())
            If c Is Nothing Then Return
            Dim previous = CurrentRow
            _quiet += 1
            Try
                CurrentCell = r.Cells(c.Index)
            Catch ex As Exception
            Finally
                _quiet -= 1
            End Try
            If previous IsNot Nothing AndAlso previous IsNot CurrentRow Then LeaveRow(previous)
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            Dim previous = _lastRow
            _lastRow = CurrentRow
            ' Mono's EndEdit in the add row makes it a row and moves the current cell down to the next
            ' add row: the row being typed is not left, so it stays pending and keeps the current cell.
            Dim bounced = _addRowEdited AndAlso previous IsNot Nothing AndAlso previous.Tag Is Nothing AndAlso CurrentRow IsNot Nothing AndAlso CurrentRow.IsNewRow
            _addRowEdited = False
            If _quiet = 0 AndAlso previous IsNot Nothing AndAlso previous IsNot CurrentRow AndAlso Not bounced Then LeaveRow(previous)
            If bounced AndAlso IsHandleCreated Then
                Dim column = CurrentCell.ColumnIndex
                BeginInvoke(New MethodInvoker(Sub() If previous.DataGridView Is Me AndAlso previous.Index >= 0 Then CurrentCell = previous.Cells(column)))
            End If
            If CurrentRow IsNot Nothing AndAlso CurrentRow.IsNewRow Then InitializeAddRow(CurrentRow)
            If _quiet > 0 OrElse _cm Is Nothing OrElse CurrentRow Is Nothing OrElse CurrentRow.Tag Is Nothing Then Return
            Dim idx = IndexOfItem(CurrentRow.Tag)
            If idx < 0 OrElse idx = _cm.Position Then Return
            _quiet += 1
            Try
                _cm.Position = idx
            Catch ex As Exception
                MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                _quiet -= 1
            End Try
        End Sub

        Private Sub WriteCell(r As DataGridViewRow, dc As DataGridViewColumn, value As Object)
            Dim pd = PropertyOf(dc)
            If pd Is Nothing OrElse pd.IsReadOnly OrElse r.Tag Is Nothing Then Return
            _quiet += 1
            Try
                pd.SetValue(r.Tag, FromCell(value))
                ' The value is the row's own at once: the forms drop the binding's pending edit
                ' (BindingSource.CancelEdit) before they push the grid's edits and save.
                If TypeOf r.Tag Is IEditableObject Then DirectCast(r.Tag, IEditableObject).EndEdit()
                If TypeOf _list Is ICancelAddNew Then DirectCast(_list, ICancelAddNew).EndNew(IndexOfItem(r.Tag))
            Catch ex As Exception
                MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Try
                    r.Cells(dc.Index).Value = ToCell(pd.GetValue(r.Tag))
                Catch ex2 As Exception
                End Try
            Finally
                _quiet -= 1
            End Try
            _dirtyRow = r
        End Sub

        ''' <summary>Adds a row typed into the grid's add row to the bound list.</summary>
        Private Function CommitNewRow(r As DataGridViewRow) As Boolean
            Dim bi As New BeforeRowInsertEventArgs()
            RaiseEvent BeforeRowInsert(Me, bi)
            If bi.Cancel Then Return False
            Dim item As Object = Nothing
            Dim index = -1
            _quiet += 1
            Try
                Dim bs = TryCast(_dataSource, BindingSource)
                item = If(bs IsNot Nothing AndAlso _dataMember = "", bs.AddNew(), _bindingList.AddNew())
                index = _list.IndexOf(item)
                For Each dc As DataGridViewColumn In Columns
                    Dim pd = PropertyOf(dc)
                    Dim v = r.Cells(dc.Index).Value
                    ' Mono's add row keeps the display text picked in a value-list cell: store its value.
                    Dim stored As Object = Nothing
                    If TypeOf dc Is DataGridViewComboBoxColumn AndAlso v IsNot Nothing AndAlso Not LookUp(dc.Index, v, True, stored) AndAlso LookUp(dc.Index, v, False, stored) Then v = stored
                    If pd IsNot Nothing AndAlso Not pd.IsReadOnly AndAlso v IsNot Nothing Then pd.SetValue(item, v)
                Next
                If TypeOf item Is IEditableObject Then DirectCast(item, IEditableObject).EndEdit()
                If TypeOf _list Is ICancelAddNew AndAlso index >= 0 Then DirectCast(_list, ICancelAddNew).EndNew(index)
                r.Tag = item
            Catch ex As Exception
                Try
                    If TypeOf _list Is ICancelAddNew AndAlso index >= 0 Then DirectCast(_list, ICancelAddNew).CancelNew(index)
                    If TypeOf item Is IEditableObject Then DirectCast(item, IEditableObject).CancelEdit()
                Catch ex2 As Exception
                End Try
                MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Finally
                _quiet -= 1
            End Try
            RefreshRow(r)
            RaiseEvent AfterRowInsert(Me, New RowEventArgs(WrapRow(r)))
            Return True
        End Function

        Private Sub DeleteRows()
            If Not AllowDeleteResolved() Then Return
            Dim doomed = SelectedGridRows()
            If doomed.Count = 0 AndAlso CurrentRow IsNot Nothing AndAlso Not CurrentRow.IsNewRow Then doomed.Add(CurrentRow)
            If doomed.Count = 0 Then Return
            Dim e As New BeforeRowsDeletedEventArgs(doomed.Select(Function(r) WrapRow(r)).ToArray(), True)
            RaiseEvent BeforeRowsDeleted(Me, e)
            If e.Cancel Then Return
            If e.DisplayPromptMsg AndAlso MessageBox.Show("Se borrarán " & doomed.Count & " registro(s). ¿Continuar?", "Borrar registros",
                                                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return
            _quiet += 1
            Try
                For Each r In doomed
                    If r.Tag IsNot Nothing Then
                        Dim idx = IndexOfItem(r.Tag)
                        If idx >= 0 Then _list.RemoveAt(idx)
                    End If
                    If r Is _dirtyRow Then _dirtyRow = Nothing
                    MyBase.Rows.Remove(r)
                Next
            Catch ex As Exception
                MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                _quiet -= 1
            End Try
            OnCurrentCellChanged(EventArgs.Empty)
            RaiseEvent AfterRowsDeleted(Me, EventArgs.Empty)
        End Sub

        Friend Function SelectedGridRows() As List(Of DataGridViewRow)
            Return MyBase.SelectedRows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow AndAlso r.Visible).OrderBy(Function(r) r.Index).ToList()
        End Function

        Friend Function DataRowCount() As Integer
            Return MyBase.Rows.Count - If(AllowUserToAddRows AndAlso MyBase.Rows.Count > 0, 1, 0)
        End Function

        Friend Function GridRowAt(index As Integer) As DataGridViewRow
            If index < 0 OrElse index >= DataRowCount() Then Throw New ArgumentOutOfRangeException("index")
            Return MyBase.Rows(index)
        End Function

        Friend Function WrapRow(r As DataGridViewRow) As UltraGridRow
            If r Is Nothing Then Return Nothing
            ' A new UltraGridRow wraps the row on each call, so two reads of the same row
            ' (ActiveRow, Rows(i), event arguments) give different objects that Is compares as
            ' unequal. Infragistics keeps one row object per row.
            Return New UltraGridRow(Me, r)
        End Function

        Friend Function ColumnOf(dc As DataGridViewColumn) As UltraGridColumn
            Return TryCast(dc.Tag, UltraGridColumn)
        End Function

        Friend Function GridColumnOf(col As UltraGridColumn) As DataGridViewColumn
            For Each dc As DataGridViewColumn In Columns
                If dc.Tag Is col Then Return dc
            Next
            Return Nothing
        End Function

        ' ------------------------------------------------------------ cell values

        Friend Function GetCellValue(r As DataGridViewRow, col As UltraGridColumn) As Object
            Dim dc = GridColumnOf(col)
            If dc Is Nothing Then Throw New ArgumentException("Key not found: " & col.Key)
            Dim pd = PropertyOf(dc)
            If r.Tag IsNot Nothing AndAlso pd IsNot Nothing Then Return pd.GetValue(r.Tag)
            Return FromCell(r.Cells(dc.Index).Value)
        End Function

        Friend Sub SetCellValue(r As DataGridViewRow, col As UltraGridColumn, value As Object)
            Dim dc = GridColumnOf(col)
            If dc Is Nothing Then Throw New ArgumentException("Key not found: " & col.Key)
            If r.Tag IsNot Nothing Then WriteCell(r, dc, ToCell(value))
            _quiet += 1
            Try
                r.Cells(dc.Index).Value = ToCell(value)
            Finally
                _quiet -= 1
            End Try
        End Sub

        Friend Function GetEditorValue(cell As UltraGridCell) As Object
            If cell.Row.IsFilterRow Then Return FilterText(cell.Column)
            If IsCurrentCellInEditMode AndAlso CurrentRow Is cell.Row.GridRow AndAlso Columns(CurrentCell.ColumnIndex).Tag Is cell.Column Then
                If _hasEditorOverride Then Return _editorOverride
                If EditingControl IsNot Nothing AndAlso TypeOf EditingControl Is TextBox Then Return EditingControl.Text
                Return CurrentCell.EditedFormattedValue
            End If
            Return cell.Value
        End Function

        Friend Sub SetEditorValue(cell As UltraGridCell, value As Object)
            If cell.Row.IsFilterRow Then
                SetFilterText(cell.Column, If(value, "").ToString())
            ElseIf IsCurrentCellInEditMode AndAlso CurrentRow Is cell.Row.GridRow AndAlso Columns(CurrentCell.ColumnIndex).Tag Is cell.Column Then
                _editorOverride = value
                _hasEditorOverride = True
                If EditingControl IsNot Nothing AndAlso TypeOf EditingControl Is TextBox Then EditingControl.Text = If(value, "").ToString()
            Else
                cell.Value = value
            End If
        End Sub

        ' ------------------------------------------------------------ editing events

        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            _filterColumn = Nothing
            _hasEditorOverride = False
            _editStart = If(e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0, Convert.ToString(MyBase.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue), Nothing)
            If e.RowIndex >= 0 AndAlso MyBase.Rows(e.RowIndex).Tag IsNot Nothing AndAlso Not AllowUpdateResolved() Then e.Cancel = True
            MyBase.OnCellBeginEdit(e)
        End Sub

        Protected Overrides Sub OnEditingControlShowing(e As DataGridViewEditingControlShowingEventArgs)
            MyBase.OnEditingControlShowing(e)
            Dim ctl = e.Control
            If ctl IsNot Nothing AndAlso Not _hookedEditors.Contains(ctl) Then
                _hookedEditors.Add(ctl)
                AddHandler ctl.KeyPress, Sub(s, ke) RaiseEvent KeyPress(Me, ke)
                AddHandler ctl.TextChanged,
                    Sub()
                        If IsCurrentCellInEditMode AndAlso CurrentCell IsNot Nothing AndAlso _quiet = 0 Then RaiseEvent CellChange(Me, New CellEventArgs(ActiveCell))
                    End Sub
            End If
        End Sub

        Protected Overrides Sub OnCurrentCellDirtyStateChanged(e As EventArgs)
            MyBase.OnCurrentCellDirtyStateChanged(e)
            If IsCurrentCellDirty AndAlso CurrentCell IsNot Nothing AndAlso Not TypeOf EditingControl Is TextBox Then
                RaiseEvent CellChange(Me, New CellEventArgs(ActiveCell))
                If TypeOf CurrentCell Is DataGridViewCheckBoxCell Then CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Protected Overrides Sub OnCellValidating(e As DataGridViewCellValidatingEventArgs)
            MyBase.OnCellValidating(e)
            If e.Cancel OrElse _quiet > 0 OrElse Not IsCurrentCellInEditMode OrElse e.RowIndex < 0 Then Return
            Dim be As New BeforeExitEditModeEventArgs()
            RaiseEvent BeforeExitEditMode(Me, be)
            If be.Cancel Then
                e.Cancel = True
                Return
            End If
            If IsCurrentCellDirty OrElse _hasEditorOverride OrElse Convert.ToString(e.FormattedValue) <> _editStart Then
                Dim cell = ActiveCell
                Dim text = GetEditorValue(cell)
                Dim newValue As Object = DBNull.Value
                Try
                    Dim dc = Columns(e.ColumnIndex)
                    Dim parsed = MyBase.Rows(e.RowIndex).Cells(e.ColumnIndex).ParseFormattedValue(text, dc.DefaultCellStyle, Nothing, Nothing)
                    newValue = FromCell(parsed)
                Catch ex As Exception
                    newValue = text
                End Try
                Dim bc As New BeforeCellUpdateEventArgs(cell, newValue)
                RaiseEvent BeforeCellUpdate(Me, bc)
                If bc.Cancel Then
                    _hasEditorOverride = False
                    If EditingControl IsNot Nothing AndAlso TypeOf EditingControl Is TextBox Then
                        EditingControl.Text = If(MyBase.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue, "").ToString()
                    End If
                    e.Cancel = True
                End If
            End If
        End Sub

        Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
            _addRowEdited = e.RowIndex >= 0 AndAlso MyBase.Rows(e.RowIndex).IsNewRow
            MyBase.OnCellEndEdit(e)
            If _hasEditorOverride Then
                _hasEditorOverride = False
                Dim cell = MyBase.Rows(e.RowIndex).Cells(e.ColumnIndex)
                Dim parsed As Object = _editorOverride
                Try
                    parsed = cell.ParseFormattedValue(_editorOverride, Columns(e.ColumnIndex).DefaultCellStyle, Nothing, Nothing)
                Catch ex As Exception
                End Try
                If Not Equals(cell.Value, parsed) Then cell.Value = parsed
            End If
        End Sub

        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If _quiet > 0 OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim r = MyBase.Rows(e.RowIndex)
            Dim stored As Object = Nothing
            If TypeOf Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn AndAlso Not LookUp(e.ColumnIndex, r.Cells(e.ColumnIndex).Value, True, stored) AndAlso
               LookUp(e.ColumnIndex, r.Cells(e.ColumnIndex).Value, False, stored) Then
                ' The editor handed over the display text: keep its value instead.
                _quiet += 1
                Try
                    r.Cells(e.ColumnIndex).Value = stored
                Finally
                    _quiet -= 1
                End Try
            End If
            If r.Tag IsNot Nothing Then WriteCell(r, Columns(e.ColumnIndex), r.Cells(e.ColumnIndex).Value)
        End Sub

        Protected Overrides Sub OnDefaultValuesNeeded(e As DataGridViewRowEventArgs)
            MyBase.OnDefaultValuesNeeded(e)
            InitializeAddRow(e.Row)
        End Sub

        ''' <summary>Fills the add row with the columns' default values and raises InitializeTemplateAddRow.</summary>
        Private Sub InitializeAddRow(r As DataGridViewRow)
            If r Is _templateRow Then Return
            _templateRow = r
            _quiet += 1
            Try
                For Each dc As DataGridViewColumn In Columns
                    Dim col = ColumnOf(dc)
                    If col IsNot Nothing AndAlso col.DefaultCellValue IsNot Nothing Then r.Cells(dc.Index).Value = col.DefaultCellValue
                Next
            Finally
                _quiet -= 1
            End Try
            RaiseEvent InitializeTemplateAddRow(Me, New InitializeTemplateAddRowEventArgs(WrapRow(r)))
        End Sub

        ''' <summary>
        ''' Called when the active row moves off a row: a row typed into the add row is added to the
        ''' list, and a changed row raises BeforeRowUpdate (whose Cancel brings the user back) and
        ''' AfterRowUpdate.
        ''' </summary>
        Private Sub LeaveRow(r As DataGridViewRow)
            If r.DataGridView IsNot Me OrElse r.Index < 0 OrElse r.IsNewRow Then Return
            If r.Tag Is Nothing Then
                If RowIsEmpty(r) Then Return
            ElseIf r IsNot _dirtyRow Then
                Return
            End If
            Dim be As New CancelableRowEventArgs(WrapRow(r))
            RaiseEvent BeforeRowUpdate(Me, be)
            Dim ok = Not be.Cancel
            If ok AndAlso r.Tag Is Nothing Then
                ' A new row committed is an updated row too, as BeforeRowUpdate above.
                ok = CommitNewRow(r)
                If ok Then RaiseEvent AfterRowUpdate(Me, New RowEventArgs(WrapRow(r)))
            ElseIf ok Then
                ' The row's changes go to its item, as the grid commits an updated row: a row the
                ' navigator added stays in the list when the form later cancels its current edit.
                ' An item that refuses them keeps the row in edit, with the error shown.
                _quiet += 1
                Try
                    Dim index = _list.IndexOf(r.Tag)
                    If TypeOf r.Tag Is IEditableObject Then DirectCast(r.Tag, IEditableObject).EndEdit()
                    If TypeOf _list Is ICancelAddNew AndAlso index >= 0 Then DirectCast(_list, ICancelAddNew).EndNew(index)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ok = False
                Finally
                    _quiet -= 1
                End Try
                If ok Then
                    _dirtyRow = Nothing
                    RaiseEvent AfterRowUpdate(Me, New RowEventArgs(WrapRow(r)))
                End If
            End If
            If Not ok AndAlso IsHandleCreated Then
                BeginInvoke(New MethodInvoker(
                    Sub()
                        Dim c = FirstVisibleColumn()
                        If r.DataGridView Is Me AndAlso r.Index >= 0 AndAlso r.Visible AndAlso c IsNot Nothing Then CurrentCell = r.Cells(c.Index)
                    End Sub))
            End If
        End Sub

        Private Function RowIsEmpty(r As DataGridViewRow) As Boolean
            For Each c As DataGridViewCell In r.Cells
                If c.Value IsNot Nothing AndAlso Not TypeOf c.Value Is DBNull AndAlso Not Equals(c.Value, "") Then Return False
            Next
            Return True
        End Function

        ''' <summary>Looks a value up in a value-list column: by value (toDisplay) or by display text.</summary>
        Private Function LookUp(columnIndex As Integer, value As Object, toDisplay As Boolean, ByRef found As Object) As Boolean
            Dim cc = TryCast(Columns(columnIndex), DataGridViewComboBoxColumn)
            Dim list = If(cc IsNot Nothing, TryCast(cc.DataSource, IList), Nothing)
            If list Is Nothing OrElse value Is Nothing OrElse String.IsNullOrEmpty(cc.ValueMember) Then Return False
            Dim props = ListHelper.ItemProperties(list)
            Dim vp = props.Find(cc.ValueMember, True)
            Dim dp = props.Find(cc.DisplayMember, True)
            If vp Is Nothing OrElse dp Is Nothing Then Return False
            Dim fromP = If(toDisplay, vp, dp)
            Dim toP = If(toDisplay, dp, vp)
            For Each entry As Object In list
                Dim v = fromP.GetValue(entry)
                If Equals(v, value) OrElse (v IsNot Nothing AndAlso v.ToString() = value.ToString()) Then
                    found = toP.GetValue(entry)
                    Return True
                End If
            Next
            Return False
        End Function

        ''' <summary>A value-list cell shows the display text of its value.</summary>
        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            Dim shown As Object = Nothing
            If Not e.FormattingApplied AndAlso e.ColumnIndex >= 0 AndAlso LookUp(e.ColumnIndex, e.Value, True, shown) Then
                e.Value = If(shown, "").ToString()
                e.FormattingApplied = True
            End If
        End Sub

        ''' <summary>A display text picked in a value-list cell stores its value.</summary>
        Protected Overrides Sub OnCellParsing(e As DataGridViewCellParsingEventArgs)
            MyBase.OnCellParsing(e)
            Dim value As Object = Nothing
            If Not e.ParsingApplied AndAlso e.ColumnIndex >= 0 AndAlso LookUp(e.ColumnIndex, e.Value, False, value) Then
                e.Value = value
                e.ParsingApplied = True
            End If
        End Sub

        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            If (e.Context And (DataGridViewDataErrorContexts.Parsing Or DataGridViewDataErrorContexts.Commit)) <> 0 AndAlso e.Exception IsNot Nothing Then
                MessageBox.Show(e.Exception.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

        Protected Overrides Sub OnSortCompare(e As DataGridViewSortCompareEventArgs)
            MyBase.OnSortCompare(e)
            If e.Handled Then Return
            Dim a = e.CellValue1, b = e.CellValue2
            If a Is Nothing OrElse b Is Nothing Then
                e.SortResult = If(a Is Nothing, If(b Is Nothing, 0, -1), 1)
            Else
                Try
                    e.SortResult = Comparer.Default.Compare(a, b)
                Catch ex As Exception
                    e.SortResult = String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase)
                End Try
            End If
            e.Handled = True
        End Sub

        ' ------------------------------------------------------------ mouse and keys

        Protected Overrides Sub OnCellDoubleClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellDoubleClick(e)
            If e.RowIndex >= 0 AndAlso e.RowIndex < MyBase.Rows.Count AndAlso Not MyBase.Rows(e.RowIndex).IsNewRow Then
                RaiseEvent DoubleClickRow(Me, New DoubleClickRowEventArgs(WrapRow(MyBase.Rows(e.RowIndex))))
            End If
        End Sub

        Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso ColumnOf(Columns(e.ColumnIndex)) IsNot Nothing AndAlso ColumnOf(Columns(e.ColumnIndex)).Style = ColumnStyle.EditButton Then
                RaiseEvent ClickCellButton(Me, New CellEventArgs(New UltraGridCell(WrapRow(MyBase.Rows(e.RowIndex)), ColumnOf(Columns(e.ColumnIndex)))))
            End If
        End Sub

        ''' <summary>A grid on the screen for the first time has no row selected: the DataGridView selects its current row there.</summary>
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ClearSelection()
        End Sub

        ''' <summary>
        ''' Mono's DataGridView can show and hide its scroll bars in turn without end when the rows
        ''' just fit, each paint inside the last; a grid caught in that keeps its vertical bar only.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            _paintDepth += 1
            Try
                If _paintDepth > 1 Then
                    If (Date.Now - _nestedSince).TotalSeconds > 1 Then _nestedSince = Date.Now : _nestedPaints = 0
                    _nestedPaints += 1
                    If _nestedPaints > 20 AndAlso ScrollBars = ScrollBars.Both Then ScrollBars = ScrollBars.Vertical
                End If
                MyBase.OnPaint(e)
            Finally
                _paintDepth -= 1
            End Try
        End Sub
        Private _paintDepth As Integer
        Private _nestedPaints As Integer
        Private _nestedSince As Date

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            _filterColumn = Nothing
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
            If Not e.Handled Then MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If msg.Msg = &H100 OrElse msg.Msg = &H104 Then
                Dim e As New KeyEventArgs(keyData)
                RaiseEvent KeyDown(Me, e)
                If e.Handled OrElse e.SuppressKeyPress Then Return True
                Dim inFilter = _filterColumn IsNot Nothing AndAlso FilterBoxOf(_filterColumn) IsNot Nothing AndAlso FilterBoxOf(_filterColumn).Focused
                Select Case keyData
                    Case Keys.Enter
                        Dim kp As New KeyPressEventArgs(ChrW(13))
                        RaiseEvent KeyPress(Me, kp)
                        If IsCurrentCellInEditMode Then EndEdit()
                        Return True
                    Case Keys.Delete
                        If Not inFilter AndAlso Not IsCurrentCellInEditMode Then
                            DeleteRows()
                            Return True
                        End If
                    Case Keys.Down
                        If inFilter Then Return MoveRow(1)
                    Case Keys.Tab, Keys.Shift Or Keys.Tab
                        If inFilter Then Return MoveCell(If(keyData = Keys.Tab, 1, -1))
                End Select
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        ' ------------------------------------------------------------ navigation

        Private Function VisibleColumns() As List(Of DataGridViewColumn)
            Return Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        End Function

        Private Function FirstVisibleColumn() As DataGridViewColumn
            Return VisibleColumns().FirstOrDefault()
        End Function

        Private Function VisibleRowIndexes() As List(Of Integer)
            Return MyBase.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) r.Index).ToList()
        End Function

        Private Function FirstDataRowIndex() As Integer
            For Each i In VisibleRowIndexes()
                If Not MyBase.Rows(i).IsNewRow Then Return i
            Next
            Return -1
        End Function

        Private Function LastDataRowIndex() As Integer
            Dim last = -1
            For Each i In VisibleRowIndexes()
                If Not MyBase.Rows(i).IsNewRow Then last = i
            Next
            Return last
        End Function

        Private Function MoveRow(delta As Integer) As Boolean
            Dim visible = VisibleRowIndexes()
            Dim colIndex As Integer
            Dim target = -1
            If _filterColumn IsNot Nothing Then
                If delta < 0 OrElse visible.Count = 0 Then Return False
                Dim dc = GridColumnOf(_filterColumn)
                colIndex = If(dc IsNot Nothing AndAlso dc.Visible, dc.Index, FirstVisibleColumn().Index)
                target = visible(0)
                _filterColumn = Nothing
                Focus()
            Else
                If CurrentCell Is Nothing Then
                    If visible.Count = 0 OrElse FirstVisibleColumn() Is Nothing Then Return False
                    colIndex = FirstVisibleColumn().Index
                    target = visible(0)
                Else
                    colIndex = CurrentCell.ColumnIndex
                    Dim pos = visible.IndexOf(CurrentCell.RowIndex) + delta
                    If pos < 0 Then
                        If _filterBoxes.Count > 0 Then
                            If IsCurrentCellInEditMode Then EndEdit()
                            Return FocusFilter(ColumnOf(Columns(colIndex)))
                        End If
                        Return False
                    End If
                    If pos >= visible.Count Then Return False
                    target = visible(pos)
                End If
            End If
            If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return False
            CurrentCell = MyBase.Rows(target).Cells(colIndex)
            Return CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex = target
        End Function

        Private Function MoveCell(delta As Integer) As Boolean
            Dim cols = VisibleColumns()
            If cols.Count = 0 Then Return False
            If _filterColumn IsNot Nothing Then
                Dim i = cols.IndexOf(GridColumnOf(_filterColumn)) + delta
                If i < 0 OrElse i >= cols.Count Then Return False
                Return FocusFilter(ColumnOf(cols(i)))
            End If
            If CurrentCell Is Nothing Then Return MoveRow(1)
            Dim ci = cols.IndexOf(Columns(CurrentCell.ColumnIndex)) + delta
            Dim visible = VisibleRowIndexes()
            Dim ri = visible.IndexOf(CurrentCell.RowIndex)
            If ci >= cols.Count Then
                ci = 0
                ri += 1
            ElseIf ci < 0 Then
                ci = cols.Count - 1
                ri -= 1
            End If
            If ri < 0 OrElse ri >= visible.Count Then Return False
            If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return False
            CurrentCell = MyBase.Rows(visible(ri)).Cells(cols(ci).Index)
            Return True
        End Function

        ' ------------------------------------------------------------ filter row

        Private Function FilterBoxOf(col As UltraGridColumn) As TextBox
            Dim dc = GridColumnOf(col)
            Dim box As TextBox = Nothing
            If dc IsNot Nothing Then _filterBoxes.TryGetValue(dc, box)
            Return box
        End Function

        Private Function FocusFilter(col As UltraGridColumn) As Boolean
            Dim box = FilterBoxOf(col)
            If box Is Nothing Then Return False
            _filterColumn = col
            If box.CanFocus Then box.Focus()
            box.SelectAll()
            _filterColumn = col
            Return True
        End Function

        Friend Function FilterText(col As UltraGridColumn) As String
            Dim box = FilterBoxOf(col)
            Return If(box IsNot Nothing, box.Text, "")
        End Function

        Friend Sub SetFilterText(col As UltraGridColumn, text As String)
            Dim box = FilterBoxOf(col)
            If box IsNot Nothing Then box.Text = text
        End Sub

        ''' <summary>
        ''' A filter box keeps a row when its text occurs anywhere in the cell's shown text,
        ''' ignoring case, with no operator to choose. This differs from Infragistics' filter row,
        ''' where each cell has its own filter operator.
        ''' </summary>
        Private Sub ApplyFilter()
            Dim filters = _filterBoxes.Where(Function(p) p.Value.Text <> "").Select(Function(p) New KeyValuePair(Of Integer, String)(p.Key.Index, p.Value.Text)).ToList()
            _quiet += 1
            Try
                Dim current = CurrentRow
                For Each r As DataGridViewRow In MyBase.Rows
                    If r.IsNewRow Then Continue For
                    Dim show = True
                    For Each f In filters
                        Dim text As String
                        Try
                            text = If(r.Cells(f.Key).FormattedValue, "").ToString()
                        Catch ex As Exception
                            text = If(r.Cells(f.Key).Value, "").ToString()
                        End Try
                        If text.IndexOf(f.Value, StringComparison.CurrentCultureIgnoreCase) < 0 Then
                            show = False
                            Exit For
                        End If
                    Next
                    If r.Visible <> show Then
                        If Not show AndAlso r Is CurrentRow Then CurrentCell = Nothing
                        r.Visible = show
                    End If
                Next
                If CurrentCell Is Nothing Then
                    Dim first = FirstDataRowIndex()
                    Dim c = FirstVisibleColumn()
                    If first >= 0 AndAlso c IsNot Nothing Then CurrentCell = MyBase.Rows(first).Cells(c.Index)
                End If
            Finally
                _quiet -= 1
            End Try
            OnCurrentCellChanged(EventArgs.Empty)
        End Sub

        Private Sub PlaceFilterBoxes()
            If _filterBoxes Is Nothing OrElse _filterBoxes.Count = 0 Then Return
            Dim x = If(RowHeadersVisible, RowHeadersWidth, 0) - HorizontalScrollingOffset
            Dim left = If(RowHeadersVisible, RowHeadersWidth, 0)
            For Each dc In Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(c) c.DisplayIndex)
                Dim box As TextBox = Nothing
                If Not _filterBoxes.TryGetValue(dc, box) Then Continue For
                If Not dc.Visible Then
                    box.Visible = False
                    Continue For
                End If
                box.SetBounds(x, ColumnHeadersHeight - box.Height - 1, Math.Max(dc.Width - 1, 1), box.Height)
                box.Visible = ColumnHeadersVisible AndAlso x + dc.Width > left AndAlso x < ClientSize.Width
                x += dc.Width
            Next
        End Sub

        Protected Overrides Sub OnColumnWidthChanged(e As DataGridViewColumnEventArgs)
            MyBase.OnColumnWidthChanged(e)
            PlaceFilterBoxes()
        End Sub

        Protected Overrides Sub OnColumnDisplayIndexChanged(e As DataGridViewColumnEventArgs)
            MyBase.OnColumnDisplayIndexChanged(e)
            PlaceFilterBoxes()
        End Sub

        Protected Overrides Sub OnScroll(e As ScrollEventArgs)
            MyBase.OnScroll(e)
            PlaceFilterBoxes()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            PlaceFilterBoxes()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            PlaceFilterBoxes()
        End Sub
    End Class

    ' ---------------------------------------------------------------- rows and cells

    ''' <summary>
    ''' A cell of an EditButton column: its text is edited as any text cell's, and a small button at
    ''' its right is its content, so a click on that button (the grid's content click) raises
    ''' ClickCellButton.
    ''' </summary>
    Friend Class EditButtonCell
        Inherits DataGridViewTextBoxCell

        Private Const ButtonWidth As Integer = 16

        Protected Overrides Function GetContentBounds(graphics As Graphics, cellStyle As DataGridViewCellStyle, rowIndex As Integer) As Rectangle
            If DataGridView Is Nothing OrElse rowIndex < 0 OrElse OwningColumn Is Nothing Then Return Rectangle.Empty
            Dim height = DataGridView.Rows.SharedRow(rowIndex).Height
            Return New Rectangle(Math.Max(0, OwningColumn.Width - ButtonWidth - 1), 1, ButtonWidth, Math.Max(0, height - 3))
        End Function

        Protected Overrides Sub Paint(graphics As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer, cellState As DataGridViewElementStates,
                                      value As Object, formattedValue As Object, errorText As String, cellStyle As DataGridViewCellStyle,
                                      advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
            Dim button = GetContentBounds(graphics, cellStyle, rowIndex)
            If button.Width > 0 AndAlso button.Height > 0 Then
                button.Offset(cellBounds.Location)
                ControlPaint.DrawButton(graphics, button, ButtonState.Normal)
            End If
        End Sub
    End Class

    Public Class RowsCollection
        Implements IEnumerable

        Private ReadOnly _grid As UltraGrid

        Friend Sub New(grid As UltraGrid)
            _grid = grid
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _grid.DataRowCount()
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As UltraGridRow
            Get
                Return _grid.WrapRow(_grid.GridRowAt(index))
            End Get
        End Property

        Public ReadOnly Property Band As UltraGridBand
            Get
                Return _grid.DisplayLayout.Bands(0)
            End Get
        End Property

        Public ReadOnly Property FilterRow As UltraGridFilterRow
            Get
                Return New UltraGridFilterRow(_grid)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim all As New List(Of UltraGridRow)
            For i = 0 To Count - 1
                all.Add(Item(i))
            Next
            Return all.GetEnumerator()
        End Function
    End Class

    Public Class SelectedHolder
        Private ReadOnly _grid As UltraGrid

        Friend Sub New(grid As UltraGrid)
            _grid = grid
        End Sub

        Public ReadOnly Property Rows As SelectedRowsCollection
            Get
                ' Selected.Rows is a fresh snapshot on each read, without Add or Clear, so
                ' changing it cannot change the selection, unlike Infragistics'
                ' SelectedRowsCollection.
                Return New SelectedRowsCollection(_grid.SelectedGridRows().Select(Function(r) _grid.WrapRow(r)).ToList())
            End Get
        End Property
    End Class

    Public Class SelectedRowsCollection
        Implements IEnumerable

        Private ReadOnly _rows As List(Of UltraGridRow)

        Friend Sub New(rows As List(Of UltraGridRow))
            _rows = rows
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As UltraGridRow
            Get
                Return _rows(index)
            End Get
        End Property

        Public Function GetEnumerator() As RowEnumerator
            Return New RowEnumerator(_rows)
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class RowEnumerator
        Implements IEnumerator

        Private ReadOnly _rows As List(Of UltraGridRow)
        Private _index As Integer = -1

        Friend Sub New(rows As List(Of UltraGridRow))
            _rows = rows
        End Sub

        Public ReadOnly Property Current As UltraGridRow
            Get
                Return _rows(_index)
            End Get
        End Property

        Private ReadOnly Property Current1 As Object Implements IEnumerator.Current
            Get
                Return Current
            End Get
        End Property

        Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
            _index += 1
            Return _index < _rows.Count
        End Function

        Public Sub Reset() Implements IEnumerator.Reset
            _index = -1
        End Sub
    End Class

    Public Class UltraGridRow
        Friend ReadOnly Grid As UltraGrid
        Friend ReadOnly GridRow As DataGridViewRow

        Friend Sub New(grid As UltraGrid, row As DataGridViewRow)
            Me.Grid = grid
            GridRow = row
        End Sub

        Public Overridable ReadOnly Property IsFilterRow As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsDataRow As Boolean
            Get
                Return Not IsFilterRow
            End Get
        End Property

        ''' <summary>The object of the data source the row shows (a DataRowView); Nothing for a row typed into the add row until it is committed.</summary>
        Public ReadOnly Property ListObject As Object
            Get
                Return If(GridRow IsNot Nothing, GridRow.Tag, Nothing)
            End Get
        End Property

        Public ReadOnly Property Cells As CellsCollection
            Get
                Return New CellsCollection(Me)
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return If(GridRow IsNot Nothing, GridRow.Index, -1)
            End Get
        End Property

        Public ReadOnly Property Band As UltraGridBand
            Get
                Return Grid.DisplayLayout.Bands(0)
            End Get
        End Property
    End Class

    ''' <summary>The row of filter boxes under the column captions.</summary>
    Public Class UltraGridFilterRow
        Inherits UltraGridRow

        Friend Sub New(grid As UltraGrid)
            MyBase.New(grid, Nothing)
        End Sub

        Public Overrides ReadOnly Property IsFilterRow As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    Public Class CellsCollection
        Private ReadOnly _row As UltraGridRow

        Friend Sub New(row As UltraGridRow)
            _row = row
        End Sub

        Default Public ReadOnly Property Item(key As String) As UltraGridCell
            Get
                ' Each cell read here, like each ActiveCell read, is a new UltraGridCell.
                ' Infragistics keeps one cell object per row and column.
                Return New UltraGridCell(_row, _row.Band.Columns(key))
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As UltraGridCell
            Get
                Return New UltraGridCell(_row, _row.Band.Columns(index))
            End Get
        End Property

        Default Public ReadOnly Property Item(column As UltraGridColumn) As UltraGridCell
            Get
                Return New UltraGridCell(_row, column)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _row.Band.Columns.Count
            End Get
        End Property
    End Class

    Public Class UltraGridCell
        Friend Sub New(row As UltraGridRow, column As UltraGridColumn)
            Me.Row = row
            Me.Column = column
            EditorResolved = New EmbeddableEditorBase(Me)
        End Sub

        Public ReadOnly Property Row As UltraGridRow
        Public ReadOnly Property Column As UltraGridColumn

        ''' <summary>The editor of the cell: its value is the text being typed while in edit mode.</summary>
        Public ReadOnly Property EditorResolved As EmbeddableEditorBase

        Public Property Value As Object
            Get
                If Row.IsFilterRow Then Return Row.Grid.FilterText(Column)
                Return Row.Grid.GetCellValue(Row.GridRow, Column)
            End Get
            Set(value As Object)
                If Row.IsFilterRow Then
                    Row.Grid.SetFilterText(Column, If(value, "").ToString())
                Else
                    Row.Grid.SetCellValue(Row.GridRow, Column, value)
                End If
            End Set
        End Property
    End Class

End Namespace

Namespace Infragistics.Win
    Public Class EmbeddableEditorBase
        Private ReadOnly _cell As UltraWinGrid.UltraGridCell

        Friend Sub New(cell As UltraWinGrid.UltraGridCell)
            _cell = cell
        End Sub

        Public Property Value As Object
            Get
                Return _cell.Row.Grid.GetEditorValue(_cell)
            End Get
            Set(value As Object)
                _cell.Row.Grid.SetEditorValue(_cell, value)
            End Set
        End Property
    End Class
End Namespace
