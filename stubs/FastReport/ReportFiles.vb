' Stand-in helper shared by the report renderer stand-ins (FastReport and, linked into its project,
' Crystal Reports): opens template paths written with Windows separators, and writes plain report
' text as a minimal PDF (Courier, one text stream per page).
Imports System
Imports System.Collections.Generic
Imports System.IO
Imports System.Text

Friend Module ReportFiles
    Private Const LinesPerPage As Integer = 64
    Private Const CharsPerLine As Integer = 100

    ' The program builds template paths with "\"; on other systems they are turned into the local
    ' separator so the same file is found.
    Friend Function LocalPath(path As String) As String
        If IO.Path.DirectorySeparatorChar = "\"c OrElse path Is Nothing Then Return path
        Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Function

    Friend Sub WritePdf(output As Stream, text As String, title As String, subject As String)
        Dim latin1 As Encoding = Encoding.GetEncoding(28591)
        Dim lines As New List(Of String)
        For Each raw As String In (If(text, "")).Replace(vbCr, "").Split(ControlChars.Lf)
            Dim line As String = raw.Replace(ControlChars.Tab, " "c)
            Do While line.Length > CharsPerLine
                lines.Add(line.Substring(0, CharsPerLine))
                line = line.Substring(CharsPerLine)
            Loop
            lines.Add(line)
        Next
        Dim pages As New List(Of String)
        For first As Integer = 0 To Math.Max(lines.Count - 1, 0) Step LinesPerPage
            Dim content As New StringBuilder("BT /F1 9 Tf 11 TL 36 760 Td" & vbLf)
            For i As Integer = first To Math.Min(first + LinesPerPage, lines.Count) - 1
                content.Append("(" & Escape(lines(i)) & ") Tj T*" & vbLf)
            Next
            content.Append("ET" & vbLf)
            pages.Add(content.ToString())
        Next

        ' Objects: 1 catalog, 2 page tree, 3 font, 4 info, then a page and its content per page.
        Dim objects As New List(Of String)
        Dim kids As New StringBuilder
        For p As Integer = 0 To pages.Count - 1
            kids.Append(CStr(5 + 2 * p) & " 0 R ")
        Next
        objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
        objects.Add("<< /Type /Pages /Kids [" & kids.ToString().Trim() & "] /Count " & pages.Count & " >>")
        objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>")
        objects.Add("<< /Title (" & Escape(title) & ") /Subject (" & Escape(subject) & ") >>")
        For p As Integer = 0 To pages.Count - 1
            objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /Font << /F1 3 0 R >> >> /Contents " & CStr(6 + 2 * p) & " 0 R >>")
            objects.Add("<< /Length " & latin1.GetByteCount(pages(p)) & " >>" & vbLf & "stream" & vbLf & pages(p) & "endstream")
        Next

        Dim pdf As New MemoryStream
        Dim put = Sub(s As String)
                      Dim b() As Byte = latin1.GetBytes(s)
                      pdf.Write(b, 0, b.Length)
                  End Sub
        put("%PDF-1.4" & vbLf)
        Dim offsets As New List(Of Long)
        For i As Integer = 0 To objects.Count - 1
            offsets.Add(pdf.Length)
            put(CStr(i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref As Long = pdf.Length
        put("xref" & vbLf & "0 " & CStr(objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
        For Each offset As Long In offsets
            put(offset.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        put("trailer" & vbLf & "<< /Size " & CStr(objects.Count + 1) & " /Root 1 0 R /Info 4 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
        pdf.Position = 0
        pdf.CopyTo(output)
    End Sub

    ' PDF string literal: backslash and parentheses escaped, characters outside Latin-1 as "?".
    Private Function Escape(s As String) As String
        Dim sb As New StringBuilder
        For Each c As Char In If(s, "")
            If c = "\"c OrElse c = "("c OrElse c = ")"c Then
                sb.Append("\"c).Append(c)
            ElseIf AscW(c) > 255 OrElse AscW(c) < 32 Then
                sb.Append("?"c)
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function
End Module
