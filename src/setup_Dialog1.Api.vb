Partial Class setup_Dialog1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The SiteLink API button, shown when SiteLink is the management software: opens the API
    ''' credentials and update.
    ''' </summary>
    Private Sub API_BTN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles API_BTN.Click
        API_config.ShowDialog()
    End Sub

End Class
