' A stand-in for SQL Server: listens on 127.0.0.1, speaks as much TDS 7.4 as Mono's SqlClient uses,
' and hands every SQL statement to SQLite. A new database file gets the schema script embedded in this assembly.
Public Class TdsServer

    Private Const SchemaResource As String = "BooksSQLServer_version13.sql"

    Private ReadOnly _databaseFile As String
    Private ReadOnly _port As Integer
    Private ReadOnly _sessions As New List(Of TdsSession)
    Private _listener As TcpListener
    Private _acceptThread As Thread
    Private _lastTransactionId As Long

    Public Sub New(databaseFile As String, port As Integer)
        _databaseFile = databaseFile
        _port = port
    End Sub

    ' Creates the database file if it is new, then listens; returns once clients can connect.
    Public Sub Start()
        If Not File.Exists(_databaseFile) Then CreateDatabase()
        _listener = New TcpListener(IPAddress.Loopback, _port)
        _listener.Start()
        _acceptThread = New Thread(AddressOf AcceptClients) With {.IsBackground = True}
        _acceptThread.Start()
    End Sub

    ' Stops listening and closes every client connection (and so its SQLite connection).
    Public Sub [Stop]()
        _listener.Stop()
        _acceptThread.Join()
        Dim sessions As TdsSession()
        SyncLock _sessions
            sessions = _sessions.ToArray()
        End SyncLock
        For Each session In sessions
            session.Disconnect()
        Next
    End Sub

    Friend Function OpenDatabase() As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & _databaseFile)
        connection.Open()
        Using pragmas As New SqliteCommand("PRAGMA foreign_keys = ON; PRAGMA busy_timeout = 5000", connection)
            pragmas.ExecuteNonQuery()
        End Using
        Return connection
    End Function

    Friend Function NewTransactionId() As Long
        Return Interlocked.Increment(_lastTransactionId)
    End Function

    Friend Sub Forget(session As TdsSession)
        SyncLock _sessions
            _sessions.Remove(session)
        End SyncLock
    End Sub

    Private Sub CreateDatabase()
        Dim script As String
        Using stream = GetType(TdsServer).Assembly.GetManifestResourceStream(SchemaResource),
              reader As New StreamReader(stream)
            script = reader.ReadToEnd()
        End Using
        Using connection = OpenDatabase()
            For Each statement In SqlRunner.SplitStatements(script)
                SqlRunner.Run(connection, statement, New Dictionary(Of String, Object))
            Next
        End Using
    End Sub

    Private Sub AcceptClients()
        Try
            Do
                Dim session As New TdsSession(Me, _listener.AcceptTcpClient())
                SyncLock _sessions
                    _sessions.Add(session)
                End SyncLock
                session.Start()
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
            ' The listener was stopped.
        End Try
    End Sub

End Class
