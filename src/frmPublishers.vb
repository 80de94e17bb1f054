''' <summary>
''' Loads publisher rows into the dataset when the form opens, and writes edits back to the database
''' only after validateItems passes. Save Data sends changes for the whole dataset through the table
''' adapter manager, while Close and Save updates only the publisher table and then closes.
''' </summary>
Public Class frmPublishers
    Private Function validateItems() As Boolean
        Dim isValid As Boolean = False
        Dim ID As Integer

        ' Passes only when the ID parses as an integer of at most two characters, and the phone
        ' mask is full. Name and contact must each be non-empty, non-numeric and at most 25
        ' characters; for example, ID "123" fails on length.
        If txtPubID.Text <> "" And Int32.TryParse(txtPubID.Text, ID) And txtPubID.Text.Length <= 2 And txtPubID.Text.Length >= 0 And IsNumeric(txtPubID.Text) And (txtName.Text <> "" And Not IsNumeric(txtName.Text) And txtName.Text.Length <= 25) And (txtContact.Text <> "" And Not IsNumeric(txtContact.Text) And txtContact.Text.Length <= 25) And mtxtPhone.MaskFull Then
            isValid = True
        End If

        Return isValid
    End Function

    Private Sub PublisherBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles PublisherBindingNavigatorSaveItem.Click
        Try
            If validateItems() Then
                Me.Validate()
                ' EndEdit moves the current row's edits into the dataset before the update sends
                ' them.
                Me.PublisherBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.BooksSQLServer_version13DataSet)
            Else
                MessageBox.Show("Error")
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmPublishers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the publisher table so the binding source has rows to show.
        Me.PublisherTableAdapter.Fill(Me.BooksSQLServer_version13DataSet.Publisher)
    End Sub

    Private Sub btnCloseSave_Click(sender As Object, e As EventArgs) Handles btnCloseSave.Click
        Try
            ' As Save Data, validateItems must pass first. If Update throws, Close is skipped and the
            ' form stays open.
            If validateItems() Then
                Me.PublisherBindingSource.EndEdit()
                Me.PublisherTableAdapter.Update(Me.BooksSQLServer_version13DataSet.Publisher)
                Me.Close()
            Else
                MessageBox.Show("Error")
            End If
        Catch ex As Exception
            MessageBox.Show("Error" & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' CancelEdit discards uncommitted edits to the current row before closing.
        Me.PublisherBindingSource.CancelEdit()
        Me.Close()
    End Sub
End Class
