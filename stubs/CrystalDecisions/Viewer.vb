' Stand-in for Crystal Reports' Windows Forms viewer (namespace CrystalDecisions.Windows.Forms):
' shows the plain text of the report given as ReportSource in a read-only text box.
Imports System.Drawing
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private _source As Object
        Private ReadOnly _text As New TextBox With {
            .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
            .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9.0!)}

        Public Sub New()
            Controls.Add(_text)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property CachedPageNumberPerDoc As Integer
        Public Property ToolPanelView As ToolPanelViewType

        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                ' Any source other than a ReportDocument, such as a report file path, shows an
                ' empty box in this stub, unlike Crystal Reports' viewer, which also opens a
                ' report file path.
                Dim report As ReportDocument = TryCast(value, ReportDocument)
                _text.Text = If(report Is Nothing, "", report.RenderText().Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf))
            End Set
        End Property
    End Class

End Namespace
