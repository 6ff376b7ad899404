' SqlServer: a stand-in for Microsoft SQL Server, written for the MelvoTor project.
'
' It is not a copy of any other program. It listens on 127.0.0.1:1433, speaks the
' part of the TDS protocol ([MS-TDS]) that System.Data.SqlClient uses for this
' project (pre-login, login, SQL batches, sp_executesql calls, transactions), and
' runs the statements on a SQLite database file through Microsoft.Data.Sqlite.
'
' Start:  dotnet run --project stubs/SqlServer -- <database file> [<script.sql> ...]
' The scripts run once, in order, only when the database file did not exist before.

Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program

    ''' <summary>TCP port that SQL Server listens on.</summary>
    Public Const Port As Integer = 1433

    ''' <summary>Connection string of the SQLite database file, shared by all sessions.</summary>
    Public ConnectionString As String

    Private ReadOnly ConsoleLock As New Object()

    Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: SqlServer <database file> [<script.sql> ...]")
            Return 2
        End If

        Dim databasePath = Path.GetFullPath(args(0))
        Dim isNew = Not File.Exists(databasePath)
        Dim folder = Path.GetDirectoryName(databasePath)
        If folder <> "" Then Directory.CreateDirectory(folder)
        ConnectionString = New SqliteConnectionStringBuilder With {.DataSource = databasePath}.ToString()

        Try
            Using connection = OpenDatabase()
                Using command = connection.CreateCommand()
                    command.CommandText = "PRAGMA journal_mode=WAL;"
                    command.ExecuteNonQuery()
                End Using
                If isNew Then
                    For Each script In args.Skip(1)
                        RunScript(connection, script)
                    Next
                End If
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("SqlServer: " & ex.Message)
            If isNew Then
                SqliteConnection.ClearAllPools()
                For Each suffix In {"", "-wal", "-shm"}
                    File.Delete(databasePath & suffix)
                Next
            End If
            Return 1
        End Try

        Dim listener As New TcpListener(IPAddress.Loopback, Port)
        Try
            listener.Start()
        Catch ex As SocketException
            Console.Error.WriteLine($"SqlServer: cannot listen on 127.0.0.1:{Port}: {ex.Message}")
            Return 1
        End Try
        Log($"listening on 127.0.0.1:{Port}, database {databasePath}")
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client)
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

    Function OpenDatabase() As SqliteConnection
        Dim connection As New SqliteConnection(ConnectionString)
        connection.Open()
        Return connection
    End Function

    ''' <summary>Runs a T-SQL script file (with GO lines) on a new database, in one transaction.</summary>
    Private Sub RunScript(connection As SqliteConnection, scriptPath As String)
        Log($"running {scriptPath}")
        Dim text = File.ReadAllText(scriptPath)
        Dim count = 0
        Using transaction = connection.BeginTransaction()
            For Each batch In TSql.SplitBatches(text)
                For Each statement In TSql.SplitStatements(batch, atStatementLines:=True)
                    If TSql.IsIgnored(statement) Then Continue For
                    Using command = connection.CreateCommand()
                        command.CommandText = statement
                        Try
                            command.ExecuteNonQuery()
                        Catch ex As SqliteException
                            Throw New InvalidOperationException($"{scriptPath}: {ex.Message}{Environment.NewLine}in: {Shorten(statement)}", ex)
                        End Try
                    End Using
                    count += 1
                Next
            Next
            transaction.Commit()
        End Using
        Log($"{scriptPath}: {count} statements")
    End Sub

    Function Shorten(text As String) As String
        Return If(text.Length > 300, text.Substring(0, 300) & "...", text)
    End Function

    Sub Log(message As String)
        SyncLock ConsoleLock
            Console.WriteLine($"{DateTime.Now:HH:mm:ss} {message}")
        End SyncLock
    End Sub

End Module
