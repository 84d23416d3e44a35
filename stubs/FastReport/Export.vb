' Stand-in for FastReport's exports (FastReport.Export.ExportBase, FastReport.Export.Pdf.PDFExport):
' the PDF export writes the prepared report text as a minimal PDF to the given stream.
Imports System.ComponentModel
Imports System.IO

Namespace FastReport.Export

    Public MustInherit Class ExportBase
        Inherits Component

        Public Property ShowProgress As Boolean = True

        Friend MustOverride Sub Write(text As String, stream As Stream)
    End Class

End Namespace

Namespace FastReport.Export.Pdf

    Public Class PDFExport
        Inherits ExportBase

        Public Property Title As String
        Public Property Subject As String
        ' Plain settings: the text is written uncompressed in a standard font whatever they say.
        Public Property Compressed As Boolean
        Public Property AllowPrint As Boolean
        Public Property EmbeddingFonts As Boolean

        Friend Overrides Sub Write(text As String, stream As Stream)
            ReportFiles.WritePdf(stream, text, Title, Subject)
        End Sub
    End Class

End Namespace
