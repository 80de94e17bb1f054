''' <summary>
''' Runs the frmPublishers form when the first argument is "frmPublishers", otherwise frmBooks.
''' </summary>
Module Program
    Sub Main(ByVal args As String())
        If args.Length > 0 AndAlso args(0) = "frmPublishers" Then
            Application.Run(New frmPublishers())
        Else
            Application.Run(New frmBooks())
        End If
    End Sub
End Module
