Public Class AboutForm

    Private Sub RichTextBoxEx1_LinkClicked(ByVal sender As Object, ByVal e As LinkClickedEventArgs) Handles RichTextBoxEx1.LinkClicked
        ' The shell opens each clicked link with its registered default handler.
        Process.Start(e.LinkText)
    End Sub

End Class
