Imports System.Reflection
Imports System.Windows.Forms
Imports GarnoNor

' The main window's jobs, each started from Form1 as a user starts it, on a site with several codes
' and log rows. Dialogs and message boxes are answered by OnWindow while the click waits on them.
Public Class MainWindowJobsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own site
    ''' folder from TestSite.Create. A field initializer runs before the constructor body, so dir is
    ''' already set when New writes to it.
    ''' </summary>
    Private ReadOnly dir As String = TestSite.Create()
    ''' <summary>
    ''' Stays Nothing until Start runs. Dispose checks it before touching the form.
    ''' </summary>
    Private form As Form1

    Public Sub New()
        ' Three codes in unit order A101/Pat, B202/Alf, C303/Zed, all Valid with account '-'. The
        ' tests below rely on these values: binding position 1 is taken as Alf and 2 as Zed, and
        ' Stored expects exactly these three lines.
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, VIP, Account) VALUES ('A101', '1234', 'Pat', 'Valid', 0, '-'), ('B202', '5678', 'Alf', 'Valid', 0, '-'), ('C303', '9999', 'Zed', 'Valid', 0, '-')")
        ' The '-' row matches the codes' own account value. With these two rows, index 1 of the
        ' account list is 'Acme', which the Account test picks.
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO Account (Account_name) VALUES ('-'), ('Acme')")
        ' Two January rows and one February row. A name filter of "Pa" with a January date range
        ' keeps only the first row. Only the third row has BOARD_NUM 'User', which the location
        ' filter picks later.
        TestSite.Execute(dir, "kplogdb.mdb", "INSERT INTO log (date, dow, time, unit, name, code, BOARD_NUM, message) VALUES " &
            "('2026-01-05', 'Monday', '9:00:00 AM', 'A101', 'Pat', '1234', '1 -Entry Keypad', 'Access Granted'), " &
            "('2026-01-06', 'Tuesday', '9:10:00 AM', 'B202', 'Alf', '5678', '1 -Entry Keypad', 'Invalid Code'), " &
            "('2026-02-01', 'Sunday', '8:00:00 AM', 'A101', 'Pat', '1234', 'User', 'Changed Record')")
    End Sub

    ' Starts the main window as My.Application does.
    Private Sub Start()
        ' Uses the default instance, so the window under test is the same object that other forms
        ' reach through My.Forms.
        form = GarnoNor.My.MyProject.Forms.Form1
        form.Show()
        ' Pumps the messages queued by Show, so the window is fully shown before a test clicks
        ' anything.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' online and commTimer are shared program state that outlives the form. They are switched
        ' off here so a later test does not start with them on.
        online = False
        commTimer.Enabled = False
        ' Skips the form when Start never ran, or when the tray Exit path has already disposed it.
        If form IsNot Nothing AndAlso Not form.IsDisposed Then
            ' Closes a balloon the tray icon shows, which Mono cannot close once finalizing.
            form.NotifyIcon.Visible = False
            form.Dispose()
        End If
    End Sub

    ' Runs act; when a window of the type named opens, look runs on it (a failed assert is raised
    ' here afterwards), and it is closed.
    Private Shared Sub OnWindow(type_name As String, look As Action(Of Form), act As Action)
        ' seen and failure are captured by the Tick lambda. The closure shares the variables, so
        ' the waiting loop below sees the lambda's writes.
        Dim seen As Boolean = False
        Dim failure As Exception = Nothing
        ' A Forms timer ticks on the UI thread through the message loop. It therefore still fires
        ' while act sits inside a modal ShowDialog or message box loop, which pumps messages too.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' Matches on the type's name rather than the type, so internal
                               ' window types such as MessageBoxForm can be found. Only visible
                               ' windows count, so a hidden form instance left open is not picked.
                               Dim f As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(w) w.GetType().Name = type_name AndAlso w.Visible)
                               If f Is Nothing Then Exit Sub
                               ' Stopped before look runs, so only the first matching window is
                               ' handled. Another window of the same type opened from look is left
                               ' alone.
                               t.Stop()
                               seen = True
                               Try
                                   look(f)
                               Catch ex As Exception
                                   failure = ex
                               End Try
                               ' look may already have closed the window, for example by clicking
                               ' a button through Answer. Closing a still-visible modal window is
                               ' what lets a blocked act return.
                               If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                           End Sub
        ' Started before act, because act may not return until the window it opens is closed.
        t.Start()
        act()
        ' When act shows the window modelessly, act returns at once and the window is caught by
        ' this loop instead, for up to 5 seconds.
        Dim until As Date = Now.AddSeconds(5)
        Do While Not seen And Now < until
            Application.DoEvents()
        Loop
        ' Disposing the timer keeps it from closing a later window of the same type in the same
        ' test.
        t.Dispose()
        Assert.True(seen, type_name & " did not open")
        ' Capture and Throw keep the original stack trace of the failed assert.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' The text of a message box, and its answer.
    Private Shared Function Message(box As Form) As String
        ' Reads the message box window's private msgbox_text field by reflection. GetField returns
        ' Nothing when no such field exists, and GetValue then fails with a
        ' NullReferenceException.
        Return box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box).ToString()
    End Function

    Private Shared Sub Answer(box As Form, button As String)
        ' First throws when no button has exactly this caption, such as "Yes" or "No".
        box.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
    End Sub

    ' Raises a control's event as the control itself does (its protected On... method).
    Private Shared Sub Raise(target As Object, method As String, args As EventArgs)
        ' The lookup needs the exact runtime type of args. For example, a KeyPressEventArgs finds
        ' OnKeyPress(KeyPressEventArgs), and the handlers attached to KeyPress then run. An args
        ' object whose type differs from the declared parameter type finds no method, and Invoke
        ' then fails on Nothing.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    Private Shared Function LogMessages() As List(Of String)
        ' Fills a fresh data set from kplogdb.mdb, so it sees the rows the program has written
        ' rather than the form's in-memory grid.
        Dim log As New kplogdbDataSet()
        Call New kplogdbDataSetTableAdapters.logTableAdapter().Fill(log.log)
        Return log.log.Select(Function(r) r.message).ToList()
    End Function

    <Fact>
    Public Sub Closing_the_window_hides_it_to_the_tray_and_tray_Open_shows_it()
        Start()
        ' Closing is expected to hide the window, not dispose it, and to leave the tray icon wired
        ' to its context menu.
        form.Close()
        Assert.False(form.Visible)
        Assert.Same(form.ContextMenuStripNotifyIcon, form.NotifyIcon.ContextMenuStrip)
        form.OpenToolStripMenuItem.PerformClick()
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub Tray_Exit_asks_then_closes_the_program_with_a_good_shutdown()
        Start()
        ' Answering No must leave the program running. The second Exit, answered Yes, must dispose
        ' the form, mark the shutdown as good in the status table and log "Program Shut Down".
        OnWindow("MessageBoxForm", Sub(box) Answer(box, "No"), Sub() form.ExitToolStripMenuItem.PerformClick())
        Assert.True(form.Visible)
        OnWindow("MessageBoxForm", Sub(box) Answer(box, "Yes"), Sub() form.ExitToolStripMenuItem.PerformClick())
        Assert.True(form.IsDisposed)
        Dim log As New kplogdbDataSet()
        Call New kplogdbDataSetTableAdapters.statusTableAdapter().Fill(log.status)
        ' The status table is read as a single row at index 0.
        Assert.True(CBool(log.status.Rows(0)("good_shutdown")))
        Assert.Contains("Program Shut Down", LogMessages())
    End Sub

    <Fact>
    Public Sub Setup_opens_the_setup_dialog()
        Start()
        ' Modal means the setup dialog was shown with ShowDialog. OnWindow closing it is what lets
        ' PerformClick return.
        OnWindow("setup_Dialog1", Sub(d) Assert.True(d.Modal), Sub() form.setupBtn.PerformClick())
    End Sub

    <Fact>
    Public Sub Counts_opens_the_lane_counts()
        ' Turns counts on for every board and zeroes every counter, so the counts window has rows
        ' to show. The assert then expects exactly one grid row.
        TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE Boards SET Counts = 1")
        TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE counts SET access = 0, input1 = 0, input2 = 0, total1 = 0, ea = 0, ei1 = 0, ei2 = 0, et1 = 0, xa = 0, xi1 = 0, xi2 = 0, xt1 = 0")
        Start()
        OnWindow("counts", Sub(c) Assert.Equal(1, CType(c, counts).BoardsDataGridView.RowCount), Sub() form.counts_btn.PerformClick())
    End Sub

    <Fact>
    Public Sub Account_and_VIP_edits_save_with_the_code()
        Start()
        ' Position 1 is Alf, code 5678.
        form.Codes_BS.Position = 1
        form.account_cb.Focus()
        ' Raised as opening the list does. Label19 turning green is the result the test checks.
        Raise(form.account_cb, "OnDropDown", EventArgs.Empty)
        Assert.Equal(Drawing.Color.Green, form.Label19.BackColor)
        ' Index 1 is 'Acme', given the two Account rows seeded in New.
        form.account_cb.SelectedIndex = 1
        form.CB_Vip.Focus()
        form.CB_Vip.Checked = True
        ' Save must become enabled from these edits alone.
        Assert.True(form.SaveToolStripButton.Enabled)
        form.SaveToolStripButton.PerformClick()
        Dim codes As New keypadDataSet()
        Call New keypadDataSetTableAdapters.codesTableAdapter().Fill(codes.codes)
        Dim alf As DataRow = codes.codes.Select("name = 'Alf'").Single()
        Assert.Equal({"Acme", "True"}, {alf("Account").ToString, alf("VIP").ToString})
        ' On an On-Site system the change is queued for the keypads, for this code only.
        Call New keypadDataSetTableAdapters.changesTableAdapter().Fill(codes.changes)
        ' Exactly one queued change: changecode 2, code 5678, VIP True. Pat and Zed, which were
        ' not edited, queue nothing. In the Add test, new codes queue changecode 1 instead.
        Assert.Equal({"2 5678 True"}, codes.changes.Cast(Of DataRow).Select(Function(c) c("changecode").ToString & " " & c("code").ToString & " " & c("VIP").ToString).ToArray())
    End Sub

    ' The codes as keypad.mdb holds them, one "unit name code status start expire" line a code;
    ' the changes queued for SYS-MAN, one "changecode code status" line a change.
    Private Shared Function Stored() As String()
        Dim codes As New keypadDataSet()
        Call New keypadDataSetTableAdapters.codesTableAdapter().Fill(codes.codes)
        ' Select("", "unit") sorts by unit, so the lines come out A101, B202, C303 whatever the
        ' table order. An empty start or expire joins as an empty string, giving trailing spaces,
        ' as in "A101 Pat 1234 Valid  ".
        Return codes.codes.Select("", "unit").Select(Function(c) String.Join(" ", c("unit"), c("name"), c("code"), c("status"), c("start"), c("expire"))).ToArray()
    End Function

    Private Shared Function Queued() As String()
        Dim codes As New keypadDataSet()
        Call New keypadDataSetTableAdapters.changesTableAdapter().Fill(codes.changes)
        ' Lines come in table order. Tests where more than one change is queued sort them before
        ' comparing.
        Return codes.changes.Select(Function(c) String.Join(" ", c("changecode"), c("code"), c("status"))).ToArray()
    End Function

    <Fact>
    Public Sub Add_stores_each_new_code_with_the_defaults()
        ' The first code is added to an empty table, beside the placeholder record the save removes.
        TestSite.Execute(dir, "keypad.mdb", "DELETE FROM codes")
        ' Blank zone defaults and fixed start and expire defaults, so each new code should be
        ' stored as Valid from 01/01/26 to 01/01/27. DefaulrExpire is the column name as the
        ' settings table has it.
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET DefaultTimeZone = '', DefaultAccessZone = '', DefaultStart = '2026-01-01 00:00:00', DefaulrExpire = '2027-01-01 00:00:00'")
        Start()
        For Each unit As String In {"D404", "E505"}
            form.BindingNavigatorAddNewItem.PerformClick()
            ' Lets the added record settle in the bindings before its fields are typed.
            Application.DoEvents()
            form.unit_TB.Text = unit
            form.TB_name.Text = "Eve"
            form.SaveToolStripButton.PerformClick()
        Next
        Dim codes() As String = Stored()
        ' Substring(0, 8) takes the unit and name, for example "D404 Eve". The code is generated,
        ' so it is checked separately.
        Assert.Equal({"D404 Eve", "E505 Eve"}, codes.Select(Function(c) c.Substring(0, 8)).ToArray())
        ' ".{9}" skips "D404 Eve ", then the generated code must be six digits, followed by the
        ' defaults.
        Assert.All(codes, Sub(c) Assert.Matches("^.{9}\d{6} Valid 01/01/26 01/01/27$", c))
        ' For each stored code, in unit order, one queued line "1 <code> Valid". Substring(9, 6)
        ' cuts out the six-digit code, for example "1 123456 Valid" for a stored "D404 Eve 123456
        ' …".
        Assert.Equal(codes.Select(Function(c) "1 " & c.Substring(9, 6) & " Valid").ToArray(), Queued())
    End Sub

    <Fact>
    Public Sub A_picked_start_and_expire_date_are_saved()
        Start()
        For row As Integer = 1 To 2
            ' Rows 1 and 2 are Alf and Zed, so row 1 gets 1 March and row 2 gets 2 March. Pat at
            ' row 0 keeps empty dates.
            form.Codes_BS.Position = row
            form.DateTimePicker2.Focus()
            ' DateTimePicker2 is saved as the start and DateTimePicker1 as the expire. Row 1 ends
            ' as 03/01/26 to 03/01/27.
            form.DateTimePicker2.Value = New Date(2026, 3, row)
            form.DateTimePicker1.Focus()
            form.DateTimePicker1.Value = New Date(2027, 3, row)
            form.SaveToolStripButton.PerformClick()
        Next
        Assert.Equal({"A101 Pat 1234 Valid  ", "B202 Alf 5678 Valid 03/01/26 03/01/27", "C303 Zed 9999 Valid 03/02/26 03/02/27"}, Stored())
        ' Each saved row queues one changecode-2 line, in save order.
        Assert.Equal({"2 5678 Valid", "2 9999 Valid"}, Queued())
    End Sub

    <Fact>
    Public Sub Multi_edit_saves_the_status_to_each_selected_code()
        Start()
        ' In multi-edit, the current cell on Zed plus the added selection of Alf make two selected
        ' codes. Pat, not selected, must stay Valid.
        form.MultiEdit.PerformClick()
        form.codesDG.CurrentCell = form.codesDG(0, 2)
        form.codesDG.Rows(1).Selected = True
        form.CB_status.Focus()
        Raise(form.CB_status, "OnDropDown", EventArgs.Empty)
        form.CB_status.SelectedItem = "Locked Out"
        form.SaveToolStripButton.PerformClick()
        Assert.Equal({"A101 Pat 1234 Valid  ", "B202 Alf 5678 Locked Out  ", "C303 Zed 9999 Locked Out  "}, Stored())
        ' Sorted, because the queue order of the two saves is not what is tested.
        Assert.Equal({"2 5678 Locked Out", "2 9999 Locked Out"}, Queued().OrderBy(Function(c) c).ToArray())
    End Sub

    <Fact>
    Public Sub A_change_applied_to_the_account_saves_on_each_of_its_codes()
        ' Pat and Alf now share account Acme, and Zed keeps '-'. The start date shows that the
        ' account-wide save leaves other fields as they were.
        TestSite.Execute(dir, "keypad.mdb", "UPDATE codes SET Account = 'Acme', start = '02/01/26' WHERE unit <> 'C303'")
        Start()
        ' Row 1 is Alf. Answering Yes below applies the status to every Acme code, so Pat changes
        ' too and Zed does not.
        form.codesDG.CurrentCell = form.codesDG(0, 1)
        form.CB_status.Focus()
        Raise(form.CB_status, "OnDropDown", EventArgs.Empty)
        form.CB_status.SelectedItem = "Locked Out"
        OnWindow("MessageBoxForm", Sub(box) Answer(box, "Yes"), Sub() form.SaveToolStripButton.PerformClick())
        Assert.Equal({"A101 Pat 1234 Locked Out 02/01/26 ", "B202 Alf 5678 Locked Out 02/01/26 ", "C303 Zed 9999 Valid  "}, Stored())
        Assert.Equal({"2 1234 Locked Out", "2 5678 Locked Out"}, Queued().OrderBy(Function(c) c).ToArray())
    End Sub

    <Fact>
    Public Sub Accounts_Add_saves_each_new_account()
        Start()
        ' One name is taken for each account added. The dialog is done once the queue is empty.
        Dim names As New Queue(Of String)({"Beta", "Gamma"})
        ' One step a tick, so that the dialog handles what each click queued in between. Save runs
        ' from the dialog's own loop, where a message box it shows is closed on the next tick.
        Dim t As New Timer With {.Interval = 50}
        ' Each tick does one step. For each name: a tick clicks Add; a later tick, seeing add_acct
        ' = 1, types the name and posts Save; a following tick closes any message box Save showed.
        ' With two names this runs Add, type, close twice, then done.
        AddHandler t.Tick, Sub()
                               ' Nothing happens until the Accounts dialog is visible. Ticks
                               ' before that fall through the empty branch.
                               Dim a As Accounts = Application.OpenForms.OfType(Of Accounts).FirstOrDefault(Function(w) w.Visible)
                               Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(w) w.GetType().Name = "MessageBoxForm")
                               If box IsNot Nothing Then
                                   box.Close()
                               ElseIf a Is Nothing Then
                               ElseIf a.add_acct = 1 Then
                                   a.Account_nameTextBox.Text = names.Dequeue()
                                   a.BeginInvoke(New MethodInvoker(AddressOf a.AccountBindingNavigatorSaveItem.PerformClick))
                               ElseIf names.Count > 0 Then
                                   a.BindingNavigatorAddNewItem.PerformClick()
                               Else
                                   t.Stop()
                                   a.done.PerformClick()
                               End If
                           End Sub
        t.Start()
        ' The ticks drive the dialog while this click is still inside it. When the click returns,
        ' done has closed the dialog.
        form.accounts_btn.PerformClick()
        t.Dispose()
        Dim accounts As New keypadDataSet()
        Call New keypadDataSetTableAdapters.AccountTableAdapter().Fill(accounts.Account)
        ' The two seeded accounts are expected first, then Beta and Gamma in the order they were
        ' added.
        Assert.Equal({"-", "Acme", "Beta", "Gamma"}, accounts.Account.Select(Function(r) r("Account_name").ToString).ToArray())
    End Sub

    ' A click on a flag box begins an edit, also on the next record after a save, when the box
    ' clicked has no focus; moving to a record whose flag differs does not.
    <Fact>
    Public Sub A_flag_box_begins_an_edit_only_when_clicked()
        ' Only Zed's track flag is set, so moving to Zed shows a flag different from the previous
        ' record's.
        TestSite.Execute(dir, "keypad.mdb", "UPDATE codes SET track = 1 WHERE name = 'Zed'")
        Start()
        form.Codes_BS.Position = 2
        ' Arriving on a record whose flag differs must not start an edit.
        Assert.False(form.SaveToolStripButton.Enabled)
        form.Codes_BS.Position = 0
        ' Clicking Pat's Codice_enabled box is the edit saved next.
        Raise(form.Codice_enabled_CB, "OnClick", EventArgs.Empty)
        form.SaveToolStripButton.PerformClick()
        ' The record right after a save. A click on its VIP box must still open the edit, shown by
        ' Edit_Mode.
        form.Codes_BS.Position = 1
        Raise(form.CB_Vip, "OnClick", EventArgs.Empty)
        Assert.True(form.Edit_Mode.Visible)
        form.SaveToolStripButton.PerformClick()
        Dim codes As New keypadDataSet()
        Call New keypadDataSetTableAdapters.codesTableAdapter().Fill(codes.codes)
        Assert.Equal({"True", "True"}, {codes.codes.Select("name = 'Pat'").Single()("Codice_enabled").ToString, codes.codes.Select("name = 'Alf'").Single()("VIP").ToString})
    End Sub

    <Fact>
    Public Sub A_typed_account_and_a_blank_unit_are_refused()
        Start()
        ' A typed letter must come back Handled, so the account list takes no typed text.
        Dim key As New KeyPressEventArgs("x"c)
        Raise(form.account_cb, "OnKeyPress", key)
        Assert.True(key.Handled)
        form.unit_TB.Focus()
        form.unit_TB.Text = ""
        ' A backspace on an emptied unit box. The blank unit is refused when focus moves away,
        ' with the exact message checked.
        Raise(form.unit_TB, "OnKeyPress", New KeyPressEventArgs(ChrW(8)))
        OnWindow("MessageBoxForm", Sub(box) Assert.Equal("The Unit can not be blank.", Message(box)), Sub() form.TB_name.Focus())
    End Sub

    <Fact>
    Public Sub The_event_search_finds_the_matching_log_rows_only()
        Start()
        ' Switches the main window to the event search view.
        form.event_search_btn.PerformClick()
        ' "Pa" matches Pat, and the January range drops Pat's February row. That leaves the
        ' 2026-01-05 Access Granted row, so the count reads "Found 1 Records".
        form.tr_name.Text = "Pa"
        form.tr_start.Value = New Date(2026, 1, 1)
        form.tr_start.Checked = True
        form.tr_end.Value = New Date(2026, 1, 31)
        form.tr_end.Checked = True
        form.Event_Run_Search_btn.PerformClick()
        Assert.Equal({"Access Granted"}, Found())
        Assert.Equal("Found 1 Records", form.tr_search_cnt_label.Text)

        ' Clears the name and both dates, then ticks two messages and one location. Invalid Code
        ' is on '1 -Entry Keypad', not 'User', so only Changed Record passes.
        form.tr_name.Text = ""
        form.tr_start.Checked = False
        form.tr_end.Checked = False
        form.tr_message.SetSelected(form.tr_message.Items.IndexOf("Invalid Code"), True)
        form.tr_message.SetSelected(form.tr_message.Items.IndexOf("Changed Record"), True)
        form.tr_loc2.SetSelected(form.tr_loc2.Items.IndexOf("User"), True)
        form.Event_Run_Search_btn.PerformClick()
        ' The ticked messages of one list are alternatives; the lists together all apply.
        Assert.Equal({"Changed Record"}, Found())
        ' The log report button shows once a search has results.
        Assert.True(form.make_log_report_btn.Visible)
    End Sub

    Private Function Found() As String()
        ' Reads the message column through each row's bound item, so the rows come in the grid's
        ' displayed order.
        Return form.logDG.Rows.Cast(Of DataGridViewRow).Select(Function(r) CType(r.DataBoundItem, DataRowView)("message").ToString).ToArray()
    End Function

    <Fact>
    Public Sub The_event_filters_refuse_headings_and_an_end_before_the_start()
        Start()
        form.event_search_btn.PerformClick()
        ' Index 0 is expected to be refused as a heading. Only Access Granted at index 1 stays
        ' selected, and the count label reads "Selected 1".
        form.tr_message.SetSelected(0, True)
        form.tr_message.SetSelected(1, True)
        Assert.Equal({"Access Granted"}, form.tr_message.SelectedItems.Cast(Of String).ToArray())
        Assert.Equal("Selected 1", form.selected_cnt.Text)

        form.tr_start.Value = New Date(2026, 3, 1)
        form.tr_start.Checked = True
        ' Opening the end picker's list sets its MinDate to the start date, 1 March 2026.
        Raise(form.tr_end, "OnDropDown", EventArgs.Empty)
        Assert.Equal(New Date(2026, 3, 1), form.tr_end.MinDate)
        ' Lowers MinDate so an end date before the start can be set directly. Leaving the picker
        ' must then show the "End date" message and put the end back to 1 March.
        form.tr_end.MinDate = New Date(2012, 1, 1)
        form.tr_end.Value = New Date(2026, 2, 1)
        form.tr_end.Checked = True
        OnWindow("MessageBoxForm", Sub(box) Assert.Contains("End date", Message(box)), Sub() Raise(form.tr_end, "OnLeave", EventArgs.Empty))
        Assert.Equal(New Date(2026, 3, 1), form.tr_end.Value.Date)
    End Sub

    <Fact>
    Public Sub Make_Report_reports_the_codes_and_the_log_rows_found()
        ' Adds Pam, so "Pa" matches two codes, Pat and Pam, and both should reach the codes
        ' report.
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, VIP, Account) VALUES ('A102', '4321', 'Pam', 'Valid', 0, '-')")
        Start()
        form.search_btn.PerformClick()
        form.tb_name_search.Text = "Pa"
        form.Run_Search_btn.PerformClick()
        ' The report window is checked through its data set, codes table, in the order Pat, Pam.
        OnWindow("Report_Form", Sub(r) Assert.Equal({"Pat", "Pam"}, CType(r, Report_Form).ReportDataSet.codes.Rows.Cast(Of DataRow).Select(Function(c) c("name"))), Sub() form.make_codes_report_btn.PerformClick())
        ' search_btn is clicked again before the event search is opened.
        form.search_btn.PerformClick()
        form.event_search_btn.PerformClick()
        form.tr_name.Text = "Pa"
        form.Event_Run_Search_btn.PerformClick()
        ' With no date or message filter, both of Pat's log rows reach the log report.
        OnWindow("Report_Form", Sub(r) Assert.Equal({"Access Granted", "Changed Record"}, CType(r, Report_Form).ReportDataSet.log.Rows.Cast(Of DataRow).Select(Function(l) l("message"))), Sub() form.make_log_report_btn.PerformClick())
    End Sub

    <Fact>
    Public Sub Five_minutes_in_a_search_view_ask_whether_to_stay()
        Start()
        form.event_search_btn.PerformClick()
        ' Raises the tick directly instead of waiting five minutes. Choosing to close the report
        ' must return to the codes grid and hide the event search button.
        OnWindow("Report_timer_alert", Sub(a) CType(a, Report_timer_alert).Close_report_Button.PerformClick(), Sub() Raise(form.Report_Timer, "OnTick", EventArgs.Empty))
        Assert.True(form.codesDG.Visible)
        Assert.False(form.Event_Run_Search_btn.Visible)
    End Sub

    <Fact>
    Public Sub The_minute_job_shows_the_states_and_sends_a_lasting_alarm_once()
        Start()
        ' Alarm 1 has been in state 1 for six minutes, which is longer than its five-minute delay.
        ' The first tick should move it to state 2 and log its name once.
        ac_status1 = True
        send_alarm1 = True
        alarm1_delay = 5
        input1_alarm = "Gate Open Too Long"
        alarm1_state(1) = 1
        alarm1_time(1) = Now.AddMinutes(-6)
        Try
            Raise(form.minut_timer, "OnTick", EventArgs.Empty)
            ' A second tick must not log the alarm again. Assert.Single below counts exactly one
            ' "Gate Open Too Long" row.
            Raise(form.minut_timer, "OnTick", EventArgs.Empty)
            ' Pumps the messages the ticks queued before the labels are checked.
            Application.DoEvents()
            Assert.True(form.AC_stat.Visible)
            Assert.True(form.alarm1_lb.Visible)
            Assert.Equal(2, alarm1_state(1))
            Assert.Single(LogMessages().Where(Function(m) m = "Gate Open Too Long"))
        Finally
            ' These are shared program values, so they are turned back off even when an assert
            ' fails.
            ac_status1 = False
            send_alarm1 = False
            alarm1_state(1) = 0
        End Try
    End Sub

    <Fact>
    Public Sub Clicking_a_failure_label_acknowledges_it()
        Start()
        ' Raises AC and battery failures plus input 2 alarm state on board 3. AC_stat is made
        ' visible first so that its hiding can be seen.
        ac_status1 = True
        bat_status1 = True
        alarm2_state(3) = 1
        form.AC_stat.Visible = True
        Raise(form.AC_stat, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Raise(form.Bat_stat, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Raise(form.alarm2_lb, "OnClick", EventArgs.Empty)
        Dim log As New kplogdbDataSet()
        Call New kplogdbDataSetTableAdapters.statusTableAdapter().Fill(log.status)
        ' Each acknowledgement must clear the shared flag and also the stored ac_stat and Bat_stat
        ' in the status row.
        Assert.Equal({False, False, False, False}, {ac_status1, bat_status1, CBool(log.status.Rows(0)("ac_stat")), CBool(log.status.Rows(0)("Bat_stat"))})
        Assert.Equal(0, alarm2_state(3))
        Assert.False(form.AC_stat.Visible)
    End Sub

    ' The keypad's answer comes back as SYS-MAN sends it, through the IP receive handler: an
    ' access frame (&HEF) for board 1, event 2 (Access Granted) or the status given.
    Private Sub KeypadAnswers(unit As String, name As String, code As String, Optional status As Byte = 2)
        ' Arrays are reference types, so f is the shared receive buffer itself, and the writes
        ' below are what the handler reads.
        Dim f() As Byte = rvc_data_aray
        ' Clears bytes left in the buffer by an earlier frame.
        Array.Clear(f, 0, f.Length)
        f(2) = &HEF : f(3) = Today.Month : f(4) = Today.Day : f(5) = Today.Year Mod 100
        ' Time 9:30:00, board 1, then the event byte given by status.
        f(6) = 9 : f(7) = 30 : f(8) = 0 : f(9) = 1 : f(10) = status
        ' Fixed-width ASCII fields from offset 11: unit in 6 bytes (11–16), name in 20 (17–36) and
        ' code in 10 (37–46), with the code padded with 'X'.
        Text.Encoding.ASCII.GetBytes(unit.PadRight(6) & name.PadRight(20) & code.PadRight(10, "X"c)).CopyTo(f, 11)
        ' Called directly on the test's thread, so the handler has finished before any assert
        ' runs.
        form.ip_comm_event_Handler()
    End Sub

    <Fact>
    Public Sub Open_Once_queues_relay_1_of_the_chosen_keypad()
        Start()
        ' After Open Once, the shared command byte and the relay command array must hold the
        ' values below, and the log must record the open.
        form.open_btn.PerformClick()
        Assert.Equal(&HCE, CInt(command_byte))
        Assert.Equal({&HD2, &HDD, &HD, &HD}, {CInt(relay_command_byte_array(1)), CInt(relay_command_byte_array(2)), CInt(relay_command_byte_array(33)), CInt(relay_command_byte_array(34))})
        Assert.Contains("Relay Cmd - Open", LogMessages())
        ' command_byte is shared, so it is zeroed to leave the next test unaffected.
        command_byte = 0
    End Sub

    <Fact>
    Public Sub Relay_Controls_Done_finds_no_holiday_today_and_closes()
        Start()
        form.Controls_BTN.PerformClick()
        ' The relay window is the default instance that Controls_BTN showed.
        Dim relays As RelayControls = GarnoNor.My.MyProject.Forms.RelayControls
        ' An error shows a message box, closed here so the test goes on.
        Dim boxes As New Timer With {.Interval = 50}
        AddHandler boxes.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(w) w.GetType().Name = "MessageBoxForm").ToList().ForEach(Sub(w) w.Close())
        boxes.Start()
        ' done must hide the window even when a message box has to be dismissed, and must log
        ' "Holiday Mode Inactive."
        relays.done.PerformClick()
        boxes.Dispose()
        Assert.False(relays.Visible)
        Assert.Contains("Holiday Mode Inactive.", LogMessages())
    End Sub

    ' The Activity Log colours alarms and failures red: an input 2 alarm from the keypad (event 23,
    ' board 1, counts off) is logged by its name and shows red, an access does not.
    <Fact>
    Public Sub The_activity_log_shows_the_input_alarm_red_and_an_access_not()
        Start()
        ' online is set before the frame arrives. Dispose turns it back off.
        online = True
        ' Event 23 with empty unit, name and code. The log is expected to show it as "Input 2
        ' Alarm".
        KeypadAnswers("", "", "", 23)
        Application.DoEvents()
        Dim red As Func(Of String, Boolean) = Function(message)
                                                 ' Finds the first row whose column 7 holds the
                                                 ' message. String.Equals(Object) returns False for a
                                                 ' DBNull or non-string cell instead of throwing.
                                                 Dim row As DataGridViewRow = form.logDG.Rows.Cast(Of DataGridViewRow).First(Function(r) message.Equals(r.Cells(7).Value))
                                                 ' A fresh cell style, so any back colour found
                                                 ' afterwards was set by the grid's formatting
                                                 ' handler.
                                                 Dim e As New DataGridViewCellFormattingEventArgs(7, row.Index, message, GetType(String), New DataGridViewCellStyle())
                                                 Raise(form.logDG, "OnCellFormatting", e)
                                                 Return e.CellStyle.BackColor = Drawing.Color.LightCoral
                                             End Function
        Assert.Equal({True, False}, {red("Input 2 Alarm"), red("Access Granted")})
    End Sub

    <Fact>
    Public Sub Support_Help_starts_the_remote_support_program()
        Start()
        ' With no executable in the program folder, the click must report it as not found.
        OnWindow("MessageBoxForm", Sub(box) Assert.Contains("AnyDesk.exe Not Found", Message(box)), Sub() form.support_btn.PerformClick())
        Dim anydesk As String = Path.Combine(dir, "C", "kpcgate", "anydesk.exe")
        ' Writes a shell script under the program folder's expected name. The script only creates
        ' the marker file "support", and chmod makes it executable, which needs a Unix-like host.
        File.WriteAllText(anydesk, "#!/bin/sh" & vbLf & "touch " & Path.Combine(dir, "support") & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & anydesk).WaitForExit()
        form.support_btn.PerformClick()
        Dim until As Date = Now.AddSeconds(5)
        ' Process start does not wait, so the marker is polled for up to 5 seconds.
        Do Until File.Exists(Path.Combine(dir, "support")) Or Now > until
            Threading.Thread.Sleep(50)
        Loop
        Assert.True(File.Exists(Path.Combine(dir, "support")))
    End Sub

    ' The manual opens with this machine's opener, here a stand-in xdg-open first on the PATH.
    <Fact>
    Public Sub User_Manual_opens_the_manual_from_the_program_folder()
        Dim opener As String = Path.Combine(dir, "xdg-open")
        ' The script writes its first argument to .txt and then renames that file to .ran. A
        ' rename within one folder is atomic, so the test never reads a half-written path.
        File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$1"" > " & opener & ".txt; mv " & opener & ".txt " & opener & ".ran" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & opener).WaitForExit()
        ' Puts the site folder first on PATH, so this xdg-open is found before any other.
        Environment.SetEnvironmentVariable("PATH", dir & ":" & Environment.GetEnvironmentVariable("PATH"))
        ' An empty file is enough, since the test checks only which path is opened.
        File.WriteAllText(Path.Combine(dir, "ralriro ON-SITE Access Control system manual.pdf"), "")
        Start()
        ' Reports_btn is the button that opens the manual. The loop below waits up to 5 seconds
        ' for the opener to run.
        form.Reports_btn.PerformClick()
        Dim until As Date = Now.AddSeconds(5)
        Do Until File.Exists(opener & ".ran") Or Now > until
            Threading.Thread.Sleep(50)
        Loop
        Dim opened As String = File.ReadAllText(opener & ".ran").Trim()
        ' The opened path must exist and end with the manual's file name.
        Assert.True(File.Exists(opened) And opened.EndsWith("ON-SITE Access Control system manual.pdf"), opened)
    End Sub

    <Fact>
    Public Sub QR_without_a_Codice_link_says_so()
        Start()
        ' Form1_Load shows the Codice group when the site has an activation code.
        form.sys_info_grp.Visible = True
        ' With the group shown and no Codice link on the site, the click must give this exact
        ' message.
        OnWindow("MessageBoxForm", Sub(box) Assert.Equal("No Codice Link for this Site.", Message(box)), Sub() form.QR_btn.PerformClick())
    End Sub

    <Fact>
    Public Sub Visit_Hours_takes_digits_only()
        Start()
        Dim digit As New KeyPressEventArgs("7"c)
        Dim letter As New KeyPressEventArgs("a"c)
        Raise(form.Rpt_count_text, "OnKeyPress", digit)
        Raise(form.Rpt_count_text, "OnKeyPress", letter)
        ' The digit passes through unchanged, and the letter's KeyChar is set to ChrW(0) so it is
        ' dropped.
        Assert.Equal({"7"c, ChrW(0)}, {digit.KeyChar, letter.KeyChar})
    End Sub

    <Fact>
    Public Sub Double_clicking_a_code_writes_a_manager_note_about_it()
        Start()
        ' Finds Zed's row by the name in column 1 rather than by position.
        Dim row As Integer = form.codesDG.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value.ToString = "Zed").Index
        OnWindow("managernote", Sub(n)
                                    Dim note As managernote = CType(n, managernote)
                                    ' The note window must be pre-filled with the double-clicked
                                    ' row's unit, name and code.
                                    Assert.Equal({"C303", "Zed", "9999"}, {note.UnitTextBox.Text, note.NameTextBox.Text, note.CodeTextBox.Text})
                                    note.MessageTextBox.Text = "Gate left open"
                                    note.OK_Button.PerformClick()
                                End Sub,
                 Sub() Raise(form.codesDG, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(1, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))))
        Dim log As New kplogdbDataSet()
        Call New kplogdbDataSetTableAdapters.logTableAdapter().Fill(log.log)
        ' The note is stored as one log row with BOARD_NUM 'Manager Note'. Single fails if there
        ' are zero rows or more than one.
        Dim added As DataRow = log.log.Select("BOARD_NUM = 'Manager Note'").Single()
        Assert.Equal({"C303", "Zed", "9999", "Gate left open"}, {added("unit"), added("name"), added("code"), added("message")})
    End Sub

    <Fact>
    Public Sub Sorting_the_codes_redraws_the_grid_with_the_panel_on_its_row()
        Start()
        ' Sorts by the name column, ascending.
        form.codesDG.Sort(form.codesDG.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        Assert.Equal({"Alf", "Pat", "Zed"}, form.codesDG.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value.ToString).ToArray())
        ' After the sort, the detail panel's name must match the grid's current row.
        Assert.Equal(form.codesDG.CurrentRow.Cells(1).Value.ToString, form.TB_name.Text)
    End Sub
End Class
