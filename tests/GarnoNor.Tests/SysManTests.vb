Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports GarnoNor

' The link to SYS-MAN end to end: the main window started as My.Application starts it, on a new
' site, whose settings reach SYS-MAN over TCP at 127.0.0.1, where the SYS-MAN stand-in
' (stubs/SysMan, built beside the tests) runs. The site's SYS-MAN port is set to a free one, so
' that no other program on this machine (on the new site's 16670) reaches this stand-in.
Public Class SysManTests
    Implements IDisposable

    Private ReadOnly dir As String = TestSite.Create()
    Private ReadOnly said As New List(Of String)
    Private ReadOnly port As Integer = FreePort()
    Private standin As Process
    Private form As Form1
    Private setup As setup_Dialog1

    Private Shared Function FreePort() As Integer
        Dim l As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, System.Net.IPEndPoint).Port
        l.Stop()
    End Function

    Public Sub New()
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET Sysman_Port = '" & port & "'")
        ' Each test is a new start of the program: the link's shared timers and state as a new
        ' process has them (earlier main windows in this process left their handlers on the timers).
        comm_poll_Timer = New Timers.Timer
        commTimer = New Timers.Timer
        Client = Nothing
        ip_connected = False
        online = False
        downloading = False
        inprogress = False
        command_byte = 0
        DL_mode = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If setup IsNot Nothing Then setup.Dispose()
        comm_poll_Timer.Enabled = False
        commTimer.Enabled = False
        If Client IsNot Nothing Then
            Client.IsListening = False
            Client.Client.Close()
        End If
        StopStandIn()
        If form IsNot Nothing Then
            form.NotifyIcon.Dispose()
            form.downloading_Timer.Enabled = False
            form.Dispose()
        End If
    End Sub

    Private Sub StartStandIn()
        SyncLock said
            said.Clear()
        End SyncLock
        ' The stand-in is built beside the tests (ProjectReference in GarnoNor.Tests.vbproj).
        Dim psi As New ProcessStartInfo("mono", Path.Combine(TestSite.AppDir, "SysMan.exe") & " tcp 127.0.0.1 " & port)
        psi.UseShellExecute = False
        psi.RedirectStandardInput = True
        psi.RedirectStandardOutput = True
        standin = Process.Start(psi)
        AddHandler standin.OutputDataReceived, Sub(s, e)
                                                   SyncLock said
                                                       If e.Data IsNot Nothing Then said.Add(e.Data)
                                                   End SyncLock
                                               End Sub
        standin.BeginOutputReadLine()
        StandInSaid("listening")
    End Sub

    Private Sub StopStandIn()
        If standin Is Nothing OrElse standin.HasExited Then Exit Sub
        standin.Kill()
        standin.WaitForExit()
    End Sub

    ' A line typed at the stand-in: a code entered at a keypad, an event.
    Private Sub Keypad(ByVal line As String)
        standin.StandardInput.WriteLine(line)
        standin.StandardInput.Flush()
    End Sub

    ' The first line the stand-in printed that starts so (after the first line that starts with
    ' after, if given), once it has printed it.
    Private Function StandInSaid(ByVal start As String, Optional ByVal after As String = Nothing) As String
        Dim line As String = Nothing
        WaitFor(Function()
                    SyncLock said
                        Dim lines As IEnumerable(Of String) = If(after Is Nothing, said, said.SkipWhile(Function(l) Not l.StartsWith(after)).Skip(1))
                        line = lines.FirstOrDefault(Function(l) l.StartsWith(start))
                    End SyncLock
                    Return line IsNot Nothing
                End Function)
        Return line
    End Function

    ' Lets the window run (timers, the link's posted work) until the condition holds.
    Private Shared Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 15)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition() Or Now > until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Assert.True(condition())
    End Sub

    ' A control of a window by its name, as the user sees it.
    Private Shared Function Item(ByVal window As Object, ByVal name As String) As Object
        Return window.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(window)
    End Function

    ' Starts the main window and waits until it shows SYS-MAN on line. To keep the tests short,
    ' the program's start delay (Comm_start_timer, 10 s), the off-line time (30 s or more with few
    ' boards) and the poll interval (2.5 s) are shortened.
    Private Sub StartProgram()
        form = GarnoNor.My.MyProject.Forms.Form1
        Item(form, "Comm_start_timer").Interval = 100
        form.Show()
        offline_time = 3000
        poll_speed = 250
        WaitFor(Function() form.StatusLabel2.Text = "SYS-MAN On-Line")
    End Sub

    Private Function LogRows(ByVal message As String) As DataRow()
        Dim log As New kplogdbDataSet()
        Call New kplogdbDataSetTableAdapters.logTableAdapter().Fill(log.log)
        Return log.log.Select("message = '" & message.Replace("'", "''") & "'")
    End Function

    Private Function Logged(ByVal message As String) As Boolean
        Return form.logDG.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) message.Equals(c.Value)))
    End Function

    <Fact>
    Public Sub Goes_online_with_SYS_MAN_reachable()
        StartStandIn()
        StartProgram()
        Assert.Equal("TCP 127.0.0.1", form.StatusLabel3.Text)
        Assert.Single(LogRows("SYS-MAN On-Line"))
    End Sub

    <Fact>
    Public Sub A_code_added_and_saved_on_the_main_window_is_held_by_SYS_MAN()
        StartStandIn()
        StartProgram()
        Item(form, "BindingNavigatorAddNewItem").PerformClick()
        Item(form, "unit_TB").Text = "A101"
        Item(form, "TB_code").Text = "4321"
        Item(form, "TB_name").Text = "Pat"
        Item(form, "SaveToolStripButton").PerformClick()
        StandInSaid("holds 4321 unit A101 name Pat")
        WaitFor(Function() form.KeypadDataSet.changes.Rows.Count = 0)
    End Sub

    <Fact>
    Public Sub A_code_entered_at_a_keypad_comes_back_as_an_access_event()
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, expire, VIP) VALUES ('A101', '1111', 'Pat', 'Current', '', 0), ('B202', '2222', 'Lee', 'Current', '01/01/20', 0)")
        ' The codes go to SYS-MAN at the start, as the settings' Download_required asks.
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET Download_required = 1")
        StartStandIn()
        StartProgram()
        StandInSaid("codes downloaded 2")
        Keypad("code 1111")
        Keypad("code 2222")
        Keypad("code 9999")
        WaitFor(Function() LogRows("Invalid Code").Length = 1 And Logged("Invalid Code"))
        Assert.Equal("Pat", LogRows("Access Granted").Single()("name"))
        Assert.Equal("Lee", LogRows("Auto Expired").Single()("name"))
        Assert.Equal("9999", LogRows("Invalid Code").Single()("code"))
        Assert.True(Logged("Access Granted") And Logged("Auto Expired"))
        ' The end of the download went out once, so its answer was handled once.
        Assert.Single(LogRows("Codes Downloaded 2"))
    End Sub

    ' With codes hidden in the log, each user keeps an on-site row of their own; a payment-due
    ' access at an exit marks no later entry; a board with no row still logs its access.
    <Fact>
    Public Sub Access_events_keep_each_users_on_site_row()
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, expire, VIP) VALUES ('A101', '1111', 'Pat', 'Current', '', 0), ('B202', '2222', 'Lee', 'Current', '', 1)")
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET Download_required = 1, [show codes] = 0")
        AddExitBoard()
        StartStandIn()
        StartProgram()
        StandInSaid("codes downloaded 2")
        Keypad("event 4 2")
        Keypad("code 1111")
        Keypad("code 2222")
        Keypad("code 2222 3")
        WaitFor(Function() LogRows("Access Granted").Length = 3)
        Assert.Equal("3 -Not Defined", LogRows("Access Granted").Last()("BOARD_NUM"))
        Assert.Equal("* * * *", LogRows("Access Granted").Last()("code"))
        Dim onsite As New keypadDataSet()
        Call New keypadDataSetTableAdapters.OnSiteTableAdapter().Fill(onsite.OnSite)
        Assert.Equal({"1111 Pat Current False 1", "2222 Lee Current True 1"}, onsite.OnSite.Select("", "code").Select(Function(r) String.Join(" ", r("code"), Trim(r("UserName")), r("status"), r("VIP"), r("Count"))))
    End Sub

    <Fact>
    Public Sub Test_Code_shows_the_keypads_answer_for_a_code_held_and_one_not()
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, expire, VIP) VALUES ('A101', '1111', 'Pat', 'Current', '', 0)")
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET Download_required = 1")
        StartStandIn()
        StartProgram()
        StandInSaid("codes downloaded 1")
        WaitFor(Function() Not downloading)
        Dim shown As String = TestCode()
        Assert.True(shown.StartsWith("Pat") And shown.EndsWith(vbCrLf & "Access Granted"), shown)
        ' A code SYS-MAN does not hold.
        Item(form, "TB_code").Text = "9999"
        Assert.EndsWith(vbCrLf & "Invalid Code", TestCode())
        Assert.Single(LogRows("Testing: Invalid Code"))
    End Sub

    ' Clicks Test Code and gives the text of the message box that shows the keypad's answer.
    Private Function TestCode() As String
        Dim shown As String = Nothing
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(w) w.GetType().Name = "MessageBoxForm")
                               If box Is Nothing Then Exit Sub
                               t.Stop()
                               shown = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box).ToString()
                               box.Close()
                           End Sub
        t.Start()
        form.Test_Code.PerformClick()
        t.Dispose()
        ' The closed box leaves the open forms before the next one shows.
        Application.DoEvents()
        Return shown
    End Function

    <Fact>
    Public Sub A_relay_command_from_RelayControls_reaches_SYS_MAN()
        StartStandIn()
        StartProgram()
        Item(form, "Controls_BTN").PerformClick()
        Dim relays As RelayControls = GarnoNor.My.MyProject.Forms.RelayControls
        Item(relays, "smr1_select").SelectedItem = "Open Once"
        Item(relays, "Apply_BTN").PerformClick()
        ' The last two bytes are the SYS-MAN relays: relay 1 Open Once (2), relay 2 no change (&HD).
        Assert.EndsWith("-02-0D", StandInSaid("relay commands"))
        Assert.Equal("SYS-MAN Relay 1", LogRows("Relay Cmd - Open").Single()("BOARD_NUM"))
        relays.Close()
    End Sub

    <Fact>
    Public Sub Counts_move_on_input_events()
        ' Counts on for the board, from zero as after a counts reset.
        TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE Boards SET Counts = 1")
        TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE counts SET total1 = 0, et1 = 0, ei1 = 0")
        StartStandIn()
        StartProgram()
        ' Input 1 (an entry loop) twice at board 1, an entry board.
        Keypad("event 24")
        Keypad("event 24")
        Dim counts As New KP_BoardsDataSet()
        WaitFor(Function()
                    Call New KP_BoardsDataSetTableAdapters.countsTableAdapter().Fill(counts.counts)
                    Return counts.counts.Rows(0)("total1") = 2
                End Function)
        Assert.Equal(2, counts.counts.Rows(0)("ei1"))
    End Sub

    ' Board 2 beside the new site's board 1 (Entry): an Exit board, counting as board 1 does.
    Private Sub AddExitBoard()
        TestSite.Execute(dir, "KP_Boards.mdb", "CREATE TEMP TABLE b AS SELECT * FROM Boards; UPDATE b SET ID = 2, Board = '2', EntryExit = 'Exit', Name = 'Front Exit'; INSERT INTO Boards SELECT * FROM b")
    End Sub

    ' KP_Boards.mdb as saved (the boards and the counts), once the condition on it holds.
    Private Function KPBoardsWhen(ByVal condition As Func(Of KP_BoardsDataSet, Boolean)) As KP_BoardsDataSet
        Dim saved As New KP_BoardsDataSet()
        WaitFor(Function()
                    Call New KP_BoardsDataSetTableAdapters.BoardsTableAdapter().Fill(saved.Boards)
                    Call New KP_BoardsDataSetTableAdapters.countsTableAdapter().Fill(saved.counts)
                    Return condition(saved)
                End Function)
        Return saved
    End Function

    <Fact>
    Public Sub Each_boards_input_counts_in_its_own_direction()
        TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE Boards SET Counts = 1")
        AddExitBoard()
        StartStandIn()
        StartProgram()
        Keypad("event 24 1")
        Keypad("event 24 2")
        Keypad("event 24 2")
        Dim c As DataRow = KPBoardsWhen(Function(s) s.counts.Rows(0)("xi1") + s.counts.Rows(0)("ei1") = 3).counts.Rows(0)
        Assert.Equal({1, 1, 2, 2, 0}, {c("ei1"), c("et1"), c("xi1"), c("xt1"), c("total1")})
    End Sub

    ' Two frames that reach the program in one read (the next already waiting in the socket) are
    ' each taken. SYS-MAN is here the test, with the stand-in's frames: once the link is on line,
    ' it answers a poll with two access events in one write.
    <Fact>
    Public Sub Frames_that_arrive_together_are_each_taken()
        Dim standIn As Type = Type.GetType("SysMan.SysMan, SysMan")
        Dim made = Function(name As String, args() As Object) CType(standIn.GetMethod(name).Invoke(Nothing, args), Byte())
        Dim listener As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, port)
        listener.Start()
        Dim controller As New Thread(Sub()
                                         Try
                                             Dim s As System.Net.Sockets.NetworkStream = listener.AcceptTcpClient().GetStream()
                                             Dim b(255) As Byte
                                             Dim sent As Boolean = False
                                             Do While s.Read(b, 0, b.Length) > 0
                                                 Dim answer() As Byte = made("Frame", {CByte(&HC1), New Byte() {}})
                                                 If online And Not sent Then answer = made("Access", {"9901", CByte(1)}).Concat(made("Access", {"9902", CByte(1)})).ToArray()
                                                 sent = online
                                                 s.Write(answer, 0, answer.Length)
                                             Loop
                                         Catch ex As IOException
                                         End Try
                                     End Sub)
        controller.IsBackground = True
        controller.Start()
        StartProgram()
        WaitFor(Function() LogRows("Invalid Code").Length = 2)
        listener.Stop()
    End Sub

    <Fact>
    Public Sub The_input_1_alarm_and_its_reset_flag_their_own_board()
        AddExitBoard()
        StartStandIn()
        StartProgram()
        Keypad("event 25 1")
        Keypad("event 25 2")
        KPBoardsWhen(Function(s) s.Boards.Rows(0)("input1") = 1 And s.Boards.Rows(1)("input1") = 1)
        Keypad("event 24 2")
        Assert.Equal(1, KPBoardsWhen(Function(s) s.Boards.Rows(1)("input1") = 0).Boards.Rows(0)("input1"))
    End Sub

    <Fact>
    Public Sub Goes_offline_when_SYS_MAN_stops_and_online_when_it_returns()
        StartStandIn()
        StartProgram()
        StopStandIn()
        WaitFor(Function() form.StatusLabel2.Text = "SYS-MAN Off-Line")
        Assert.False(online)
        StartStandIn()
        WaitFor(Function() form.StatusLabel2.Text = "SYS-MAN On-Line")
        Assert.Equal(2, LogRows("SYS-MAN On-Line").Length)
    End Sub

    ' SYS-MAN and the program started, and Setup opened from the main window as its Setup button
    ' opens it (here not modally).
    Private Function OpenSetup() As setup_Dialog1
        StartStandIn()
        StartProgram()
        setup = GarnoNor.My.MyProject.Forms.setup_Dialog1
        setup.Show()
        Return setup
    End Function

    ' A queued change goes once and waits for its answer: a run of cards made in Setup on a new
    ' site (no default access zone) all reach SYS-MAN, each sent once.
    <Fact>
    Public Sub Queued_changes_reach_SYS_MAN_once_each()
        OpenSetup()
        Dim cards As New Make_cards
        cards.Show()
        cards.First_TB.Text = "6001"
        cards.Count_TB.Text = "16"
        cards.OK_Button.PerformClick()
        WaitFor(Function() form.KeypadDataSet.changes.Rows.Count = 0, 60)
        StandInSaid("holds 6016")
        SyncLock said
            Assert.Equal(Enumerable.Range(6001, 16).Select(Function(n) "holds " & n), said.Where(Function(l) l.StartsWith("holds ")).Select(Function(l) l.Substring(0, 10)))
        End SyncLock
    End Sub

    <Fact>
    Public Sub SYSMAN_Config_sends_SYS_MAN_its_record()
        OpenSetup().sysman_config.PerformClick()
        Assert.Equal("configuration downloaded sm", StandInSaid("configuration downloaded"))
        WaitFor(Function() LogRows("Configuration Downloaded").Length = 1)
    End Sub

    <Fact>
    Public Sub Update_Address_sends_SYS_MAN_its_stored_address()
        OpenSetup().Update_Address_btn.PerformClick()
        Assert.Equal("address 123.123.123.123.123.123//127.000.000.001", StandInSaid("address"))
        Assert.Single(LogRows("Set SYSMAN IP"))
    End Sub

    <Fact>
    Public Sub Reboots_take_the_link_off_line_until_timedelay_starts_it_again()
        OpenSetup().timedelay.Interval = 500
        setup.reboot_bln.PerformClick()
        Assert.False(online)
        StandInSaid("reboot")
        WaitFor(Function() LogRows("SYS-MAN On-Line").Length = 2)
        setup.UDP_Direct_reboot.PerformClick()
        StandInSaid("reboot 123.123.123.123.123.123")
        WaitFor(Function() LogRows("SYS-MAN On-Line").Length = 3)
        setup.UDP_Broadcast_reboot.PerformClick()
        StandInSaid("reboot 123.123.123.123.123.123", "reboot 123")
        WaitFor(Function() LogRows("SYS-MAN On-Line").Length = 4)
        For Each m As String In {"Reboot SYSMAN 'T'", "SYSMAN Reset Sent 'D'", "Reboot SYSMAN 'B'"}
            Assert.Single(LogRows(m))
        Next
    End Sub

    <Fact>
    Public Sub Reboot_Keypads_and_the_AirLink_test_have_each_keypad_answer()
        ' Setup's DL Config sends SYS-MAN the boards; the clock follows the configuration.
        OpenSetup().DL_Config_btn.PerformClick()
        StandInSaid("clock", "configuration downloaded")
        setup.Reboot_keypads_btn.PerformClick()
        WaitFor(Function() LogRows("Keypad Reset").Length = 1)
        setup.RF_KP_btn.PerformClick()
        Assert.Single(LogRows("AirLink Test Sent"))
        WaitFor(Function() LogRows("75, Great<70-100>Bad").Length = 1)
        Assert.Equal("AirLink Test", LogRows("75, Great<70-100>Bad").Single()("name"))
    End Sub

    <Fact>
    Public Sub Re_Sync_Codes_has_SYS_MAN_re_sync()
        OpenSetup()
        StandInSaid("clock")
        setup.Button2.PerformClick()
        WaitFor(Function() LogRows("Re-Sync Codes - Manual").Length = 1)
    End Sub
End Class
