' Stand-in for FastReport's Report component (namespace FastReport) and its data dictionary
' (FastReport.Data connections). A plain renderer, not the real engine: it loads an .frx template
' (XML), runs each data source's SelectCommand through System.Data.SqlClient on its connection's
' connection string with the report parameters, and renders the bands as plain text lines.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml
Imports FastReport.Data
Imports FastReport.Export
Imports FastReport.Preview

Namespace FastReport

    Public Class Report
        Inherits Component
        Implements ISupportInitialize

        Private _template As XmlDocument
        Private ReadOnly _dictionary As New Dictionary
        Private ReadOnly _parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private _preparedText As String
        Private _resource As String

        Public Property NeedRefresh As Boolean
        Public Property Preview As PreviewControl

        ''' <summary>The report's template as .frx text; setting it loads that template.</summary>
        Public Property ReportResourceString As String
            Get
                Return _resource
            End Get
            Set(value As String)
                _resource = value
                If Not String.IsNullOrEmpty(value) Then
                    Dim doc As New XmlDocument
                    doc.LoadXml(value)
                    LoadTemplate(doc)
                End If
            End Set
        End Property

        Public ReadOnly Property Report As Report
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Dictionary As Dictionary
            Get
                Return _dictionary
            End Get
        End Property

        ''' <summary>Loads an .frx file; a missing file throws as opening the file does.</summary>
        Public Sub Load(fileName As String)
            Dim doc As New XmlDocument
            Using stream As New FileStream(ReportFiles.LocalPath(fileName), FileMode.Open, FileAccess.Read)
                doc.Load(stream)
            End Using
            LoadTemplate(doc)
        End Sub

        Public Sub SetParameterValue(complexName As String, value As Object)
            _parameters(complexName) = value
        End Sub

        ''' <summary>Reads the data and renders the template; True when it was rendered.</summary>
        Public Function Prepare() As Boolean
            Dim tables As New Dictionary(Of String, DataTable)(StringComparer.OrdinalIgnoreCase)
            For Each connection As DataConnectionBase In _dictionary.Connections
                For Each source As TableDataSource In connection.Tables
                    tables(source.Name) = Fill(connection.ConnectionString, source)
                Next
            Next
            _preparedText = Render(tables)
            Return True
        End Function

        ''' <summary>Prepares the report and shows it in the preview control given in Preview.</summary>
        Public Sub Show()
            Prepare()
            ' Without a Preview control nothing is shown in this stub, unlike FastReport, whose
            ' Show opens its own preview window.
            If Preview IsNot Nothing Then Preview.ShowText(_preparedText)
        End Sub

        Public Sub Export(export As ExportBase, stream As Stream)
            If _preparedText Is Nothing Then Prepare()
            export.Write(_preparedText, stream)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Load replaces the dictionary and the parameters saved in the template.
        Private Sub LoadTemplate(doc As XmlDocument)
            _template = doc
            _preparedText = Nothing
            _parameters.Clear()
            _dictionary.Connections.Clear()
            Dim dictionaryNode As XmlNode = doc.SelectSingleNode("/Report/Dictionary")
            If dictionaryNode Is Nothing Then Return
            For Each node As XmlNode In dictionaryNode.ChildNodes
                Dim element As XmlElement = TryCast(node, XmlElement)
                If element Is Nothing Then Continue For
                If element.Name.EndsWith("DataConnection", StringComparison.Ordinal) Then
                    Dim connection As New DataConnectionBase With {
                        .Name = element.GetAttribute("Name"),
                        .ConnectionString = element.GetAttribute("ConnectionString")}
                    For Each tableNode As XmlElement In element.SelectNodes("TableDataSource")
                        Dim source As New TableDataSource With {
                            .Name = tableNode.GetAttribute("Name"),
                            .SelectCommand = tableNode.GetAttribute("SelectCommand")}
                        For Each parameterNode As XmlElement In tableNode.SelectNodes("CommandParameter")
                            source.Parameters.Add(New CommandParameter With {
                                .Name = parameterNode.GetAttribute("Name"),
                                .Expression = parameterNode.GetAttribute("Expression"),
                                .DataType = parameterNode.GetAttribute("DataType"),
                                .DefaultValue = parameterNode.GetAttribute("DefaultValue")})
                        Next
                        connection.Tables.Add(source)
                    Next
                    _dictionary.Connections.Add(connection)
                ElseIf element.Name = "Parameter" Then
                    ' A parameter saved in the template starts as Nothing in this stub, whatever
                    ' expression the template gives it, unlike FastReport, which loads the
                    ' parameter's saved expression.
                    _parameters(element.GetAttribute("Name")) = Nothing
                End If
            Next
        End Sub

        Private Function Fill(connectionString As String, source As TableDataSource) As DataTable
            Dim table As New DataTable(source.Name)
            ' Every connection is opened with SqlClient in this stub, whatever its element name,
            ' unlike FastReport, which opens each connection through its own connection type, such
            ' as OLE DB or ODBC.
            Using connection As New SqlConnection(connectionString)
                Using command As New SqlCommand(source.SelectCommand, connection)
                    For Each parameter As CommandParameter In source.Parameters
                        Dim value As Object = Nothing
                        If parameter.Expression <> "" Then
                            value = Evaluate(parameter.Expression.Trim("["c, "]"c), Nothing, Nothing)
                        End If
                        If value Is Nothing AndAlso parameter.DefaultValue <> "" Then value = parameter.DefaultValue
                        Dim added = command.Parameters.AddWithValue("@" & parameter.Name, If(value, DBNull.Value))
                        ' DataType is the parameter's SqlDbType, as the template gives it.
                        If parameter.DataType <> "" Then added.SqlDbType = CType(CInt(parameter.DataType), SqlDbType)
                    Next
                    connection.Open()
                    Using adapter As New SqlDataAdapter(command)
                        adapter.Fill(table)
                    End Using
                End Using
            End Using
            Return table
        End Function

        ' Each band of each page gives one line: its text objects, "[...]" expressions replaced,
        ' separated by two spaces. A DataBand gives one line per row of its data source.
        Private Function Render(tables As Dictionary(Of String, DataTable)) As String
            Dim text As New StringBuilder
            If _template Is Nothing Then Return ""
            For Each page As XmlElement In _template.SelectNodes("/Report/ReportPage")
                For Each node As XmlNode In page.ChildNodes
                    Dim band As XmlElement = TryCast(node, XmlElement)
                    If band Is Nothing OrElse Not band.Name.EndsWith("Band", StringComparison.Ordinal) Then Continue For
                    If band.Name = "DataBand" Then
                        Dim table As DataTable = Nothing
                        If tables.TryGetValue(band.GetAttribute("DataSource"), table) Then
                            For Each row As DataRow In table.Rows
                                text.AppendLine(BandLine(band, tables, row))
                            Next
                        End If
                    Else
                        text.AppendLine(BandLine(band, tables, Nothing))
                    End If
                Next
            Next
            Return text.ToString()
        End Function

        Private Function BandLine(band As XmlElement, tables As Dictionary(Of String, DataTable), row As DataRow) As String
            Dim parts As New List(Of String)
            For Each textObject As XmlElement In band.SelectNodes("TextObject")
                parts.Add(Regex.Replace(textObject.GetAttribute("Text"), "\[([^\[\]]+)\]",
                    Function(m) Convert.ToString(Evaluate(m.Groups(1).Value, tables, row))))
            Next
            Return String.Join("  ", parts).TrimEnd()
        End Function

        ' "[Source.Column]" reads the current row of that source (its first row outside its data
        ' band); "[Name]" reads a report parameter.
        Private Function Evaluate(name As String, tables As Dictionary(Of String, DataTable), row As DataRow) As Object
            ' Text in brackets is read only as a parameter name or as Source.Column split at the
            ' first dot in this stub, unlike FastReport, which evaluates any expression written in
            ' brackets.
            Dim dot As Integer = name.IndexOf("."c)
            If dot < 0 Then
                Dim value As Object = Nothing
                _parameters.TryGetValue(name, value)
                Return value
            End If
            Dim sourceName As String = name.Substring(0, dot)
            Dim column As String = name.Substring(dot + 1)
            If row IsNot Nothing AndAlso String.Equals(row.Table.TableName, sourceName, StringComparison.OrdinalIgnoreCase) Then
                Return row(column)
            End If
            Dim table As DataTable = Nothing
            If tables IsNot Nothing AndAlso tables.TryGetValue(sourceName, table) AndAlso table.Rows.Count > 0 Then
                Return table.Rows(0)(column)
            End If
            Return Nothing
        End Function
    End Class

    ''' <summary>The report's data dictionary: its connections.</summary>
    Public Class Dictionary
        Private ReadOnly _connections As New ConnectionCollection

        Public ReadOnly Property Connections As ConnectionCollection
            Get
                Return _connections
            End Get
        End Property
    End Class

End Namespace

Namespace FastReport.Data

    Public Class ConnectionCollection
        Inherits System.Collections.ObjectModel.Collection(Of DataConnectionBase)
    End Class

    ''' <summary>A connection of the template: its connection string and the tables read through it.</summary>
    Public Class DataConnectionBase
        Public Property Name As String
        Public Property ConnectionString As String
        Friend ReadOnly Tables As New List(Of TableDataSource)
    End Class

    Friend Class TableDataSource
        Friend Name As String
        Friend SelectCommand As String
        Friend ReadOnly Parameters As New List(Of CommandParameter)
    End Class

    Friend Class CommandParameter
        Friend Name As String
        Friend Expression As String
        Friend DataType As String
        Friend DefaultValue As String
    End Class

End Namespace
