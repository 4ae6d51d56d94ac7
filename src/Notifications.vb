''' <summary>
''' The notification settings (SMS_Settings.mdb, table SMS): the e-mail addresses and the text
''' phones with their carriers' e-mail gateways, the SMTP server the alerts go through, and which
''' alerts are sent. Save stores them and the program sends by them from then on.
''' </summary>
Public Class Notifications

    Private Sub Notifications_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Me.SMSTableAdapter.Fill(Me.SMS_SettingsDataSet.SMS)
        Catch ex As Exception
            MsgBox("data error while loading")
        End Try
    End Sub

    Private Sub Save_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Save_btn.Click
        Try
            ValidateActive(Me)
            Me.SMSBindingSource.EndEdit()
            Me.SMSTableAdapter.Update(Me.SMS_SettingsDataSet.SMS)
            Form1.load_sms_settings()
            Me.Close()
        Catch ex As Exception
            MsgBox("Error saving data, check your data and save again.")
        End Try
    End Sub

End Class
