Public Class SettingsFormTests

    Private ReadOnly IniPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Pribetro-Toolkit", "Database.ini")

    Public Sub New()
        File.Delete(IniPath)
        SettingsAccess.GetSettings().CKE = False
        SettingsAccess.GetSettings().Save()
    End Sub

    Private Function Finish(server As String, name As String, password As String) As String
        Dim caption As String = Nothing
        Using form As New SettingsForm(), timer As Timer = WhenOpen(AddressOf IsMessageBox, Sub(box) caption = box.Text)
            form.Show()
            form.FileBox.Text = server
            form.ValueBox2.Text = name
            form.NameBox.Text = password
            form.SaveButton.PerformClick()
        End Using
        Return caption
    End Function

    <Fact>
    Sub Finish_WithAllBoxes_WritesIniAndMarksSetupDone()
        Assert.Equal("تمت عملية اضافة قاعدة البيانات بنجاح", Finish("srv", "jobs", "pw"))
        Assert.Equal("srv[jobs[pw", File.ReadAllText(IniPath))
        Assert.True(New Global.My.MySettings().CKE)
    End Sub

    <Fact>
    Sub Finish_WithAnEmptyBox_ShowsErrorAndWritesNothing()
        Assert.Equal("عفواً", Finish("srv", "", "pw"))
        Assert.False(File.Exists(IniPath))
        Assert.False(New Global.My.MySettings().CKE)
    End Sub

    <Fact>
    Sub DroppedFiles_PutLastPathInServerBox()
        Using form As New SettingsForm()
            form.Show()
            Dim data As New DataObject(DataFormats.FileDrop, New String() {"/data/one.mdb", "/data/two.mdb"})
            Dim e As New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
            Raise(form.FileBox, "OnDragEnter", e)
            Assert.Equal(DragDropEffects.Copy, e.Effect)
            Raise(form.FileBox, "OnDragDrop", e)
            Assert.Equal("/data/two.mdb", form.FileBox.Text)
        End Using
    End Sub

End Class
