' Starts the SQL Server stand-in (stubs/) in this process on a fresh database file, at the port that
' the program's connection setting names, and gives the tests a clean database and a way to look at it.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Database
    Implements IDisposable

    Public Shared ReadOnly ConnectionString As String = Global.WindowsApp2.My.MySettings.Default.BooksSQLServer_version13ConnectionString
    Private ReadOnly file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
    Private ReadOnly server As SqlServerStandIn.TdsServer

    Public Sub New()
        Dim dataSource As String = New SqlConnectionStringBuilder(ConnectionString).DataSource
        server = New SqlServerStandIn.TdsServer(file, CInt(dataSource.Split(","c)(1)))
        server.Start()
    End Sub

    Public Sub Clear()
        Execute("DELETE FROM BookAuthor; DELETE FROM OrderItems; DELETE FROM Orders; DELETE FROM Books; DELETE FROM Author; DELETE FROM Customers; DELETE FROM Publisher")
    End Sub

    ' Runs a statement with the values as @p0, @p1, ... and returns the rows it affected.
    Public Shared Function Execute(ByVal sql As String, ByVal ParamArray values As Object()) As Integer
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    ' The database's current rows, read through the program's own adapters.
    Public Shared Function Read() As BooksSQLServer_version13DataSet
        Dim ds As New BooksSQLServer_version13DataSet()
        Call New PublisherTableAdapter().Fill(ds.Publisher)
        Call New BooksTableAdapter().Fill(ds.Books)
        Return ds
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        server.Stop()
        IO.File.Delete(file)
    End Sub
End Class

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of Database)
End Class
