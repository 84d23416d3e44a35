' Stands in for SQL Server: a TDS 7.4 listener (no encryption) for System.Data.SqlClient that hands
' every statement to PostgreSQL. Settings come from SqlServer.conf; arguments name=value override them.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Npgsql

Module Program
    Public Postgres As String
    Private ReadOnly Loaded As New HashSet(Of String)

    Function Main(args As String()) As Integer
        Dim cfg As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each line In File.ReadAllLines(Path.Combine(AppContext.BaseDirectory, "SqlServer.conf")).Concat(args)
            Dim t = line.Trim(), eq = t.IndexOf("="c)
            If Not t.StartsWith("#") AndAlso eq > 0 Then cfg(t.Substring(0, eq).Trim()) = t.Substring(eq + 1).Trim()
        Next
        Postgres = cfg("postgres")
        Try
            Using c As New NpgsqlConnection(Postgres)
                c.Open() : LoadFunctions(c)
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("PostgreSQL not ready yet (" & ex.Message & "); tsql.sql loads at the first login.")
        End Try
        Dim listener As New TcpListener(IPAddress.Parse(cfg("listen")), Integer.Parse(cfg("port")))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on " & listener.LocalEndpoint.ToString())
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim session As New TdsSession(client)
            Call New Thread(AddressOf session.Run) With {.IsBackground = True}.Start()
        Loop
    End Function

    ' Loads tsql.sql (SQL Server's built-ins as PostgreSQL functions) into a database, once per
    ' database and run, and again if the database was made anew since (then with its types anew).
    Sub LoadFunctions(c As NpgsqlConnection)
        SyncLock Loaded
            If Loaded.Contains(c.Database) Then
                Using q As New NpgsqlCommand("SELECT to_regprocedure('scope_identity()') IS NOT NULL", c)
                    If CBool(q.ExecuteScalar()) Then Return
                End Using
            End If
            Using q As New NpgsqlCommand(File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "tsql.sql")), c)
                q.ExecuteNonQuery()
            End Using
            c.ReloadTypes()   ' a database made anew has new type ids (citext)
            Loaded.Add(c.Database)
        End SyncLock
    End Sub
End Module
