Partial Class setup_Dialog1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The SYS-MAN firmware file last sent, used again when SYS-MAN reports a failed flash. It is
    ''' Shared because that report comes on a receive thread, whose setup_Dialog1 default instance
    ''' is not the one the user clicked.
    ''' </summary>
    Shared sm_bin_file As String = ""

    ''' <summary>
    ''' Configuration download: boards, time zones and access zones go to SYS-MAN. &amp;HE9 is
    ''' queued; SYS-MAN answers &amp;HC7 and the receive handler steps the phases.
    ''' </summary>
    Public Sub DL_Config_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DL_Config_btn.Click
        Form1.DL_ALL = 0
        start_config_dl("Configuration DL Started")
    End Sub

    ''' <summary>
    ''' Configuration download followed by all codes: with DL_ALL = 1 the receive handler queues
    ''' the code download (&amp;HC2) when the configuration is done (&amp;HCB).
    ''' </summary>
    Public Sub DL_all_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DL_all_btn.Click
        Form1.DL_ALL = 1
        start_config_dl("DL All Started")
    End Sub

    Private Sub start_config_dl(ByVal msg As String)
        ' The setup screens save to the databases, so the main window reloads what goes out.
        Form1.BoardsTableAdapter.Fill(Form1.KP_BoardsDataSet.Boards)
        Form1.TZ_TA.Fill(Form1.TZ_DataSet.timezones)
        Form1.KPZonesTableAdapter.Fill(Form1.KP_BoardsDataSet.KPZones)
        msg_flg2 = 0
        Form1.msglog("", "", "", "", "", "", "GarnoNor", msg)
        Form1.downloading_Timer_ctr = 0
        downloading = True
        command_byte_holder = &HE9
        command_byte = &HE9
        comm_poll_Timer.Enabled = False
        comm_poll_Timer.Interval = dl_speed
        comm_poll_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Sends a SYS-MAN firmware file (.bin) in &amp;HF8 frames of up to 224 bytes: part number
    ''' (2 bytes), number of parts (2 bytes), byte count, data. SYS-MAN then reports "BIN File
    ''' uploaded", the flashing steps and success or failure as events; a failure calls this again
    ''' with the same file.
    ''' </summary>
    Public Sub update_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles update_btn.Click
        ' The receive handler passes the main window; a click runs on the UI thread, where the
        ' Form1 default instance is the main window.
        Dim f As Form1 = If(TypeOf sender Is Form1, sender, Form1)
        If sender Is update_btn Or sm_bin_file = "" Then
            OpenFile.Filter = "SYS-MAN firmware (*.bin)|*.bin"
            OpenFile.FileName = ""
            If OpenFile.ShowDialog() <> DialogResult.OK Then Exit Sub
            sm_bin_file = OpenFile.FileName
        End If
        Try
            Dim bin() As Byte = IO.File.ReadAllBytes(sm_bin_file)
            Dim parts As Integer = (bin.Length + 223) \ 224
            flashing_sysman = True
            commTimer.Enabled = False
            msg_flg2 = 0
            f.msglog("", "", "", "", "", "", "User", "SM Firmware Update")
            For i As Integer = 0 To parts - 1
                Dim n As Integer = Math.Min(224, bin.Length - i * 224)
                Dim d(4 + n) As Byte
                d(0) = i \ 256
                d(1) = i Mod 256
                d(2) = parts \ 256
                d(3) = parts Mod 256
                d(4) = n
                Array.Copy(bin, i * 224, d, 5, n)
                f.sysman_send(&HF8, d)
                ' The same busy wait the download steps make between frames.
                For w As UInt64 = 1 To sysman_comm_type_delay
                Next
            Next
        Catch ex As Exception
            flashing_sysman = False
            commTimer.Enabled = True
            msg_flg2 = 0
            f.msglog("", "", "", "", "", "", "GarnoNor", "SM DL Error")
        End Try
    End Sub

End Class
