Public Class AboutFormTests

    <Fact>
    Sub Opening_ShowsBannerAndHistoryText()
        Using form As New AboutForm()
            form.Show()
            Assert.NotNull(form.PictureBox1.Image)
            Assert.Contains("History of Job Search", CType(form.RichTextBoxEx1, RichTextBox).Text)
        End Using
    End Sub

    <Fact>
    Sub ClickedLink_IsStarted()
        Dim script As String = Path.Combine(Path.GetTempPath(), "about-link.sh")
        Dim mark As String = script & ".ran"
        File.Delete(mark)
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch '" & mark & "'" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Using form As New AboutForm()
            Raise(form.RichTextBoxEx1, "OnLinkClicked", New LinkClickedEventArgs(script))
        End Using
        Dim waited As Integer = 0
        While Not File.Exists(mark) AndAlso waited < 5000
            Threading.Thread.Sleep(100)
            waited += 100
        End While
        Assert.True(File.Exists(mark))
    End Sub

End Class
