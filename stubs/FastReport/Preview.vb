' Stand-in for FastReport's PreviewControl (namespace FastReport.Preview): shows a prepared
' report's plain text in a read-only text box.
Imports System.Drawing
Imports System.Windows.Forms

Namespace FastReport.Preview

    Public Class PreviewControl
        Inherits UserControl

        Private ReadOnly _text As New TextBox With {
            .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
            .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9.0!)}

        Public Sub New()
            Controls.Add(_text)
        End Sub

        Public Property PageOffset As Point

        Friend Sub ShowText(text As String)
            _text.Text = text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        End Sub
    End Class

End Namespace
