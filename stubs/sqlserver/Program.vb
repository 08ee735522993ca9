' Test stand-in for SQL Server (not the real thing): listens where the program's connection string
' points (localhost,1433), speaks the part of TDS that Mono's System.Data.SqlClient uses, and runs
' each statement, rewritten from T-SQL by TSql, on the local PostgreSQL.
'
' Settings (command line, else environment, else default):
'   --listen ADDR    SQLSTANDIN_LISTEN    127.0.0.1
'   --port N         SQLSTANDIN_PORT      1433
'   --pg CONNSTR     SQLSTANDIN_PG        Host=/var/run/postgresql;Username=root;Database=colavirtual
'   --schema PATH    SQLSTANDIN_SCHEMA    db/colavirtual.sql of the repository
'   --sample PATH    SQLSTANDIN_SAMPLE    stubs/sqlserver/sample.sql of the repository
'   --reset          SQLSTANDIN_RESET=1   drop the database first, so that it is made anew
'   --verbose        SQLSTANDIN_VERBOSE=1 write each statement run, and each error, to stderr
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Npgsql

Public Module Program
    Public PgConnectionString As String
    Public DatabaseName As String
    Public Verbose As Boolean

    Public Function Main(args As String()) As Integer
        Dim root = RepositoryRoot()
        Dim listen = Setting(args, "--listen", "SQLSTANDIN_LISTEN", "127.0.0.1")
        Dim port = Integer.Parse(Setting(args, "--port", "SQLSTANDIN_PORT", "1433"))
        PgConnectionString = Setting(args, "--pg", "SQLSTANDIN_PG", "Host=/var/run/postgresql;Username=root;Database=colavirtual")
        Dim schema = Setting(args, "--schema", "SQLSTANDIN_SCHEMA", Path.Combine(root, "db", "colavirtual.sql"))
        Dim sample = Setting(args, "--sample", "SQLSTANDIN_SAMPLE", Path.Combine(root, "stubs", "sqlserver", "sample.sql"))
        Dim reset = Flag(args, "--reset", "SQLSTANDIN_RESET")
        Verbose = Flag(args, "--verbose", "SQLSTANDIN_VERBOSE")
        DatabaseName = New NpgsqlConnectionStringBuilder(PgConnectionString).Database

        Try
            PrepareDatabase(schema, sample, reset)
        Catch ex As Exception
            Console.Error.WriteLine($"cannot prepare database {DatabaseName}: {ex.Message}")
            Return 1
        End Try

        Dim listener = New TcpListener(IPAddress.Parse(listen), port)
        listener.Start()
        Console.WriteLine($"listening on {listen}:{port}")
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session = New TdsSession(client)
            Dim worker = New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

    ''' <summary>
    ''' Makes the database when it is missing (or on --reset) from the schema, then the sample rows; either
    ''' way reads the schema, so that TSql knows the stored procedures' bodies.
    ''' </summary>
    Private Sub PrepareDatabase(schema As String, sample As String, reset As Boolean)
        Dim admin = New NpgsqlConnectionStringBuilder(PgConnectionString) With {.Database = "postgres", .Pooling = False}
        Dim isNew As Boolean
        Using conn = New NpgsqlConnection(admin.ToString())
            conn.Open()
            If reset Then Run(conn, $"DROP DATABASE IF EXISTS ""{DatabaseName}"" WITH (FORCE)")
            Using cmd = New NpgsqlCommand("SELECT count(*) FROM pg_database WHERE datname = @name", conn)
                cmd.Parameters.AddWithValue("name", DatabaseName)
                isNew = CLng(cmd.ExecuteScalar()) = 0
            End Using
            If isNew Then Run(conn, $"CREATE DATABASE ""{DatabaseName}""")
        End Using

        Dim schemaStatements = If(File.Exists(schema), TSql.TranslateScript(File.ReadAllText(schema)), Nothing)
        If schemaStatements Is Nothing Then Console.Error.WriteLine($"no schema at {schema}")
        If Not isNew Then Return

        Dim current = ""
        Try
            Using conn = New NpgsqlConnection(PgConnectionString)
                conn.Open()
                For Each statement In If(schemaStatements, New List(Of String)())
                    current = statement
                    Run(conn, statement)
                Next
                If File.Exists(sample) Then
                    For Each statement In TSql.TranslateScript(File.ReadAllText(sample))
                        current = statement
                        Run(conn, statement)
                    Next
                Else
                    Console.Error.WriteLine($"no sample rows at {sample}")
                End If
            End Using
        Catch ex As Exception
            ' A half-made database would not be made again at the next start.
            NpgsqlConnection.ClearAllPools()
            Using conn = New NpgsqlConnection(admin.ToString())
                conn.Open()
                Run(conn, $"DROP DATABASE IF EXISTS ""{DatabaseName}"" WITH (FORCE)")
            End Using
            Throw New Exception($"{ex.Message}{Environment.NewLine}in: {current}", ex)
        End Try
    End Sub

    Private Sub Run(conn As NpgsqlConnection, sql As String)
        If Verbose Then Console.Error.WriteLine(sql)
        Using cmd = New NpgsqlCommand(sql, conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Setting(args As String(), name As String, env As String, fallback As String) As String
        Dim at = Array.IndexOf(args, name)
        If at >= 0 AndAlso at + 1 < args.Length Then Return args(at + 1)
        Dim value = Environment.GetEnvironmentVariable(env)
        Return If(String.IsNullOrEmpty(value), fallback, value)
    End Function

    Private Function Flag(args As String(), name As String, env As String) As Boolean
        Return args.Contains(name) OrElse Environment.GetEnvironmentVariable(env) = "1"
    End Function

    ''' <summary>The repository holding this project, found upwards from the current folder or the program's.</summary>
    Private Function RepositoryRoot() As String
        For Each start In {Environment.CurrentDirectory, AppContext.BaseDirectory}
            Dim dir = New DirectoryInfo(start)
            While dir IsNot Nothing
                If File.Exists(Path.Combine(dir.FullName, "stubs", "sqlserver", "SqlServerStandIn.vbproj")) Then Return dir.FullName
                dir = dir.Parent
            End While
        Next
        Return Environment.CurrentDirectory
    End Function
End Module
