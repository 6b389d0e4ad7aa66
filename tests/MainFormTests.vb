Public Class MainFormTests

    <Fact>
    Sub Buttons_OpenDialogs_AndSettingsSaveShowsStatus()
        Dim main As frmMain = Global.My.MyProject.Forms.frmMain
        main.Show()
        Using WhenOpen(Function(f) TypeOf f Is SettingsForm, Sub(f) CType(f, SettingsForm).SecondaryButton2.PerformClick())
            main.SettingsButton.PerformClick()
        End Using
        Assert.Equal("إعداد اتصال الخادم", main.SectionLabel.Text)
        Assert.Equal("حفظ الاعدادات", main.ActionLabel.Text)

        Dim about As Form = Nothing
        Using WhenOpen(Function(f) TypeOf f Is AboutForm, Sub(f) about = f)
            main.AboutButton.PerformClick()
        End Using
        Assert.NotNull(about)
        main.Close()
    End Sub

End Class
