<Collection("Database")>
Public Class PublishersFormTests
    Implements IDisposable

    Private ReadOnly form As frmPublishers
    Private ReadOnly boxes As New MessageBoxes()

    Public Sub New(ByVal db As Database)
        db.Clear()
        Database.Execute("INSERT INTO Publisher (PubID, Name, Contact, Phone) VALUES (@p0, @p1, @p2, @p3)", 1.0, "First", "Ann", "555-123-4567")
        Database.Execute("INSERT INTO Publisher (PubID, Name, Contact, Phone) VALUES (@p0, @p1, @p2, @p3)", 2.0, "Second", "Bob", "555-765-4321")
        form = New frmPublishers()
        form.Show()
    End Sub

    ' Types into a field as a user does: the field gets the focus, its text changes, Tab moves on.
    Private Sub Type(ByVal field As Control, ByVal text As String)
        form.ActiveControl = field
        field.Text = text
        form.SelectNextControl(field, True, True, True, True)
    End Sub

    ' Under Mono the navigator's Add new leaves the position where it was; Move last goes to the new row.
    Private Sub AddNew()
        form.BindingNavigatorAddNewItem.PerformClick()
        form.BindingNavigatorMoveLastItem.PerformClick()
    End Sub

    Private Function Names() As String()
        Return Database.Read().Publisher.Select(Function(p) p.Name).ToArray()
    End Function

    <Fact>
    Public Sub LoadShowsTheCurrentPublisherAndTheNavigatorMovesOn()
        Assert.Equal({"1", "First", "Ann", "555-123-4567"}, {form.txtPubID.Text, form.txtName.Text, form.txtContact.Text, form.mtxtPhone.Text})
        form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal({"2", "Second", "Bob", "555-765-4321"}, {form.txtPubID.Text, form.txtName.Text, form.txtContact.Text, form.mtxtPhone.Text})
    End Sub

    ' An edit, a delete and a new publisher, written by one Save Data.
    <Fact>
    Public Sub SaveDataWritesAddedEditedAndDeletedPublishers()
        Type(form.txtName, "Edited")
        form.BindingNavigatorMoveNextItem.PerformClick()
        form.BindingNavigatorDeleteItem.PerformClick()
        AddNew()
        Type(form.txtPubID, "07")
        Type(form.txtName, "New")
        Type(form.txtContact, "Cy")
        Type(form.mtxtPhone, "5550001111")
        form.PublisherBindingNavigatorSaveItem.PerformClick()

        Assert.Empty(boxes.Texts)
        Assert.Equal({"Edited", "New"}, Names())
    End Sub

    ' validateItems refuses each of these: the "Error" box, nothing written.
    <Theory>
    <InlineData("", "New", "Cy", "5550001111")>
    <InlineData("7a", "New", "Cy", "5550001111")>
    <InlineData("123", "New", "Cy", "5550001111")>
    <InlineData("07", "", "Cy", "5550001111")>
    <InlineData("07", "123", "Cy", "5550001111")>
    <InlineData("07", "New", "456", "5550001111")>
    <InlineData("07", "New", "Cy", "555000")>
    Public Sub SaveDataWithAnInvalidFieldShowsErrorAndWritesNothing(ByVal id As String, ByVal name As String, ByVal contact As String, ByVal phone As String)
        AddNew()
        Type(form.txtPubID, id)
        Type(form.txtName, name)
        Type(form.txtContact, contact)
        Type(form.mtxtPhone, phone)
        form.PublisherBindingNavigatorSaveItem.PerformClick()

        Assert.Equal({"Error"}, boxes.Texts)
        Assert.Equal({"First", "Second"}, Names())
    End Sub

    ' A new publisher whose Pub ID someone else has written since the form loaded.
    Private Sub AddPublisherThatExists()
        Database.Execute("INSERT INTO Publisher (PubID, Name) VALUES (@p0, @p1)", 7.0, "Underneath")
        AddNew()
        Type(form.txtPubID, "7")
        Type(form.txtName, "New")
        Type(form.txtContact, "Cy")
        Type(form.mtxtPhone, "5550001111")
    End Sub

    ' The database refuses a Pub ID that exists: "Error: " and its message.
    <Fact>
    Public Sub SaveDataShowsTheDatabaseError()
        AddPublisherThatExists()
        form.PublisherBindingNavigatorSaveItem.PerformClick()

        Assert.StartsWith("Error: ", Assert.Single(boxes.Texts))
        Assert.Contains("UNIQUE", boxes.Texts(0))
        Assert.Equal({"First", "Second", "Underneath"}, Names())
    End Sub

    <Fact>
    Public Sub CloseSaveWritesAndCloses()
        Type(form.txtName, "Edited")
        form.btnCloseSave.PerformClick()

        Assert.True(form.IsDisposed)
        Assert.Equal({"Edited", "Second"}, Names())
    End Sub

    ' A database error shows its message and the form stays open.
    <Fact>
    Public Sub CloseSaveWithADatabaseErrorStaysOpen()
        AddPublisherThatExists()
        form.btnCloseSave.PerformClick()

        Assert.Contains("UNIQUE", Assert.Single(boxes.Texts))
        Assert.True(form.Visible)
    End Sub

    ' validateItems refuses a numeric name as Save Data does: the "Error" box, nothing written,
    ' the form stays open.
    <Fact>
    Public Sub CloseSaveWithAnInvalidFieldShowsErrorAndWritesNothing()
        Type(form.txtName, "123")
        form.btnCloseSave.PerformClick()

        Assert.Equal({"Error"}, boxes.Texts)
        Assert.True(form.Visible)
        Assert.Equal({"First", "Second"}, Names())
    End Sub

    <Fact>
    Public Sub CloseWithoutSaveWritesNothing()
        Type(form.txtName, "Edited")
        form.btnClose.PerformClick()

        Assert.True(form.IsDisposed)
        Assert.Equal({"First", "Second"}, Names())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        boxes.Dispose()
    End Sub
End Class
