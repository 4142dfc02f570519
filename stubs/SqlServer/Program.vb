' Stands in for Microsoft SQL Server: listens on 127.0.0.1 (port 1433, or argument 1 / SQLSTANDIN_PORT), speaks TDS 7.x
' without encryption to System.Data.SqlClient and runs every statement on a PostgreSQL database of the same name
' (PGHOST/PGPORT/PGUSER/PGPASSWORD) through Npgsql, after TSql.vb has rewritten it.
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports System.Threading
Imports Npgsql

Public Class SqlError
    Inherits Exception
    Public Number As Integer
    Public Sub New(num As Integer, msg As String)
        MyBase.New(msg)
        Number = num
    End Sub
End Class

Public Module Program
    Public PgHost As String = If(Environment.GetEnvironmentVariable("PGHOST"), "127.0.0.1")
    Public PgPort As String = If(Environment.GetEnvironmentVariable("PGPORT"), "5432")
    Public PgUser As String = If(Environment.GetEnvironmentVariable("PGUSER"), "postgres")
    Public PgPass As String = If(Environment.GetEnvironmentVariable("PGPASSWORD"), "")
    Public PgBin As String = If(Environment.GetEnvironmentVariable("PGBIN"), "/usr/lib/postgresql/15/bin")
    ReadOnly Known As New HashSet(Of String)
    ReadOnly DbLock As New Object
    ' declared spelling of table/column names, per database (PostgreSQL folds them to lower case)
    ReadOnly NameMaps As New Dictionary(Of String, Dictionary(Of String, String))

    Sub Main(args As String())
        Dim port = If(args.Length > 0, args(0), If(Environment.GetEnvironmentVariable("SQLSTANDIN_PORT"), "1433"))
        SetupTemplate()
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(port))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & port)
        Dim spid = 50
        Do
            Dim client = listener.AcceptTcpClient()
            spid += 1
            Dim s As New Session(client, spid)
            Dim th As New Thread(AddressOf s.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Sub

    Public Function ConnString(db As String, Optional pooling As Boolean = True) As String
        Dim b As New NpgsqlConnectionStringBuilder With {.Host = PgHost, .Port = Integer.Parse(PgPort), .Username = PgUser, .Database = db,
            .Pooling = pooling, .SearchPath = "public,tsql", .CommandTimeout = 0, .Timeout = 30, .Options = "-c datestyle=iso,mdy"}
        If PgPass <> "" Then b.Password = PgPass
        Return b.ConnectionString
    End Function

    Public Function PgName(db As String) As String
        Return db.Trim().ToLowerInvariant()
    End Function

    ' Puts citext and the T-SQL helpers (setup.sql) into template1 once, so every new database has them.
    Sub SetupTemplate()
        For attempt = 1 To 60
            Try
                Using c As New NpgsqlConnection(ConnString("template1", False))
                    c.Open()
                    Using cmd As New NpgsqlCommand("SELECT count(*) FROM pg_namespace WHERE nspname = 'tsql'", c)
                        If CLng(cmd.ExecuteScalar()) = 0 Then
                            cmd.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "setup.sql"))
                            cmd.ExecuteNonQuery()
                        End If
                    End Using
                End Using
                Return
            Catch ex As NpgsqlException When attempt < 60 AndAlso TypeOf ex IsNot PostgresException
                Thread.Sleep(500)
            End Try
        Next
    End Sub

    Function Scalar(c As NpgsqlConnection, sql As String, Optional p As Object = Nothing) As Object
        Using cmd As New NpgsqlCommand(sql, c)
            If p IsNot Nothing Then cmd.Parameters.AddWithValue("p", p)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Creates the PostgreSQL database for a SQL Server database name when it does not exist yet.
    Public Sub EnsureDb(db As String, Optional fresh As Boolean = False)
        Dim n = PgName(db)
        SyncLock DbLock
            If Known.Contains(n) AndAlso Not fresh Then Return
            Using c As New NpgsqlConnection(ConnString("postgres"))
                c.Open()
                Dim exists = Scalar(c, "SELECT count(*) FROM pg_database WHERE datname = @p", n)
                If fresh AndAlso CLng(exists) > 0 Then
                    NpgsqlConnection.ClearAllPools()
                    ' WITH (FORCE) drops the database even while other sessions still use it,
                    ' after the pools are emptied. SQL Server refuses to drop a database that is
                    ' in use.
                    Scalar(c, "DROP DATABASE """ & n.Replace("""", """""") & """ WITH (FORCE)")
                    exists = 0L
                End If
                ' Creating a database that already exists is accepted without complaint here. SQL
                ' Server instead raises error 1801.
                If CLng(exists) = 0 Then Scalar(c, "CREATE DATABASE """ & n.Replace("""", """""") & """")
            End Using
            Using c As New NpgsqlConnection(ConnString(n))
                c.Open()
                Scalar(c, "CREATE TABLE IF NOT EXISTS public.tsql_names (lname text PRIMARY KEY, name text NOT NULL)")
            End Using
            SyncLock NameMaps
                NameMaps.Remove(n)
            End SyncLock
            Known.Add(n)
        End SyncLock
    End Sub

    Public Sub DropDb(db As String)
        Dim n = PgName(db)
        SyncLock DbLock
            NpgsqlConnection.ClearAllPools()
            Using c As New NpgsqlConnection(ConnString("postgres"))
                c.Open()
                Scalar(c, "DROP DATABASE """ & n.Replace("""", """""") & """ WITH (FORCE)")
            End Using
            Known.Remove(n)
        End SyncLock
    End Sub

    Public Function NameMap(c As NpgsqlConnection) As Dictionary(Of String, String)
        SyncLock NameMaps
            Dim m As Dictionary(Of String, String) = Nothing
            If NameMaps.TryGetValue(c.Database, m) Then Return m
            m = New Dictionary(Of String, String)
            Try
                Using cmd As New NpgsqlCommand("SELECT lname, name FROM public.tsql_names", c), r = cmd.ExecuteReader()
                    While r.Read() : m(r.GetString(0)) = r.GetString(1) : End While
                End Using
            Catch ex As PostgresException
            End Try
            NameMaps(c.Database) = m
            Return m
        End SyncLock
    End Function

    Public Sub DeclareNames(c As NpgsqlConnection, names As List(Of String))
        If names.Count = 0 Then Return
        Using cmd As New NpgsqlCommand("INSERT INTO public.tsql_names SELECT lower(n), n FROM unnest(@p) n ON CONFLICT DO NOTHING", c)
            cmd.Parameters.AddWithValue("p", names.Distinct(StringComparer.OrdinalIgnoreCase).ToArray())
            cmd.ExecuteNonQuery()
        End Using
        SyncLock NameMaps
            NameMaps.Remove(c.Database)
        End SyncLock
    End Sub

    ' Windows path from the program -> file here: '\' -> '/', drive letter dropped, else the file name in the current folder.
    Public Function MapPath(p As String, mustExist As Boolean) As String
        Dim q = p.Replace("\"c, "/"c)
        If q.Length > 1 AndAlso q(1) = ":"c Then q = q.Substring(2)
        If Not mustExist OrElse File.Exists(q) Then Return q
        ' When the given path is missing, a file of the same name in the current folder is used.
        ' SQL Server reads only the path as given.
        Dim f = Path.GetFileName(q)
        If File.Exists(f) Then Return Path.GetFullPath(f)
        Throw New SqlError(3201, "Cannot open backup device '" & p & "'. Operating system error 2(The system cannot find the file specified.).")
    End Function

    Public Sub RunTool(tool As String, ParamArray args() As String)
        Dim psi As New ProcessStartInfo(Path.Combine(PgBin, tool)) With {.RedirectStandardError = True, .RedirectStandardOutput = True, .UseShellExecute = False}
        For Each a In New String() {"-h", PgHost, "-p", PgPort, "-U", PgUser}.Concat(args) : psi.ArgumentList.Add(a) : Next
        If PgPass <> "" Then psi.Environment("PGPASSWORD") = PgPass
        Using pr = Process.Start(psi)
            Dim outText = pr.StandardOutput.ReadToEndAsync()
            Dim err = pr.StandardError.ReadToEnd()
            pr.WaitForExit()
            If pr.ExitCode <> 0 Then Throw New SqlError(3013, tool & " failed: " & err)
        End Using
    End Sub
End Module
