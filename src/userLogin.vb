''' <summary>
''' Sign-on dialog, shown by Form1's Sign On / Sign Off button. The Settings password signs on as
''' admin (logged_in 2), the Settings user password as a user (logged_in 1). Cancel or a wrong
''' password leaves logged_in 0, which Form1 takes as signed off.
''' </summary>
Public Class userLogin

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' An empty admin password means none is set, so an empty entry never signs on as admin.
        If PasswordTextBox.Text <> "" And PasswordTextBox.Text = Form1.GarnoNorSettingsDataSet.Settings.Rows(0).Item("password").ToString Then
            logged_in = 2
            msg_flg2 = 0
            Form1.msglog("", "", "", "", "", "", "GarnoNor", "Admin")
        ElseIf PasswordTextBox.Text = Form1.GarnoNorSettingsDataSet.Settings.Rows(0).Item("userpw").ToString Then
            logged_in = 1
            msg_flg2 = 0
            Form1.msglog("", "", "", "", "", "", "GarnoNor", "User")
        Else
            logged_in = 0
            MsgBox("Wrong password.")
        End If
        PasswordTextBox.Text = ""
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        logged_in = 0
        PasswordTextBox.Text = ""
        Me.Close()
    End Sub

End Class
