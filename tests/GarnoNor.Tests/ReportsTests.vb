Imports System.Windows.Forms
Imports GarnoNor
Imports GarnoNor.My

' The reports and the lane counts, opened as their openers open them, on a site with codes, log rows,
' two counting lanes and counts.
Public Class ReportsTests
    Implements IDisposable

    ''' <summary>
    ''' The site for this test, seeded by the constructor and by Start.
    ''' </summary>
    Private ReadOnly dir As String = TestSite.Create()
    ''' <summary>
    ''' Titles of the message boxes that guard has closed; Dispose asserts that it is empty, so any
    ''' message box fails the test.
    ''' </summary>
    Private ReadOnly boxes As New List(Of String)
    ''' <summary>
    ''' A WinForms timer, so Tick runs on the UI thread whenever messages are pumped, including
    ''' inside the modal loop of a message box.
    ''' </summary>
    Private WithEvents guard As New Timer With {.Interval = 50}

    Public Sub New()
        ' Three codes, one of them locked out, and two log rows with a granted and a denied
        ' access.
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, VIP) VALUES ('  A101', '1234', 'Pat', 'Valid', 0), ('  B202', '5678', 'Lee', 'Valid', 0), ('  C303', '9012', 'Kim', 'Locked Out', 0)")
        TestSite.Execute(dir, "kplogdb.mdb", "INSERT INTO log (date, dow, time, unit, name, code, BOARD_NUM, message) VALUES ('2026-12-01', 'Tuesday', '8:00:00 AM', '  A101', 'Pat', '1234', 'Entry Keypad', 'Access Granted'), ('2026-12-01', 'Tuesday', '8:05:00 AM', '  B202', 'Lee', '5678', 'Entry Keypad', 'Access Denied')")
        ' Board 1 is set to count as the entry lane and then copied through a temporary table into
        ' board 2, the exit lane. The lane totals f2 are 10 and 4, which the print test reads
        ' back.
        TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE Boards SET Counts = 1, f1 = 7, Input1 = 2, Input2 = 1, f2 = 10, lotfulloutput = 1; " &
            "CREATE TEMP TABLE b AS SELECT * FROM Boards; UPDATE b SET ID = 2, Board = '2', EntryExit = 'Exit', Name = 'Exit Keypad', f1 = 3, Input1 = 0, Input2 = 1, f2 = 4, lotfulloutput = 0; INSERT INTO Boards SELECT * FROM b")
    End Sub

    ' Sets the site's counts (none: those of a new site) and starts the main window.
    Private Sub Start(Optional counts As String = "ea = 7, ei1 = 2, ei2 = 1, et1 = 10, xa = 3, xi1 = 0, xi2 = 1, xt1 = 4, total1 = 6, count_history = 1, reset_time = '2026-01-01 03:00:00', last_reset = '2026-12-01 07:00:00'")
        ' An empty string skips the update, leaving the counts as TestSite.Create made them.
        If counts <> "" Then TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE counts SET " & counts)
        ' These are shared module variables, which live for the whole test process, so they are
        ' cleared before each window starts; otherwise relay values from an earlier test would
        ' remain.
        full_sign_stat = 0 : full_manual_stat = 0 : count_reset_stat = 0 : command_byte = 0
        Array.Clear(relay_command_byte_array, 0, relay_command_byte_array.Length)
        ' Started before the window is shown, so a message box raised while loading is caught too.
        guard.Start()
        MyProject.Forms.Form1.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The guard and the forms are disposed before the message-box check, so a failing check
        ' still leaves nothing open for the next test.
        guard.Dispose()
        ' Disposing the default instances makes My.Forms create new ones on the next access, so no
        ' test sees another test's form state.
        MyProject.Forms.count_history.Dispose()
        MyProject.Forms.counts.Dispose()
        TestSite.CloseMainWindow()
        Assert.Empty(boxes)
    End Sub

    ' A message box that the code shows is closed at once and noted, so that the test fails instead
    ' of waiting on it.
    Private Sub guard_Tick(sender As Object, e As EventArgs) Handles guard.Tick
        ' Boxes are matched by type name. ToArray copies the list first, because Close removes
        ' each box from OpenForms while the loop runs.
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(b) b.GetType().Name = "MessageBoxForm").ToArray()
            boxes.Add("message box " & box.Text)
            box.Close()
        Next
    End Sub

    ' Clicks a button that opens a form of type T with ShowDialog, hands the open form to look,
    ' then closes it.
    Private Shared Sub WhileOpen(Of T As Form)(click As Action, look As Action(Of T))
        Dim failure As Exception = Nothing, seen As Boolean = False
        ' The timer polls every 20 ms. It fires while click is blocked in ShowDialog, because the
        ' modal loop pumps messages.
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   ' A form can be in OpenForms before it is visible, so look
                                   ' waits until it is shown.
                                   If f Is Nothing OrElse Not f.Visible Then Return
                                   ' Stopped before look runs, so a slow check or a nested dialog
                                   ' cannot enter this handler again.
                                   timer.Stop()
                                   seen = True
                                   Try
                                       look(f)
                                   Catch ex As Exception
                                       ' An assertion failing here would escape from inside the
                                       ' modal loop. It is kept and thrown again once click
                                       ' returns.
                                       failure = ex
                                   End Try
                                   ' Closing the form ends ShowDialog, which lets click return.
                                   f.Close()
                               End Sub
        timer.Start()
        click()
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
        ' If no visible form of type T was seen, click returned without opening it.
        Assert.True(seen, GetType(T).Name & " did not open")
    End Sub

    ' The rows of the grid that the report viewer shows for one data source, one cell's text a row.
    Private Shared Function Shown(viewer As Control, source As String, column As String) As String()
        ' The viewer holds one grid for each data source, named after it; Single fails if there is
        ' none or more than one.
        Dim grid As DataGridView = viewer.Controls.OfType(Of DataGridView)().Single(Function(g) g.Name = source)
        ' FormattedValue is used, so numbers are compared as their text, e.g. "10".
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(column).FormattedValue.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub The_all_units_report_shows_the_sites_codes()
        Start()
        Dim dialog As GarnoNor.Reports_Dialog = MyProject.Forms.Reports_Dialog
        dialog.Show()
        WhileOpen(Of GarnoNor.Report_Form)(AddressOf dialog.All_units.PerformClick,
            Sub(f)
                Assert.Equal({True, False}, {f.RVallUnits.Visible, f.RVallActivity.Visible})
                ' The units come back with their leading spaces, in the order they were seeded.
                Assert.Equal({"  A101", "  B202", "  C303"}, Shown(f.RVallUnits, "DataSet1", "unit"))
            End Sub)
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub The_activity_report_shows_only_the_log_rows()
        Start()
        Dim log As New GarnoNor.kplogdbDataSet()
        ' The log is read before the report opens. The report must then match the whole table as
        ' saved, and its first two rows the seeded messages.
        Call New GarnoNor.kplogdbDataSetTableAdapters.logTableAdapter().Fill(log.log)
        Dim dialog As GarnoNor.Reports_Dialog = MyProject.Forms.Reports_Dialog
        dialog.Show()
        WhileOpen(Of GarnoNor.Report_Form)(AddressOf dialog.all_activity.PerformClick,
            Sub(f)
                Assert.Equal({True, False}, {f.RVallActivity.Visible, f.RVallUnits.Visible})
                Assert.Equal(log.log.Select(Function(r) r.message), Shown(f.RVallActivity, "DataSet1", "message"))
                Assert.Equal({"Access Granted", "Access Denied"}, Shown(f.RVallActivity, "DataSet1", "message").Take(2))
            End Sub)
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub The_counts_print_button_shows_the_lane_and_total_counts()
        Start()
        Dim counts As GarnoNor.counts = MyProject.Forms.counts
        counts.Show()
        WhileOpen(Of GarnoNor.counts_report)(AddressOf counts.print_cnts_btn.PerformClick,
            Sub(f)
                ' One lane row for each counting board, with f2 as its total; the total counts
                ' data source is the site's single counts row, with ea 7 and total1 6.
                Assert.Equal({"Entry Keypad", "Exit Keypad"}, Shown(f.ReportViewer1, "lane_counts_DataSet", "Board_name"))
                Assert.Equal({"10", "4"}, Shown(f.ReportViewer1, "lane_counts_DataSet", "Total"))
                Assert.Equal({"7"}, Shown(f.ReportViewer1, "total_counts_Dataset", "ea"))
                Assert.Equal({"6"}, Shown(f.ReportViewer1, "total_counts_Dataset", "total"))
            End Sub)
    End Sub

    <Fact>
    Public Sub A_counts_reset_saves_a_history_row_that_the_count_history_lists_and_opens()
        Start()
        Dim config As GarnoNor.count_config = MyProject.Forms.count_config
        config.Show()
        ' Reset and then OK. After that, ea, total1 and board 1's f2 must be 0 in the database.
        config.Counts_reset_btn.PerformClick()
        config.OK_Button.PerformClick()
        Dim saved As New GarnoNor.KP_BoardsDataSet()
        Call New GarnoNor.KP_BoardsDataSetTableAdapters.countsTableAdapter().Fill(saved.counts)
        Call New GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter().Fill(saved.Boards)
        Assert.Equal({0, 0, 0}, {saved.counts.Rows(0)("ea"), saved.counts.Rows(0)("total1"), saved.Boards.Rows(0)("f2")})
        Dim counts As GarnoNor.counts = MyProject.Forms.counts
        counts.Show()
        WhileOpen(Of GarnoNor.count_history)(AddressOf counts.Button1.PerformClick,
            Sub(h)
                ' The counts at the reset, then the step back to zero that the next row measures from.
                Dim grid As DataGridView = h.Counts_historyDataGridView
                Assert.Equal({"7", "-7"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(2).FormattedValue.ToString()))
                ' Cells are read by index, so reordering the grid's columns changes which value
                ' these checks read; column 10 holds the total.
                Assert.Equal("6", grid.Rows(0).Cells(10).FormattedValue)
                ' The first row is made current before the double-click is simulated.
                grid.CurrentCell = grid.Rows(0).Cells(0)
                ' The protected OnCellMouseDoubleClick is called through reflection with a
                ' two-click left-button event on cell (0, 0), which raises CellMouseDoubleClick as
                ' a real double-click would. The nested WhileOpen catches the report it opens.
                Dim doubleClick As Action = Sub() GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellMouseEventArgs(0, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))})
                WhileOpen(Of GarnoNor.counts_history_report)(doubleClick,
                    Sub(r)
                        ' The report shows the first history row: ea 7 and total 6.
                        Assert.Equal({"7"}, Shown(r.ReportViewer1, "count_history_dataset", "ea"))
                        Assert.Equal({"6"}, Shown(r.ReportViewer1, "count_history_dataset", "total"))
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub The_minute_job_resets_the_counts_at_the_reset_time_once()
        ' Auto reset is on, with both times long past, so the first minute tick is due to reset.
        Start("ea = 7, total1 = 6, count_history = 1, auto_reset = 1, reset_time = '2000-01-01 00:00:00', last_reset = '2000-01-01 00:00:00'")
        ' The protected OnTick is called through reflection, which runs the timer's Tick handlers
        ' at once instead of after a minute.
        Dim tick As Action = Sub() GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(MyProject.Forms.Form1.minut_timer, {EventArgs.Empty})
        tick()
        ' A second tick must not reset again: the checks below expect one pair of history rows and
        ' a single "Reset Counts" log row.
        tick()
        Dim saved As New GarnoNor.KP_BoardsDataSet()
        Call New GarnoNor.KP_BoardsDataSetTableAdapters.countsTableAdapter().Fill(saved.counts)
        Call New GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter().Fill(saved.Boards)
        ' The reset clears both lanes' f2 as well as the site totals.
        Assert.Equal({0, 0, 0, 0}, {saved.counts.Rows(0)("ea"), saved.counts.Rows(0)("total1"), saved.Boards.Rows(0)("f2"), saved.Boards.Rows(1)("f2")})
        Dim history As New GarnoNor.ReportDataSet()
        Call New GarnoNor.ReportDataSetTableAdapters.counts_historyTableAdapter().Fill(history.counts_history)
        Assert.Equal({7, -7}, history.counts_history.Select(Function(r) r.ea))
        Dim log As New GarnoNor.kplogdbDataSet()
        Call New GarnoNor.kplogdbDataSetTableAdapters.logTableAdapter().Fill(log.log)
        Assert.Single(log.log.Select("message = 'Reset Counts'"))
    End Sub

    <Fact>
    Public Sub The_counts_form_saves_edited_counts()
        Start()
        Dim counts As GarnoNor.counts = MyProject.Forms.counts
        counts.Show()
        ' The first click starts editing and the second saves; the value must reach both the
        ' database and Form1's copy of the counts.
        counts.Edit_cnts_btn.PerformClick()
        counts.Dg_entrys.Rows(0).Cells("ea").Value = 20
        counts.Edit_cnts_btn.PerformClick()
        Dim saved As New GarnoNor.KP_BoardsDataSet()
        Call New GarnoNor.KP_BoardsDataSetTableAdapters.countsTableAdapter().Fill(saved.counts)
        Assert.Equal(20, saved.counts.Rows(0)("ea"))
        Assert.Equal(20, MyProject.Forms.Form1.KP_BoardsDataSet.counts.Rows(0)("ea"))
    End Sub

    <Fact>
    Public Sub The_full_sign_goes_on_off_and_back_to_auto_from_the_counts_form()
        Start()
        Dim counts As GarnoNor.counts = MyProject.Forms.counts
        counts.Show()
        ' The relay bytes live in the shared array that Start cleared, so these values come only
        ' from opening the form and the clicks here.
        Assert.Equal(13 + 64, relay_command_byte_array(1))
        counts.full_on_rb.PerformClick()
        Assert.Equal({13 + 48, 13 + 208}, {relay_command_byte_array(1), relay_command_byte_array(2)})
        ' Turning the sign on is also written to Form1's counts row.
        Assert.Equal(1, MyProject.Forms.Form1.KP_BoardsDataSet.counts.Rows(0)("full_sign_stat"))
        counts.full_auto_rb.PerformClick()
        Assert.Equal(13 + 64, relay_command_byte_array(1))
        Assert.Equal(206, command_byte)
    End Sub

    <Fact>
    Public Sub A_new_sites_counts_form_opens_on_its_lanes()
        Start("")
        Dim counts As GarnoNor.counts = MyProject.Forms.counts
        counts.Show()
        ' A new site opens with a lot maximum of 100 and both lanes in the grid.
        Assert.Equal({"100", "2"}, {counts.lot_max_lb.Text, counts.BoardsDataGridView.RowCount.ToString()})
        Assert.Equal(13 + 64, relay_command_byte_array(1))
    End Sub

    <Fact>
    Public Sub A_new_sites_counts_configure_reset_with_history_and_print()
        Start("")
        Dim config As GarnoNor.count_config = MyProject.Forms.count_config
        config.Show()
        ' A new site's configuration defaults, as the form shows them.
        Assert.Equal({"Access", "100", "95", "02:00"}, {config.access_TB.Text, config.lot_max_tb.Text, config.full_on_tb.Text, config.counts_Reset_time.Value.ToString("HH:mm")})
        ' Save History ticked as a user ticks it: the tick reaches the row when the focus moves on.
        config.Count_hidtory_ck.Focus()
        config.Count_hidtory_ck.Checked = True
        config.Counts_reset_btn.Focus()
        config.Counts_reset_btn.PerformClick()
        config.OK_Button.PerformClick()
        Dim history As New GarnoNor.ReportDataSet()
        Call New GarnoNor.ReportDataSetTableAdapters.counts_historyTableAdapter().Fill(history.counts_history)
        ' A reset with history on saves two rows, as in the count-history test.
        Assert.Equal(2, history.counts_history.Count)
        Dim counts As GarnoNor.counts = MyProject.Forms.counts
        counts.Show()
        WhileOpen(Of GarnoNor.counts_report)(AddressOf counts.print_cnts_btn.PerformClick,
            Sub(f) Assert.Equal({"0"}, Shown(f.ReportViewer1, "total_counts_Dataset", "total")))
    End Sub

    <Fact>
    Public Sub Count_config_saves_the_lanes_and_hides_the_counts_button_when_none_counts()
        Start()
        Assert.True(MyProject.Forms.Form1.counts_btn.Visible)
        Dim config As GarnoNor.count_config = MyProject.Forms.count_config
        config.Show()
        For Each row As DataGridViewRow In config.BoardsDataGridView.Rows
            ' Every lane is unticked. On OK this is saved, and with no counting lane Form1 hides
            ' its counts button.
            row.Cells("Counts").Value = False
        Next
        config.OK_Button.PerformClick()
        Assert.False(MyProject.Forms.Form1.counts_btn.Visible)
        Dim saved As New GarnoNor.KP_BoardsDataSet()
        Call New GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter().Fill(saved.Boards)
        Assert.Empty(saved.Boards.Select("Counts = true"))
    End Sub

    <Fact>
    Public Sub The_counts_form_follows_the_counts_live_with_the_free_spaces_floored_at_zero()
        Start()
        Dim counts As GarnoNor.counts = MyProject.Forms.counts
        counts.Show()
        ' Both changes are made directly in the database while the form is open. The loop pumps
        ' messages for 1.2 seconds so that the form's refresh can pick them up.
        TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE Boards SET f2 = 12 WHERE ID = 1; UPDATE counts SET total1 = 104")
        Dim until As Date = Now.AddSeconds(1.2)
        Do While Now < until
            Application.DoEvents()
        Loop
        ' A total of 104 leaves no free spaces, and the label shows 0 rather than a negative
        ' number.
        Assert.Equal("0", counts.AV_sp_lb.Text)
        ' Board 1's new f2 of 12 has reached the counts form's own dataset.
        Assert.Equal(12, counts.KP_BoardsDataSet.Boards.Rows(0)("f2"))
    End Sub
End Class
