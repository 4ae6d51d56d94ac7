Partial Public Class setup_Dialog1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset DB: after a question, deletes every code and every pending change, saves, refills the
    ''' main window's codes and logs "Codes Data Cleared". On an On-Site system the codes download
    ''' then sends SYS-MAN the empty list.
    ''' </summary>
    Private Sub resetDBbtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles resetDBbtn.Click
        If MsgBox("Delete all codes?", MsgBoxStyle.YesNo, "Reset DB") <> MsgBoxResult.Yes Then Exit Sub
        CodesTableAdapter.Fill(KeypadDataSet.codes)
        ChangesTableAdapter.Fill(KeypadDataSet.changes)
        ' Delete only marks a loaded row Deleted, so the rows stay in place while the loop runs.
        For Each r As DataRow In KeypadDataSet.codes.Rows
            r.Delete()
        Next
        For Each r As DataRow In KeypadDataSet.changes.Rows
            r.Delete()
        Next
        CodesTableAdapter.Update(KeypadDataSet.codes)
        ChangesTableAdapter.Update(KeypadDataSet.changes)
        Form1.CodesTableAdapter.Fill(Form1.KeypadDataSet.codes)
        Form1.ChangesTableAdapter.Fill(Form1.KeypadDataSet.changes)
        msg_flg2 = 0
        Form1.msglog("", "", "", "", "", "", "User", "Codes Data Cleared")
        If GarnoNorSettingsDataSet.Settings.Rows(0)("SysType") = "On-Site" Then
            DL_codes_after_DB_clear = True
            Form1.download_Click(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' SYS-MAN Config: the SysMan row is saved and sent to SYS-MAN (&amp;HB8), as the anti-passback
    ''' setup's Save sends it; SYS-MAN's answers end in "Configuration Downloaded".
    ''' </summary>
    Private Sub sysman_config_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sysman_config.Click
        SysManBindingSource.EndEdit()
        SysManTableAdapter.Update(GarnoNorSettingsDataSet.SysMan)
        Form1.sm_dl()
    End Sub

    ''' <summary>
    ''' Update Address sends SYS-MAN the stored address again, with the stored SYS-MAN MAC, as IP
    ''' Config's Set SYSMAN IP sends it.
    ''' </summary>
    Private Sub Update_Address_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Update_Address_btn.Click
        Dim r As DataRow = GarnoNorSettingsDataSet.Settings.Rows(0)
        SM_IP_config.set_address(r, r("Tibbo_mac").ToString, e)
    End Sub

    ''' <summary>
    ''' Device Explorer starts the SYS-MAN network tool from the interface folder, as Support Help
    ''' starts AnyDesk there.
    ''' </summary>
    Private Sub TB_Device_Explorer_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TB_Device_Explorer_btn.Click
        Form1.start_kpcgate("DeviceExplorer.exe")
    End Sub

    ''' <summary>
    ''' Reboot: SYS-MAN is told to restart over the open link (&amp;HB0).
    ''' </summary>
    Private Sub reboot_bln_Click(ByVal sender As Object, ByVal e As EventArgs) Handles reboot_bln.Click
        Form1.sysman_send(&HB0, New Byte() {})
        rebooting("Reboot SYSMAN 'T'")
    End Sub

    ''' <summary>
    ''' UDP Broadcast and UDP Direct: "R" and the stored SYS-MAN MAC go on the SYS-MAN port, beside
    ''' Set SYSMAN IP's "A", by UDP broadcast (a SYS-MAN whose address is not known) or straight to
    ''' SYS-MAN's address.
    ''' </summary>
    Private Sub UDP_reboot_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UDP_Broadcast_reboot.Click, UDP_Direct_reboot.Click
        Dim broadcast As Boolean = sender Is UDP_Broadcast_reboot
        SM_IP_config.udp_send(System.Text.Encoding.ASCII.GetBytes("R" + GarnoNorSettingsDataSet.Settings.Rows(0)("Tibbo_mac").ToString), If(broadcast, System.Net.IPAddress.Broadcast, System.Net.IPAddress.Parse(sysman_IP)))
        rebooting(If(broadcast, "Reboot SYSMAN 'B'", "SYSMAN Reset Sent 'D'"))
    End Sub

    ''' <summary>
    ''' SYS-MAN restarts: a link on line is taken off line as when SYS-MAN stops answering (the main
    ''' window's commTimer, at offline_time), polling stops, and timedelay starts the link again
    ''' once SYS-MAN has had time to start.
    ''' </summary>
    Private Sub rebooting(ByVal msg As String)
        msg_flg2 = 0
        Form1.msglog("", "", "", "", "", "", "User", msg)
        comm_poll_Timer.Enabled = False
        If online Then
            commTimer.Interval = offline_time
            Form1.commTimerEventProcessor(Form1, Nothing)
        End If
        ' The off-line step arms the port search and, over UDP, the polls; timedelay starts them.
        commTimer.Enabled = False
        comm_poll_Timer.Enabled = False
        timedelay.Enabled = True
    End Sub

    ''' <summary>
    ''' After a reboot's wait the link to SYS-MAN starts as at the program's start (Comm_start_timer).
    ''' </summary>
    Private Sub timedelay_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timedelay.Tick
        timedelay.Enabled = False
        Form1.Getcommport(Form1, e)
    End Sub

    ''' <summary>
    ''' The timer ends with the dialog, so a wait still running when Setup closes ends at once.
    ''' </summary>
    Private Sub setup_Dialog1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If timedelay.Enabled Then timedelay_Tick(Me, e)
    End Sub

    ''' <summary>
    ''' Reboot Keypads (&amp;HB2): SYS-MAN resets its keypads, each then reporting "Keypad Reset". Like
    ''' the commands below it goes out on the next poll, which sends it until SYS-MAN's answer puts
    ''' &amp;HC0 back.
    ''' </summary>
    Private Sub Reboot_keypads_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Reboot_keypads_btn.Click
        command_byte = &HB2
    End Sub

    ''' <summary>
    ''' RF Keypads, the AirLink test (&amp;HB4): each RF keypad reports its signal strength, logged
    ''' as "AirLink Test".
    ''' </summary>
    Private Sub RF_KP_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RF_KP_btn.Click
        msg_flg2 = 0
        Form1.msglog("", "", "", "", "", "", "User", "AirLink Test Sent")
        command_byte = &HB4
    End Sub

    ''' <summary>
    ''' Find SYS-MAN, a service button: the search for SYS-MAN that the program's start runs
    ''' (Getcommport): the serial ports are tried in turn, or in IP mode polling starts.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Form1.Getcommport(Form1, e)
    End Sub

    ''' <summary>
    ''' Re-Sync Codes: the anti-passback setup's Re-Sync (&amp;HBC); SYS-MAN's answer logs
    ''' "Re-Sync Codes - Manual".
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        command_byte = &HBC
    End Sub

End Class
