Public Class frmMain

    Public Sub SetStatusText(ByVal section As String, ByVal action As String)
        SectionLabel.Text = section
        ActionLabel.Text = action
    End Sub

    Private Sub SettingsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsButton.Click
        SettingsForm.ShowDialog(Me)
    End Sub

    Private Sub AboutButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutButton.Click
        AboutForm.ShowDialog(Me)
    End Sub

End Class
