' Stands in for SQL Server: turns the T-SQL text the program sends into PostgreSQL statements.
' Lexical rewrites only; SQL Server's built-in functions and operators live in tsql.sql.
Imports System.Text
Imports System.Text.RegularExpressions

' One statement of a batch, ready for PostgreSQL.
Friend Class Stmt
    Public Sql As String                                  ' PostgreSQL text with $1, $2, ...
    Public ReadOnly Params As New List(Of String)         ' T-SQL parameter names (lower case, no @) for $1, $2, ...
    Public ReadOnly Names As New Dictionary(Of String, String) ' lower-case identifier -> its spelling in the T-SQL
    Public Verb As String = ""                            ' first keyword, upper case
    Public Proc As String                                 ' EXEC target, when the statement is an EXEC
End Class

Friend Module TSql
    Private Class Tok
        Public Kind As Char   ' w word, p @param, s string, c comment, " quoted name, space, o other
        Public Text As String
        Sub New(k As Char, t As String)
            Kind = k : Text = t
        End Sub
    End Class

    Private ReadOnly CharTypes As String() = {"char", "varchar", "nchar", "nvarchar"}

    ' Splits a T-SQL batch into its statements (at ';') and rewrites each for PostgreSQL.
    Function Translate(tsql As String) As List(Of Stmt)
        Dim result As New List(Of Stmt)
        Dim cur As New List(Of Tok)
        For Each t In Lex(tsql)
            ' Statements are split only at semicolons, so two statements sent with no ';' between
            ' them reach PostgreSQL as one Stmt, unlike SQL Server, which parses them apart
            ' without a separator.
            If t.Kind = "o"c AndAlso t.Text = ";" Then
                AddStmt(cur, result) : cur = New List(Of Tok)
            Else
                cur.Add(t)
            End If
        Next
        AddStmt(cur, result)
        Return result
    End Function

    Private Function Lex(s As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        While i < s.Length
            Dim c = s(i), j = i + 1
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso j < s.Length AndAlso s(j) = "'"c AndAlso (i = 0 OrElse Not IsWord(s(i - 1)))) Then
                If c <> "'"c Then i += 1 : j = i + 1      ' N'..' is a plain string here
                While j < s.Length
                    If s(j) = "'"c Then
                        If j + 1 < s.Length AndAlso s(j + 1) = "'"c Then j += 2 : Continue While
                        j += 1 : Exit While
                    End If
                    j += 1
                End While
                r.Add(New Tok("s"c, s.Substring(i, j - i)))
            ElseIf c = "["c Then
                j = s.IndexOf("]"c, i) : If j < 0 Then j = s.Length - 1
                Dim name = s.Substring(i + 1, j - i - 1) : j += 1
                r.Add(If(Regex.IsMatch(name, "^\w+$"), New Tok("w"c, name), New Tok(""""c, """" & name & """")))
            ElseIf c = """"c Then
                j = s.IndexOf(""""c, j) : j = If(j < 0, s.Length, j + 1)
                r.Add(New Tok(""""c, s.Substring(i, j - i)))
            ElseIf c = "-"c AndAlso j < s.Length AndAlso s(j) = "-"c Then
                j = s.IndexOf(ChrW(10), i) : If j < 0 Then j = s.Length
                r.Add(New Tok("c"c, s.Substring(i, j - i)))
            ElseIf c = "/"c AndAlso j < s.Length AndAlso s(j) = "*"c Then
                j = s.IndexOf("*/", j + 1, StringComparison.Ordinal) : j = If(j < 0, s.Length, j + 2)
                r.Add(New Tok("c"c, s.Substring(i, j - i)))
            ElseIf c = "@"c AndAlso s.Substring(i).StartsWith("@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                j = i + 10   ' the identity value this session generated last, in any scope (tsql.sql)
                r.Add(New Tok("o"c, "scope_identity()"))
            ElseIf c = "@"c AndAlso j < s.Length AndAlso IsWord(s(j)) Then
                While j < s.Length AndAlso IsWord(s(j)) : j += 1 : End While
                r.Add(New Tok("p"c, s.Substring(i + 1, j - i - 1)))
            ElseIf IsWord(c) Then
                While j < s.Length AndAlso IsWord(s(j)) : j += 1 : End While
                r.Add(New Tok("w"c, s.Substring(i, j - i)))
            ElseIf Char.IsWhiteSpace(c) Then
                While j < s.Length AndAlso Char.IsWhiteSpace(s(j)) : j += 1 : End While
                r.Add(New Tok(" "c, s.Substring(i, j - i)))
            Else
                r.Add(New Tok("o"c, c.ToString()))
            End If
            i = j
        End While
        Return r
    End Function

    Private Function IsWord(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c
    End Function

    ' Index of the next token after i that is not blank or a comment (or -1).
    Private Function NextTok(t As List(Of Tok), i As Integer) As Integer
        i += 1
        While i < t.Count AndAlso (t(i).Kind = " "c OrElse t(i).Kind = "c"c) : i += 1 : End While
        Return If(i < t.Count, i, -1)
    End Function

    Private Function IsW(t As List(Of Tok), i As Integer, word As String) As Boolean
        Return i >= 0 AndAlso i < t.Count AndAlso t(i).Kind = "w"c AndAlso String.Equals(t(i).Text, word, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Function IsO(t As List(Of Tok), i As Integer, op As String) As Boolean
        Return i >= 0 AndAlso i < t.Count AndAlso t(i).Kind = "o"c AndAlso t(i).Text = op
    End Function

    Private Sub AddStmt(t As List(Of Tok), result As List(Of Stmt))
        Dim st As New Stmt
        ' dbo.name -> name
        For j = t.Count - 2 To 0 Step -1
            If IsW(t, j, "dbo") AndAlso IsO(t, j + 1, ".") Then t.RemoveRange(j, 2)
        Next
        Dim first = NextTok(t, -1)
        If first < 0 Then Return
        st.Verb = t(first).Text.ToUpperInvariant()
        If st.Verb = "EXEC" OrElse st.Verb = "EXECUTE" Then
            Dim n = NextTok(t, first)
            If n < 0 OrElse NextTok(t, n) >= 0 Then Throw New TdsError(50000, "Only EXEC of a procedure without arguments is carried by the stand-in.")
            st.Proc = t(n).Text
            result.Add(st) : Return
        End If
        Dim limit As String = Nothing
        Dim sb As New StringBuilder()
        Dim i = 0
        While i < t.Count
            Dim k = t(i)
            If k.Kind = "w"c AndAlso IsW(t, i, "TOP") Then
                ' SELECT TOP n / TOP (n) -> ... LIMIT n
                Dim a = NextTok(t, i)
                If IsO(t, a, "(") Then
                    Dim b = NextTok(t, a), c = NextTok(t, b)
                    If IsO(t, c, ")") Then limit = t(b).Text : i = c + 1 : Continue While
                ElseIf a >= 0 AndAlso t(a).Kind = "w"c AndAlso Char.IsDigit(t(a).Text(0)) Then
                    limit = t(a).Text : i = a + 1 : Continue While
                End If
            ElseIf k.Kind = "w"c AndAlso IsW(t, i, "CONVERT") Then
                ' CONVERT(char(n), x [, style]) -> tsql_convert_char(n, x [, style])
                Dim a = NextTok(t, i), b = NextTok(t, a)
                If IsO(t, a, "(") AndAlso b >= 0 AndAlso CharTypes.Contains(t(b).Text.ToLowerInvariant()) Then
                    Dim len = "30", c = NextTok(t, b)
                    If IsO(t, c, "(") Then len = t(NextTok(t, c)).Text : c = NextTok(t, NextTok(t, NextTok(t, c)))
                    If IsO(t, c, ",") Then sb.Append("tsql_convert_char(").Append(len).Append(",") : i = c + 1 : Continue While
                End If
            End If
            Select Case k.Kind
                Case "p"c
                    Dim name = k.Text.ToLowerInvariant()
                    If Not st.Params.Contains(name) Then st.Params.Add(name)
                    sb.Append("$"c).Append(st.Params.IndexOf(name) + 1)
                Case "w"c
                    Dim low = k.Text.ToLowerInvariant()
                    If low <> k.Text AndAlso Not st.Names.ContainsKey(low) Then st.Names(low) = k.Text
                    sb.Append(k.Text)
                Case Else
                    sb.Append(k.Text)
            End Select
            i += 1
        End While
        ' The LIMIT is appended to the end of the whole statement, so a TOP inside a subquery or
        ' in the first SELECT of a UNION limits the outer result here, unlike SQL Server, where
        ' TOP applies only to its own SELECT; the words PERCENT and WITH TIES after TOP are not
        ' recognised and stay in the text.
        If limit IsNot Nothing Then sb.Append(" LIMIT ").Append(limit)
        st.Sql = sb.ToString()
        result.Add(st)
    End Sub
End Module
