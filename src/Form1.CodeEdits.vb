Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Code record edits"

    ''' <summary>
    ''' A change to one field of the code record begins an edit, as the time-zone, access-zone and
    ''' status pickers do: the timers stop, the field's label turns green (multi-edit and the
    ''' account-wide save read that colour), the pre-edit name and code are kept and the form is
    ''' locked until Save or Undo. In multi-edit at least one grid row must be selected first.
    ''' </summary>
    Private Sub start_code_edit(ByVal field_label As Control)
        minut_timer.Enabled = False
        hour_timer.Enabled = False
        MultiEdit.Enabled = False
        If ME_active Then
            If codesDG.SelectedRows.Count = 0 Then
                MsgBox("Select some records first.")
                Exit Sub
            End If
            DBchange_change = 1
            codesDG.Enabled = True
        End If
        If field_label IsNot Nothing Then field_label.BackColor = Color.Green
        name_save = TB_name.Text
        code_save = TB_code.Text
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
    ''' The record's flag boxes (VIP, Codice, custom message, track) are bound to Codes_BS, so
    ''' moving to another record also changes Checked; only a click (or the space key) on a box is
    ''' an edit. VIP has no label of its own: its box turns green, which the multi-edit save reads.
    ''' </summary>
    Private Sub code_flag_Click(sender As Object, e As EventArgs) Handles CB_Vip.Click, Codice_enabled_CB.Click, Custom_msg_chkbox.Click, TrackCB.Click
        If sender Is CB_Vip Then
            start_code_edit(CB_Vip)
        Else
            start_code_edit(Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Opening the account list begins an edit of the record's account (Label19 green, so the save
    ''' asks no account-wide question).
    ''' </summary>
    Private Sub account_cb_DropDown(sender As Object, e As EventArgs) Handles account_cb.DropDown
        start_code_edit(Label19)
    End Sub

    ''' <summary>
    ''' Typing is swallowed: the account is picked from the Account table's list only.
    ''' </summary>
    Private Sub account_cb_KeyDown(sender As Object, e As KeyEventArgs) Handles account_cb.KeyDown
        e.Handled = True
    End Sub

    Private Sub account_cb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles account_cb.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' A record being edited (Save enabled) may not leave the unit box with the unit empty: focus
    ''' goes back to it once the move that lost it is done.
    ''' </summary>
    Private Sub unit_TB_LostFocus(sender As Object, e As EventArgs) Handles unit_TB.LostFocus
        If SaveToolStripButton.Enabled And Trim(unit_TB.Text) = "" Then
            MsgBox("The Unit can not be blank.")
            BeginInvoke(New MethodInvoker(Sub() unit_TB.Focus()))
        End If
    End Sub

#End Region

#Region "Codes grid"

    ''' <summary>
    ''' Double-clicking a code opens the manager note, as on the log grid, with the row's unit,
    ''' name and code filled in; OK adds the note to the event log.
    ''' </summary>
    Private Sub codesDG_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles codesDG.CellMouseDoubleClick
        ' The header row (-1) is not a code.
        If e.RowIndex < 0 Then Exit Sub
        managernote.UnitTextBox.Text = Trim(codesDG.Rows(e.RowIndex).Cells(0).Value.ToString)
        managernote.NameTextBox.Text = Trim(codesDG.Rows(e.RowIndex).Cells(1).Value.ToString)
        managernote.CodeTextBox.Text = codesDG.Rows(e.RowIndex).Cells(2).Value.ToString
        logDG_CellMouseDoubleClick(sender, e)
    End Sub

    ''' <summary>
    ''' A header sort redraws the grid in its new order, as logDG_Sorted does for the log; the
    ''' record panel follows the row then selected.
    ''' </summary>
    Private Sub codesDG_Sorted(sender As Object, e As EventArgs) Handles codesDG.Sorted
        codesDG.Refresh()
    End Sub

    ''' <summary>
    ''' Queues one changes row with the codes row's values, on On-Site systems. The code goes with
    ''' the leading zeros that Val drops put back, as the Codice add queues it: "05678" stays
    ''' "05678" and "12AB" becomes "0012". A code with a custom message goes with the name
    ''' " Please See Manager ", as Save queues it. A non-tenant code goes marked as one, as Codice
    ''' queues it.
    ''' </summary>
    Public Sub queue_change(ByVal changecode As String, ByVal r As DataRow)
        If GarnoNorSettingsDataSet.Settings.Rows(0)("SysType") <> "On-Site" Then Exit Sub
        Dim code As String = r("code")
        Dim tempcode As String = Val(code).ToString
        Select Case Len(code) - Len(tempcode)
            Case 10
                tempcode = "0000000000"
            Case 1 To 9
                tempcode = StrDup(Len(code) - Len(tempcode), "0"c) & tempcode
        End Select
        Dim c As DataRow = KeypadDataSet.changes.NewRow
        c("changecode") = changecode
        c("unit") = r("unit")
        c("code") = tempcode
        If r("custom_msg").Equals(True) Then
            c("name") = " Please See Manager "
        Else
            c("name") = r("name")
        End If
        c("status") = r("status")
        c("tz") = r("TZ")
        c("AccessZone") = r("AccessZone")
        c("expire") = r("Expire")
        c("start") = r("Start")
        c("maxcnt") = "999"
        c("VIP") = r("VIP")
        c("currentcnt") = "1"
        c("Nontenant") = r("Nontenant")
        KeypadDataSet.changes.AddchangesRow(c)
    End Sub

    ''' <summary>
    ''' After a screen saved codes through its own copy: the main window's codes are filled again
    ''' and the changes queue_change queued are saved.
    ''' </summary>
    Public Sub save_queued_changes()
        CodesTableAdapter.Fill(KeypadDataSet.codes)
        ChangesBindingSource.EndEdit()
        ChangesTableAdapter.Update(KeypadDataSet.changes)
        ChangesTableAdapter.Fill(KeypadDataSet.changes)
    End Sub

    ''' <summary>
    ''' The values a new row of a codes table takes where nothing else sets them: the site's
    ''' defaults (Settings) for the time zone, access zone, status, start and expire, as the import
    ''' gives a new code, and the counts a new code starts with.
    ''' </summary>
    Public Sub set_code_defaults(ByVal codes As DataTable)
        Dim s As DataRow = GarnoNorSettingsDataSet.Settings.Rows(0)
        codes.Columns("TZ").DefaultValue = s("DefaultTimeZone")
        codes.Columns("AccessZone").DefaultValue = s("DefaultAccessZone")
        codes.Columns("status").DefaultValue = s("DefaultStatus")
        If Not IsDBNull(s("DefaultStart")) Then codes.Columns("Start").DefaultValue = Format(s("DefaultStart"), "MM/dd/yy")
        If Not IsDBNull(s("DefaulrExpire")) Then codes.Columns("Expire").DefaultValue = Format(s("DefaulrExpire"), "MM/dd/yy")
        codes.Columns("maxcnt").DefaultValue = 999
        codes.Columns("currentcnt").DefaultValue = 1
        codes.Columns("VIP").DefaultValue = False
    End Sub

#End Region

End Class
