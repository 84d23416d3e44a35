' Stands in for the Infragistics control suite (Infragistics.Win.UltraWinGrid): the drop-down grid
' that serves a grid column as its value list, and the grid combo.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' A hidden list of rows (its DataSource) that a grid column names as its value list: the column
    ''' stores ValueMember and shows DisplayMember.
    ''' </summary>
    Public Class UltraDropDown
        Inherits Control
        Implements ISupportInitialize, ILayoutHost

        Private _initializing As Boolean
        Private _dataSource As Object

        Public Event InitializeLayout(sender As Object, e As InitializeLayoutEventArgs)

        Public Sub New()
            DisplayLayout = New UltraGridLayout(Me)
        End Sub

        Public ReadOnly Property DisplayLayout As UltraGridLayout
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If Not _initializing Then RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(DisplayLayout))
            End Set
        End Property

        ''' <summary>
        ''' The rows behind the drop-down, without its binding's position. A binding source over a
        ''' DataSet gives its table's rows: while the form still initializes (the grid binds before
        ''' the binding source's EndInit) its own List is an empty stand-in list.
        ''' </summary>
        Friend Function GetList() As Object
            Dim bs = TryCast(_dataSource, BindingSource)
            If bs IsNot Nothing AndAlso TypeOf bs.DataSource Is System.Data.DataSet AndAlso bs.DataMember <> "" Then Return ListHelper.GetList(bs.DataSource, bs.DataMember)
            If bs IsNot Nothing Then Return bs.List
            Return ListHelper.GetList(_dataSource)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            If _dataSource IsNot Nothing Then RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(DisplayLayout))
        End Sub

        Private Sub LayoutChanged() Implements ILayoutHost.LayoutChanged
        End Sub

        Private Sub ColumnChanged(column As UltraGridColumn) Implements ILayoutHost.ColumnChanged
        End Sub
    End Class

    ''' <summary>A combo over its DataSource: Value is the chosen row's ValueMember.</summary>
    Public Class UltraCombo
        Inherits ComboBox
        Implements ISupportInitialize, ILayoutHost

        Public Sub New()
            DisplayLayout = New UltraGridLayout(Me)
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public ReadOnly Property DisplayLayout As UltraGridLayout

        Public Property Value As Object
            Get
                If SelectedIndex < 0 Then Return Nothing
                Return SelectedValue
            End Get
            Set(value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    SelectedIndex = -1
                Else
                    SelectedValue = value
                    ' A value of another numeric type (an Integer for a smallint key) still finds its row.
                    If SelectedIndex < 0 Then
                        For i = 0 To Items.Count - 1
                            If String.Equals(Convert.ToString(FilterItemOnProperty(Items(i), ValueMember)), Convert.ToString(value)) Then
                                SelectedIndex = i
                                Exit For
                            End If
                        Next
                    End If
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Sub LayoutChanged() Implements ILayoutHost.LayoutChanged
        End Sub

        Private Sub ColumnChanged(column As UltraGridColumn) Implements ILayoutHost.ColumnChanged
        End Sub
    End Class

End Namespace
