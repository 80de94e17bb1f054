''' <summary>
''' Drives the books form through its own controls and checks both what it shows and what it writes
''' to the database. Before each test, the constructor clears the database through the shared
''' Database fixture, seeds two publishers and two books with known values, and shows a new form.
''' Dispose disposes that form afterwards. Grid edits go through Type, which makes a cell current,
''' edits it and ends the edit. Membership in the Database collection keeps these tests from running
''' in parallel with the other tests in that collection.
''' </summary>
<Collection("Database")>
Public Class BooksFormTests
    Implements IDisposable

    Private ReadOnly form As frmBooks

    Public Sub New(ByVal db As Database)
        db.Clear()
        Database.Execute("INSERT INTO Publisher (PubID, Name) VALUES (@p0, @p1)", 1.0, "First")
        Database.Execute("INSERT INTO Publisher (PubID, Name) VALUES (@p0, @p1)", 2.0, "Second")
        Database.Execute("INSERT INTO Books (ISBN, Title, PubDate, PubID, Cost, Retail, Category) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", "0401140375", "Title", #2/3/2001#, 1.0, 10.5, 20.25, "Cat")
        Database.Execute("INSERT INTO Books (ISBN, Title, PubDate, PubID, Cost, Retail, Category) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", "0201140375", "Other", #4/5/2006#, 2.0, 1.5, 2.25, "Cat")
        form = New frmBooks()
        form.Show()
    End Sub

    ' Types into a grid cell as a user does: the cell becomes current, is edited, and the edit ends.
    Private Sub Type(ByVal column As Integer, ByVal row As Integer, ByVal text As String)
        Dim grid As DataGridView = form.BooksDataGridView
        grid.CurrentCell = grid(column, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    <Fact>
    Public Sub LoadListsPublishersAndBooks()
        Assert.Equal({"First", "Second"}, form.NameListBox.Items.Cast(Of Object)().Select(Function(item) form.NameListBox.GetItemText(item)))
        Dim cells As DataGridViewCellCollection = form.BooksDataGridView.Rows(0).Cells
        ' Cost and Retail (cells 4 and 5) are compared as formatted text, so they must show as
        ' currency with two decimals in the current culture.
        Assert.Equal({"0401140375", "Title", #2/3/2001#, 10.5.ToString("C2"), 20.25.ToString("C2"), "Cat"}, {cells(0).Value, cells(1).Value, cells(2).Value, cells(4).FormattedValue, cells(5).FormattedValue, cells(6).Value})
        Assert.False(form.BooksDataGridView.Columns(3).Visible)
        Assert.Equal(2, form.BooksBindingSource.Count)
    End Sub

    ' A book added (under Mono, Add new and then Move last), one edited and one deleted in the
    ' grid, written by Save Data.
    <Fact>
    Public Sub SaveDataWritesAddedEditedAndDeletedBooks()
        form.BindingNavigatorAddNewItem.PerformClick()
        form.BindingNavigatorMoveLastItem.PerformClick()
        ' Row 2 is the row just added below the two seeded books; its ISBN is typed first, then
        ' its title.
        Type(0, 2, "0301140375")
        Type(1, 2, "New")
        Type(1, 0, "Edited")
        ' The expected list lacks 0201140375, so row 1 must hold that seeded book when Delete is
        ' clicked.
        form.BooksDataGridView.CurrentCell = form.BooksDataGridView(0, 1)
        form.BindingNavigatorDeleteItem.PerformClick()
        form.BooksBindingNavigatorSaveItem.PerformClick()

        Assert.Equal({"0401140375/Edited", "0301140375/New"}, Database.Read().Books.Select(Function(b) b.ISBN & "/" & b.Title))
    End Sub

    <Fact>
    Public Sub CloseClosesTheForm()
        form.btnClose.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub
End Class
