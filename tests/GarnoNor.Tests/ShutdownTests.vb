Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Windows.Forms
Imports GarnoNor

' The program ends when it is told to, runs once per site, and keeps its status saveable after Relay
' Controls. The shut-downs run the main window in a main loop as the program does (Application.Run):
' the process ends when that loop ends and no foreground thread is left. Message boxes are noted
' and answered Yes or OK.
Public Class ShutdownTests
    Implements IDisposable

    ''' <summary>
    ''' Each test runs on a new instance of the class, so each gets a site folder of its own, and
    ''' the databases that the tests update with TestSite.Execute are the ones in this folder.
    ''' </summary>
    Private ReadOnly dir As String = TestSite.Create()
    ''' <summary>
    ''' Texts of the message boxes that AnswerMessageBoxes answered, in the order they showed, for
    ''' the tests to check with Assert.Contains.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer only ticks while a message loop runs on this thread, whether
    ''' Application.Run, a modal dialog's loop or DoEvents. WithEvents is what lets
    ''' AnswerMessageBoxes bind to its Tick with Handles.
    ''' </summary>
    Private WithEvents answer As New Timer With {.Interval = 50}

    Public Sub New()
        ' The timer is started here, before any test body runs, so a box that shows during any
        ' main loop of the test is answered within about 50 ms.
        answer.Start()
    End Sub

    ' The SYS-MAN link, the port and the poll timers, which a shut-down disposes, as a new start has them.
    Public Sub Dispose() Implements IDisposable.Dispose
        answer.Dispose()
        If Client IsNot Nothing Then
            Client.IsListening = False
            Client.Client.Close()
        End If
        Client = Nothing
        ' m_Form1 is the backing field of the My.Forms default instance. Reading it leaves it
        ' Nothing when no test made the window, whereas reading the Form1 property would create a
        ' new window.
        Dim main As Form1 = GarnoNor.My.MyProject.Forms.m_Form1
        If main IsNot Nothing AndAlso Not main.IsDisposed Then
            main.NotifyIcon.Visible = False
            main.Dispose()
        End If
        comm = New IO.Ports.SerialPort
        commTimer = New Timers.Timer
        comm_poll_Timer = New Timers.Timer
        changedsite = 0
    End Sub

    <Fact>
    Public Sub Exit_ends_the_main_loop_and_the_SYS_MAN_link_keeps_no_process_alive()
        ' Port 0 has the OS pick a free port. The port it picked is read from LocalEndpoint and
        ' written as text into Sysman_Port, so the program connects to this listener.
        Dim sysman As New TcpListener(IPAddress.Loopback, 0)
        sysman.Start()
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET Sysman_Port = '" & CType(sysman.LocalEndpoint, IPEndPoint).Port & "'")
        ' The Exit click waits until Client is set. Exiting earlier would leave no link whose
        ' thread could be checked, and Client.CommThread below would then fail on Nothing.
        RunMainWindow(Function() Client IsNot Nothing, Sub(main) main.ExitToolStripMenuItem.PerformClick())
        ' The process only ends when no foreground thread is left, so once the loop has ended the
        ' link's thread must be a background thread or already finished.
        Assert.True(Client.CommThread.IsBackground OrElse Not Client.CommThread.IsAlive)
        sysman.Stop()
    End Sub

    <Fact>
    Public Sub Setup_shutting_down_to_apply_a_change_ends_the_main_loop()
        RunMainWindow(Function() True, Sub(main)
                                           ' The handler is set before the Setup click because a
                                           ' modal dialog keeps the click from returning until the
                                           ' dialog closes. The poll keeps ticking inside the
                                           ' dialog's own loop.
                                           OnShown(Of setup_Dialog1)(Sub(setup)
                                                                         setup.Beep_with_accessCheckBox.Focus()
                                                                         ' The check box is flipped rather than set, so OK
                                                                         ' always has a change to apply, whatever the box
                                                                         ' held.
                                                                         setup.Beep_with_accessCheckBox.Checked = Not setup.Beep_with_accessCheckBox.Checked
                                                                         setup.OK_Button.Focus()
                                                                         setup.OK_Button.PerformClick()
                                                                     End Sub)
                                           main.setupBtn.PerformClick()
                                       End Sub)
        Assert.Contains("GarnoNor is Shutting Down To Apply Setup Changes. Please re-start GarnoNor.", messages)
    End Sub

    <Fact>
    Public Sub Sites_shutting_down_to_apply_a_change_ends_the_main_loop()
        RunMainWindow(Function() True, Sub(main)
                                           OnShown(Of Sites)(Sub(sites)
                                                                 CType(sites.CurrentSiteBindingSource.Current, DataRowView)("usemultisites") = True
                                                                 sites.done_btn.PerformClick()
                                                             End Sub)
                                           ' A Label has no PerformClick, so its protected OnClick
                                           ' is invoked through reflection.
                                           Raise(main.Controls.Find("Site_NameLabel", True).Single(), "OnClick", EventArgs.Empty)
                                       End Sub)
        Assert.Contains("GarnoNor is Shutting Down To Apply Site Setup Changes. Please re-start GarnoNor.", messages)
    End Sub

    <Fact>
    Public Sub A_second_start_on_the_same_site_ends_and_leaves_the_first_running()
        ' The program in the test's folder, its |DataDirectory|, with a SYS-MAN port nothing answers.
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET Sysman_Port = '1'")
        ' The Or matches GarnoNor.exe and also any file whose name contains it, such as
        ' GarnoNor.exe.config.
        For Each f As String In Directory.GetFiles(TestSite.AppDir).Where(Function(p) p.EndsWith(".dll") Or p.Contains("GarnoNor.exe"))
            File.Copy(f, Path.Combine(dir, Path.GetFileName(f)))
        Next
        Using first As Process = StartProgram()
            Try
                Dim deadline As Date = Now.AddSeconds(60)
                ' The loop waits up to 60 s for the first start to log its entry. If the deadline
                ' passes, the loop ends without failing, and the assertions below catch it.
                Do Until Count("On-Site Mode Started") = 1 OrElse Now > deadline
                    Threading.Thread.Sleep(250)
                Loop
                Using second As Process = StartProgram()
                    ' WaitForExit returns False after 60000 ms, so a second start that kept
                    ' running fails here.
                    Assert.True(second.WaitForExit(60000))
                End Using
                Assert.False(first.HasExited)
                Assert.Equal({1, 0}, {Count("On-Site Mode Started"), Count("Abnormal Shutdown")})
            Finally
                ' The kill sits in Finally so that a failed assertion still leaves no program
                ' running.
                first.Kill()
                first.WaitForExit()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub After_Relay_Controls_the_main_window_still_saves_its_status()
        ' ac_stat starts at 1, so the click on AC_stat below has a state to change; the assertion
        ' expects 0 afterwards.
        TestSite.Execute(dir, "kplogdb.mdb", "UPDATE status SET ac_stat = 1")
        Dim main As Form1 = GarnoNor.My.MyProject.Forms.Form1
        main.Show()
        ' DoEvents lets the window's start-up work run before the buttons are clicked.
        Application.DoEvents()
        main.Controls_BTN.PerformClick()
        Dim relay As RelayControls = GarnoNor.My.MyProject.Forms.RelayControls
        Raise(relay.BoardsDataGridView, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        relay.KP_BoardsDataSet.Boards.Rows(0)("R1 command") = "Hold Open"
        relay.Apply_BTN.PerformClick()
        relay.done.PerformClick()
        Raise(main.AC_stat, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Dim log As New kplogdbDataSet()
        ' A new dataset filled from the database checks what was saved, not what the window holds
        ' in memory.
        Call New kplogdbDataSetTableAdapters.statusTableAdapter().Fill(log.status)
        Assert.Equal({True, False}, {CBool(log.status.Rows(0)("g1")), CBool(log.status.Rows(0)("ac_stat"))})
    End Sub

    ' Runs the main window in a main loop, as My.Application does; once ready, act does a user's
    ' steps. Returns when the loop ends.
    Private Sub RunMainWindow(ready As Func(Of Boolean), act As Action(Of Form1))
        Dim main As Form1 = GarnoNor.My.MyProject.Forms.Form1
        ' The timer is made on this thread, so it only ticks once Application.Run pumps. It then
        ' checks ready every 200 ms.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               If Not ready() Then Exit Sub
                               ' The timer is disposed before act runs. act may open a modal
                               ' dialog whose loop would otherwise tick it again and repeat the
                               ' steps.
                               t.Dispose()
                               act(main)
                           End Sub
        t.Start()
        ' Application.Run returns when main closes, which in these tests happens through the
        ' program's own shut-down path.
        Application.Run(main)
    End Sub

    ' Does steps in the first dialog of type T that shows.
    Private Shared Sub OnShown(Of T As Form)(steps As Action(Of T))
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  ' Only a visible dialog counts, so a form of type T that is
                                  ' created but not yet shown is passed over.
                                  Dim dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                  If dialog Is Nothing Then Exit Sub
                                  poll.Dispose()
                                  steps(dialog)
                              End Sub
        poll.Start()
    End Sub

    ' Starts the program in the test's folder, as the start script starts it.
    Private Function StartProgram() As Process
        ' exec makes the shell replace itself with mono, so the returned Process is the program
        ' itself, and Kill and HasExited act on it. Its output is discarded.
        Return Process.Start(New ProcessStartInfo("sh", "-c 'exec mono GarnoNor.exe >/dev/null 2>&1'") With {.UseShellExecute = False, .WorkingDirectory = dir})
    End Function

    Private Function Count(message As String) As Integer
        ' The .mdb databases are opened here as SQLite files.
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(dir, "kplogdb.mdb"))
            cn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand("SELECT COUNT(*) FROM log WHERE message = ?", cn)
                ' The text is bound as a parameter, so a message that contains quotes cannot break
                ' the SQL.
                cmd.Parameters.AddWithValue("message", message)
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    Private Shared Sub Raise(target As Object, method As String, args As EventArgs)
        ' GetMethod needs the exact argument type: OnMouseClick is found with MouseEventArgs and
        ' OnClick with EventArgs. NonPublic plus Instance finds protected methods inherited from
        ' Control.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    Private Sub AnswerMessageBoxes() Handles answer.Tick
        ' ToList takes a snapshot, because clicking a button closes the box and changes OpenForms
        ' during the loop. Boxes are found by type name, and their text is read from the private
        ' field msgbox_text.
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToList()
            messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box).ToString())
            ' A Yes/No box is answered Yes. First throws if the box has neither a Yes nor an OK
            ' button.
            box.Controls.OfType(Of Button)().First(Function(b) b.Text = "Yes" Or b.Text = "OK").PerformClick()
        Next
    End Sub
End Class
