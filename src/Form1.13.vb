' Event handlers for the main form's codes screen. A serial-port error handler and a poll-timeout
' timer set status fields. A group of input handlers switches the form into edit mode. Sign-on
' enables controls by user level, and a search button flips the form between editing and a
' search/report mode. Edit mode is entered from several controls by one pattern: set
' DBchange_change unless an add is pending, disable navigation, search and account controls, and
' enable Save and Undo; most of these handlers also stop the minute and hour timers. Search mode
' swaps each edit control for a matching search control and sets serch_mode to 1, which makes the
' name-box key handlers do nothing. Run_Search_btn_Click turns those search controls into a filter
' over KeypadDataSet.codes and shows a copied result table in codesDG; leaving search mode rebinds
' codesDG to Codes_BS and refills the codes table.
Imports System.IO
Imports System.IO.Ports

Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Imports System.Net.Mail

Imports MySql.Data.MySqlClient

Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The signature matches SerialPort.ErrorReceived, but there is no Handles clause, so this runs
    ''' only once it is attached with AddHandler. It writes a status string and a flag instead of
    ''' showing a message itself. msg_flg2 becomes 0 (after a beep) when error messages are allowed
    ''' and 1 when disable_error_msgs is set. The error is logged through msglog in both cases.
    ''' </summary>
    Public Sub comm_REV_ERROR_Handler(ByVal sender As Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs)
        STAT_lab2 = "SYSMAN Data Error-Lost Power"

        If disable_error_msgs = False Then
            Beep()
            msg_flg2 = 0
        Else
            msg_flg2 = 1
        End If
        msglog("", "", "", "", "", "", "GarnoNor", "SYSMAN Data Error")
    End Sub
    ''' <summary>
    ''' Acts as a one-shot timer: it turns itself off on its first tick, so sysman_poll_timeout
    ''' stays set until other code clears it and re-enables the timer. command_byte is changed only
    ''' while online is True.
    ''' </summary>
    Public Sub poll_timeout_Timer_Tick(sender As Object, e As EventArgs) Handles poll_timeout_Timer.Tick
        sysman_poll_timeout = True
        poll_timeout_Timer.Enabled = False
        If online = True Then
            command_byte = 192
        End If
    End Sub
    ''' <summary>
    ''' Opening the access-zone list counts as starting an edit. It saves the pre-edit name and code
    ''' and flags a change unless an add is pending. It also locks the grid (outside multi-edit),
    ''' navigator, search, temp-code and account controls, and enables Save and Undo.
    ''' </summary>
    Private Sub AccessZoneComboBox_DropDown(sender As Object, e As EventArgs) Handles AZ_Box.DropDown
        ' The timers are stopped before the multi-edit check below, so they stay off even when
        ' that check exits early. Nothing in this method turns them back on.
        MultiEdit.Enabled = False
        minut_timer.Enabled = False
        hour_timer.Enabled = False
        ' In multi-edit, a change needs at least one selected grid row. With none, the method
        ' returns before any edit flags or button states change.
        If ME_active Then
            If codesDG.SelectedRows.Count = 0 Then
                MsgBox("Select some records first.")
                Exit Sub
            End If
            ' In multi-edit, DBchange_change is set even when an add is pending. The single-record
            ' path further down sets it only when DBchange_add is 0.
            DBchange_change = 1
            codesDG.Enabled = True
        End If

        AccessZoneLabel.BackColor = Color.Green

        name_save = TB_name.Text
        code_save = TB_code.Text

        DBchange_delete = 0
        If DBchange_add = 0 Then
            DBchange_change = 1
        End If

        search_btn.Enabled = False
        event_search_btn.Enabled = False
        usb_update_btn.Enabled = False
        ' Reverses the enable just above for single-record edits: the grid stays usable only while
        ' ME_active is True.
        codesDG.Enabled = ME_active

        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        Panel1.Enabled = False
        SaveToolStripButton.Enabled = True
        Undo_Btn.Enabled = True

        Edit_Mode.Visible = True
        test_code_grp.Visible = False

        temp_LB.Enabled = False
        Codes_BN2.Enabled = False
        tempTZ_btn.Enabled = False
        accounts_btn.Enabled = False
    End Sub
    ''' <summary>
    ''' Every key is swallowed here and in KeyPress, so the zone text cannot be typed over. A zone
    ''' is chosen through the drop-down list, which is also what starts edit mode.
    ''' </summary>
    Private Sub AZ_Box_KeyDown(sender As Object, e As KeyEventArgs) Handles AZ_Box.KeyDown
        e.Handled = True
    End Sub
    Private Sub AccessZoneComboBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles AZ_Box.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Only a row with a non-empty code overwrites prv_code, prv_Name and prv_unit. Landing on a
    ''' blank new row keeps the last values that had a code. The row is read, not the bound boxes,
    ''' which Mono fills only after this event.
    ''' </summary>
    Private Sub Codes_BS_PositionChanged(sender As Object, e As EventArgs) Handles Codes_BS.PositionChanged
        ' Position is -1 while the list is being filled.
        If Codes_BS.Position < 0 Then Exit Sub
        ' ToString turns a DBNull code into an empty string, so a null code is treated the same as
        ' a blank one and does not overwrite the saved values.
        Dim r As DataRowView = Codes_BS.Current
        If r("code").ToString <> "" Then
            prv_code = r("code").ToString
            prv_Name = r("name").ToString
            prv_unit = r("unit").ToString
        End If
    End Sub

    Private Sub Controls_BTN_Click(sender As Object, e As EventArgs) Handles Controls_BTN.Click
        ' Closes any open RelayControls window first. A click while downloading is True therefore
        ' closes the window and does not reopen it.
        RelayControls.Close()
        If downloading = False Then
            RelayControls.Show()


        End If

    End Sub


    ''' <summary>
    ''' Opens the manual for the configured SysType, in the program's folder, with the machine's
    ''' opener (OpenDocument). A missing file, no PDF viewer (on Windows) or a missing Settings row
    ''' all land in the catch and show the same message.
    ''' </summary>
    Private Sub Reports_btn_Click(sender As Object, e As EventArgs) Handles Reports_btn.Click
        Try

            ' Rows(0) and the comparison sit inside the Try, so an empty Settings table ends in
            ' the same "File not found" message as a missing manual.
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then
                Dim usbman As String = "C:\garnonor\ralriro usb Access Control system manual.pdf"
                OpenDocument(MachinePath(usbman))
            Else
                Dim OSman As String = "C:\garnonor\ralriro ON-SITE Access Control system manual.pdf"
                OpenDocument(MachinePath(OSman))
            End If
        Catch ex As Exception
            MsgBox("File not found")
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing in search mode. In multi-edit the key is swallowed so the name cannot be typed
    ''' across selected rows.
    ''' </summary>
    Private Sub TB_name_KeyDown(sender As Object, e As KeyEventArgs) Handles TB_name.KeyDown
        If serch_mode <> 1 Then
            If ME_active Then
                e.Handled = True
                Exit Sub
            End If
            name_save = TB_name.Text
            code_save = TB_code.Text

            MultiEdit.Enabled = False

            ' Only Delete starts edit mode here, because Delete raises no KeyPress event.
            ' Character keys and Backspace go through TB_name_KeyPress.
            If e.KeyCode = Keys.Delete Then

                DBchange_delete = 0
                If DBchange_add = 0 Then
                    DBchange_change = 1
                End If
                search_btn.Enabled = False
                event_search_btn.Enabled = False
                usb_update_btn.Enabled = False
                codesDG.Enabled = False

                BindingNavigatorAddNewItem.Enabled = False
                BindingNavigatorDeleteItem.Enabled = False
                Panel1.Enabled = False
                SaveToolStripButton.Enabled = True
                Undo_Btn.Enabled = True

                Edit_Mode.Visible = True
                temp_LB.Enabled = False
                Codes_BN2.Enabled = False
                tempTZ_btn.Enabled = False
                accounts_btn.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs for every character key, Backspace included. Each keystroke repeats the same flag and
    ''' control changes, so they are idempotent while editing.
    ''' </summary>
    Private Sub TB_name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_name.KeyPress
        If serch_mode <> 1 Then

            If ME_active Then
                e.Handled = True
                Exit Sub
            End If

            minut_timer.Enabled = False
            hour_timer.Enabled = False


            MultiEdit.Enabled = False


            DBchange_delete = 0
            If DBchange_add = 0 Then
                DBchange_change = 1
            End If
            search_btn.Enabled = False
            event_search_btn.Enabled = False
            usb_update_btn.Enabled = False
            codesDG.Enabled = False

            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            Panel1.Enabled = False
            SaveToolStripButton.Enabled = True
            Undo_Btn.Enabled = True

            Edit_Mode.Visible = True
            test_code_grp.Visible = False

            temp_LB.Enabled = False
            Codes_BN2.Enabled = False
            tempTZ_btn.Enabled = False
            accounts_btn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Delete on the unit box starts edit mode here for the same reason as the name box: Delete
    ''' raises no KeyPress. Other keys go through unit_TB_KeyPress.
    ''' </summary>
    Private Sub unit_TB_KeyDown(sender As Object, e As KeyEventArgs) Handles unit_TB.KeyDown
        name_save = TB_name.Text
        code_save = TB_code.Text

        If e.KeyCode = Keys.Delete Then

            DBchange_delete = 0
            If DBchange_add = 0 Then
                DBchange_change = 1
            End If
            search_btn.Enabled = False
            event_search_btn.Enabled = False
            usb_update_btn.Enabled = False
            codesDG.Enabled = False

            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            Panel1.Enabled = False
            SaveToolStripButton.Enabled = True
            Undo_Btn.Enabled = True

            Edit_Mode.Visible = True

            temp_LB.Enabled = False
            Codes_BN2.Enabled = False
            tempTZ_btn.Enabled = False
            accounts_btn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' In multi-edit with no selected rows, the key is swallowed and focus moves to the grid. In
    ''' that case no edit flags change, but the timers and MultiEdit are already off.
    ''' </summary>
    Private Sub unit_TB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles unit_TB.KeyPress

        minut_timer.Enabled = False
        hour_timer.Enabled = False

        MultiEdit.Enabled = False
        If ME_active Then
            If codesDG.SelectedRows.Count = 0 Then
                e.Handled = True
                MsgBox("Select some records first.")
                codesDG.Select()
                Exit Sub
            End If
            ' Label1 is turned green here, as AccessZoneLabel is when the zone list opens in
            ' multi-edit.
            Label1.BackColor = Color.Green
            codesDG.Enabled = True
        End If

        DBchange_delete = 0
        If DBchange_add = 0 Then
            DBchange_change = 1
        End If
        search_btn.Enabled = False
        event_search_btn.Enabled = False
        usb_update_btn.Enabled = False
        ' Keeps the grid enabled only in multi-edit; single-record edits lock it.
        codesDG.Enabled = ME_active

        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        Panel1.Enabled = False
        SaveToolStripButton.Enabled = True
        Undo_Btn.Enabled = True

        Edit_Mode.Visible = True
        test_code_grp.Visible = False

        temp_LB.Enabled = False
        Codes_BN2.Enabled = False
        tempTZ_btn.Enabled = False
        accounts_btn.Enabled = False

    End Sub

    ''' <summary>
    ''' The dialog runs modally, and the branch is chosen by logged_in after it closes. The same
    ''' handler runs whether the button reads Sign On or Sign Off, so any value other than 1 or 2
    ''' leaves the form signed off.
    ''' </summary>
    Private Sub logon_btn_Click(sender As Object, e As EventArgs) Handles logon_btn.Click

        userLogin.ShowDialog()

        ' The user (1) and admin (2) branches enable the same controls and differ only in
        ' Label18's text.
        If logged_in = 1 Then 'regular user
            logon_btn.Text = "Sign Off"
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then
                Panel4.Enabled = True
            End If
            ' Codes_BN, Add and Delete are enabled only when managementsoftware is "None". Add and
            ' Delete also need dont_del_units to be False, and Delete and Panel3 need at least one
            ' code row.
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("managementsoftware") = "None" Then
                Codes_BN.Enabled = True
                If dont_del_units = False Then
                    BindingNavigatorAddNewItem.Enabled = True
                End If
                If KeypadDataSet.codes.Rows.Count > 0 And GarnoNorSettingsDataSet.Settings.Rows(0).Item("managementsoftware") = "None" Then
                    Panel3.Enabled = True
                    If dont_del_units = False Then
                        BindingNavigatorDeleteItem.Enabled = True
                    End If

                End If
            End If
            If KeypadDataSet.codes.Count <> 0 Then
                tempTZ_btn.Enabled = True
            End If
            test_code_grp.Enabled = True
            setupBtn.Enabled = True
            Panel6.Enabled = True
            Panel2.Enabled = True
            search_btn.Enabled = True
            event_search_btn.Enabled = True
            Controls_BTN.Enabled = True
            counts_btn.Enabled = True
            Label18.Text = "User On"

        ElseIf logged_in = 2 Then 'admin
            logon_btn.Text = "Sign Off"
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then
                Panel4.Enabled = True
            End If

            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("managementsoftware") = "None" Then
                Codes_BN.Enabled = True
                If dont_del_units = False Then
                    BindingNavigatorAddNewItem.Enabled = True
                End If
                If KeypadDataSet.codes.Rows.Count > 0 And GarnoNorSettingsDataSet.Settings.Rows(0).Item("managementsoftware") = "None" Then
                    Panel3.Enabled = True
                    If dont_del_units = False Then
                        BindingNavigatorDeleteItem.Enabled = True
                    End If
                End If
            End If
            If KeypadDataSet.codes.Count <> 0 Then
                tempTZ_btn.Enabled = True
            End If
            test_code_grp.Enabled = True
            setupBtn.Enabled = True
            Panel6.Enabled = True
            Panel2.Enabled = True
            search_btn.Enabled = True
            event_search_btn.Enabled = True
            Controls_BTN.Enabled = True
            counts_btn.Enabled = True
            Label18.Text = "Admin On"
        Else
            logon_btn.Text = "Sign On"
            Label18.Text = "Signed Off"
            test_code_grp.Enabled = False
            setupBtn.Enabled = False
            Panel6.Enabled = False
            Panel2.Enabled = False

            Panel3.Enabled = False
            Panel4.Enabled = False
            ImportBtn.Visible = False
            Codes_BN.Enabled = False
            search_btn.Enabled = False
            event_search_btn.Enabled = False
            Controls_BTN.Enabled = False
            counts_btn.Enabled = False
            tempTZ_btn.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The empty-table check comes before the toggle. With no code rows, the click neither enters
    ''' nor leaves search mode and only shows the message.
    ''' </summary>
    Public Sub search_btn_Click(sender As Object, e As EventArgs) Handles search_btn.Click

        If KeypadDataSet.codes.Count = 0 Then
            MsgBox("There are no records to search")
            Exit Sub
        End If
        ' serch_mode 1 means search mode is on, so this branch leaves it. It stops Report_Timer,
        ' restarts hour_timer and restores the edit controls.
        If serch_mode = 1 Then
            Report_Timer.Enabled = False
            report_mode_status = 0
            hour_timer.Enabled = True
            search_btn.Text = "Search \ Report"
            search_btn.BackColor = Color.PowderBlue
            serch_mode = 0
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                test_code_grp.Visible = True
            End If
            Label9.Visible = False
            Random_btn.Visible = True

            ' no out of the gate we need to clean up the wreck, some things we know the state of and others we dont and will need to determin here
            If sitelink = 1 Then
                Panel3.Enabled = False
            ElseIf KeypadDataSet.codes.Count = 0 Then
                Panel3.Enabled = False
                Codes_BN.Enabled = True
                If dont_del_units = False Then
                    BindingNavigatorAddNewItem.Enabled = True
                End If
                BindingNavigatorDeleteItem.Enabled = False
            Else
                Panel3.Enabled = True
                Codes_BN.Enabled = True
                If dont_del_units = False Then
                    BindingNavigatorAddNewItem.Enabled = True
                End If
                If dont_del_units = False Then
                    BindingNavigatorDeleteItem.Enabled = True
                End If
            End If
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("userpw").ToString <> "" Then
                logon_btn.Enabled = True
            End If

            ' UFLASH shows Panel4 and ImportBtn and disables the relay controls and counts
            ' buttons. Any other SysType does the reverse and shows tempTZ_btn again.
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then
                Panel4.Enabled = True
                ImportBtn.Visible = True
                Controls_BTN.Enabled = False
                counts_btn.Enabled = False
            Else
                Panel4.Enabled = False
                ImportBtn.Visible = False
                Controls_BTN.Enabled = True
                counts_btn.Enabled = True
                tempTZ_btn.Visible = True
            End If

            account_cb_search.Visible = False
            account_cb.Visible = True
            accounts_btn.Visible = True
            setupBtn.Enabled = True
            On_Site_btn.Enabled = True
            event_search_btn.Enabled = True
            Codes_BN2.Enabled = True
            unit_tb_search.Visible = False
            unit_TB.Visible = True
            tb_name_search.Visible = False
            TB_name.Visible = True
            TB_code_search.Visible = False
            TB_code.Visible = True
            make_codes_report_btn.Visible = False
            TB_Start.Visible = True
            TB_expire.Visible = True
            TZ_box.Visible = True
            TZ_box_search.Visible = False
            AZ_Box.Visible = True
            AZ_Box_search.Visible = False
            tz_check.Visible = False
            acct_ck.Visible = False
            az_check.Visible = False
            CB_Vip.Visible = True
            CB_Vip_search.Visible = False
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                Codice_enabled_CB.Visible = True
            End If

            Codice_E_Search.Visible = False
            Custom_msg_serch.Visible = False
            Custom_msg_chkbox.Visible = True
            TrackCB.Visible = True
            trackcb_search.Visible = False
            CB_status.Visible = True
            start_search.Visible = False
            end_search.Visible = False
            DateTimePicker2.Visible = True
            DateTimePicker1.Visible = True
            CB_status_search.Visible = False
            ' Points the grid back at Codes_BS, replacing the DataTable copy shown by a search,
            ' then reloads the codes table through the table adapter.
            codesDG.DataSource = Codes_BS
            CodesTableAdapter.Fill(KeypadDataSet.codes)
            Run_Search_btn.Visible = False
            search_cnt_label.Visible = False

            ' Runs after the SysType block above, so with Use_DST set, ImportBtn ends up visible,
            ' enabled and labelled "Update USB" whatever the SysType. The temp list and the
            ' resized grid and Panel4 appear only when dontusetempcodes is also True.
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("Use_DST") = True Then
                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("dontusetempcodes") = True Then
                    temp_LB.Visible = True
                    Label12.Visible = True
                    codesDG.Width = 900
                    Panel4.Height = 267
                    Panel4.Enabled = True

                    Panel4.Visible = True
                End If
                setup_Dialog1.DontUseTempCodesCheckBox.Enabled = True
                ImportBtn.Text = "Update USB"
                ImportBtn.Visible = True
                ImportBtn.Enabled = True
            End If
            in_report_mode_flg = False
        Else
            ' Entering search mode: each edit control is hidden and its search counterpart shown
            ' and cleared, so the next search starts with no criteria.
            tempTZ_btn.Visible = False
            account_cb.Visible = False
            account_cb_search.Visible = True
            accounts_btn.Visible = False
            Label9.Visible = True

            test_code_grp.Visible = False    ' i eleminate the entire group because of height issues in a dbgrid
            If KeypadDataSet.codes.Count > 0 Then
                Report_Timer.Enabled = True
                report_mode_status = 1
                in_report_mode_flg = True
                hour_timer.Enabled = False
                ' serch_mode 1 makes TB_name_KeyDown and TB_name_KeyPress return without doing
                ' anything until the Done click resets it to 0.
                serch_mode = 1
                Run_Search_btn.Visible = True
                search_btn.Text = "Done"
                search_btn.BackColor = Color.LightCoral
                Panel3.Enabled = True
                Random_btn.Visible = False
                accounts_btn.Visible = False

                account_cb.Visible = False
                account_cb_search.Visible = True
                Codes_BN.Enabled = False
                Codes_BN2.Enabled = False
                unit_tb_search.Visible = True
                unit_tb_search.Text = ""
                unit_TB.Visible = False
                logon_btn.Enabled = False
                Panel4.Enabled = False
                ImportBtn.Visible = False
                Controls_BTN.Enabled = False
                counts_btn.Enabled = False
                setupBtn.Enabled = False
                On_Site_btn.Enabled = False

                event_search_btn.Enabled = False
                tb_name_search.Visible = True
                tb_name_search.Text = ""
                account_cb_search.Text = ""
                TB_name.Visible = False
                tz_check.Visible = True
                acct_ck.Visible = True
                az_check.Visible = True
                TB_code_search.Visible = True
                TB_code_search.Text = ""
                TB_code.Visible = False
                TB_code.Text = ""
                TB_Start.Visible = False
                CB_Vip.Visible = False
                CB_Vip_search.Checked = False
                CB_Vip_search.Visible = True
                Codice_enabled_CB.Visible = False
                Codice_E_Search.Checked = False
                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                    Codice_E_Search.Visible = True
                End If
                Custom_msg_chkbox.Visible = False
                Custom_msg_serch.Visible = True
                TrackCB.Visible = False
                trackcb_search.Visible = True

                start_search.Visible = True
                ' Both date pickers are reset to today and unchecked, so a date only joins the
                ' filter once its box is ticked.
                start_search.Value = Today
                start_search.Checked = False
                acct_ck.Checked = False
                TB_expire.Visible = False
                end_search.Visible = True
                end_search.Value = Today
                end_search.Checked = False
                DateTimePicker2.Visible = False
                DateTimePicker1.Visible = False
                TB_expire.Visible = False
                TZ_box.Visible = False
                TZ_box_search.Visible = True
                TZ_box_search.Text = ""
                AZ_Box.Visible = False
                AZ_Box_search.Visible = True
                AZ_Box_search.Text = ""
                CB_status.Visible = False
                CB_status_search.Text = ""
                CB_status_search.Visible = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Builds a DataTable.Select filter from the search controls. Each filled or ticked control
    ''' adds one condition, and conditions are joined with " and ". Unit, name and code are prefix
    ''' matches with like 'x%'. Account, status, time zone and access zone are exact matches, added
    ''' only when their check box (or, for status, non-empty text) calls for them. For example, unit
    ''' "12" plus name "O'Neil" gives: unit like '12%' and name like 'O''Neil%'.
    ''' </summary>
    Private Sub Run_Search_btn_Click(sender As Object, e As EventArgs) Handles Run_Search_btn.Click
        Try
            Dim report_table As DataTable = Nothing
            Dim search_str As String = ""
            If unit_tb_search.Text <> "" Then
                search_str = "unit like '" + EscapeFilterValue(unit_tb_search.Text) + "%'"
            End If
            If tb_name_search.Text <> "" Then
                If search_str = "" Then
                    search_str = "name like '" + EscapeFilterValue(tb_name_search.Text) + "%'"
                Else
                    search_str = search_str + " and name like '" + EscapeFilterValue(tb_name_search.Text) + "%'"
                End If
            End If
            If acct_ck.Checked = True Then
                If search_str = "" Then
                    search_str = "account = '" + EscapeFilterValue(account_cb_search.Text) + "'"
                Else
                    search_str = search_str + " and account = '" + EscapeFilterValue(account_cb_search.Text) + "'"
                End If
            End If
            If CB_status_search.Text <> "" Then
                If search_str = "" Then
                    search_str = "status = '" + EscapeFilterValue(CB_status_search.Text) + "'"
                Else
                    search_str = search_str + " and status = '" + EscapeFilterValue(CB_status_search.Text) + "'"
                End If
            End If

            If TB_code_search.Text <> "" Then
                If search_str = "" Then
                    search_str = "code like '" + EscapeFilterValue(TB_code_search.Text) + "%'"
                Else
                    search_str = search_str + " and code like '" + EscapeFilterValue(TB_code_search.Text) + "%'"
                End If
            End If
            ' Each flag check box adds an equality with the string 'True', which the filter
            ' compares against the boolean column.
            If CB_Vip_search.Checked = True Then
                If search_str = "" Then
                    search_str = "vip = 'True'"
                Else
                    search_str += " and vip = 'True'"
                End If
            End If
            If Codice_E_Search.Checked = True Then
                If search_str = "" Then
                    search_str = "Codice_enabled = 'True'"
                Else
                    search_str += " and Codice_enabled = 'True'"
                End If
            End If
            If Custom_msg_serch.Checked = True Then
                If search_str = "" Then
                    search_str = "custom_msg = 'True'"
                Else
                    search_str += " and custom_msg = 'True'"
                End If
            End If
            If trackcb_search.Checked = True Then
                If search_str = "" Then
                    search_str = "track = 'True'"
                Else
                    search_str += " and track = 'True'"
                End If
            End If
            If tz_check.Checked = True Then
                If search_str = "" Then
                    search_str = "tz = '" + EscapeFilterValue(TZ_box_search.Text) + "'"
                Else
                    search_str = search_str + " and tz = '" + EscapeFilterValue(TZ_box_search.Text) + "'"
                End If
            End If
            If az_check.Checked = True Then
                If search_str = "" Then
                    search_str = "accesszone = '" + EscapeFilterValue(AZ_Box_search.Text) + "'"
                Else
                    search_str = search_str + " and accesszone = '" + EscapeFilterValue(AZ_Box_search.Text) + "'"
                End If
            End If
            ' The date conditions use the picker's Text exactly as displayed, so a match depends
            ' on the picker's display format.
            If start_search.Checked = True Then
                If search_str = "" Then
                    search_str = "start = '" + start_search.Text + "'"
                Else
                    search_str = search_str + " and start = '" + start_search.Text + "'"
                End If
            End If
            If end_search.Checked = True Then
                If search_str = "" Then
                    search_str = "expire = '" + end_search.Text + "'"
                Else
                    search_str = search_str + " and expire = '" + end_search.Text + "'"
                End If
            End If
            ' An empty filter string makes Select return every row, so a search with no criteria
            ' lists the whole table. The matched rows are kept in report_code_row.
            report_code_row = KeypadDataSet.codes.Select(search_str)
            If report_code_row.Length > 0 Then
                ' CopyToDataTable throws on an empty sequence, which is why it is called only when
                ' at least one row matched.
                report_table = report_code_row.CopyToDataTable  'this creates a temp table from the search results 
                make_codes_report_btn.Visible = True
                codesDG.DataSource = report_table
                search_cnt_label.Text = "Found " + (report_code_row.Length).ToString + " Records"
                search_cnt_label.Visible = True
                Exit Sub
            Else
                ' With no matches, the grid is unbound and the label reads "Found 0 Records".
                codesDG.DataSource = Nothing
                search_cnt_label.Visible = True
                search_cnt_label.Text = "Found " + (report_code_row.Length).ToString + " Records"
            End If
        Catch ex As Exception
            MsgBox("Search error. Please try again.")
        End Try
    End Sub

    ''' <summary>
    ''' Doubles each single quote so a typed value cannot close the quoted literal in the filter;
    ''' for example, O'Neil becomes O''Neil. Nothing becomes an empty string.
    ''' </summary>
    Private Function EscapeFilterValue(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

End Class
