Imports System.Windows.Forms
Imports System.Reflection
Imports GarnoNor

' The setup dialog and the dialogs it opens, on a new site's databases, from the main window. The
' setup dialog is the main window's setup_Dialog1 (setupBtn opens it). Modal dialogs are worked
' from inside their own message loop; message boxes are answered as they show and their texts kept.
Public Class SetupTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own instance of this class from xUnit, so each test gets a new site
    ''' folder here and starts from that site's seeded databases; the Table helper and the direct
    ''' inserts read and write this folder.
    ''' </summary>
    Private ReadOnly dir As String = TestSite.Create()
    ''' <summary>
    ''' Filled in the order the boxes appear. Several tests compare the whole list, so any message
    ''' box they do not expect makes those assertions fail.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread's message loop, so it still fires while a modal
    ''' dialog or message box runs its own loop. It is started before any form is shown, so boxes
    ''' raised while the forms load are answered too.
    ''' </summary>
    Private ReadOnly answer As New Timer With {.Interval = 50}
    Private ReadOnly main As Form1
    Private ReadOnly setup As setup_Dialog1
    ' Set, message boxes that ask are answered Yes.
    Private answerYes As Boolean

    Public Sub New()
        AddHandler answer.Tick, AddressOf AnswerMessageBoxes
        answer.Start()
        ' The main window is the My.Forms default instance. The header says the setup dialog
        ' belongs to it, so it is taken from the same default instances.
        main = GarnoNor.My.MyProject.Forms.Form1
        main.Show()
        ' The pending messages are processed here, so the Load and Shown work of the main window
        ' finishes before the setup dialog is fetched and shown.
        Application.DoEvents()
        setup = GarnoNor.My.MyProject.Forms.setup_Dialog1
        setup.Show()
        Application.DoEvents()
    End Sub

    ' OK with a changed setting shuts the program down, as it does to apply setup changes: it
    ' disposes the serial port and the poll timers, which a restart makes again.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The answering timer goes first, so no tick runs against forms that are being disposed.
        answer.Dispose()
        ' Several tests close the setup dialog themselves (OK with no change, Escape), and it is
        ' disposed only when they have not.
        If Not setup.IsDisposed Then setup.Dispose()
        ' The tray icon is disposed first, so that no finalizer is left to take it down.
        main.NotifyIcon.Dispose()
        main.Dispose()
        ' Module1's fields are shared across the whole test run. The shut-down path disposes the
        ' port and the timers, so fresh objects are put back here for the next test's main window.
        Module1.comm = New IO.Ports.SerialPort
        Module1.commTimer = New Timers.Timer
        Module1.comm_poll_Timer = New Timers.Timer
        ' Reset so the value one test leaves behind does not carry into the next test, which
        ' reuses the same module.
        Module1.changedsite = 0
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        ' Only forms whose class is named MessageBoxForm are matched. The list is copied with
        ' ToList before any box is closed, because closing a form changes Application.OpenForms,
        ' and changing a collection while it is enumerated throws.
        For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
            ' The text is read from the box's non-public instance field through reflection before
            ' the box is answered, so it is kept even though the box then closes.
            messages.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
            If answerYes Then
                ' With answerYes set, each matched box must have a button whose text is exactly
                ' "Yes"; otherwise First throws inside the tick.
                f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Yes").PerformClick()
            Else
                ' Otherwise the box is closed without pressing any of its buttons.
                f.Close()
            End If
        Next
    End Sub

    ' Clicks open, which shows a dialog of type T modally, and works the dialog with use once it
    ' shows. The dialog is disposed afterwards: a closed modal dialog is only hidden, and one left
    ' to the finalizer takes the test run down.
    Private Sub WithDialog(Of T As Form)(open As Action, use As Action(Of T))
        ' The exception and the dialog are captured by the Tick lambda, because it runs inside the
        ' dialog's modal loop while open() is still blocked in ShowDialog.
        Dim failure As Exception = Nothing
        Dim dialog As T = Nothing
        ' A new timer is made for each call, so a WithDialog nested inside another call's use
        ' callback has its own poll, and that poll fires in the inner dialog's loop.
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  ' Only a visible form of type T is taken. A form of that type
                                  ' that was closed earlier can still be open but hidden, and
                                  ' taking it would run use on the wrong dialog.
                                  dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                  If dialog Is Nothing Then Exit Sub
                                  ' The poll is stopped before use runs, so use runs only once
                                  ' even though it may pump messages or open further dialogs
                                  ' itself.
                                  poll.Stop()
                                  Try
                                      use(dialog)
                                  Catch ex As Exception
                                      failure = ex
                                      ' An exception thrown out of the tick would go up through
                                      ' the message loop. Instead it is kept, and the dialog is
                                      ' disposed so that ShowDialog returns and the test can
                                      ' report the failure.
                                      dialog.Dispose()
                                  End Try
                              End Sub
        ' The poll must start before open(), because open() does not return until the modal dialog
        ' has closed.
        poll.Start()
        open()
        poll.Dispose()
        ' A failure inside use is reported before the null check and is wrapped with the dialog
        ' type's name, e.g. "in kp_Boards_form".
        If failure IsNot Nothing Then Throw New Exception("in " & GetType(T).Name, failure)
        ' When open() showed no dialog, it returns at once, no tick ever found a form, and the
        ' dialog is still Nothing.
        Assert.True(dialog IsNot Nothing, GetType(T).Name & " did not open")
        ' use may already have disposed the dialog, as the counts test does, or the failure path
        ' may have done so.
        If Not dialog.IsDisposed Then dialog.Dispose()
    End Sub

    ' Types text into a box and moves on to the next control, as a user does.
    Private Shared Sub Type(box As Control, text As String, nextControl As Control)
        ' The box is focused first, so moving focus to nextControl raises its Leave and Validating
        ' events, which is where the tests expect values to be checked or refused.
        box.Focus()
        box.Text = text
        nextControl.Focus()
        ' The focus messages are processed so that the handlers they trigger run before the caller
        ' asserts.
        Application.DoEvents()
    End Sub

    ' Types into a grid cell, which stays in edit, as when the user clicks Save next.
    Private Shared Sub EditCell(cell As DataGridViewCell, text As String)
        cell.DataGridView.CurrentCell = cell
        ' BeginEdit(True) selects the cell's text, and EditingControl is then the editor. The cell
        ' must be editable, or EditingControl stays Nothing.
        cell.DataGridView.BeginEdit(True)
        ' Only the editor's text is set: no EndEdit follows, so committing the value is left to
        ' the code under test.
        cell.DataGridView.EditingControl.Text = text
    End Sub

    ' Raises a control's (or component's) event as Windows Forms does, through its On<event> method.
    Private Shared Sub Raise(c As Object, name As String, e As EventArgs)
        ' The protected method is found by name, so "KeyPress" calls OnKeyPress(e) and "PrintPage"
        ' calls OnPrintPage(e), and every handler attached to that event runs with e.
        c.GetType().GetMethod("On" & name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' Runs the box's KeyPress handlers with c and returns the KeyChar they leave behind. The tests
    ''' expect a refused key to come back as ChrW(0), while an accepted key comes back unchanged;
    ''' e.Handled is not read.
    ''' </summary>
    Private Shared Function Key(box As Control, c As Char) As Char
        Dim e As New KeyPressEventArgs(c)
        Raise(box, "KeyPress", e)
        Return e.KeyChar
    End Function

    <Fact>
    Public Sub Setup_shows_the_settings_and_OK_saves_a_change_for_the_next_start()
        ' These values come from the seeded site, so they show what the setup dialog loaded.
        Assert.Equal("On-Site", setup.SysTypeComboBox.Text)
        Assert.Equal("9600", setup.kp_baud.Text)
        Assert.Equal("keypad-ping.example", setup.Ping_siteTextBox.Text)
        setup.Activate()
        ' The box is focused before it is ticked, as a user's click would leave it.
        setup.Beep_with_accessCheckBox.Focus()
        setup.Beep_with_accessCheckBox.Checked = False
        ' The main window's flag has already followed the box before OK is pressed.
        Assert.False(main.beep_with_access)
        ' Moving focus on to OK makes the typed suffix pass through the box's Leave and
        ' Validating.
        Type(setup.MGR_suffix, "7", setup.OK_Button)
        setup.OK_Button.PerformClick()
        Application.DoEvents()
        ' The shut-down box is answered and recorded by the timer while OK runs.
        Assert.Contains(messages, Function(m) m.StartsWith("GarnoNor is Shutting Down"))
        ' New datasets are filled straight from the database files, so the assertions see what was
        ' stored and not the dialog's in-memory rows.
        Dim ds As New GarnoNorSettingsDataSet()
        Call New GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter().Fill(ds.Settings)
        Call New GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter().Fill(ds.SysMan)
        Assert.False(ds.Settings.Rows(0)("beep_with_access"))
        Assert.Equal("7", ds.SysMan.Rows(0)("mgr_suffix"))
    End Sub

    <Fact>
    Public Sub OK_with_no_change_closes_setup_and_sends_the_configuration_after_a_baud_rate_pick()
        setup.Activate()
        ' Focus is stepped through several boxes and then OK, with messages processed at each
        ' step, so their Enter, Leave and Validating handlers run without any value being changed.
        For Each box As Control In {setup.UserpwTextBox, setup.defaultDueDatePicker, setup.DefaultTimeZoneComboBox, setup.OK_Button}
            box.Focus()
            Application.DoEvents()
        Next
        ' Raising the baud box's DropDown stands in for the user opening its list, which is what
        ' the test name ties to sending the configuration.
        Raise(setup.kp_baud, "DropDown", EventArgs.Empty)
        setup.OK_Button.PerformClick()
        ' OK with nothing changed closes the dialog, and the setup dialog is disposed rather than
        ' only hidden.
        Assert.True(setup.IsDisposed)
        Assert.DoesNotContain(messages, Function(m) m.StartsWith("GarnoNor is Shutting Down"))
        ' The value is compared as it stands; the same byte is expected after the time-zone test's
        ' OK.
        Assert.Equal(&HE9, Module1.command_byte)
    End Sub

    <Fact>
    Public Sub Keypad_setup_adds_and_deletes_a_board_and_names_its_relay_box()
        WithDialog(Of kp_Boards_form)(Sub() setup.KP_Setup_BTN.PerformClick(),
            Sub(kp)
                ' The new row is added through the toolbar, and the binding source is then moved
                ' to the last position to reach it.
                kp.ToolStripButton5.PerformClick()
                kp.BoardsBindingSource1.Position = kp.BoardsBindingSource1.Count - 1
                Dim added As DataRowView = kp.BoardsBindingSource1.Current
                added("Board") = "2"
                added("Name") = "Exit Gate"
                kp.BoardsBindingSource1BindingNavigatorSaveItem.PerformClick()
                ' After saving, the relay box's check box has taken the new board's name.
                Assert.Equal("Exit Gate", kp.CheckBox3.Text)
                ' Position 0 is the board the site already had. The final assertion expects only
                ' "Exit Gate", so the site starts with exactly one board.
                kp.BoardsBindingSource1.Position = 0
                kp.ToolStripButton6.PerformClick()
                kp.BoardsBindingSource1BindingNavigatorSaveItem.PerformClick()
                kp.Btn_Done.PerformClick()
            End Sub)
        Dim boards As New KP_BoardsDataSet()
        Call New KP_BoardsDataSetTableAdapters.BoardsTableAdapter().Fill(boards.Boards)
        ' The boards are read back from the file, so the added row and the deleted row are checked
        ' as they were saved.
        Assert.Equal({"Exit Gate"}, boards.Boards.Rows.Cast(Of DataRow).Select(Function(r) r("Name")).ToArray())
        Assert.Equal(&HE7, Module1.command_byte)
    End Sub

    ' The toolbars' Save takes no focus: the box just ticked and the cell being edited are saved.
    <Fact>
    Public Sub Keypad_setup_saves_the_box_ticked_and_the_cell_being_edited()
        ' Seeds one zone row with seven floor times, so the ticked box has a row to save into.
        TestSite.Execute(dir, "KP_Boards.mdb", "INSERT INTO KPZones (ZoneNum, ZoneName, f1time, f2time, f3time, f4time, f5time, f6time, f7time) VALUES ('1', 'Front', 3, 3, 3, 3, 3, 3, 3)")
        WithDialog(Of kp_Boards_form)(Sub() setup.KP_Setup_BTN.PerformClick(),
            Sub(kp)
                kp.CheckBox3.Focus()
                ' The box is ticked while it still has focus, and the zones' Save is clicked at
                ' once, without focus moving away.
                kp.CheckBox3.Checked = True
                kp.ToolStripButton13.PerformClick()
                kp.BoardsDataGridView1.Focus()
                ' The grid cell is left in edit when the boards' Save is clicked, so that Save
                ' itself must commit it.
                EditCell(kp.BoardsDataGridView1.Rows(0).Cells("name1"), "Gate")
                kp.BoardsBindingSource1BindingNavigatorSaveItem.PerformClick()
                Assert.Equal("Gate", kp.BoardsDataGridView1.Rows(0).Cells("name1").Value)
                kp.Close()
            End Sub)
        Dim ds As New KP_BoardsDataSet()
        Call New KP_BoardsDataSetTableAdapters.KPZonesTableAdapter().Fill(ds.KPZones)
        Call New KP_BoardsDataSetTableAdapters.BoardsTableAdapter().Fill(ds.Boards)
        ' The assertion reads the ticked box back from the KP2 column and the edited cell from the
        ' board's Name column.
        Assert.Equal({True, "Gate"}, {ds.KPZones.Rows(0)("KP2"), ds.Boards.Rows(0)("Name")})
    End Sub

    <Fact>
    Public Sub Keypad_setup_adds_access_zones_and_deletes_the_one_just_added()
        WithDialog(Of kp_Boards_form)(Sub() setup.KP_Setup_BTN.PerformClick(),
            Sub(kp)
                Dim g As DataGridView = kp.KPZonesDataGridView
                g.Focus()
                ' Each pass adds a zone row, names it in the grid's second column, and saves, so
                ' both zones are stored before one is deleted.
                For Each name As String In {"Front", "Back"}
                    kp.ToolStripButton7.PerformClick()
                    EditCell(g.Rows(g.Rows.Count - 1).Cells(1), name)
                    kp.ToolStripButton13.PerformClick()
                Next
                ' Row 1 is "Back", the zone added last, so the delete removes a row that was added
                ' and saved in this same session.
                g.CurrentCell = g.Rows(1).Cells(1)
                kp.ToolStripButton8.PerformClick()
                kp.ToolStripButton13.PerformClick()
                Assert.Equal("Front", g.Rows.Cast(Of DataGridViewRow).Single().Cells(1).Value)
                kp.Close()
            End Sub)
        Dim zones As New KP_BoardsDataSet()
        Call New KP_BoardsDataSetTableAdapters.KPZonesTableAdapter().Fill(zones.KPZones)
        Assert.Equal({"Front"}, zones.KPZones.Rows.Cast(Of DataRow).Select(Function(r) r("ZoneName")).ToArray())
        ' Deleting a row that was added and then saved must not make the save report an error.
        Assert.DoesNotContain(messages, Function(m) m.StartsWith("Error saving data"))
    End Sub

    ' The main window's current code in edit, as the click on Setup leaves it: the focused box
    ' bound to it writes its value back.
    Private Sub CurrentCodeInEdit()
        ' Assigning a field to itself through the DataRowView begins an edit on the row without
        ' changing any value, which leaves the current code in edit.
        main.Codes_BS.Current("unit") = main.Codes_BS.Current("unit")
    End Sub

    ' A zone renamed in its cell, the edit ended by Enter or by a click on another row, is carried
    ' into the codes and the default access zone; an empty default stays empty.
    <Fact>
    Public Sub Keypad_setup_carries_a_renamed_access_zone_into_the_codes_and_the_default()
        ' Two zones and one code on the first zone, so the rename has exactly one code to carry.
        TestSite.Execute(dir, "KP_Boards.mdb", "INSERT INTO KPZones (ZoneNum, ZoneName) VALUES ('1', 'Front Gate'), ('2', 'Back Gate')")
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, AccessZone) VALUES ('A1', '1111', 'Pat', 'Front Gate')")
        ' The main window's codes are refilled, so its in-memory table holds the code that was
        ' just inserted.
        main.CodesTableAdapter.Fill(main.KeypadDataSet.codes)
        CurrentCodeInEdit()
        WithDialog(Of kp_Boards_form)(Sub() setup.KP_Setup_BTN.PerformClick(),
            Sub(kp)
                Dim g As DataGridView = kp.KPZonesDataGridView
                g.Focus()
                EditCell(g.Rows(0).Cells(1), "Main Gate")
                ' Enter is handed to the grid's ProcessDialogKey as the key would arrive, and this
                ' ends the cell edit the way pressing Enter does.
                g.GetType().GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {Keys.Enter})
                kp.ToolStripButton13.PerformClick()
                ' ToString turns a DBNull default into "", so a default that was never set and an
                ' empty one compare the same.
                Assert.Equal({"Main Gate", ""}, {Table("keypad.mdb", "SELECT AccessZone FROM codes").Single()(0), Table("GarnoNorSettings.mdb", "SELECT DefaultAccessZone FROM Settings").Single()(0).ToString})
                ' The default is set to the zone through the main window's own adapter, so the
                ' second rename has to carry both the code and the default.
                main.GarnoNorSettingsDataSet.Settings.Rows(0)("DefaultAccessZone") = "Main Gate"
                main.SettingsTableAdapter.Update(main.GarnoNorSettingsDataSet.Settings)
                CurrentCodeInEdit()
                EditCell(g.Rows(0).Cells(1), "Gate 1")
                ' Moving the current cell to the other row ends the edit, as a click on that row
                ' would, and Done then saves the change.
                g.CurrentCell = g.Rows(1).Cells(1)
                kp.Btn_Done.PerformClick()
            End Sub)
        Assert.Equal({"Gate 1", "Gate 1"}, {Table("keypad.mdb", "SELECT AccessZone FROM codes").Single()(0), Table("GarnoNorSettings.mdb", "SELECT DefaultAccessZone FROM Settings").Single()(0)})
        Assert.DoesNotContain(messages, Function(m) m.StartsWith("Error saving data"))
    End Sub

    <Fact>
    Public Sub Relay_zones_open_from_the_keypad_setup_and_save_a_new_relay()
        WithDialog(Of kp_Boards_form)(Sub() setup.KP_Setup_BTN.PerformClick(),
            Sub(kp) WithDialog(Of Zone_relaysetup)(Sub() kp.zone_rely_setup_btn.PerformClick(),
                Sub(rz)
                        rz.BindingNavigatorAddNewItem.PerformClick()
                    ' The new relay row is reached by moving to the last position, just as the
                    ' boards test does.
                    rz.RelaysBindingSource.Position = rz.RelaysBindingSource.Count - 1
                    Dim relay As DataRowView = rz.RelaysBindingSource.Current
                    relay("board") = 1
                    relay("relay") = 2
                    relay("Relay_name") = "Gate 2"
                    rz.done.PerformClick()
                    ' Closing the keypad form from the inner callback ends both modal loops, so
                    ' both WithDialog calls return.
                    kp.Close()
                End Sub))
        Dim relays As New KP_BoardsDataSet()
        Call New KP_BoardsDataSetTableAdapters.RelaysTableAdapter().Fill(relays.Relays)
        Assert.Equal("Gate 2", relays.Relays.Rows.Cast(Of DataRow).Single()("Relay_name"))
    End Sub

    ' The SiteLink API form and IP Config save the Settings row that setup holds too; IP Config's OK
    ' then runs setup's OK, which keeps the changes made in setup.
    <Fact>
    Public Sub IP_config_shows_the_SYSMAN_address_and_with_the_SiteLink_API_saves_their_settings_and_setup_its_changes()
        setup.Activate()
        ' Choosing SiteLink first makes the API button available, as the system-type test shows.
        Type(setup.ManagementSoftwareComboBox, "SiteLink", setup.API_BTN)
        WithDialog(Of API_config)(Sub() setup.API_BTN.PerformClick(),
            Sub(api)
                api.API_corp_codeTextBox.Focus()
                api.API_corp_codeTextBox.Text = "acme"
                api.Save_btn.PerformClick()
            End Sub)
        Type(setup.Ping_siteTextBox, "gate.example", setup.IP_config_btn)
        WithDialog(Of SM_IP_config)(Sub() setup.IP_config_btn.PerformClick(),
            Sub(ip)
                ' The four address boxes show zero-padded parts, so joining them with dots gives
                ' the form the Sysman_IP column is expected to hold.
                Assert.Equal("127.000.000.001", String.Join(".", {ip.Actual_SM_Address_1.Text, ip.Actual_SM_Address_2.Text, ip.Actual_SM_Address_3.Text, ip.Actual_SM_Address_4.Text}))
                Type(ip.Sysman_PortComboBox, "16671", ip.OK_Button)
                ' IP Config's OK goes on to run setup's OK, which is why the shut-down box is
                ' expected below.
                ip.OK_Button.PerformClick()
            End Sub)
        Dim ds As New GarnoNorSettingsDataSet()
        Call New GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter().Fill(ds.Settings)
        ' The column names are mapped to their stored values in list order, and Assert.Equal
        ' compares the two lists item by item, so the expected values must stay in the same order
        ' as the names.
        Assert.Equal({"16671", "127.000.000.001", "acme", "SiteLink", "gate.example"}, {"Sysman_Port", "Sysman_IP", "API_corp_code", "ManagementSoftware", "ping_site"}.Select(Function(c) ds.Settings.Rows(0)(c)))
        Assert.Contains(messages, Function(m) m.StartsWith("GarnoNor is Shutting Down"))
        ' The Settings row is saved from more than one form, and none of those saves may raise a
        ' data error box.
        Assert.DoesNotContain(messages, Function(m) m.StartsWith("Data Error"))
    End Sub

    <Fact>
    Public Sub Anti_passback_saves_its_time_and_setup_shows_it()
        WithDialog(Of PB_Config)(Sub() setup.PB_btn.PerformClick(),
            Sub(pb)
                Type(pb.Timed_PB_TimeTextBox, "30", pb.Save_btn)
                pb.Save_btn.PerformClick()
            End Sub)
        ' Setup's own dataset already shows the new time, so the anti-passback dialog's save
        ' reaches the rows setup holds.
        Assert.Equal("30", setup.GarnoNorSettingsDataSet.SysMan.Rows(0)("Timed_PB_Time"))
        Dim ds As New GarnoNorSettingsDataSet()
        Call New GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter().Fill(ds.SysMan)
        Assert.Equal("30", ds.SysMan.Rows(0)("Timed_PB_Time"))
    End Sub

    <Fact>
    Public Sub Visitor_codes_add_a_code_queued_for_the_keypads()
        ' Seeds one access zone for the visitor code.
        TestSite.Execute(dir, "KP_Boards.mdb", "INSERT INTO KPZones (ZoneNum, ZoneName) VALUES ('1', 'Front')")
        ' The site's time zone is made in the Time Zones screen.
        WithDialog(Of TZ_setup)(Sub() setup.tz_btn.PerformClick(),
            Sub(tz)
                ' A single time zone is added, so position 0 is that new row.
                tz.BindingNavigatorAddNewItem.PerformClick()
                tz.TimezonesBindingSource.Position = 0
                tz.TimezonesBindingSource.Current("tzname") = "24 Hours"
                tz.done.PerformClick()
            End Sub)
        WithDialog(Of AuctionCodeFrm)(Sub() setup.Auctionbtn.PerformClick(),
            Sub(v)
                v.add_record_btn.PerformClick()
                v.Name_tb_n.Text = "Auction"
                v.Code_tb_n.Text = "4321"
                v.save_add_record_btn.PerformClick()
                ' A new code typed over it and a click on its row before Update: the old code is
                ' taken off the keypads and the new one added, with one expiry on the name.
                v.Code_tb.Text = "4322"
                ' WriteValue pushes the typed code into the bound row at once, without waiting for
                ' the box to lose focus.
                v.Code_tb.DataBindings(0).WriteValue()
                Raise(v.CodesDataGridView, "CellClick", New DataGridViewCellEventArgs(0, 0))
                v.update_record_btn.PerformClick()
                v.done_btn.PerformClick()
            End Sub)
        Dim ds As New keypadDataSet()
        Call New keypadDataSetTableAdapters.codesTableAdapter().Fill(ds.codes)
        Call New keypadDataSetTableAdapters.changesTableAdapter().Fill(ds.changes)
        ' The expected name is "Auction " followed by today's month and day as MM/dd, built the
        ' same way the code under test is expected to build it.
        Dim named As String = "Auction " & Format(Today, "MM/dd")
        Assert.Equal("VISIT", ds.codes.Select("code = '4322'").Single()("unit"))
        Assert.Equal("24 Hours", ds.codes.Select("code = '4322'").Single()("TZ"))
        ' The queued changes are checked in order: the first code added, that code taken off, and
        ' the new code added, each under the dated name.
        Assert.Equal({"1 4321 " & named, "0 4321 " & named, "1 4322 " & named}, ds.changes.Rows.Cast(Of DataRow)().Select(Function(c) c("changecode") & " " & c("code") & " " & c("name")))
    End Sub

    <Fact>
    Public Sub Counts_configuration_opens_with_the_lot_counts()
        WithDialog(Of count_config)(Sub() setup.config_counts_btn.PerformClick(),
            Sub(c)
                ' The limit of 100 comes from the seeded site, so this only checks that the dialog
                ' loaded the counts.
                Assert.Equal(100, c.KP_BoardsDataSet.counts.Rows(0)("lotmax"))
                ' The dialog is disposed from inside the callback, which ends its modal loop.
                ' WithDialog then sees it is disposed and skips disposing it again.
                c.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub DL_codes_queues_the_code_download()
        ' This button opens no dialog; the download is queued straight into Module1's shared
        ' command byte and downloading flag.
        setup.DL_DB_BTN.PerformClick()
        Assert.Equal(&HC2, Module1.command_byte)
        Assert.True(Module1.downloading)
    End Sub

    <Fact>
    Public Sub A_baud_rate_or_download_delay_not_in_the_list_is_refused()
        setup.Activate()
        ' The key is raised on the OK button. Pressing "T" shows the comm-settings group and
        ' pressing "X" hides it again, as the assertions check.
        Key(setup.OK_Button, "T"c)
        Assert.True(setup.SM_Comm_settings.Visible)
        ' Each bad value is refused when focus moves on, which gives one "Invalid value" box per
        ' value in that order, and the box then shows the value it had before.
        Type(setup.kp_baud, "12345", setup.OK_Button)
        Type(setup.Poll_delayComboBox, "Turbo", setup.OK_Button)
        Assert.Equal({"Invalid value: 12345", "Invalid value: Turbo"}, messages)
        Assert.Equal("9600", setup.kp_baud.Text)
        Assert.Equal("Fast", setup.Poll_delayComboBox.Text)
        Key(setup.OK_Button, "X"c)
        Assert.False(setup.SM_Comm_settings.Visible)
    End Sub

    <Fact>
    Public Sub A_floor_time_takes_digits_up_to_65535()
        TestSite.Execute(dir, "KP_Boards.mdb", "INSERT INTO KPZones (ZoneNum, ZoneName, f1time, f2time, f3time, f4time, f5time, f6time, f7time, f8time) VALUES ('1', 'Front', 3, 3, 3, 3, 3, 3, 3, 3)")
        WithDialog(Of kp_Boards_form)(Sub() setup.KP_Setup_BTN.PerformClick(),
            Sub(kp)
                ' A letter comes back as ChrW(0) and a digit comes back unchanged, so only digits
                ' get into the box.
                Assert.Equal(ChrW(0), Key(kp.F1timeTextBox, "a"c))
                Assert.Equal("5"c, Key(kp.F1timeTextBox, "5"c))
                ' Typing 70000 is clamped to 65535 when the box is left, and the box does not keep
                ' focus: F2 still receives it.
                Type(kp.F1timeTextBox, "70000", kp.F2timeTextBox)
                Assert.Equal("65535", kp.F1timeTextBox.Text)
                Assert.True(kp.F2timeTextBox.Focused)
                Type(kp.F2timeTextBox, "250", kp.F1timeTextBox)
                kp.ToolStripButton13.PerformClick()
                kp.Close()
            End Sub)
        Dim zones As New KP_BoardsDataSet()
        Call New KP_BoardsDataSetTableAdapters.KPZonesTableAdapter().Fill(zones.KPZones)
        ' Both stored values are converted with CInt, so the comparison does not depend on the
        ' column's numeric type.
        Assert.Equal({65535, 250}, {zones.KPZones.Rows(0)("f1time"), zones.KPZones.Rows(0)("f2time")}.Select(Function(t) CInt(t)))
    End Sub

    <Fact>
    Public Sub Setup_follows_the_system_type_and_management_software()
        setup.SysTypeComboBox.SelectedItem = "UFLASH"
        ' Choosing UFLASH disables these two groups.
        Assert.False(setup.GroupBox1.Enabled)
        Assert.False(setup.sysman_tools.Enabled)
        setup.ManagementSoftwareComboBox.SelectedItem = "SiteLink"
        Assert.True(setup.API_BTN.Visible)
        setup.ManagementSoftwareComboBox.SelectedItem = "None"
        Assert.False(setup.API_BTN.Visible)
        ' A letter in the manager suffix and a space in the site name both come back as ChrW(0).
        Assert.Equal(ChrW(0), Key(setup.MGR_suffix, "a"c))
        Assert.Equal(ChrW(0), Key(setup.Site_NameTextBox, " "c))
        ' Character 27 is Escape. Raised on the setup form itself, it closes and disposes the
        ' dialog.
        Key(setup, ChrW(27))
        Assert.True(setup.IsDisposed)
    End Sub
    ' Reads one table of a database file of the site.
    Private Function Table(database As String, sql As String) As DataRow()
        Dim rows As New DataTable()
        ' The site's files are opened with the SQLite provider under their .mdb names. The adapter
        ' opens and closes its own connection, and Using disposes it.
        Using a As New Mono.Data.Sqlite.SqliteDataAdapter(sql, "Data Source=" & Path.Combine(dir, database))
            a.Fill(rows)
        End Using
        ' The rows are returned as an array, so callers can use Single(), which fails unless
        ' exactly one row came back.
        Return rows.Rows.Cast(Of DataRow).ToArray()
    End Function

    <Fact>
    Public Sub Time_zones_save_a_rename_into_the_codes_and_default_and_OK_sends_them()
        ' Two time zones and a code on the first of them, with the site default also set to it, so
        ' the rename has both a code and a default to update.
        TestSite.Execute(dir, "TZdb.mdb", "INSERT INTO timezones (tzname) VALUES ('Days'), ('Nights')")
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, TZ) VALUES ('A1', '1111', 'Pat', 'Days')")
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET DefaultTimeZone = 'Days'")
        main.CodesTableAdapter.Fill(main.KeypadDataSet.codes)
        main.SettingsTableAdapter.Fill(main.GarnoNorSettingsDataSet.Settings)
        CurrentCodeInEdit()
        WithDialog(Of TZ_setup)(Sub() setup.tz_btn.PerformClick(),
            Sub(tz)
                tz.TimezonesBindingSource.Position = 1
                ' Position 1 is "Nights", so the zone deleted is not the one the code and the
                ' default use.
                tz.BindingNavigatorDeleteItem.PerformClick()
                tz.TimezonesBindingSource.Position = 0
                tz.TimezonesBindingSource.Current("tzname") = "24 Hours"
                tz.TimezonesBindingSource.Current("tzweek1") = "08:00 AM"
                tz.done.PerformClick()
            End Sub)
        ' Only the renamed row should be left, and its name and first weekly time are joined into
        ' one string so both are checked together.
        Assert.Equal({"24 Hours|08:00 AM"}, Table("TZdb.mdb", "SELECT tzname || '|' || tzweek1 FROM timezones").Select(Function(r) r(0)).ToArray())
        Assert.Equal("24 Hours", Table("keypad.mdb", "SELECT TZ FROM codes").Single()(0))
        Assert.Equal("24 Hours", Table("GarnoNorSettings.mdb", "SELECT DefaultTimeZone FROM Settings").Single()(0))
        setup.OK_Button.PerformClick()
        ' A time-zone change followed by OK sends the configuration without a shutdown, giving the
        ' same command byte as OK with no change.
        Assert.DoesNotContain(messages, Function(m) m.StartsWith("GarnoNor is Shutting Down"))
        Assert.Equal(&HE9, Module1.command_byte)
    End Sub

    <Fact>
    Public Sub Non_tenant_codes_are_added_changed_and_deleted_queued_and_logged()
        ' Two non-tenant codes and one tenant code, so the binding source should list only the two
        ' whose Nontenant is set.
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, Nontenant) VALUES ('OFC', '2222', 'Cleaner', 'Non Tenant'), ('OFC', '3333', 'Plumber', 'Non Tenant'), ('A1', '1111', 'Pat', NULL)")
        WithDialog(Of Nontenant_codes)(Sub() setup.nonten_btn.PerformClick(),
            Sub(nt)
                Assert.Equal(2, nt.CodesBindingSource.Count)
                nt.CodesBindingSource.Position = 0
                nt.CodesBindingSource.Current("name") = "Cleaners"
                ' After the rename, position 1 is the second non-tenant code, and it is the one
                ' deleted.
                nt.CodesBindingSource.Position = 1
                nt.BindingNavigatorDeleteItem.PerformClick()
                nt.BindingNavigatorAddNewItem.PerformClick()
                nt.CodesBindingSource.Position = nt.CodesBindingSource.Count - 1
                nt.CodesBindingSource.Current("unit") = "OFC"
                nt.CodesBindingSource.Current("code") = "4444"
                nt.CodesBindingSource.Current("name") = "Guard"
                nt.done.PerformClick()
            End Sub)
        Assert.Equal({"2222 Cleaners Non Tenant", "4444 Guard Non Tenant"}, Table("keypad.mdb", "SELECT code || ' ' || name || ' ' || Nontenant FROM codes WHERE Nontenant IS NOT NULL").Select(Function(r) r(0)).ToArray())
        ' Each action queues one change row in the order it was done: the update, the delete, then
        ' the add.
        Assert.Equal({"2 2222", "0 3333", "1 4444"}, Table("keypad.mdb", "SELECT changecode || ' ' || code FROM changes").Select(Function(r) r(0)).ToArray())
        ' The log gets one message per action, in the same order as the queued changes.
        Assert.Equal({"Non-Tenant Code Updated", "Non-Tenant Code Deleted", "Non-Tenant Code Added"}, Table("kplogdb.mdb", "SELECT message FROM log WHERE message LIKE 'Non-Tenant%'").Select(Function(r) r(0)).ToArray())
    End Sub

    <Fact>
    Public Sub Make_cards_adds_a_run_of_cards_skipping_a_number_held()
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name) VALUES ('A1', '1001', 'Pat')")
        ' An empty first number adds nothing.
        WithDialog(Of Make_cards)(Sub() setup.make_cards_btn.PerformClick(),
            Sub(mc)
                mc.Count_TB.Text = "3"
                mc.OK_Button.PerformClick()
            End Sub)
        ' First number 1000 with count 3 covers 1000, 1001 and 1002. Code 1001 is already held, so
        ' only 1000 and 1002 become cards.
        WithDialog(Of Make_cards)(Sub() setup.make_cards_btn.PerformClick(),
            Sub(mc)
                mc.First_TB.Text = "1000"
                mc.Count_TB.Text = "3"
                mc.OK_Button.PerformClick()
            End Sub)
        Assert.Equal({"1000 CARD Valid", "1002 CARD Valid"}, Table("keypad.mdb", "SELECT code || ' ' || unit || ' ' || status FROM codes WHERE unit = 'CARD'").Select(Function(r) r(0)).ToArray())
        ' Only the two cards made are queued; the held number queues nothing.
        Assert.Equal({"1 1000", "1 1002"}, Table("keypad.mdb", "SELECT changecode || ' ' || code FROM changes").Select(Function(r) r(0)).ToArray())
        ' One log line is written for the whole run, not one per card.
        Assert.Single(Table("kplogdb.mdb", "SELECT message FROM log WHERE message = 'Bulk Cards Added'"))
    End Sub

    <Fact>
    Public Sub Notifications_save_the_settings_the_alerts_go_by()
        WithDialog(Of Notifications)(Sub() setup.Notification_btn.PerformClick(),
            Sub(n)
                Type(n.email1TextBox, "manager@site.example", n.smtp_hostTextBox)
                Type(n.smtp_hostTextBox, "mail.example", n.Save_btn)
                ' The box is focused and ticked, and focus then goes to Save, as a user's clicks
                ' would leave them.
                n.send_a1CheckBox.Focus()
                n.send_a1CheckBox.Checked = True
                n.Save_btn.Focus()
                n.Save_btn.PerformClick()
            End Sub)
        Assert.Equal({"manager@site.example", "mail.example", "True"}, Table("SMS_Settings.mdb", "SELECT email1, smtp_host, send_a1 FROM SMS").Single().ItemArray.Select(Function(v) v.ToString).ToArray())
        ' Module1's fields have followed the saved values, and the alerts read their settings from
        ' those fields.
        Assert.Equal("manager@site.example", Module1.email1)
        Assert.Equal("mail.example", Module1.smtp_host)
    End Sub

    <Fact>
    Public Sub System_edit_saves_the_SYSMAN_relay_names_and_times()
        WithDialog(Of Relay_times_frm)(Sub() setup.sys_edit_btn.PerformClick(),
            Sub(rt)
                Type(rt.R1_name_TB, "Front Gate", rt.R1_time_TB)
                Type(rt.R1_time_TB, "5", rt.Done_btn)
                ' The assertion reads this grid edit back from mon1on2, while mon1on keeps its
                ' value of 12:00 AM.
                rt.TimesDataGridView.Rows(1).Cells(5).Value = "07:00 AM"
                rt.Done_btn.PerformClick()
            End Sub)
        Assert.Equal("Front Gate", Table("GarnoNorSettings.mdb", "SELECT sm_r1_name FROM Settings").Single()(0))
        Assert.Equal({"5", "07:00 AM", "12:00 AM"}, Table("GarnoNorSettings.mdb", "SELECT sm_r1_time, mon1on2, mon1on FROM SysMan").Single().ItemArray)
    End Sub

    <Fact>
    Public Sub A_boards_Timers_button_edits_its_relay_times_and_Done_sends_the_boards()
        WithDialog(Of kp_Boards_form)(Sub() setup.KP_Setup_BTN.PerformClick(),
            Sub(kp) WithDialog(Of Relay_times_frm)(Sub() Raise(kp.BoardsDataGridView1, "CellContentClick", New DataGridViewCellEventArgs(kp.Relaytimers.Index, 0)),
                Sub(rt)
                    ' For a board, the SYSMAN relay group is hidden.
                    Assert.False(rt.SM_relays_GB.Visible)
                    ' The assertion reads this cell back from the board's tue1off column.
                    rt.TimesDataGridView.Rows(2).Cells(2).Value = "06:30 PM"
                    rt.Done_btn.PerformClick()
                    kp.Btn_Done.PerformClick()
                End Sub))
        Assert.Equal("06:30 PM", Table("KP_Boards.mdb", "SELECT tue1off FROM Boards").Single()(0))
        ' The boards' Done sends the boards, and the command byte is the same one expected after a
        ' board is added.
        Assert.Equal(&HE7, Module1.command_byte)
    End Sub

    ' No printer is installed here: the page is drawn on a bitmap, as a printer's page.
    <Fact>
    Public Sub The_boards_print_page_draws_the_boards_on_one_page()
        ' The page measures 850 by 1100, and its margin bounds start at 100,100 with a size of 650
        ' by 900.
        Dim page As New Drawing.Bitmap(850, 1100)
        Dim e As Drawing.Printing.PrintPageEventArgs
        Using g As Drawing.Graphics = Drawing.Graphics.FromImage(page)
            g.Clear(Drawing.Color.White)
            e = New Drawing.Printing.PrintPageEventArgs(g, New Drawing.Rectangle(100, 100, 650, 900), New Drawing.Rectangle(0, 0, 850, 1100), Nothing)
            Raise(setup.Print_boards_doc, "PrintPage", e)
        End Using
        ' All of the boards fit on one page.
        Assert.False(e.HasMorePages)
        ' At least one dark pixel must appear in the 300 by 300 area at the top-left corner of the
        ' margins, which shows that something was drawn there.
        Assert.Contains(Enumerable.Range(100, 300).SelectMany(Function(y) Enumerable.Range(100, 300).Select(Function(x) page.GetPixel(x, y))), Function(c) c.R < 128)
    End Sub

    <Fact>
    Public Sub A_download_delay_pick_has_OK_send_the_configuration()
        ' Opening the delay list is what marks the configuration as needing to be sent.
        Raise(setup.Poll_delayComboBox, "DropDown", EventArgs.Empty)
        Assert.True(setup.config_DL_needed)
    End Sub

    <Fact>
    Public Sub Reset_DB_deletes_every_code_and_sends_SYS_MAN_the_empty_list()
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, VIP) VALUES ('A101', '1111', 'Pat', 'Current', 0)")
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO changes (unit, code, name, changecode) VALUES ('A101', '1111', 'Pat', 1)")
        main.CodesTableAdapter.Fill(main.KeypadDataSet.codes)
        ' The confirmation box is answered Yes, so the reset goes ahead.
        answerYes = True
        setup.resetDBbtn.PerformClick()
        ' The question is the only box shown.
        Assert.Equal({"Delete all codes?"}, messages)
        Dim ds As New keypadDataSet()
        Call New keypadDataSetTableAdapters.codesTableAdapter().Fill(ds.codes)
        Call New keypadDataSetTableAdapters.changesTableAdapter().Fill(ds.changes)
        ' The code, the queued change and the main window's in-memory codes must all be gone, so
        ' the three counts add up to 0.
        Assert.Equal(0, ds.codes.Count + ds.changes.Count + main.KeypadDataSet.codes.Count)
        Assert.True(DL_codes_after_DB_clear And Module1.downloading)
    End Sub

    <Fact>
    Public Sub Device_Explorer_starts_its_tool_from_the_interface_folder()
        setup.TB_Device_Explorer_btn.PerformClick()
        ' The test folder has no such tool, so only the not-found box is shown.
        Assert.Equal({"DeviceExplorer.exe Not Found in KPCGate Folder."}, messages)
    End Sub

    <Fact>
    Public Sub Find_SYSMAN_runs_the_search_for_SYS_MAN_of_the_start()
        setup.Activate()
        ' "T" shows the comm-settings group, and Button1 sits inside it.
        Key(setup.OK_Button, "T"c)
        setup.Button1.PerformClick()
        ' The shared poll timer is stopped so it does not fire during the rest of the test or
        ' after it.
        Module1.comm_poll_Timer.Enabled = False
        Dim log As New kplogdbDataSet()
        Call New kplogdbDataSetTableAdapters.logTableAdapter().Fill(log.log)
        ' The search must log exactly one "IP Mode Enabled" message.
        Assert.Single(log.log.Select("message = 'IP Mode Enabled'"))
    End Sub
End Class
