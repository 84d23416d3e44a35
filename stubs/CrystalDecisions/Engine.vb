' Stand-in for Crystal Reports' engine (namespace CrystalDecisions.CrystalReports.Engine): a plain
' renderer, not the real engine. A report loads its template (here an XML placeholder naming the
' report and its sections), takes its data from SetDataSource, and renders that data as plain text
' for the viewer, the printer (a spool file) and the PDF export.
Imports System
Imports System.ComponentModel
Imports System.Configuration
Imports System.Data
Imports System.IO
Imports System.Text
Imports System.Xml
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private _name As String
        Private _title As String
        Private _data As DataSet
        Private _definition As New ReportDefinition
        Private ReadOnly _printOptions As New PrintOptions

        Public ReadOnly Property PrintOptions As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                EnsureLoaded()
                Return _definition
            End Get
        End Property

        ''' <summary>Loads the template file; a missing or unreadable one fails as the library does.</summary>
        Public Sub Load(filename As String)
            Dim doc As New XmlDocument
            Try
                doc.Load(ReportFiles.LocalPath(filename))
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is XmlException OrElse TypeOf ex Is UnauthorizedAccessException
                Throw New LoadSaveReportException("Load report failed.", ex)
            End Try
            ReadTemplate(doc)
        End Sub

        Public Sub SetDataSource(dataSet As DataSet)
            EnsureLoaded()
            _data = dataSet
        End Sub

        ''' <summary>Prints to a spool file in the folder the "ReportSpoolFolder" setting names
        ''' (appSettings key, else environment variable REPORT_SPOOL_FOLDER, else the temp folder).</summary>
        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            Dim folder As String = ConfigurationManager.AppSettings("ReportSpoolFolder")
            If String.IsNullOrEmpty(folder) Then folder = Environment.GetEnvironmentVariable("REPORT_SPOOL_FOLDER")
            If String.IsNullOrEmpty(folder) Then folder = Path.GetTempPath()
            Directory.CreateDirectory(folder)
            Dim spool As New StringBuilder
            spool.AppendLine("Printer: " & _printOptions.PrinterName & "  Paper: " & CInt(_printOptions.PaperSize))
            Dim text As String = RenderText()
            For copy As Integer = 1 To Math.Max(nCopies, 1)
                spool.Append(text)
            Next
            Dim file As String = Path.Combine(folder, _name & "-" & DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & ".txt")
            IO.File.WriteAllText(file, spool.ToString(), New UTF8Encoding(False))
        End Sub

        ' A generated report class loads its template on first use; a loaded document has nothing
        ' more to load.
        Friend Overridable Sub EnsureLoaded()
            If _name Is Nothing Then Throw New LoadSaveReportException("Load report failed.")
        End Sub

        Friend Sub ReadTemplate(doc As XmlDocument)
            Dim root As XmlElement = doc.DocumentElement
            _name = root.GetAttribute("Name")
            _title = root.GetAttribute("Title")
            _definition = New ReportDefinition
            For Each section As XmlElement In root.SelectNodes("Section")
                _definition.Sections.Add(New Section With {.Name = section.GetAttribute("Name")})
            Next
        End Sub

        ' The title, then every row of every table of the data: one "column: value" line per column.
        Friend Function RenderText() As String
            EnsureLoaded()
            Dim text As New StringBuilder
            text.AppendLine(If(_title <> "", _title, _name))
            If _data IsNot Nothing Then
                For Each table As DataTable In _data.Tables
                    For Each row As DataRow In table.Rows
                        text.AppendLine()
                        For Each column As DataColumn In table.Columns
                            text.AppendLine(column.ColumnName & ": " & Convert.ToString(row(column)))
                        Next
                    Next
                Next
            End If
            Return text.ToString()
        End Function
    End Class

    ''' <summary>Base of the generated report classes: the template is the assembly resource that
    ''' FullResourceName names in the assembly of the derived class.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Private _loaded As Boolean

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        Friend Overrides Sub EnsureLoaded()
            If _loaded Then Return
            Dim stream As Stream = Me.GetType().Assembly.GetManifestResourceStream(FullResourceName)
            If stream Is Nothing Then Throw New LoadSaveReportException("Load report failed.")
            Using stream
                Dim doc As New XmlDocument
                doc.Load(stream)
                ReadTemplate(doc)
            End Using
            _loaded = True
        End Sub
    End Class

    Public Class ReportDefinition
        Private ReadOnly _sections As New Sections

        Public ReadOnly Property Sections As Sections
            Get
                Return _sections
            End Get
        End Property
    End Class

    Public Class Sections
        Inherits System.Collections.ObjectModel.Collection(Of Section)
    End Class

    Public Class Section
        Public Property Name As String
    End Class

    Public Class PrintOptions
        Public Property PaperSize As PaperSize
        Public Property PrinterName As String
    End Class

    Public Class LoadSaveReportException
        Inherits Exception

        Public Sub New(message As String, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
