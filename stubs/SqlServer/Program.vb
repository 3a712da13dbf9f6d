' Stands in for Microsoft SQL Server, which cannot run here.
' It listens on 127.0.0.1, speaks the part of TDS 7.4 that Mono's managed SqlClient uses (Tds.vb) and runs the
' project's T-SQL (TSql.vb) on SQLite through Mono.Data.Sqlite, one database file per catalogue.
' A catalogue <Catalog>.db is created in the data folder on first use from the T-SQL script <Catalog>.sql
' (GO-separated batches) in the schema folder.
'
' Usage: mono SqlServer.exe <dataFolder> <schemaFolder> [port]      (port 1433 by default)

Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Sub Main(args As String())
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: mono SqlServer.exe <dataFolder> <schemaFolder> [port]")
            Environment.Exit(2)
        End If
        Catalogs.DataFolder = Path.GetFullPath(args(0))
        Catalogs.SchemaFolder = Path.GetFullPath(args(1))
        Directory.CreateDirectory(Catalogs.DataFolder)
        Dim port = If(args.Length > 2, Integer.Parse(args(2)), 1433)

        SqliteFunction.RegisterFunction(GetType(TSqlCollation))
        SqliteFunction.RegisterFunction(GetType(TSqlDateCollation))

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data " & Catalogs.DataFolder & ", schema " & Catalogs.SchemaFolder)
        Dim spid = 50
        Do
            Dim client = listener.AcceptTcpClient()
            spid += 1
            Dim s As New Session(client, spid)
            Dim t As New Thread(AddressOf s.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

End Module

''' <summary>The catalogues: one SQLite file each, created from its schema script when missing.</summary>
Friend Module Catalogs
    Public DataFolder As String
    Public SchemaFolder As String
    Private ReadOnly Gate As New Object

    Public Function Open(name As String) As SqliteConnection
        Dim dbPath As String
        SyncLock Gate
            dbPath = Ensure(name)
        End SyncLock
        Dim c As New SqliteConnection("Data Source=" & dbPath & ";Journal Mode=WAL")
        Try
            c.Open()
            Exec(c, "PRAGMA busy_timeout=30000")
            AttachViews(c)
        Catch
            c.Dispose()
            Throw
        End Try
        Return c
    End Function

    Private Sub AttachViews(c As SqliteConnection)
        ' views over other catalogues' tables (SRV_WEB.dbo.x): attach those catalogues and create the views for this connection
        Dim views As New List(Of String())
        Using cmd As New SqliteCommand("SELECT name, refs, sql FROM _views", c)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    views.Add({r.GetString(0), r.GetString(1), r.GetString(2)})
                End While
            End Using
        End Using
        Dim attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each v In views
            For Each ref In v(1).Split(","c)
                If attached.Add(ref) Then
                    SyncLock Gate
                        Exec(c, "ATTACH DATABASE '" & Ensure(ref).Replace("'", "''") & "' AS " & Engine.Q(ref))
                    End SyncLock
                End If
            Next
            Exec(c, "CREATE TEMP VIEW " & Engine.Q(v(0)) & " " & v(2))
        Next
    End Sub

    ''' <summary>The catalogue's file, created from its script when missing.</summary>
    Private Function Ensure(name As String) As String
        Dim script = FindScript(name)
        If script IsNot Nothing Then name = Path.GetFileNameWithoutExtension(script)
        Dim dbPath = Path.Combine(DataFolder, name & ".db")
        If Not File.Exists(dbPath) Then
            If script Is Nothing Then Throw New TSqlError(4060, 11, "Cannot open database """ & name & """ requested by the login. The login failed.")
            Create(name, script, dbPath)
        End If
        Return dbPath
    End Function

    Private Sub Exec(c As SqliteConnection, sql As String)
        Using cmd As New SqliteCommand(sql, c)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function FindScript(name As String) As String
        If Not Directory.Exists(SchemaFolder) Then Return Nothing
        For Each f In Directory.GetFiles(SchemaFolder, "*.sql")
            If String.Equals(Path.GetFileNameWithoutExtension(f), name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Nothing
    End Function

    ''' <summary>Runs the catalogue's script batch by batch into a new file; the file appears only when the whole script ran.</summary>
    Private Sub Create(name As String, script As String, dbPath As String)
        Dim tmp = dbPath & ".new"
        If File.Exists(tmp) Then File.Delete(tmp)
        Try
            Using c As New SqliteConnection("Data Source=" & tmp & ";Journal Mode=WAL")
                c.Open()
                Exec(c, "CREATE TABLE _procedures (name TEXT PRIMARY KEY COLLATE NOCASE, params TEXT, body TEXT);" &
                        " CREATE TABLE _views (name TEXT PRIMARY KEY COLLATE NOCASE, refs TEXT, sql TEXT)")
                Dim e As New Engine With {.Conn = c, .Catalog = name, .Sink = New NullSink}
                Dim batch As New StringBuilder
                For Each line In File.ReadAllLines(script).Concat({"GO"})
                    If line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                        Try
                            e.RunBatch(batch.ToString(), New Dictionary(Of String, Object))
                        Catch ex As Exception
                            Throw New TSqlError(50000, 16, "Creating catalogue " & name & " from " & script & " failed: " & Engine.AsError(ex).Message & vbLf & "in batch:" & vbLf & batch.ToString())
                        End Try
                        batch.Clear()
                    Else
                        batch.AppendLine(line)
                    End If
                Next
            End Using
            File.Move(tmp, dbPath)
            Console.WriteLine("created catalogue " & name & " from " & script)
        Finally
            For Each f In {tmp, tmp & "-wal", tmp & "-shm"}
                If File.Exists(f) Then File.Delete(f)
            Next
        End Try
    End Sub
End Module

''' <summary>SQL Server's default collation for text columns: case-insensitive, trailing blanks ignored.</summary>
<SqliteFunction(Name:="TSQL", FuncType:=FunctionType.Collation)>
Friend Class TSqlCollation
    Inherits SqliteFunction
    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        Return CultureInfo.InvariantCulture.CompareInfo.Compare(param1.TrimEnd(" "c), param2.TrimEnd(" "c), CompareOptions.IgnoreCase)
    End Function
End Class

''' <summary>datetime columns hold text; compare them as dates so '2009-01-01' equals '2009-01-01 00:00:00.000'.</summary>
<SqliteFunction(Name:="TSQLDATE", FuncType:=FunctionType.Collation)>
Friend Class TSqlDateCollation
    Inherits SqliteFunction
    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        Dim a, b As DateTime
        If DateTime.TryParse(param1, CultureInfo.InvariantCulture, DateTimeStyles.None, a) AndAlso
           DateTime.TryParse(param2, CultureInfo.InvariantCulture, DateTimeStyles.None, b) Then Return a.CompareTo(b)
        Return String.CompareOrdinal(param1, param2)
    End Function
End Class
