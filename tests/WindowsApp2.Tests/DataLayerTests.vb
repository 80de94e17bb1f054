''' <summary>
''' Tests the generated table adapters and TableAdapterManager against the shared database fixture,
''' covering inserts, updates, deletes, concurrency conflicts, duplicate keys and rolled-back
''' batches. Rows are seeded or changed underneath through Database.Execute on its own connection,
''' and checks read back through fresh fills, so assertions see what reached the database. RoundTrip
''' and Filled call adapters late-bound through Object, so one helper serves all seven tables.
''' Manager builds a manager holding only the Publisher and Books adapters for the UpdateAll tests.
''' </summary>
<Collection("Database")>
Public Class DataLayerTests
    Private ReadOnly db As Database

    Public Sub New(ByVal db As Database)
        Me.db = db
        ' xUnit builds a new instance for each test, so every test starts from emptied tables
        ' while sharing one server.
        db.Clear()
    End Sub

    ' Each adapter fills its table with typed rows and writes an insert, an update and a delete.
    <Fact>
    Public Sub EachAdapterFillsAndWritesItsTable()
        Dim ds As New BooksSQLServer_version13DataSet()
        RoundTrip(New AuthorTableAdapter(), ds.Author, GetType(BooksSQLServer_version13DataSet.AuthorRow), {"A1", "Lname", "Fname"}, "Lname", "Other")
        RoundTrip(New BookAuthorTableAdapter(), ds.BookAuthor, GetType(BooksSQLServer_version13DataSet.BookAuthorRow), {"0401140375", "A1"}, "AuthorID", "A2")
        RoundTrip(New BooksTableAdapter(), ds.Books, GetType(BooksSQLServer_version13DataSet.BooksRow), {"0401140375", "Title", #2/3/2001#, DBNull.Value, 10.5, 20.25, "Cat"}, "PubDate", #3/4/2002 1:02:03 PM#)
        RoundTrip(New CustomersTableAdapter(), ds.Customers, GetType(BooksSQLServer_version13DataSet.CustomersRow), {1001.0, "Last", "First", "Addr", "City", "ST", "12345", "Ref"}, "City", "Other")
        RoundTrip(New OrderItemsTableAdapter(), ds.OrderItems, GetType(BooksSQLServer_version13DataSet.OrderItemsRow), {1000.0, 1.0, "0401140375", 3.0}, "Quantity", 4.0)
        RoundTrip(New OrdersTableAdapter(), ds.Orders, GetType(BooksSQLServer_version13DataSet.OrdersRow), {1000.0, DBNull.Value, #1/1/2001#, #1/5/2001#, "Street", "City", "ST", 12345.0}, "ShipCity", "Other")
        RoundTrip(New PublisherTableAdapter(), ds.Publisher, GetType(BooksSQLServer_version13DataSet.PublisherRow), {1.0, "Name", "Contact", "555-123-4567"}, "Name", "Other")
    End Sub

    ''' <summary>
    ''' The values must follow the table's column order, because they are later compared with
    ''' ItemArray; DBNull entries must come back as DBNull.
    ''' </summary>
    Private Shared Sub RoundTrip(ByVal adapter As Object, ByVal table As DataTable, ByVal rowType As Type, ByVal values As Object(), ByVal column As String, ByVal newValue As Object)
        table.Rows.Add(values)
        adapter.Update(table)
        ' Reading into a fresh table shows what the database holds, not the rows the adapter just
        ' accepted into this table.
        Dim row As DataRow = Assert.Single(Filled(adapter, table).Rows.Cast(Of DataRow)())
        Assert.IsType(rowType, row)
        Assert.Equal(values, row.ItemArray)

        ' After Update accepts changes the same row stays Unchanged, so this edit marks it
        ' Modified and the next Update sends an UPDATE.
        table.Rows(0)(column) = newValue
        adapter.Update(table)
        Assert.Equal(newValue, Filled(adapter, table).Rows(0)(column))

        ' Delete marks the row Deleted, so the next Update sends a DELETE and then drops the row
        ' from the table.
        table.Rows(0).Delete()
        adapter.Update(table)
        Assert.Empty(Filled(adapter, table).Rows)
    End Sub

    Private Shared Function Filled(ByVal adapter As Object, ByVal table As DataTable) As DataTable
        ' A new dataset supplies an empty table of the same name, whose rows are of the same typed
        ' row class.
        Dim fresh As DataTable = New BooksSQLServer_version13DataSet().Tables(table.TableName)
        adapter.Fill(fresh)
        Return fresh
    End Function

    <Fact>
    Public Sub UpdateOfARowChangedUnderneathThrowsAndWritesNothing()
        Database.Execute("INSERT INTO Publisher (PubID, Name) VALUES (@p0, @p1)", 1.0, "Name")
        Dim ds As New BooksSQLServer_version13DataSet()
        Dim adapter As New PublisherTableAdapter()
        adapter.Fill(ds.Publisher)
        ' The change on another connection leaves the adapter's original values stale, so its
        ' UPDATE affects no row and the adapter raises DBConcurrencyException.
        Database.Execute("UPDATE Publisher SET Name = @p0", "Underneath")
        ds.Publisher(0).Name = "Mine"

        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(ds.Publisher))
        Assert.Equal("Underneath", Database.Read().Publisher(0).Name)
    End Sub

    <Fact>
    Public Sub InsertOfAnExistingKeyThrowsSqlException()
        Database.Execute("INSERT INTO Publisher (PubID, Name) VALUES (@p0, @p1)", 1.0, "Name")
        Dim ds As New BooksSQLServer_version13DataSet()
        ' PubID 1 already exists, so this Added row becomes an INSERT that the database's key
        ' refuses.
        ds.Publisher.AddPublisherRow(1.0, "Other", "Contact", "555-123-4567")

        Assert.Throws(Of SqlException)(Sub() Call New PublisherTableAdapter().Update(ds.Publisher))
        Assert.Equal("Name", Database.Read().Publisher(0).Name)
    End Sub

    Private Shared Function Manager() As TableAdapterManager
        Return New TableAdapterManager() With {.PublisherTableAdapter = New PublisherTableAdapter(), .BooksTableAdapter = New BooksTableAdapter()}
    End Function

    ' A new publisher and its new book go in with one call, and out with one: parents are inserted first
    ' and deleted last, else the database's foreign key refuses.
    <Fact>
    Public Sub UpdateAllInsertsParentsFirstAndDeletesThemLast()
        Dim ds As New BooksSQLServer_version13DataSet()
        Dim publisher = ds.Publisher.AddPublisherRow(7.0, "Name", "Contact", "555-123-4567")
        ds.Books.AddBooksRow("0401140375", "Title", #2/3/2001#, publisher, 10.5, 20.25, "Cat")

        ' Two rows are written: one publisher and one book. Success accepts the changes, so a
        ' second call writes nothing.
        Assert.Equal(2, Manager().UpdateAll(ds))
        Assert.False(ds.HasChanges())
        Assert.Equal(0, Manager().UpdateAll(ds))
        Assert.Equal(7.0, Database.Read().Books(0).PubID)

        ds.Books(0).Delete()
        ds.Publisher(0).Delete()
        Assert.Equal(2, Manager().UpdateAll(ds))
        Assert.Equal(0, Database.Read().Publisher.Count)
    End Sub

    ' A concurrency conflict or a duplicate key anywhere rolls back what UpdateAll already wrote.
    <Fact>
    Public Sub UpdateAllRollsBackOnFailure()
        Database.Execute("INSERT INTO Books (ISBN, Title) VALUES (@p0, @p1)", "0401140375", "Title")
        Dim ds As New BooksSQLServer_version13DataSet()
        Call New BooksTableAdapter().Fill(ds.Books)
        ' The added publisher is pending alongside the conflicting book edit; afterwards the
        ' database has no publisher and the row is still Added, so neither the write nor the
        ' acceptance survived.
        ds.Publisher.AddPublisherRow(7.0, "Name", "Contact", "555-123-4567")
        ds.Books(0).Title = "Mine"
        Database.Execute("UPDATE Books SET Title = @p0", "Underneath")

        Assert.Throws(Of DBConcurrencyException)(Sub() Manager().UpdateAll(ds))
        Assert.Equal(0, Database.Read().Publisher.Count)
        Assert.Equal(DataRowState.Added, ds.Publisher(0).RowState)

        ' Rejecting the book edit removes the conflict, so the next failure comes only from the
        ' duplicate ISBN inserted underneath.
        ds.Books.RejectChanges()
        ds.Books.AddBooksRow("0201140375", "Second", #2/3/2001#, ds.Publisher(0), 1.0, 2.0, "Cat")
        Database.Execute("INSERT INTO Books (ISBN, Title) VALUES (@p0, @p1)", "0201140375", "Underneath")

        Assert.Throws(Of SqlException)(Sub() Manager().UpdateAll(ds))
        Assert.Equal(0, Database.Read().Publisher.Count)
    End Sub

    <Fact>
    Public Sub UpdateAllRefusesAdaptersWithOtherConnectionStrings()
        Dim ds As New BooksSQLServer_version13DataSet()
        ds.Publisher.AddPublisherRow(7.0, "Name", "Contact", "555-123-4567")
        Dim manager As TableAdapterManager = DataLayerTests.Manager()
        ' Application Name leaves the server the same but changes the string's text, and UpdateAll
        ' refuses the mismatch before writing anything.
        manager.BooksTableAdapter.Connection.ConnectionString = Database.ConnectionString & ";Application Name=Other"

        Assert.Throws(Of ArgumentException)(Sub() manager.UpdateAll(ds))
        Assert.Equal(0, Database.Read().Publisher.Count)
    End Sub
End Class
