' Stands in for SQL Server: the TDS 7.4 wire format (tokens, data types) the stand-in reads and writes.
Imports System.Globalization
Imports System.IO
Imports System.Numerics
Imports System.Text

' An error reported to the client as an ERROR token with SQL Server's number.
Friend Class TdsError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public ReadOnly Info As String   ' a second, informational line (e.g. "The statement has been terminated.")
    Sub New(number As Integer, message As String, Optional info As String = Nothing)
        MyBase.New(message)
        Me.Number = number : Me.Info = info
    End Sub
End Class

' Builds the token stream of one response.
Friend Class TokenWriter
    Public ReadOnly S As New MemoryStream()
    Private _lastDone As Long = -1
    Public Const DoneMore = 1, DoneError = 2, DoneCount = &H10, DoneAttn = &H20
    Public Const CmdSelect = &HC1, CmdInsert = &HC3, CmdDelete = &HC4, CmdUpdate = &HC5, CmdExec = &HE0

    Sub B(v As Integer)
        S.WriteByte(CByte(v And &HFF))
    End Sub
    Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Sub I32(v As Integer)
        S.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Sub I64(v As Long)
        S.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Sub Bytes(b As Byte())
        S.Write(b, 0, b.Length)
    End Sub
    Sub Ucs2(s As String)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub BVarChar(s As String)
        B(s.Length) : Ucs2(s)
    End Sub

    Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token) : _lastDone = S.Position : U16(status Or DoneMore) : U16(curCmd) : I64(count)
    End Sub

    ' The response's bytes, with the "more" bit of its last DONE token cleared.
    Function Finish() As Byte()
        Dim r = S.ToArray()
        If _lastDone >= 0 Then r(CInt(_lastDone)) = CByte(r(CInt(_lastDone)) And Not DoneMore)
        Return r
    End Function

    Sub EnvString(type As Integer, newValue As String, oldValue As String)
        B(&HE3) : U16(3 + 2 * (newValue.Length + oldValue.Length)) : B(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub
    Sub EnvBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        B(&HE3) : U16(3 + newValue.Length + oldValue.Length) : B(type)
        B(newValue.Length) : Bytes(newValue) : B(oldValue.Length) : Bytes(oldValue)
    End Sub

    ' ERROR (&HAA) or INFO (&HAB) token.
    Sub Message(token As Integer, number As Integer, cls As Integer, text As String)
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        B(token) : U16(4 + 1 + 1 + 2 + 2 * text.Length + 1 + 1 + 4)
        ' Every message goes out with state 1, empty server and procedure names and line number 1,
        ' whatever statement failed, whereas SQL Server fills these in from the failing batch.
        I32(number) : B(1) : B(cls) : U16(text.Length) : Ucs2(text) : B(0) : B(0) : I32(1)
    End Sub

    Sub ColMetadata(cols As List(Of Col))
        B(&H81) : U16(cols.Count)
        For Each c In cols
            I32(0) : U16(&H9) : c.WriteTypeInfo(Me) : BVarChar(c.Name)   ' flags: nullable, updatability unknown
        Next
    End Sub

    Sub Plp(data As Byte())
        I64(data.Length)
        If data.Length > 0 Then I32(data.Length) : Bytes(data)
        I32(0)
    End Sub
End Class

' A column or parameter type: the TDS type byte and its sizes; writes and reads values of it.
Friend Class Col
    Public Name As String = ""
    Public Type As Byte          ' &H26 INTN, &H68 BITN, &H6A DECIMALN, &H6D FLTN, &H6E MONEYN, &H6F DATETIMN, &H28 DATE,
    Public Size As Integer       ' &HE7 NVARCHAR, &HEF NCHAR, &HA5 VARBINARY; Size in bytes, &HFFFF = MAX
    Public Prec As Integer, Scale As Integer
    Public Const Max = &HFFFF
    ''' <summary>
    ''' Every NCHAR and NVARCHAR column is described with this one collation, whatever collation the
    ''' PostgreSQL column uses, where SQL Server sends each column's own collation.
    ''' </summary>
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' Latin1_General, CP1252, CI_AS
    Private Shared ReadOnly Day0 As New DateTime(1900, 1, 1)

    Sub New(type As Byte, size As Integer, Optional prec As Integer = 0, Optional scale As Integer = 0)
        Me.Type = type : Me.Size = size : Me.Prec = prec : Me.Scale = scale
    End Sub

    Shared Function DecimalLength(prec As Integer) As Integer
        Return If(prec <= 9, 5, If(prec <= 19, 9, If(prec <= 28, 13, 17)))
    End Function

    ' The column type for a PostgreSQL type name as Npgsql reports it, e.g. "numeric(10, 2)".
    Shared Function ForPg(typeName As String) As Col
        Dim t = typeName.ToLowerInvariant(), a = -1, b = -1
        Dim p = t.IndexOf("("c)
        If p > 0 Then
            Dim f = t.Substring(p + 1).TrimEnd(")"c, "["c, "]"c).Split(","c)
            Integer.TryParse(f(0).Trim(), a)
            If f.Length > 1 Then Integer.TryParse(f(1).Trim(), b)
            t = t.Substring(0, p)
        End If
        Select Case t
            Case "integer" : Return New Col(&H26, 4)
            Case "smallint" : Return New Col(&H26, 2)
            Case "bigint" : Return New Col(&H26, 8)
            Case "boolean" : Return New Col(&H68, 1)
            Case "numeric" : Return If(a > 0, New Col(&H6A, DecimalLength(a), a, Math.Max(b, 0)), New Col(&H6A, 17, 38, -1))
            Case "money" : Return New Col(&H6E, 8)
            Case "double precision" : Return New Col(&H6D, 8)
            Case "real" : Return New Col(&H6D, 4)
            Case "timestamp without time zone", "timestamp with time zone" : Return New Col(&H6F, 8)
            Case "date" : Return New Col(&H28, 0)
            Case "bytea" : Return New Col(&HA5, Max)
            Case "character", "bpchar" : Return If(a > 0 AndAlso a <= 4000, New Col(&HEF, 2 * a), New Col(&HE7, Max))
            Case "character varying" : Return If(a > 0 AndAlso a <= 4000, New Col(&HE7, 2 * a), New Col(&HE7, Max))
            Case Else : Return New Col(&HE7, Max)   ' text and anything else, as text
        End Select
    End Function

    Sub WriteTypeInfo(w As TokenWriter)
        w.B(Type)
        Select Case Type
            Case &H26, &H68, &H6D, &H6E, &H6F : w.B(Size)
            Case &H6A : w.B(Size) : w.B(Prec) : w.B(Scale)
            Case &H28
            Case &HE7, &HEF : w.U16(Size) : w.Bytes(Collation)
            Case &HA5 : w.U16(Size)
        End Select
    End Sub

    Sub WriteValue(w As TokenWriter, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        If TypeOf v Is DateOnly Then v = CType(v, DateOnly).ToDateTime(TimeOnly.MinValue)
        Select Case Type
            Case &H26
                If isNull Then w.B(0) : Return
                w.B(Size) : Dim l = Convert.ToInt64(v, CultureInfo.InvariantCulture)
                For i = 0 To Size - 1 : w.B(CInt((l >> (8 * i)) And &HFF)) : Next
            Case &H68
                If isNull Then w.B(0) Else w.B(1) : w.B(If(Convert.ToBoolean(v, CultureInfo.InvariantCulture), 1, 0))
            Case &H6D
                If isNull Then w.B(0) : Return
                Dim d = Convert.ToDouble(v, CultureInfo.InvariantCulture)
                w.B(Size) : w.Bytes(If(Size = 4, BitConverter.GetBytes(CSng(d)), BitConverter.GetBytes(d)))
            Case &H6E
                If isNull Then w.B(0) : Return
                Dim m = CLng(Decimal.Round(Convert.ToDecimal(v, CultureInfo.InvariantCulture) * 10000D))
                w.B(8) : w.I32(CInt(m >> 32)) : w.Bytes(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL)))
            Case &H6A
                If isNull Then w.B(0) : Return
                Dim d = Convert.ToDecimal(v, CultureInfo.InvariantCulture)
                Dim digits = Math.Abs(Decimal.Round(d, Math.Min(Scale, 28), MidpointRounding.AwayFromZero)).ToString("F" & Scale, CultureInfo.InvariantCulture).Replace(".", "")
                Dim mag = BigInteger.Parse(digits).ToByteArray()
                w.B(Size) : w.B(If(d < 0, 0, 1))
                For i = 0 To Size - 2 : w.B(If(i < mag.Length, mag(i), 0)) : Next
            Case &H6F
                If isNull Then w.B(0) : Return
                Dim d = Convert.ToDateTime(v, CultureInfo.InvariantCulture)
                If d.Kind = DateTimeKind.Utc Then d = d.ToLocalTime()
                Dim days = CInt((d.Date - Day0).TotalDays)
                Dim ticks = CLng(Math.Round((d - d.Date).Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If ticks >= 25920000L Then days += 1 : ticks = 0
                w.B(8) : w.I32(days) : w.I32(CInt(ticks))
            Case &H28
                If isNull Then w.B(0) : Return
                Dim days = (Convert.ToDateTime(v, CultureInfo.InvariantCulture).Date - DateTime.MinValue).Days
                w.B(3) : w.B(days) : w.B(days >> 8) : w.B(days >> 16)
            Case &HE7, &HEF, &HA5
                Dim data As Byte() = Nothing
                If Not isNull Then data = If(Type = &HA5, CType(v, Byte()), Encoding.Unicode.GetBytes(Text(v)))
                If Size = Max Then
                    If data Is Nothing Then w.I64(-1) Else w.Plp(data)
                Else
                    If data Is Nothing Then w.U16(&HFFFF) Else w.U16(data.Length) : w.Bytes(data)
                End If
        End Select
    End Sub

    Private Shared Function Text(v As Object) As String
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF", CultureInfo.InvariantCulture)
        If TypeOf v Is Array AndAlso Not TypeOf v Is Byte() Then Return "{" & String.Join(",", CType(v, Array).Cast(Of Object)()) & "}"
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    ' Reads a parameter's TYPE_INFO (RPC request).
    Shared Function ReadTypeInfo(p As Byte(), ByRef pos As Integer) As Col
        Dim t = p(pos) : pos += 1
        Dim c As New Col(t, 0)
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 : c.Size = p(pos) : pos += 1
            Case &H6A, &H6C : c.Size = p(pos) : c.Prec = p(pos + 1) : c.Scale = p(pos + 2) : pos += 3
            Case &H28
            Case &H29, &H2A, &H2B : c.Scale = p(pos) : pos += 1
            Case &HE7, &HEF, &HA7, &HAF : c.Size = BitConverter.ToUInt16(p, pos) : pos += 7
            Case &HA5, &HAD : c.Size = BitConverter.ToUInt16(p, pos) : pos += 2
            Case &H22 : c.Size = BitConverter.ToInt32(p, pos) : pos += 4
            Case &H23, &H63 : c.Size = BitConverter.ToInt32(p, pos) : pos += 9
            Case Else : Throw New TdsError(50000, "The stand-in does not carry parameters of TDS type 0x" & t.ToString("X2") & ".")
        End Select
        Return c
    End Function

    ' Reads a parameter value as PostgreSQL text input (String), Byte() for binary types, or Nothing for NULL.
    Function ReadValue(p As Byte(), ByRef pos As Integer) As Object
        Dim data As Byte()
        Select Case Type
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                If Size = Max Then
                    data = ReadPlp(p, pos)
                Else
                    Dim n = BitConverter.ToUInt16(p, pos) : pos += 2
                    data = If(n = &HFFFF, Nothing, Sub_(p, pos, n))
                End If
            Case &H22, &H23, &H63
                Dim n = BitConverter.ToInt32(p, pos) : pos += 4
                data = If(n < 0, Nothing, Sub_(p, pos, n))
            Case Else
                Dim n = p(pos) : pos += 1
                data = If(n = 0, Nothing, Sub_(p, pos, n))
        End Select
        If data Is Nothing Then Return Nothing
        Dim inv = CultureInfo.InvariantCulture
        Select Case Type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            ' 8-bit string parameters are decoded as Latin-1, whatever code page their collation
            ' names, so characters that code page 1252 places at 0x80 to 0x9F, such as the euro
            ' sign, arrive as control characters, unlike SQL Server, which decodes with the
            ' collation's code page.
            Case &HA7, &HAF, &H23 : Return Encoding.Latin1.GetString(data)
            Case &HA5, &HAD, &H22 : Return data
            Case &H26
                Select Case data.Length
                    Case 1 : Return data(0).ToString(inv)
                    Case 2 : Return BitConverter.ToInt16(data, 0).ToString(inv)
                    Case 4 : Return BitConverter.ToInt32(data, 0).ToString(inv)
                    Case Else : Return BitConverter.ToInt64(data, 0).ToString(inv)
                End Select
            Case &H68 : Return If(data(0) <> 0, "1", "0")
            Case &H6D : Return If(data.Length = 4, BitConverter.ToSingle(data, 0).ToString("R", inv), BitConverter.ToDouble(data, 0).ToString("R", inv))
            Case &H6E
                Dim m = If(data.Length = 4, BitConverter.ToInt32(data, 0), (CLng(BitConverter.ToInt32(data, 0)) << 32) Or BitConverter.ToUInt32(data, 4))
                Return (m / 10000D).ToString(inv)
            Case &H6A, &H6C
                Dim mag = New BigInteger(data.Skip(1).Concat({CByte(0)}).ToArray()).ToString(inv).PadLeft(Scale + 1, "0"c)
                Dim s = If(Scale > 0, mag.Substring(0, mag.Length - Scale) & "." & mag.Substring(mag.Length - Scale).TrimEnd("0"c), mag).TrimEnd("."c)
                Return If(data(0) = 0, "-", "") & s
            Case &H6F
                Dim d As DateTime
                If data.Length = 4 Then
                    d = Day0.AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2))
                Else
                    d = Day0.AddDays(BitConverter.ToInt32(data, 0)).AddTicks(CLng(Math.Round(BitConverter.ToUInt32(data, 4) * TimeSpan.TicksPerSecond / 300.0)))
                End If
                Return d.ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF", inv)
            Case &H28
                Return DateTime.MinValue.AddDays(data(0) Or (CInt(data(1)) << 8) Or (CInt(data(2)) << 16)).ToString("yyyy-MM-dd", inv)
            Case &H24 : Return New Guid(data).ToString()
        End Select
        ' Time, datetime2 and datetimeoffset parameters (0x29, 0x2A, 0x2B) get through
        ' ReadTypeInfo but end here with error 50000, whereas SQL Server accepts them.
        Throw New TdsError(50000, "The stand-in does not carry parameters of TDS type 0x" & Type.ToString("X2") & ".")
    End Function

    Private Shared Function Sub_(p As Byte(), ByRef pos As Integer, n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(p, pos, r, 0, n) : pos += n
        Return r
    End Function

    Private Shared Function ReadPlp(p As Byte(), ByRef pos As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(p, pos) : pos += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = BitConverter.ToInt32(p, pos) : pos += 4
            If n = 0 Then Exit Do
            ms.Write(p, pos, n) : pos += n
        Loop
        Return ms.ToArray()
    End Function
End Class
