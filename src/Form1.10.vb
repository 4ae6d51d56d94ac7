' Handles the keypad code editor on Form1: adding, deleting and undoing code records, creating
' random codes, and switching the form into edit mode when a field changes. Every path shares the
' DBchange_add, DBchange_change and DBchange_delete flags, which say what the pending save will
' do, and the same set of toolbar, grid and panel Enabled states. Add and Delete first wait until
' db_udating_flg and downloading are both False, then stop polling and the timers. Field edits
' lock navigation until Save or Undo, and Undo reloads the codes table and puts the controls,
' flags, timers and polling back.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Data
Imports EASendMail
Imports System.Threading
Imports System.IO.Ports
Imports System.Text
Imports System.Reflection.Emit
Imports System.CodeDom
Imports System.Security.Cryptography
Imports GarnoNor.Sites_db_setupDataSet
Imports GarnoNor.Form1
Imports GarnoNor.Twilio

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

        'run background task here or cant get the updateing flag

        If SitesDataSet.CurrentSite.Rows(0).Item("usemultisites") = True And SitesDataSet.CurrentSite.Rows(0).Item("currentsitename") = "YOU MUST ADD A NEW SITE!" Then
            MsgBox("YOU MUST ADD A NEW SITE FIRST!")
            Exit Sub
        End If
        If downloading = False Then
            command_byte_holder = &HC0  ' stops other workstations from updating the local database with info for a record while this one is also being added(not complete)
        End If

        ' The message is only a notice; the handler does not return here but goes on to wait in
        ' the loop below.
        If db_udating_flg = True Or downloading = True Then
            MsgBox("Can Not Add a Record While Download or Updating is in Progress. Please Wait for its completion.")
        End If

        ' The loop always runs at least once, so the controls are reset even when neither flag is
        ' set. DoEvents keeps the form pumping messages so the updating and download flags can
        ' change while this handler waits.
        Do
            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            MultiEdit.Enabled = False
            Application.DoEvents()   'needed!!
            SaveToolStripButton.Enabled = False
            Undo_Btn.Enabled = False
            Edit_Mode.Visible = False
            dup_mode.Visible = False
            ME_mode.Visible = False
            del_mode.Visible = False
            Add_mode.Visible = False
            test_code_grp.Visible = False
            temp_LB.Enabled = True
        Loop Until db_udating_flg = False And downloading = False

        ' Polling and both timers stay off until Undo turns them back on.
        poll_toggle_flg = False
        minut_timer.Enabled = False
        hour_timer.Enabled = False
        ' With an empty codes table, a placeholder row of blank fields, maxcnt 999 and currentcnt
        ' 1 is added so the bound controls have a row, and no_code_records records that it was
        ' made.
        If KeypadDataSet.codes.Count < 1 Then
            Dim dr As DataRow
            dr = KeypadDataSet.codes.NewRow
            dr("code") = " "
            dr("unit") = " "
            dr("code") = " "
            dr("name") = " "
            dr("status") = " "
            dr("tz") = " "
            dr("AccessZone") = " "
            dr("expire") = " "
            dr("start") = " "
            dr("maxcnt") = "999"
            dr("VIP") = False
            dr("currentcnt") = "1"
            KeypadDataSet.codes.AddcodesRow(dr)
            no_code_records = True
        End If

        ' Exactly one of the three change flags is set, so the pending save is treated as an add.
        DBchange_delete = 0
        DBchange_add = 1
        DBchange_change = 0
        ME_active = False
        codesDG.Enabled = False
        Panel1.Enabled = False
        '---------------kp control users---------------------
        If logged_in = 1 Then
            Panel3.Enabled = True
            SaveToolStripButton.Enabled = True
            Undo_Btn.Enabled = True
            Add_mode.Visible = True
            temp_LB.Enabled = False
        End If

        search_btn.Enabled = False
        event_search_btn.Enabled = False
        usb_update_btn.Enabled = False
        Codes_BN2.Enabled = False
        tempTZ_btn.Enabled = False
        accounts_btn.Enabled = False
        ' The navigator adds the new record after this handler. Once it has, the new record (the
        ' last) is made current, as Mono's AddNew does not move there, and then gets the defaults.
        BeginInvoke(New MethodInvoker(Sub()
                                          Codes_BS.MoveLast()
                                          newrec = 1
                                          Codes_BS_CurrentChanged(Me, e)
                                      End Sub))
    End Sub

    ''' <summary>
    ''' Delete is not a character key, so it raises KeyDown but not KeyPress; this handler puts the
    ''' form into edit mode for it, which TB_code_KeyPress does for typed characters.
    ''' </summary>
    Private Sub TB_code_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_code.KeyDown

        ' During multi-edit, keys in the code box are swallowed.
        If ME_active Then
            e.Handled = True
            Exit Sub
        End If
        ' The name and code are saved as they were before this keystroke changes them.
        name_save = TB_name.Text
        code_save = TB_code.Text
        MultiEdit.Enabled = False
        If e.KeyCode = Keys.Delete Then
            DBchange_delete = 0
            ' An edit to a record that is being added stays an add; only an existing record is
            ' switched to change mode.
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
    ''' Limits the code box to digits and backspace, and puts the form into edit mode on any
    ''' accepted key.
    ''' </summary>
    Private Sub TB_code_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_code.KeyPress

        If ME_active Then
            e.Handled = True
            Exit Sub
        End If
        minut_timer.Enabled = False
        hour_timer.Enabled = False
        MultiEdit.Enabled = False
        ' Asc 8 is backspace. Anything else outside '0' to '9' is blanked, and the handler returns
        ' before edit mode is set, so a rejected key changes nothing.
        If Asc(e.KeyChar) <> 8 Then
            If e.KeyChar < Chr(48) Or e.KeyChar > Chr(57) Then
                e.KeyChar = ""
                Exit Sub
            End If
        End If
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


    End Sub

    ''' <summary>
    ''' Edit mode is entered only while the expire box has focus, so text set by code does not lock
    ''' the form. Name and code are saved and focus moves to TB_name on every change, focused or
    ''' not.
    ''' </summary>
    Private Sub TB_expire_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_expire.TextChanged
        If TB_expire.Focused Then
            search_btn.Enabled = False
            event_search_btn.Enabled = False
            usb_update_btn.Enabled = False
            codesDG.Enabled = False
            SaveToolStripButton.Enabled = True
            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            Panel1.Enabled = False
            Undo_Btn.Enabled = True
            Edit_Mode.Visible = True
            test_code_grp.Visible = False
            temp_LB.Enabled = False
            Codes_BN2.Enabled = False
        End If
        name_save = TB_name.Text
        code_save = TB_code.Text
        TB_name.Select()
    End Sub

    ''' <summary>
    ''' Returns a uniform value from 0 to range - 1 using rejection sampling; range must be
    ''' positive, and zero makes the Mod divide by zero.
    ''' </summary>
    Private Shared Function CryptoRandom(ByVal range As Integer) As Integer
        Dim bytes(3) As Byte
        Dim value As UInteger
        ' limit is the largest multiple of range that fits in a UInteger. For range 9000,
        ' 4294967295 Mod 9000 is 5295, so limit is 4294962000, and values from limit upward are
        ' drawn again so each result is equally likely.
        Dim limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(range))
        Using rng As New RNGCryptoServiceProvider()
            Do
                rng.GetBytes(bytes)
                value = BitConverter.ToUInt32(bytes, 0)
            Loop While value >= limit
        End Using
        ' Every accepted value is below limit, so the remainder is spread evenly; for range 9000
        ' it is 0 to 8999, and the caller's + 1000 gives 1000 to 9999.
        Return CInt(value Mod CUInt(range))
    End Function

    ''' <summary>
    ''' Fills TB_code with a random code of the digit count in Settings, draws again until no other
    ''' record has that code, and then enters edit mode.
    ''' </summary>
    Private Sub Random_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Random_btn.Click
        If ME_active Then
            Exit Sub
        End If
        minut_timer.Enabled = False
        hour_timer.Enabled = False
