' Stands in for SQL Server: one client connection. TDS requests come in; each statement runs on
' this connection's own PostgreSQL connection, and its results go back as TDS tokens.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports Npgsql
Imports NpgsqlTypes

' A parameter of an RPC request.
Friend Class Param
    Public RawName As String, Name As String   ' as sent; lower case without @
    Public Ordinal As Integer, Output As Boolean
    Public Type As Col
    Public Value As Object                     ' PostgreSQL text input (String), Byte() or Nothing
End Class

Friend Class TdsSession
    Private ReadOnly _client As TcpClient
    Private ReadOnly _net As NetworkStream
    Private _packetSize As Integer = 4096
    Private _pg As NpgsqlConnection
    Private _tx As NpgsqlTransaction
    Private _txId As Long
    Private _db As String = ""
    Private _verb As String = ""
    Private _sql As String = ""
    Private ReadOnly _lengths As New Dictionary(Of (UInteger, Short), Integer)   ' (table or view, column number) -> n of its citext_n

    Sub New(client As TcpClient)
        _client = client : _net = client.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' A packet with the reset-connection flag only rolls back the open transaction in
                ' this stub; SQL Server also resets the rest of the session's state, such as
                ' temporary tables and SET options.
                If (status And &H8) <> 0 AndAlso _tx IsNot Nothing Then _tx.Rollback() : _tx = Nothing   ' pooled connection reset
                Select Case type
                    Case &H12 : Send(PreLoginAnswer())
                    Case &H10 : If Not Login(msg) Then Exit Do
                    Case &H1 : Respond(Sub(w) Batch(msg, w), &HFD)
                    Case &H3 : Respond(Sub(w) Rpc(msg, w), &HFE)
                    Case &HE : Respond(Sub(w) Transaction(msg, w), &HFD, False)
                    Case &H6   ' attention: every response is already complete, so just acknowledge it
                        Dim w As New TokenWriter
                        w.Done(&HFD, TokenWriter.DoneAttn, 0, 0) : Send(w.Finish())
                    Case Else : Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("session ended: " & ex.Message)
        Finally
            If _pg IsNot Nothing Then _pg.Dispose()
            _client.Close()
        End Try
    End Sub

    Private Function ReadFull(buf As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim k = _net.Read(buf, got, n - got)
            If k <= 0 Then Return False
            got += k
        End While
        Return True
    End Function

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim h(7) As Byte, first = True
        Do
            If Not ReadFull(h, 8) Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim body((CInt(h(2)) << 8 Or h(3)) - 9) As Byte
            If Not ReadFull(body, body.Length) Then Return Nothing
            ms.Write(body, 0, body.Length)
        Loop Until (h(1) And 1) <> 0
        Return ms.ToArray()
    End Function

    ' Sends a response as tabular-result packets of the negotiated size.
    Private Sub Send(data As Byte())
        Dim ms As New MemoryStream(), off = 0, id = 1
        Do
            Dim n = Math.Min(_packetSize - 8, data.Length - off)
            Dim last = off + n >= data.Length
            ms.Write({4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, CByte(id And &HFF), 0}, 0, 8)
            ms.Write(data, off, n)
            off += n : id += 1
        Loop Until off >= data.Length
        _net.Write(ms.ToArray(), 0, CInt(ms.Length))
    End Sub

    Private Function PreLoginAnswer() As Byte()
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, MARS (off)
        Dim opts = {(0, New Byte() {15, 0, 7, &HD0, 0, 0}), (1, New Byte() {2}), (2, New Byte() {0}), (4, New Byte() {0})}
        Dim w As New TokenWriter, off = opts.Length * 5 + 1
        For Each o In opts
            w.B(o.Item1) : w.B(off >> 8) : w.B(off) : w.B(0) : w.B(o.Item2.Length) : off += o.Item2.Length
        Next
        w.B(&HFF)
        For Each o In opts : w.Bytes(o.Item2) : Next
        Return w.S.ToArray()
    End Function

    ' LOGIN7: any login is accepted; the database named by the login is the PostgreSQL database.
    Private Function Login(msg As Byte()) As Boolean
        Dim size = BitConverter.ToInt32(msg, 8)
        Dim db = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), 2 * BitConverter.ToUInt16(msg, 70))
        Dim w As New TokenWriter
        Try
            Dim cs As New NpgsqlConnectionStringBuilder(Program.Postgres)
            If db <> "" Then cs.Database = db
            cs.IncludeErrorDetail = True   ' the key values SQL Server names in its messages
            cs.Pooling = False             ' the client pools; a reloaded database leaves no stale connections
            _db = cs.Database
            _pg = New NpgsqlConnection(cs.ConnectionString)
            _pg.Open()
            Program.LoadFunctions(_pg)
            ' The columns of type citext_n (database/01_tables.sql), which SQL Server knows as nvarchar(n).
            Using q As New NpgsqlCommand("SELECT a.attrelid, a.attnum, substring(t.typname FROM 8)::int FROM pg_attribute a JOIN pg_type t ON t.oid = a.atttypid " &
                                         "WHERE t.typtype = 'd' AND t.typname ~ '^citext_[0-9]+$'", _pg)
                Using r = q.ExecuteReader()
                    While r.Read() : _lengths((r.GetFieldValue(Of UInteger)(0), r.GetInt16(1))) = r.GetInt32(2) : End While
                End Using
            End Using
        Catch ex As Exception
            w.Message(&HAA, 4060, 11, "Cannot open database """ & db & """ requested by the login. The login failed. " & ex.Message)
            w.Done(&HFD, TokenWriter.DoneError, 0, 0) : Send(w.Finish())
            Return False
        End Try
        w.EnvString(1, _db, "master")
        w.EnvBytes(7, Col.Collation, Array.Empty(Of Byte)())
        Const prog = "SQL Server stand-in"
        w.B(&HAD) : w.U16(1 + 4 + 1 + 2 * prog.Length + 4)
        w.B(1) : w.Bytes({&H74, 0, 0, 4}) : w.BVarChar(prog) : w.Bytes({15, 0, 7, &HD0})
        If size >= 512 AndAlso size <= 32767 Then w.EnvString(4, size.ToString(), _packetSize.ToString())
        w.Done(&HFD, 0, 0, 0)
        Send(w.Finish())
        If size >= 512 AndAlso size <= 32767 Then _packetSize = size
        Return True
    End Function

    ' Runs one request; an error ends it with an ERROR token (inside a transaction, only the request is undone).
    Private Sub Respond(work As Action(Of TokenWriter), doneToken As Integer, Optional savepoint As Boolean = True)
        Dim w As New TokenWriter
        Dim save = savepoint AndAlso _tx IsNot Nothing
        Try
            If save Then _tx.Save("tds_request")
            work(w)
            If save Then _tx.Release("tds_request")
        Catch ex As Exception
            If save AndAlso _tx IsNot Nothing Then
                Try
                    _tx.Rollback("tds_request")
                Catch
                End Try
            End If
            Dim e = MapError(ex)
            Console.Error.WriteLine("error " & e.Number & ": " & e.Message & " | " & _sql)
            w.Message(&HAA, e.Number, If(e.Number = 2627, 14, 16), e.Message)
            If e.Info IsNot Nothing Then w.Message(&HAB, 3621, 0, e.Info)
            w.Done(doneToken, TokenWriter.DoneError, 0, 0)
        End Try
        Send(w.Finish())
    End Sub

    Private Sub Batch(msg As Byte(), w As TokenWriter)
        Dim h = BitConverter.ToInt32(msg, 0)   ' ALL_HEADERS
        _sql = Encoding.Unicode.GetString(msg, h, msg.Length - h)
        Dim stmts = TSql.Translate(_sql)
        If stmts.Count = 0 Then w.Done(&HFD, 0, 0, 0)
        For Each st In stmts
            Execute(st, Nothing, w, &HFD)
        Next
    End Sub

    Private Sub Rpc(msg As Byte(), w As TokenWriter)
        Dim pos = BitConverter.ToInt32(msg, 0)   ' ALL_HEADERS
        Dim nameLen = BitConverter.ToUInt16(msg, pos) : pos += 2
        Dim name = "sp_executesql"
        If nameLen = &HFFFF Then
            Dim id = BitConverter.ToUInt16(msg, pos) : pos += 2
            ' SQL Server also runs the other numbered system procedures, such as sp_prepare and
            ' sp_execute, by their ids; this stub takes id 10, sp_executesql, only and fails the
            ' request for every other id.
            If id <> 10 Then Throw New TdsError(50000, "Of the numbered system procedures the stand-in carries sp_executesql only (id " & id & ").")
        Else
            name = Encoding.Unicode.GetString(msg, pos, 2 * nameLen) : pos += 2 * nameLen
        End If
        pos += 2   ' option flags
        Dim ps As New List(Of Param)
        While pos < msg.Length AndAlso msg(pos) <> &H80 AndAlso msg(pos) <> &HFF
            Dim p As New Param With {.Ordinal = ps.Count}
            Dim n = msg(pos)
            p.RawName = Encoding.Unicode.GetString(msg, pos + 1, 2 * n) : pos += 1 + 2 * n
            p.Name = p.RawName.TrimStart("@"c).ToLowerInvariant()
            p.Output = (msg(pos) And 1) <> 0 : pos += 1
            p.Type = Col.ReadTypeInfo(msg, pos)
            p.Value = p.Type.ReadValue(msg, pos)
            ps.Add(p)
        End While
        If String.Equals(name, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            _sql = CStr(ps(0).Value)
            Dim args As New Dictionary(Of String, Param)
            For Each p In ps.Skip(1)
                If p.Name <> "" AndAlso p.Name <> "params" AndAlso p.Name <> "stmt" Then args(p.Name) = p
            Next
            For Each st In TSql.Translate(_sql)
                Execute(st, args, w, &HFF)
            Next
            w.B(&H79) : w.I32(0)
        Else
            _sql = "EXEC " & name : _verb = "EXEC"
            Dim outs = CallProc(name, ps, w)
            ' The return status is fixed at 0 in this stub, here and after sp_executesql above,
            ' where SQL Server sends the value the procedure's RETURN gives.
            w.B(&H79) : w.I32(0)   ' RETURNSTATUS
            For Each o In outs      ' RETURNVALUE of each OUTPUT parameter
                w.B(&HAC) : w.U16(o.Item1.Ordinal) : w.BVarChar(o.Item1.RawName) : w.B(1) : w.I32(0) : w.U16(&H9)
                o.Item2.WriteTypeInfo(w) : o.Item2.WriteValue(w, o.Item3)
            Next
        End If
        w.Done(&HFE, 0, 0, 0)
    End Sub

    Private Sub Execute(st As Stmt, args As Dictionary(Of String, Param), w As TokenWriter, doneToken As Integer)
        _verb = st.Verb
        If st.Proc IsNot Nothing Then
            CallProc(st.Proc, New List(Of Param), w)
            w.Done(doneToken, 0, TokenWriter.CmdExec, 0)
            Return
        End If
        Using cmd As New NpgsqlCommand(st.Sql, _pg, _tx)
            For Each name In st.Params
                Dim a As Param = Nothing
                If args Is Nothing OrElse Not args.TryGetValue(name, a) Then Throw New TdsError(137, "Must declare the scalar variable ""@" & name & """.")
                cmd.Parameters.Add(ToPg(a.Value))
            Next
            Using r = cmd.ExecuteReader()
                If r.FieldCount > 0 Then
                    Dim n = WriteRows(r, st.Names, w)
                    w.Done(doneToken, TokenWriter.DoneCount, TokenWriter.CmdSelect, n)
                Else
                    Dim cur = If(st.Verb = "INSERT", TokenWriter.CmdInsert, If(st.Verb = "UPDATE", TokenWriter.CmdUpdate, If(st.Verb = "DELETE", TokenWriter.CmdDelete, 0)))
                    w.Done(doneToken, If(cur = 0, 0, TokenWriter.DoneCount), cur, Math.Max(r.RecordsAffected, 0))
                End If
            End Using
        End Using
    End Sub

    ' A stored procedure is the PostgreSQL function of that name: IN/INOUT arguments by name, OUT ones come back.
    Private Function CallProc(name As String, ps As List(Of Param), w As TokenWriter) As List(Of (Param, Col, Object))
        Dim proc = name.Replace("[", "").Replace("]", "")
        If proc.StartsWith("dbo.", StringComparison.OrdinalIgnoreCase) Then proc = proc.Substring(4)
        proc = proc.ToLowerInvariant()
        Dim argNames As String() = Nothing, modes As String() = Nothing, retSet As Boolean, retType As String = ""
        Using q As New NpgsqlCommand("SELECT coalesce(p.proargnames, '{}'), coalesce(p.proargmodes::text[], '{}'), p.proretset, p.prorettype::regtype::text " &
                                     "FROM pg_proc p JOIN pg_namespace n ON n.oid = p.pronamespace WHERE p.proname = $1 AND n.nspname = ANY (current_schemas(false))", _pg, _tx)
            q.Parameters.Add(New NpgsqlParameter With {.Value = proc})
            Using r = q.ExecuteReader()
                If Not Regex.IsMatch(proc, "^\w+$") OrElse Not r.Read() Then Throw New TdsError(2812, "Could not find stored procedure '" & name & "'.")
                argNames = r.GetFieldValue(Of String())(0) : modes = r.GetFieldValue(Of String())(1)
                retSet = r.GetBoolean(2) : retType = r.GetString(3)
            End Using
        End Using
        Dim sql As New StringBuilder("SELECT * FROM " & proc & "(")
        Dim outs As New List(Of (Param, Col, Object))
        Using cmd As New NpgsqlCommand() With {.Connection = _pg, .Transaction = _tx}
            For Each p In ps
                Dim i = Array.FindIndex(argNames, Function(a) String.Equals(a, p.Name, StringComparison.OrdinalIgnoreCase))
                Dim mode = If(i >= 0 AndAlso modes.Length > 0, modes(i), "i")
                If i < 0 OrElse mode = "o" OrElse mode = "t" Then
                    If p.Output Then Continue For
                    Throw New TdsError(8144, "Procedure or function " & name & " has too many arguments specified.")
                End If
                If cmd.Parameters.Count > 0 Then sql.Append(", ")
                sql.Append("""" & argNames(i) & """ => $" & (cmd.Parameters.Count + 1))
                cmd.Parameters.Add(ToPg(p.Value))
            Next
            cmd.CommandText = sql.Append(")").ToString()
            Using r = cmd.ExecuteReader()
                If retType = "void" Then Return outs
                If Not retSet AndAlso (modes.Contains("o") OrElse modes.Contains("b")) Then
                    If r.Read() Then
                        For i = 0 To r.FieldCount - 1
                            Dim colName = r.GetName(i)
                            Dim p = ps.FirstOrDefault(Function(x) x.Output AndAlso String.Equals(x.Name, colName, StringComparison.OrdinalIgnoreCase))
                            If p Is Nothing Then Continue For
                            Dim t = Col.ForPg(r.GetDataTypeName(i)), v = r.GetValue(i)   ' the procedure's type, as SQL Server sends it
                            If t.Scale < 0 Then t.Scale = If(TypeOf v Is Decimal, (Decimal.GetBits(CDec(v))(3) >> 16) And &HFF, 0)
                            outs.Add((p, t, v))
                        Next
                    End If
                Else
                    w.Done(&HFF, TokenWriter.DoneCount, TokenWriter.CmdSelect, WriteRows(r, Nothing, w))
                End If
            End Using
        End Using
        Return outs
    End Function

    ' Writes a result set (COLMETADATA and ROWs); returns its row count.
    Private Function WriteRows(r As NpgsqlDataReader, names As Dictionary(Of String, String), w As TokenWriter) As Long
        Dim cols As New List(Of Col), schema As IReadOnlyList(Of Schema.NpgsqlDbColumn) = Nothing
        For i = 0 To r.FieldCount - 1
            Dim type = r.GetDataTypeName(i), n As Integer
            If type.EndsWith("citext") Then   ' a column of type citext_n is nvarchar(n)
                If schema Is Nothing Then schema = r.GetColumnSchema()
                If _lengths.TryGetValue((schema(i).TableOID, If(schema(i).ColumnAttributeNumber, 0S)), n) Then type = "character varying(" & n & ")"
            End If
            Dim c = Col.ForPg(type), nm = r.GetName(i), spelt As String = Nothing
            If names IsNot Nothing AndAlso names.TryGetValue(nm, spelt) Then nm = spelt
            c.Name = If(nm = "?column?", "", nm)
            cols.Add(c)
        Next
        Dim rows As New List(Of Object()), maxScale(r.FieldCount - 1) As Integer
        While r.Read()
            Dim vals(r.FieldCount - 1) As Object
            For i = 0 To vals.Length - 1
                Try
                    vals(i) = r.GetValue(i)
                Catch ex As InvalidCastException
                    vals(i) = r.GetString(i)
                End Try
                If cols(i).Scale < 0 AndAlso TypeOf vals(i) Is Decimal Then maxScale(i) = Math.Max(maxScale(i), (Decimal.GetBits(CDec(vals(i)))(3) >> 16) And &HFF)
            Next
            rows.Add(vals)
        End While
        For i = 0 To cols.Count - 1   ' numeric without a declared scale: the largest scale of its values
            If cols(i).Scale < 0 Then cols(i).Scale = maxScale(i)
        Next
        w.ColMetadata(cols)
        For Each vals In rows
            w.B(&HD1)
            For i = 0 To cols.Count - 1 : cols(i).WriteValue(w, vals(i)) : Next
        Next
        Return rows.Count
    End Function

    ' Transaction manager request: begin, commit, rollback (TDS 7.2+).
    Private Sub Transaction(msg As Byte(), w As TokenWriter)
        Dim pos = BitConverter.ToInt32(msg, 0)
        Dim req = BitConverter.ToUInt16(msg, pos) : pos += 2
        _sql = "transaction request " & req
        Select Case req
            Case 5 : BeginTx(w)
            Case 7, 8
                pos += 1 + 2 * msg(pos)                          ' transaction name
                Dim again = pos < msg.Length AndAlso msg(pos) <> 0 ' begin a new one after
                If _tx IsNot Nothing Then
                    If req = 7 Then _tx.Commit() Else _tx.Rollback()
                    _tx.Dispose() : _tx = Nothing
                End If
                w.EnvBytes(If(req = 7, 9, 10), Array.Empty(Of Byte)(), BitConverter.GetBytes(_txId))
                If again Then BeginTx(w)
            ' Of the transaction manager requests this stub carries begin, commit and rollback
            ' only; SQL Server also takes the others, such as saving a savepoint, which here end
            ' the request with error 50000.
            Case Else : Throw New TdsError(50000, "The stand-in does not carry transaction request " & req & ".")
        End Select
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub BeginTx(w As TokenWriter)
        If _tx Is Nothing Then _tx = _pg.BeginTransaction()
        _txId += 1
        w.EnvBytes(8, BitConverter.GetBytes(_txId), Array.Empty(Of Byte)())
    End Sub

    ' Parameter values go untyped, so PostgreSQL infers their types as T-SQL converts implicitly.
    Private Shared Function ToPg(v As Object) As NpgsqlParameter
        If TypeOf v Is Byte() Then Return New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Bytea, .Value = v}
        Return New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Unknown, .Value = If(v, DBNull.Value)}
    End Function

    ' PostgreSQL errors as SQL Server reports them where the program reads the text.
    Private Function MapError(ex As Exception) As TdsError
        If TypeOf ex Is TdsError Then Return CType(ex, TdsError)
        Dim pe = TryCast(ex, PostgresException)
        If pe Is Nothing Then Return New TdsError(50000, ex.Message)
        Const ended = "The statement has been terminated."
        Select Case pe.SqlState
            Case "23505"
                Dim c = If(pe.ConstraintName, "")
                Dim kind = If(c.EndsWith("_pkey") OrElse c.StartsWith("pk", StringComparison.OrdinalIgnoreCase), "PRIMARY KEY", "UNIQUE KEY")
                Dim m = Regex.Match(If(pe.Detail, ""), "\)=(\(.*\)) already exists")
                Return New TdsError(2627, "Violation of " & kind & " constraint '" & c & "'. Cannot insert duplicate key in object 'dbo." & pe.TableName & "'." &
                                    If(m.Success, " The duplicate key value is " & m.Groups(1).Value & ".", ""), ended)
            Case "23503"
                Dim m = Regex.Match(If(pe.Detail, ""), "^Key \((.*?)\)=.*table ""(.*?)""")
                Dim referenced = pe.MessageText.StartsWith("update or delete")
                Dim verb = If(_verb = "UPDATE", "UPDATE", If(referenced, "DELETE", "INSERT"))
                Return New TdsError(547, "The " & verb & " statement conflicted with the " & If(referenced, "REFERENCE", "FOREIGN KEY") & " constraint """ & pe.ConstraintName &
                                    """. The conflict occurred in database """ & _db & """, table ""dbo." & m.Groups(2).Value & """, column '" & m.Groups(1).Value & "'.", ended)
        End Select
        ' Errors other than the two above keep PostgreSQL's own text under number 50000 in this
        ' stub, where SQL Server reports its own message number and text for the failure.
        Return New TdsError(50000, pe.MessageText)
    End Function
End Class
