Public Class ClassicMain
    Private Sub Settings_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Settings_Button.Click
        ClassicSettings.ShowDialog()
    End Sub
End Class