' Target of the GoTo below; a duplicate code restarts the draw from here.
rand:
        Dim mydigslect As DataRow() = Nothing   'setup datarow
        Dim code_db As DataTable

        ' Each case draws from a span of 9 × 10^(n-1) and adds 10^(n-1), so the code always has
        ' exactly n digits with no leading zero. Any other setting falls back to 6 digits.
        Select Case GarnoNorSettingsDataSet.Settings.Rows(0).Item("RandomDigitCount")
            Case 4
                Dim digit4 As Integer
                digit4 = CryptoRandom(9000) + 1000
                TB_code.Text = digit4.ToString()
            Case 5
                Dim digit5 As Integer
                digit5 = CryptoRandom(90000) + 10000
                TB_code.Text = digit5.ToString()
            Case 6
                Dim digit6 As Integer
                digit6 = CryptoRandom(900000) + 100000
                TB_code.Text = digit6.ToString()
            Case 7
                Dim digit7 As Integer
                digit7 = CryptoRandom(9000000) + 1000000
                TB_code.Text = digit7.ToString()
            Case 8
                Dim digit8 As Integer
                digit8 = CryptoRandom(90000000) + 10000000
                TB_code.Text = digit8.ToString()
            Case 9
                Dim digit9 As Integer
                digit9 = CryptoRandom(900000000) + 100000000
                TB_code.Text = digit9.ToString()
            Case 10                                                 '  this is a special case due to the way the 32 bit integer is broke in half before the function is used.
                Dim digitfirst5 As Integer                           '  it keeps the 1st digit from coming up zero.
                Dim digitlast5 As Integer
                Dim digitfinal As String

                ' Ten digits need a span of 9,000,000,000, more than an Integer can hold, so two
                ' five-digit values of 10000 to 99999 are joined; for example 12345 and 67890 give
                ' "1234567890". The sixth digit is never 0 either.
                digitfirst5 = CryptoRandom(90000) + 10000
                digitlast5 = CryptoRandom(90000) + 10000
                digitfinal = digitfirst5.ToString + digitlast5.ToString
                TB_code.Text = digitfinal
            Case Else
                Dim digit6 As Integer
                digit6 = CryptoRandom(900000) + 100000
                TB_code.Text = digit6.ToString()
        End Select



        mydigslect = KeypadDataSet.codes.Select()           'is the the code the same as another

        If mydigslect.Length >= 1 Then ' there is data in the table

            ' CopyToDataTable keeps the row order, so row i of code_db and mydigslect(i) are the
            ' same record; the comparison below depends on this.
            code_db = mydigslect.CopyToDataTable()   ' copy rows to table
            Dim cur_row As DataRowView = TryCast(Codes_BN.BindingSource.Current, DataRowView)
            For i = 0 To code_db.Rows.Count - 1                                    'is the code the same as one in the DB?
                ' The current row is skipped so that the record being edited is not counted as
                ' its own duplicate.
                If TB_code.Text = code_db.Rows(i).Item("code") And (cur_row Is Nothing OrElse mydigslect(i) IsNot cur_row.Row) Then
                    GoTo rand
                End If
            Next
        End If

        DBchange_delete = 0                                     'change to active db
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

    End Sub

    ''' <summary>
    ''' Nothing is removed from the table here. The shown field values are saved into the *_Text
    ''' variables and delete_flg is set, which leaves Save and Undo as the only enabled ways
    ''' forward.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        If downloading = False Then
            command_byte_holder = &HC0  ' stops other workstations from updating the local database with info for a record while this one is also being added(not complete)
        End If


        ' As with Add, the message is only shown; the loop below does the waiting.
        If db_udating_flg = True Or downloading = True Then
            MsgBox("Can Not Delete a Record While Download or Updating is in Progress. Please Wait for its completion.")
        End If

        Do
            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            MultiEdit.Enabled = False
            Application.DoEvents() 'needed!!
            SaveToolStripButton.Enabled = False
            Undo_Btn.Enabled = False
            Edit_Mode.Visible = False
            dup_mode.Visible = False
            ME_mode.Visible = False
            del_mode.Visible = False
            Add_mode.Visible = False
            test_code_grp.Visible = False
            temp_LB.Enabled = True
        Loop Until db_udating_flg = False And downloading = False

        poll_toggle_flg = False
        ' Delete is the only change flag set.
        DBchange_change = 0
        DBchange_add = 0
        DBchange_delete = 1
        unit_TB_Text = unit_TB.Text
        TB_code_Text = TB_code.Text
        TB_name_Text = TB_name.Text
        CB_status_Text = CB_status.Text
        ComboBox7_Text = TZ_box.Text
        AccessZoneComboBox_Text = AZ_Box.Text
        TB_expire_Text = TB_expire.Text
        TB_Start_Text = TB_Start.Text


        delete_flg = True

        MultiEdit.Enabled = False
        ME_active = False

        search_btn.Enabled = False
        event_search_btn.Enabled = False
        usb_update_btn.Enabled = False
        Codes_BN2.Enabled = False
        Panel1.Enabled = False
        Panel3.Enabled = False
        codesDG.Enabled = False
        Undo_Btn.Enabled = True
        del_mode.Visible = True
        temp_LB.Enabled = False
        SaveToolStripButton.Enabled = True
        tempTZ_btn.Enabled = False
        test_code_grp.Visible = False


    End Sub

    ''' <summary>
    ''' Drops any pending add, change or delete and reloads the codes from the database, then puts
    ''' the controls, sorting, timers and polling back to browse mode.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Undo_Btn.Click

        DBchange_add = 0
        DBchange_change = 0
        DBchange_delete = 0
        ' CancelEdit drops the current row's edits before the Fill below replaces the table's
        ' contents.
        Me.Codes_BS.CancelEdit()
        delete_flg = False

        codesDG.MultiSelect = False
        Label19.BackColor = SystemColors.Control
        Label1.BackColor = SystemColors.Control
        Label5.BackColor = SystemColors.Control
        Label2.BackColor = SystemColors.Control
        AccessZoneLabel.BackColor = SystemColors.Control
        CB_Vip.BackColor = SystemColors.Control
        L_start.BackColor = SystemColors.Control
        L_expo.BackColor = SystemColors.Control
        TB_code.Enabled = True
        TB_name.Enabled = True
        CB_Vip.Enabled = True
        Custom_msg_chkbox.Enabled = True
        TrackCB.Enabled = True
        Label20.Enabled = True
        Label22.Enabled = True
        ME_active = False        ' flag for multiedit to show controls disable

        ' Sorting is allowed again on all eleven columns, which the grid selection handler turns
        ' off during multi-edit, and the grid goes back to ascending order on column 0.
        codesDG.Columns(0).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Columns(1).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Columns(2).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Columns(3).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Columns(4).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Columns(5).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Columns(6).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Columns(7).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Columns(8).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Columns(9).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Columns(10).SortMode = DataGridViewColumnSortMode.Automatic
        codesDG.Sort(codesDG.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ME_Lable.Visible = False
        CodesTableAdapter.Fill(Me.KeypadDataSet.codes)

        ' Adding is allowed only below the record limit for the system type, 15000 for UFLASH and
        ' 2285 otherwise, and never while dont_del_units is set. The test code group shows only
        ' for systems other than UFLASH.
        If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then

            If KeypadDataSet.codes.Count < 15000 And dont_del_units = False Then
                BindingNavigatorAddNewItem.Enabled = True
            End If
        Else
            If KeypadDataSet.codes.Count < 2285 And dont_del_units = False Then
                BindingNavigatorAddNewItem.Enabled = True
            End If
            test_code_grp.Visible = True
        End If
        search_btn.Enabled = True
        event_search_btn.Enabled = True
        usb_update_btn.Enabled = True
        Panel1.Enabled = True
        ' With no records there is nothing to edit or delete, so the edit panel and Delete stay
        ' off.
        If KeypadDataSet.codes.Count = 0 Then
            Panel3.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
        Else
            Panel3.Enabled = True
            If dont_del_units = False Then
                BindingNavigatorDeleteItem.Enabled = True
            End If
        End If
        Undo_Btn.Enabled = False
        Edit_Mode.Visible = False
        dup_mode.Visible = False
        ME_mode.Visible = False
        del_mode.Visible = False
        Add_mode.Visible = False
        temp_LB.Enabled = True
        SaveToolStripButton.Enabled = False
        codesDG.Enabled = True
        Codes_BN2.Enabled = True
        accounts_btn.Enabled = True
        ' The temporary time zone button is offered only on On-Site systems that have at least one
        ' record.
        If KeypadDataSet.codes.Count <> 0 Then
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                tempTZ_btn.Enabled = True
            End If
        End If
        MultiEdit.Enabled = True

        ' With sitelink at 1, the record navigator and edit panel stay disabled even after the
        ' rest of the form is opened up.
        If sitelink = 1 Then
            Codes_BN.Enabled = False
            Panel3.Enabled = False
        End If
        ' Polling and the timers, stopped by Add, Delete and the field editors, start again here.
        minut_timer.Enabled = True
        hour_timer.Enabled = True
        poll_toggle_flg = True
        codesDG.Focus()
    End Sub

    ' Mono's DateTimePicker raises no TextChanged; ValueChanged does the same here.
    Private Sub DateTimePicker1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.TextChanged, DateTimePicker1.ValueChanged

        ' Any date change marks the record as changed (or keeps it an add) and locks navigation.
        ' Unlike the code box, the search and USB buttons are left as they are.
        DBchange_delete = 0
        If DBchange_add = 0 Then
            DBchange_change = 1
        End If
        codesDG.Enabled = False
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        Panel1.Enabled = False
        SaveToolStripButton.Enabled = True
        Undo_Btn.Enabled = True
        Edit_Mode.Visible = True
        temp_LB.Enabled = False
        Codes_BN2.Enabled = False

    End Sub

    Private Sub DateTimePicker2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.TextChanged, DateTimePicker2.ValueChanged

        DBchange_delete = 0
        If DBchange_add = 0 Then
            DBchange_change = 1
        End If
        codesDG.Enabled = False
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        Panel1.Enabled = False
        SaveToolStripButton.Enabled = True
        Undo_Btn.Enabled = True
        Edit_Mode.Visible = True
        temp_LB.Enabled = False
        Codes_BN2.Enabled = False

    End Sub

    ''' <summary>
    ''' Copies the clicked list entry to the clipboard and moves the codes binding to the grid row
    ''' whose third cell shows that code.
    ''' </summary>
    Private Sub temp_LB_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles temp_LB.MouseClick

        Try

            Dim mydigslect As String = DirectCast(sender, ListBox).SelectedItem.ToString()

            Dim code_db As DataTable
            ' Select with no matching rows makes CopyToDataTable throw, and a click with no
            ' selected item throws on ToString; both end in the empty Catch, so nothing happens
            ' and no "Not Found" is shown.
            code_db = KeypadDataSet.codes.Select("code = '" & mydigslect & "'").CopyToDataTable

            Dim Index As Integer = 0
            Clipboard.Clear()
            Clipboard.SetText(mydigslect)

            Dim collection As DataGridViewRowCollection = codesDG.Rows
            Dim selectedCell As DataGridViewCell
            Index = 0

            ' Exit For leaves Index at the match. If the loop runs out, the counter ends one past
            ' the last row, equal to Rows.Count, which the test below reads as not found.
            For Index = 0 To codesDG.Rows.Count - 1 Step 1
                selectedCell = collection(Index).Cells(2)
                Dim mystring As String = DirectCast(selectedCell, DataGridViewTextBoxCell).EditedFormattedValue
                If mydigslect = mystring Then
                    Exit For
                End If
            Next
            If Index = codesDG.Rows.Count Then
                MsgBox("Not Found")
            Else
                ' The grid row index is used directly as the binding position.
                Codes_BS.Position = Index
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any change in the grid selection clears the list box selection, so the list never shows a
    ''' different code than the grid.
    ''' </summary>
    Private Sub codesDG_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles codesDG.SelectionChanged

        If temp_LB.SelectedIndex >= 0 Then
            temp_LB.SetSelected(temp_LB.SelectedIndex,
                        False)
        End If

        ' While multi-edit has more than one row selected, all eleven columns stop sorting, so a
        ' header click cannot reorder the grid; Undo turns sorting back on.
        If (ME_active = True) And (codesDG.SelectedRows.Count > 1) Then

            codesDG.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            codesDG.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
            codesDG.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
            codesDG.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
            codesDG.Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
            codesDG.Columns(5).SortMode = DataGridViewColumnSortMode.NotSortable
            codesDG.Columns(6).SortMode = DataGridViewColumnSortMode.NotSortable
            codesDG.Columns(7).SortMode = DataGridViewColumnSortMode.NotSortable
            codesDG.Columns(8).SortMode = DataGridViewColumnSortMode.NotSortable
            codesDG.Columns(9).SortMode = DataGridViewColumnSortMode.NotSortable
            codesDG.Columns(10).SortMode = DataGridViewColumnSortMode.NotSortable

        End If

    End Sub

    ''' <summary>
    ''' Digits and backspace only, as in the code box. Unlike TB_code, this box sets no change flag
    ''' and is not blocked during multi-edit; it only locks navigation and offers Save and Undo.
    ''' </summary>
    Private Sub Maxcnt_TB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Maxcnt_TB.KeyPress

        If Asc(e.KeyChar) <> 8 Then
            If e.KeyChar < Chr(48) Or e.KeyChar > Chr(57) Then
                e.KeyChar = ""
                Exit Sub
            End If
        End If
        codesDG.Enabled = False
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        Panel1.Enabled = False
        SaveToolStripButton.Enabled = True
        Undo_Btn.Enabled = True
        Edit_Mode.Visible = True
        temp_LB.Enabled = False
        Codes_BN2.Enabled = False
    End Sub

    ''' <summary>
    ''' Same digit filter and edit-mode switch as Maxcnt_TB.
    ''' </summary>
    Private Sub Count_TB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Count_TB.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If e.KeyChar < Chr(48) Or e.KeyChar > Chr(57) Then
                e.KeyChar = ""
                Exit Sub
            End If
        End If
        codesDG.Enabled = False
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        Panel1.Enabled = False
        SaveToolStripButton.Enabled = True
        Undo_Btn.Enabled = True
        Edit_Mode.Visible = True
        temp_LB.Enabled = False
        Codes_BN2.Enabled = False
    End Sub

    ''' <summary>
    ''' Sets the date labels to suit the status: Current, Payment Due and Locked Out use Due and
    ''' Lock, and every other status uses Start and Exp. Only Usage shows the uses count box.
    ''' </summary>
    Private Sub CB_status_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_status.SelectedIndexChanged

        Select Case (CB_status.Text)
            Case "Vacant"
                L_start.Text = "Start"
                L_expo.Text = "Exp."
                Uses_lable.Visible = False
                Count_TB.Visible = False
            Case "Current"
                L_start.Text = "Due"
                L_expo.Text = "Lock"
                Uses_lable.Visible = False
                Count_TB.Visible = False
            Case "Payment Due"
                L_start.Text = "Due"
                L_expo.Text = "Lock"
                Uses_lable.Visible = False
                Count_TB.Visible = False
            Case "Locked Out"
                L_start.Text = "Due"
                L_expo.Text = "Lock"
                Uses_lable.Visible = False
                Count_TB.Visible = False
            Case "Auto Expire"
                L_start.Text = "Start"
                L_expo.Text = "Exp."
                Uses_lable.Visible = False
                Count_TB.Visible = False
            Case "Valid"
                L_start.Text = "Start"
                L_expo.Text = "Exp."
                Uses_lable.Visible = False
                Count_TB.Visible = False
            Case "Non Tenant"
                L_start.Text = "Start"
                L_expo.Text = "Exp."
                Uses_lable.Visible = False
                Count_TB.Visible = False
            Case "Latch Code"
                L_start.Text = "Start"
                L_expo.Text = "Exp."
                Uses_lable.Visible = False
                Count_TB.Visible = False
            Case "Counter"
                L_start.Text = "Start"
                L_expo.Text = "Exp."
                Uses_lable.Visible = False
                Count_TB.Visible = False
            Case "Usage"
                L_start.Text = "Start"
                L_expo.Text = "Exp."
                Uses_lable.Visible = True
                Count_TB.Visible = True

            Case Else
                L_start.Text = "Start"
                L_expo.Text = "Exp."
                Uses_lable.Visible = False
                Count_TB.Visible = False

        End Select
        ' The name and code are saved after every status change, whether made by the user or by
        ' binding.
        name_save = TB_name.Text
        code_save = TB_code.Text
    End Sub

End Class
