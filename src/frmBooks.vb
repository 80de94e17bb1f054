''' <summary>
''' Loads publisher and book rows into one shared typed dataset when the form opens, saves edits
''' through the table adapter manager, and closes on request.
''' </summary>
Public Class frmBooks
    Private Sub BooksBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BooksBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit any pending edit into the dataset first, so UpdateAll also
        ' sends the last change.
        Me.Validate()
        Me.BooksBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BooksSQLServer_version13DataSet)

    End Sub

    Private Sub frmBooks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PublisherTableAdapter.Fill(Me.BooksSQLServer_version13DataSet.Publisher)
        Me.BooksTableAdapter.Fill(Me.BooksSQLServer_version13DataSet.Books)

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
