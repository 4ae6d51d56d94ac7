' This part of Form1 handles three events: entering multi-edit mode on the codes grid, adding a
' manager note to the log, and recoloring two controls after the log grid is sorted. Multi-edit
' waits until db_udating_flg and downloading are both False before it stops polling, sets
' ME_active and switches codesDG to multi-row selection. A manager note is built from the mgrunit,
' mgrcode, mgrname and mgrmessage values read after the managernote dialog closes with OK, and
' those four values are cleared afterwards.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Multi Edit"


    Private Sub MultiEdit_Click(sender As System.Object, e As System.EventArgs) Handles MultiEdit.Click  'added 1016

        ' command_byte_holder is set to 192 only when no download is running, so an active
        ' download keeps its value.
        If downloading = False Then
            command_byte_holder = 192   'just in case we never updated kp...
        End If

        ' The message does not cancel the click; execution falls through to the wait loop below.
        If db_udating_flg = True Or downloading = True Then
            MsgBox("Can Not Edit Records While Download or Updating is in Progress. Please Wait for its completion.")
        End If

        ' The loop body runs at least once and repeats until both flags are False, calling
        ' DoEvents on each pass so the download or update can finish while the edit controls stay
        ' disabled.
        Do
            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            MultiEdit.Enabled = False
            Application.DoEvents()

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

        ' Polling and both timers are turned off before multi-edit starts.
        poll_toggle_flg = False
        minut_timer.Enabled = False
        hour_timer.Enabled = False
        ME_active = True
        codesDG.Sort(codesDG.Columns(0), System.ComponentModel.ListSortDirection.Ascending)


        test_code_grp.Visible = False
        TB_code.Enabled = False
        TB_name.Enabled = False
        CB_Vip.Enabled = False
        Custom_msg_chkbox.Enabled = False
        TrackCB.Enabled = False
        Label20.Enabled = False
        Label22.Enabled = False

        ' Panel3 is enabled only when logged_in equals 1.
        If logged_in = 1 Then
            Panel3.Enabled = True
            SaveToolStripButton.Enabled = True
            Undo_Btn.Enabled = True
            ME_mode.Visible = True

            test_code_grp.Visible = False
            temp_LB.Enabled = False
        End If

        Panel1.Enabled = False
        search_btn.Enabled = False
        event_search_btn.Enabled = False
        usb_update_btn.Enabled = False
        Codes_BN2.Enabled = False
        tempTZ_btn.Enabled = False
        accounts_btn.Enabled = False

        codesDG.MultiSelect = True  ''added 1017

        ME_Lable.Visible = True
        ME_Lable.Visible = True
        MultiEdit.Enabled = False
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False

        SaveToolStripButton.Enabled = True
        Undo_Btn.Enabled = True
        ME_mode.Visible = True

        temp_LB.Enabled = False

    End Sub

#End Region

#Region "Manager Note Entry"

    'double-clicking in logdg creates new row for custom entry.
    Private Sub logDG_CellMouseDoubleClick(ByVal sender As System.Object, ByVal e As DataGridViewCellMouseEventArgs) Handles logDG.CellMouseDoubleClick

        managernote.ShowDialog() ' Show it as a popup whose behaviour is Modal.

        If managernote.DialogResult = Windows.Forms.DialogResult.OK Then

            ' NewRow only creates a typed row with the table's schema; the row joins the table at
            ' Rows.Add.
            Dim r As kplogdbDataSet.logRow = CType(log_DataSet.log.NewRow, kplogdbDataSet.logRow)

            r.dow = WeekdayName(Weekday(Today))
            r.time = TimeOfDay
            r._date = Format(Today, "yyyy-MM-dd")
            r.unit = mgrunit
            r.code = mgrcode
            r.name = mgrname
            r.BOARD_NUM = "Manager Note"
            r.message = mgrmessage

            log_DataSet.log.Rows.Add(r)

            KPLog_BS.EndEdit()
            ' Update writes the new row to the database, and the Fill below reloads the table so
            ' the grid shows the stored rows.
            LogTA.Update(log_DataSet.log)

            StatusLabel2.Text = STAT_lab2
            StatusLabel3.Text = STAT_lab3

            LogTA.Fill(log_DataSet.log)
        End If

        managernote.Dispose()

        ' Clearing these values keeps the next note from reusing this one's entries.
        mgrunit = ""
        mgrcode = ""
        mgrmessage = ""
        mgrname = ""

    End Sub

#End Region

#Region "this is a carry over from Form1_load we put here so it can update dg"
    Private Sub logDG_Sorted(sender As System.Object, e As System.EventArgs) Handles logDG.Sorted  'added 1016
        'need to escape for when unit, row, and all data is  selected in codesDG
        ' which throws error below since there is no column 8
        If logDG.SortedColumn.Index = 8 Then
            ' A sort on column 8 returns before the recoloring below.
            Exit Sub
        End If

        Button2.BackColor = Color.LightGreen 'added 1017
        Label7.BackColor = Color.LightSalmon
        logDG.Refresh()
    End Sub

#End Region

End Class
