' Saves the edited access-code records from the form's boxes and grid into the codes table. When
' the SysType setting is "On-Site", it also queues rows in the changes table that describe each
' removal, addition or change. One of three paths runs: multi-edit over the selected grid rows,
' apply-to-all over every row with the same account, or a single-record save with code validation
' and a duplicate check. A green background on a field's label marks that field to be copied
' across rows, and every marker is reset afterwards. Paths that queue change rows store that table
' before the codes table is stored; then the temp list is rebuilt and the buttons and timers are
' restored.
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Net.Mime.MediaTypeNames
Imports System.Math
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Threading.Thread
Imports Microsoft.Reporting.WinForms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Tool Strip"

    ''' <summary>
    ''' A path that leaves through Exit Sub inside the Try (rejected code or duplicate code) skips
    ''' every step after End Try, so the flag reset and button restore there do not run for it. A
    ''' caught exception shows its message, and then those steps run as usual.
    ''' </summary>
    Private Sub SaveToolStripButton_Click(sender As Object, e As EventArgs) Handles SaveToolStripButton.Click

        Try

            ' Save and Undo are disabled and every mode indicator is hidden up front. The same
            ' settings are repeated after End Try for the paths that reach it.
            SaveToolStripButton.Enabled = False
            Undo_Btn.Enabled = False
            Edit_Mode.Visible = False
            dup_mode.Visible = False
            del_mode.Visible = False
            ME_mode.Visible = False
            Add_mode.Visible = False
            temp_LB.Enabled = True

            ' A UShort holds row indexes 0 to 65,535. A grid row index beyond that throws an
            ' OverflowException, which the Catch below reports as an update error.
            Dim rowindex As UShort = 0

            Dim Sysid As String
            Dim Syscode As String
            Dim sysunit As String
            Dim sysaccount As String
            Dim sysstatus As String
            Dim systz As String
            Dim sysaz As String
            Dim sysvip As Boolean
            Dim Sysstart As String
            Dim sysexpo As String


            ' The captured values are read only in the multi-edit and apply-to-all paths; the
            ' empty defaults keep them defined on the single-record path.
            Sysid = "" 'initialize 
            Syscode = "" 'initialize 
            sysunit = "" 'initialize 
            sysaccount = "" 'initialize 
            sysstatus = "" 'initialize
            systz = "" 'initialize 
            sysaz = "" 'initialize 
            sysvip = False ' initialize 
            Sysstart = ""
            sysexpo = ""

            ' Multi-edit path: the box values are captured once and then written into each
            ' selected grid row. Only fields whose label, or the VIP checkbox itself, has a green
            ' background are written.
            If ME_active = True Then ' Multi Edit Is in effect

                ' These boxes are enabled before the focus move below, and they stay enabled after
                ' the save.
                TB_code.Enabled = True : TB_name.Enabled = True : CB_Vip.Enabled = True : Custom_msg_chkbox.Enabled = True : TrackCB.Enabled = True : Label20.Enabled = True : Label22.Enabled = True
                ' The edited box gives its value to the record on screen now: left with the focus, it
                ' would give it under Mono to each record the loop below moves to.
                TB_name.Select()

                ' The values are read after the focus move, so the edited box's text is already
                ' included. Later reads of the boxes inside the loop may differ from these
                ' captured values.
                Syscode = TB_code.Text
                Sysid = TB_name.Text
                sysaccount = account_cb.Text
                sysunit = unit_TB.Text
                sysstatus = CB_status.Text
                systz = TZ_box.Text
                sysaz = AZ_Box.Text
                sysvip = CB_Vip.Checked
                Sysstart = TB_Start.Text
                sysexpo = TB_expire.Text

                ' A vacant status forces code "0" and name "Vacant Unit" over whatever the boxes
                ' hold, so every vacant record carries the same placeholder.
                If sysstatus = "Vacant" Then
                    Syscode = "0"
                    Sysid = "Vacant Unit"
                End If

                Dim rows As DataGridViewSelectedRowCollection = codesDG.SelectedRows

                ' row is typed Object, so row.Index is resolved late-bound and then narrowed into
                ' the UShort rowindex.
                For Each row As Object In rows

                    rowindex = row.Index

                    If sysstatus = "Vacant" Then

                        ' Grid columns by index: 0 unit, 1 name, 2 code, 3 status, 4 tz, 5 AZ, 6
                        ' start, 7 expire, 8 VIP, 10 account. Each write first moves CurrentCell to
                        ' the target cell.
                        codesDG.CurrentCell = codesDG(2, rowindex) : codesDG.CurrentCell.Value = Syscode
                        codesDG.CurrentCell = codesDG(1, rowindex) : codesDG.CurrentCell.Value = Sysid

                    End If

                    ' Each field block runs only when its marker is green. Example: with only the
                    ' TZ label green and TZ_box holding "3", each selected row gets "3" in column
                    ' 4, while its unit, status and other columns keep their own values.
                    If Label1.BackColor = Color.Green Then

                        codesDG.CurrentCell = codesDG(0, rowindex) '  Unit

                        codesDG.CurrentCell.Value = sysunit

                    End If

                    If Label5.BackColor = Color.Green Then

                        codesDG.CurrentCell = codesDG(3, rowindex) '  Status

                        codesDG.CurrentCell.Value = sysstatus

                    End If

                    If Label2.BackColor = Color.Green Then

                        codesDG.CurrentCell = codesDG(4, rowindex) '  TZ

                        codesDG.CurrentCell.Value = systz

                    End If

                    If AccessZoneLabel.BackColor = Color.Green Then

                        codesDG.CurrentCell = codesDG(5, rowindex) '  AZ

                        codesDG.CurrentCell.Value = sysaz

                    End If

                    If L_start.BackColor = Color.Green Then

                        codesDG.CurrentCell = codesDG(6, rowindex) ' start

                        codesDG.CurrentCell.Value = Sysstart

                    End If

                    If L_expo.BackColor = Color.Green Then

                        codesDG.CurrentCell = codesDG(7, rowindex) ' expo

                        codesDG.CurrentCell.Value = sysexpo

                    End If

                    ' VIP is copied as a Boolean, and its marker is the checkbox's own background
                    ' rather than a label.
                    If CB_Vip.BackColor = Color.Green Then

                        codesDG.CurrentCell = codesDG(8, rowindex) ' vip 

                        codesDG.CurrentCell.Value = sysvip

                    End If

                    If Label19.BackColor = Color.Green Then

                        codesDG.CurrentCell = codesDG(10, rowindex) ' account

                        codesDG.CurrentCell.Value = sysaccount

                    End If

                    ' The first row of the settings table decides the system type, so that row
                    ' must exist or the exception is caught below. On-Site queues change rows for
                    ' each selected grid row; any other type only logs.
                    If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then

                        ' msg_flg2 is cleared before every msglog call in this handler. The log
                        ' entry uses the box values, not the captured ones.
                        msg_flg2 = 0
                        msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "User", "Changed Record")

                        If sysstatus = "Vacant" Then

                            ' A vacant save queues a pair: changecode "0" built from the boxes
                            ' (the record as shown), then changecode "1" built from the captured
                            ' values with code "0" and name "Vacant Unit".
                            Dim newRow As DataRow = KeypadDataSet.changes.NewRow
                            newRow("changecode") = "0"
                            newRow("unit") = unit_TB.Text
                            newRow("code") = TB_code.Text
                            newRow("name") = TB_name.Text
                            newRow("status") = CB_status.Text
                            newRow("tz") = TZ_box.Text
                            newRow("AccessZone") = AZ_Box.Text
                            newRow("expire") = TB_expire.Text
                            newRow("start") = TB_Start.Text
                            newRow("maxcnt") = "999"
                            newRow("VIP") = CB_Vip.Checked
                            newRow("currentcnt") = "1"
                            KeypadDataSet.changes.AddchangesRow(newRow)

                            Dim newRow5 As DataRow = KeypadDataSet.changes.NewRow
                            newRow5("changecode") = "1"
                            newRow5("unit") = sysunit
                            newRow5("code") = Syscode
                            newRow5("name") = Sysid
                            newRow5("status") = sysstatus
                            newRow5("tz") = systz
                            newRow5("AccessZone") = sysaz
                            newRow5("expire") = sysexpo
                            newRow5("start") = Sysstart
                            newRow5("maxcnt") = "999"
                            newRow5("VIP") = sysvip
                            newRow5("currentcnt") = "1"
                            KeypadDataSet.changes.AddchangesRow(newRow5)

                        Else

                            ' A non-vacant multi-edit queues one changecode "2" row. Each field
                            ' takes the captured value when its marker is green and the box value
                            ' otherwise, while code and name always come from the boxes. maxcnt
                            ' "999" and currentcnt "1" are fixed in every queued row.
                            Dim newrow2 As DataRow = KeypadDataSet.changes.NewRow
                            newrow2("changecode") = "2"
                            If Label1.BackColor = Color.Green Then
                                newrow2("unit") = sysunit
                            Else
                                newrow2("unit") = unit_TB.Text
                            End If

                            newrow2("code") = TB_code.Text
                            newrow2("name") = TB_name.Text
                            If Label5.BackColor = Color.Green Then
                                newrow2("status") = sysstatus
                            Else
                                newrow2("status") = CB_status.Text
                            End If
                            If Label2.BackColor = Color.Green Then
                                newrow2("tz") = systz
                            Else
                                newrow2("tz") = TZ_box.Text
                            End If

                            If AccessZoneLabel.BackColor = Color.Green Then
                                newrow2("AccessZone") = sysaz
                            Else
                                newrow2("AccessZone") = AZ_Box.Text
                            End If
                            If L_expo.BackColor = Color.Green Then
                                newrow2("expire") = sysexpo
                            Else
                                newrow2("expire") = TB_expire.Text
                            End If
                            If L_start.BackColor = Color.Green Then
                                newrow2("start") = Sysstart
                            Else
                                newrow2("start") = TB_Start.Text
                            End If
                            newrow2("maxcnt") = "999"
                            If CB_Vip.BackColor = Color.Green Then
                                newrow2("VIP") = sysvip
                            Else
                                newrow2("VIP") = CB_Vip.Checked
                            End If
                            newrow2("currentcnt") = "1"
                            KeypadDataSet.changes.AddchangesRow(newrow2)

                        End If


                    Else
                        msg_flg2 = 0
                        msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "User", "Changed Record")
                    End If

                Next

                ' The boxes are shown the values written to the grid, as Mono does not refresh them
                ' when a row changes; the boxes' values are written to the record below.
                Codes_BS.ResetBindings(False)
                ' Leaving multi-edit: the indicator is hidden, single selection is restored, the
                ' grid is sorted by unit (column 0), and columns 0 to 9 are made sortable again;
                ' column 10 is not touched.
                ME_Lable.Visible = False
                codesDG.MultiSelect = False
                codesDG.Sort(codesDG.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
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
                ' ME_active is cleared before the queue is stored, so the form is out of
                ' multi-edit even if the Update below throws.
                MultiEdit.Enabled = True
                ME_active = False
                ' The queued rows are committed, written to the database and reloaded, so the
                ' in-memory changes table matches the stored one.
                ChangesBindingSource.EndEdit()
                ChangesTableAdapter.Update(KeypadDataSet.changes)
                ChangesTableAdapter.Fill(KeypadDataSet.changes)

            Else    'not multi edit

                ' The apply-to-all test below needs all of these: an account box that is not "-",
                ' an account field not marked green, more than one code row, and name and code
                ' equal to name_save and code_save. Every And term is evaluated, but AndAlso asks
                ' the question only when all of them hold.
                MultiEdit.Enabled = True

                'check for change to all account units
                If account_cb.Text <> "-" And Label19.BackColor <> Color.Green And KeypadDataSet.codes.Rows.Count > 1 And TB_name.Text = name_save And TB_code.Text = code_save _
                    AndAlso MsgBox("Do you want to apply these changes to all Unit records for this account?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    ' The capture matches the multi-edit path. The focus move makes the edited box
                    ' give its value to the record before the values are read.
                    TB_code.Enabled = True : TB_name.Enabled = True : CB_Vip.Enabled = True
                    TB_name.Select()

                    Syscode = TB_code.Text
                    Sysid = TB_name.Text
                    sysaccount = account_cb.Text
                    sysunit = unit_TB.Text
                    sysstatus = CB_status.Text
                    systz = TZ_box.Text
                    sysaz = AZ_Box.Text
                    sysvip = CB_Vip.Checked
                    Sysstart = TB_Start.Text
                    sysexpo = TB_expire.Text

                    If sysstatus = "Vacant" Then
                        Syscode = "0"
                        Sysid = "Vacant Unit"
                    End If

                    ' Every row is selected only long enough to take the row collection, and
                    ' single selection is restored before the loop runs.
                    codesDG.MultiSelect = True
                    codesDG.SelectAll()
                    Dim rows As DataGridViewSelectedRowCollection = codesDG.SelectedRows
                    codesDG.MultiSelect = False

                    For Each row As Object In rows

                        rowindex = row.Index

                        ' Column 10 holds the account, and only rows whose account equals the
                        ' captured one are changed. With account "A12" and rows A12, B07, A12,
                        ' only the first and third are written.
                        codesDG.CurrentCell = codesDG(10, rowindex) '  Account

                        If codesDG.CurrentCell.Value = sysaccount Then

                            If sysstatus = "Vacant" Then

                                codesDG.CurrentCell = codesDG(2, rowindex) : codesDG.CurrentCell.Value = Syscode
                                codesDG.CurrentCell = codesDG(1, rowindex) : codesDG.CurrentCell.Value = Sysid

                            End If

                            If Label1.BackColor = Color.Green Then

                                codesDG.CurrentCell = codesDG(0, rowindex) '  Unit

                                codesDG.CurrentCell.Value = sysunit

                            End If

                            If Label5.BackColor = Color.Green Then

                                codesDG.CurrentCell = codesDG(3, rowindex) '  Status

                                codesDG.CurrentCell.Value = sysstatus

                            End If

                            If Label2.BackColor = Color.Green Then

                                codesDG.CurrentCell = codesDG(4, rowindex) '  TZ

                                codesDG.CurrentCell.Value = systz

                            End If

                            If AccessZoneLabel.BackColor = Color.Green Then

                                codesDG.CurrentCell = codesDG(5, rowindex) '  AZ

                                codesDG.CurrentCell.Value = sysaz

                            End If

                            If L_start.BackColor = Color.Green Then

                                codesDG.CurrentCell = codesDG(6, rowindex) ' start

                                codesDG.CurrentCell.Value = Sysstart

                            End If

                            If L_expo.BackColor = Color.Green Then

                                codesDG.CurrentCell = codesDG(7, rowindex) ' expo

                                codesDG.CurrentCell.Value = sysexpo

                            End If

                            If CB_Vip.BackColor = Color.Green Then

                                codesDG.CurrentCell = codesDG(8, rowindex) ' vip

                                codesDG.CurrentCell.Value = sysvip

                            End If

                            If Label19.BackColor = Color.Green Then

                                codesDG.CurrentCell = codesDG(10, rowindex) ' account

                                codesDG.CurrentCell.Value = sysaccount

                            End If

                            ' Queuing and logging for each matched row follow the same rules as in
                            ' multi-edit.
                            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then

                                msg_flg2 = 0
                                msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "User", "Changed Record")

                                If sysstatus = "Vacant" Then

                                    Dim newRow As DataRow = KeypadDataSet.changes.NewRow
                                    newRow("changecode") = "0"
                                    newRow("unit") = unit_TB.Text
                                    newRow("code") = TB_code.Text
                                    newRow("name") = TB_name.Text
                                    newRow("status") = CB_status.Text
                                    newRow("tz") = TZ_box.Text
                                    newRow("AccessZone") = AZ_Box.Text
                                    newRow("expire") = TB_expire.Text
                                    newRow("start") = TB_Start.Text
                                    newRow("maxcnt") = "999"
                                    newRow("VIP") = CB_Vip.Checked
                                    newRow("currentcnt") = "1"
                                    KeypadDataSet.changes.AddchangesRow(newRow)

                                    Dim newRow5 As DataRow = KeypadDataSet.changes.NewRow
                                    newRow5("changecode") = "1"
                                    newRow5("unit") = sysunit
                                    newRow5("code") = Syscode
                                    newRow5("name") = Sysid
                                    newRow5("status") = sysstatus
                                    newRow5("tz") = systz
                                    newRow5("AccessZone") = sysaz
                                    newRow5("expire") = sysexpo
                                    newRow5("start") = Sysstart
                                    newRow5("maxcnt") = "999"
                                    newRow5("VIP") = sysvip
                                    newRow5("currentcnt") = "1"
                                    KeypadDataSet.changes.AddchangesRow(newRow5)

                                Else

                                    Dim newrow2 As DataRow = KeypadDataSet.changes.NewRow
                                    newrow2("changecode") = "2"
                                    If Label1.BackColor = Color.Green Then
                                        newrow2("unit") = sysunit
                                    Else
                                        newrow2("unit") = unit_TB.Text
                                    End If

                                    newrow2("code") = TB_code.Text
                                    newrow2("name") = TB_name.Text
                                    If Label5.BackColor = Color.Green Then
                                        newrow2("status") = sysstatus
                                    Else
                                        newrow2("status") = CB_status.Text
                                    End If
                                    If Label2.BackColor = Color.Green Then
                                        newrow2("tz") = systz
                                    Else
                                        newrow2("tz") = TZ_box.Text
                                    End If

                                    If AccessZoneLabel.BackColor = Color.Green Then
                                        newrow2("AccessZone") = sysaz
                                    Else
                                        newrow2("AccessZone") = AZ_Box.Text
                                    End If
                                    If L_expo.BackColor = Color.Green Then
                                        newrow2("expire") = sysexpo
                                    Else
                                        newrow2("expire") = TB_expire.Text
                                    End If
                                    If L_start.BackColor = Color.Green Then
                                        newrow2("start") = Sysstart
                                    Else
                                        newrow2("start") = TB_Start.Text
                                    End If
                                    newrow2("maxcnt") = "999"
                                    If CB_Vip.BackColor = Color.Green Then
                                        newrow2("VIP") = sysvip
                                    Else
                                        newrow2("VIP") = CB_Vip.Checked
                                    End If
                                    newrow2("currentcnt") = "1"
                                    KeypadDataSet.changes.AddchangesRow(newrow2)

                                End If

                            Else
                                msg_flg2 = 0
                                msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "User", "Changed Record")
                            End If

                        End If

                    Next

                    ' Unlike multi-edit, this path leaves the column sort modes as they are.
                    Codes_BS.ResetBindings(False)
                    ME_Lable.Visible = False
                    codesDG.MultiSelect = False
                    codesDG.Sort(codesDG.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                    MultiEdit.Enabled = True
                    ME_active = False
                    ChangesBindingSource.EndEdit()
                    ChangesTableAdapter.Update(KeypadDataSet.changes)
                    ChangesTableAdapter.Fill(KeypadDataSet.changes)

                Else

                    ' Single-record path. A record being deleted skips code validation and the
                    ' duplicate check.
                    If delete_flg = False Then

                        ' A vacant record gets the placeholder code and name written straight into
                        ' the boxes, so they reach the codes table through the binding.
                        If CB_status.Text = "Vacant" Then

                            TB_code.Text = "0"
                            TB_name.Text = "Vacant Unit"

                        Else

                            '0` xxxx | 0xxxx | 0:0 | 0000:0000 'new code

                            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then
                                ' Val reads the leading number, so "", "000" and "abc" all give 0
                                ' and are rejected. This SysType also rejects a leading zero, so
                                ' "0123" fails even though Val gives 123. "12a" gives 12 and
                                ' passes.
                                If Val(TB_code.Text) = 0 Or "0" = Microsoft.VisualBasic.Left(TB_code.Text, 1) Then
                                    MsgBox("Error Updating Data. Code Not Allowed. Zero can not be the First digit in the code.")
                                    Exit Sub
                                End If
                            Else
                                ' Other system types accept "0123" but still reject any code whose
                                ' value is zero.
                                If Val(TB_code.Text) = 0 Then
                                    MsgBox("Error Updating Data. Code Not Allowed. Zero(s) can not be the only digit(s) in the code.")
                                    Exit Sub
                                End If
                            End If

                            ' New Duplicate Code Check 
                            Dim Cur_Idx As String = Codes_BN.BindingSource.Position ' get change row index.

                            ' The duplicate check runs only when the codes table has at least one
                            ' row.
                            Dim CodeRows() As DataRow = KeypadDataSet.codes.Select()

                            If CodeRows.Length >= 1 Then

                                Dim Codes_Table As DataTable = CodeRows.CopyToDataTable

                                ' Each grid row's shown Code_Column text is compared with the box
                                ' text, skipping the row at the binding source's position, which
                                ' is the record being edited. The loop counts table rows but reads
                                ' grid rows, so it relies on the grid holding one row per table
                                ' row. With sitelink not 0, no row ever matches.
                                For ii As Integer = 0 To KeypadDataSet.codes.Rows.Count - 1

                                    If sitelink = 0 _
                                        And CStr(TB_code.Text) = codesDG.Item("Code_Column", ii).EditedFormattedValue _
                                        And ii <> Cur_Idx Then
                                        ' A duplicate leaves the record unsaved. Save and Undo are
                                        ' re-enabled and the duplicate indicator is shown here,
                                        ' because Exit Sub skips the restore steps at the end.
                                        MsgBox("Found Duplicate Code. Enter a unique code to save the record or press the Undo button.")
                                        test_code_grp.Visible = False
                                        SaveToolStripButton.Enabled = True
                                        Undo_Btn.Enabled = True
                                        dup_mode.Visible = True
                                        temp_LB.Enabled = False
                                        Exit Sub

                                    End If

                                Next

                            End If

                        End If

                    End If


                    ' Add is re-enabled only below this type's 15,000-row cap and when units may
                    ' be deleted. Logging takes the first matching flag: add, then change with a
                    ' new code, then plain change, then delete.
                    If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then

                        If KeypadDataSet.codes.Count < 15000 And dont_del_units = False Then
                            BindingNavigatorAddNewItem.Enabled = True
                        End If
                        If DBchange_add = 1 Then
                            msg_flg2 = 0
                            msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "User", "Added Record")
                        ElseIf DBchange_change = 1 And prv_code <> TB_code.Text Then
                            msg_flg2 = 0
                            ' Example: prv_code "1234" with box code "5678" logs "Changed Code
                            ' 1234" against the new code.
                            msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "User", "Changed Code " & prv_code)
                        ElseIf DBchange_change = 1 Then
                            msg_flg2 = 0
                            msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "User", "Changed Record")
                        ElseIf DBchange_delete = 1 Then
                            msg_flg2 = 0
                            ' A delete is logged with the prv_ values stored by the previous save,
                            ' not with the box values.
                            msglog("", "", "", prv_unit, prv_Name, prv_code, "User", "Deleted Record")


                        End If

                    Else ' old UMAX max reached

                        ' Other types cap the add button at 2,285 rows and log nothing here.
                        If KeypadDataSet.codes.Count < 2285 And dont_del_units = False Then
                            BindingNavigatorAddNewItem.Enabled = True
                        End If


                    End If



                    ' On-Site saves log the same events and also queue change rows. An add queues
                    ' "1"; a code change queues "0" for the old code, then "1" for the new; a
                    ' same-code change queues "2"; a delete queues "0".
                    If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                        'change records & KP till im

                        If DBchange_add = 1 Then
                            msg_flg2 = 0
                            msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "User", "Added Record")

                            Dim newRow As DataRow = KeypadDataSet.changes.NewRow
                            newRow("changecode") = "1"
                            newRow("unit") = unit_TB.Text
                            newRow("code") = TB_code.Text
                            ' With the custom message box checked, the queued name is " Please See
                            ' Manager " with its surrounding spaces, while the codes table keeps
                            ' TB_name's text.
                            If Custom_msg_chkbox.Checked = True Then
                                newRow("name") = " Please See Manager "
                            Else
                                newRow("name") = TB_name.Text
                            End If
                            newRow("status") = CB_status.Text
                            newRow("tz") = TZ_box.Text
                            newRow("AccessZone") = AZ_Box.Text
                            newRow("expire") = TB_expire.Text
                            newRow("start") = TB_Start.Text
                            newRow("maxcnt") = "999"
                            newRow("VIP") = CB_Vip.Checked
                            newRow("currentcnt") = "1"
                            KeypadDataSet.changes.AddchangesRow(newRow)

                        ElseIf DBchange_change = 1 Then
                            If prv_code <> TB_code.Text Then
                                msg_flg2 = 0
                                msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "User", "Changed Code " & prv_code)

                                ' temp tz  ***********************************************************

                                If KeypadDataSet.TempTZ.Count <> 0 Then

                                    ' Only the first temp TZ row holding the old code is deleted.
                                    ' Exit For is needed because Fill reloads the table while the
                                    ' loop bound was fixed from the earlier count.
                                    For ii As Integer = 0 To KeypadDataSet.TempTZ.Count - 1
                                        If KeypadDataSet.TempTZ.Rows(ii).Item("code") = prv_code Then
                                            KeypadDataSet.TempTZ(ii).Delete()
                                            TempTZBindingSource.EndEdit()
                                            TempTZTableAdapter.Update(KeypadDataSet.TempTZ)
                                            TempTZTableAdapter.Fill(KeypadDataSet.TempTZ)
                                            msg_flg2 = 0
                                            msglog("", "", "", unit_TB.Text, TB_name.Text, prv_code, "GarnoNor", "  Temp TZ Deleted  ")
                                            Exit For
                                        End If

                                    Next

                                End If

                                ' ********************************************************************************

                                Dim newRow As DataRow = KeypadDataSet.changes.NewRow
                                ' The removal row carries prv_code, the code before this edit, and
                                ' the box values for everything else.
                                newRow("changecode") = "0"
                                newRow("unit") = unit_TB.Text
                                newRow("code") = prv_code
                                newRow("name") = TB_name.Text
                                newRow("status") = CB_status.Text
                                newRow("tz") = TZ_box.Text
                                newRow("AccessZone") = AZ_Box.Text
                                newRow("expire") = TB_expire.Text
                                newRow("start") = TB_Start.Text
                                newRow("maxcnt") = "999"
                                newRow("VIP") = CB_Vip.Checked
                                newRow("currentcnt") = "1"
                                KeypadDataSet.changes.AddchangesRow(newRow)

                                ' The removal row is written to the database before the addition
                                ' row is created, so it is stored first. The addition row is
                                ' stored by the flush at the end of this branch.
                                ChangesBindingSource.EndEdit()
                                ChangesTableAdapter.Update(KeypadDataSet.changes)
                                ChangesTableAdapter.Fill(KeypadDataSet.changes)

                                Dim newRow5 As DataRow = KeypadDataSet.changes.NewRow
                                newRow5("changecode") = "1"
                                newRow5("unit") = unit_TB.Text
                                newRow5("code") = TB_code.Text
                                If Custom_msg_chkbox.Checked = True Then
                                    newRow5("name") = " Please See Manager "
                                Else
                                    newRow5("name") = TB_name.Text
                                End If
                                newRow5("status") = CB_status.Text
                                newRow5("tz") = TZ_box.Text
                                newRow5("AccessZone") = AZ_Box.Text
                                newRow5("expire") = TB_expire.Text
                                newRow5("start") = TB_Start.Text
                                newRow5("maxcnt") = "999"
                                newRow5("VIP") = CB_Vip.Checked
                                newRow5("currentcnt") = "1"
                                KeypadDataSet.changes.AddchangesRow(newRow5)

                            Else
                                msg_flg2 = 0
                                msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "User", "Changed Record")

                                ' temp tz  ***********************************************************

                                If KeypadDataSet.TempTZ.Count <> 0 Then

                                    ' This is the same temp TZ clean-up as for a code change,
                                    ' keyed on prv_code, which equals the box code in this branch.
                                    For ii As Integer = 0 To KeypadDataSet.TempTZ.Count - 1
                                        If KeypadDataSet.TempTZ.Rows(ii).Item("code") = prv_code Then
                                            KeypadDataSet.TempTZ(ii).Delete()
                                            TempTZBindingSource.EndEdit()
                                            TempTZTableAdapter.Update(KeypadDataSet.TempTZ)
                                            TempTZTableAdapter.Fill(KeypadDataSet.TempTZ)
                                            msg_flg2 = 0
                                            msglog("", "", "", unit_TB.Text, TB_name.Text, prv_code, "GarnoNor", "  Temp TZ Deleted  ")
                                            Exit For
                                        End If

                                    Next

                                End If

                                ' ********************************************************************************

                                Dim newRow5 As DataRow = KeypadDataSet.changes.NewRow
                                ' The code is unchanged, so a single in-place changecode "2" row
                                ' is queued.
                                newRow5("changecode") = "2"
                                newRow5("unit") = unit_TB.Text
                                newRow5("code") = TB_code.Text
                                If Custom_msg_chkbox.Checked = True Then
                                    newRow5("name") = " Please See Manager "
                                Else
                                    newRow5("name") = TB_name.Text
                                End If
                                newRow5("status") = CB_status.Text
                                newRow5("tz") = TZ_box.Text
                                newRow5("AccessZone") = AZ_Box.Text
                                newRow5("expire") = TB_expire.Text
                                newRow5("start") = TB_Start.Text
                                newRow5("maxcnt") = "999"
                                newRow5("VIP") = CB_Vip.Checked
                                newRow5("currentcnt") = "1"
                                KeypadDataSet.changes.AddchangesRow(newRow5)

                            End If

                        ElseIf DBchange_delete = 1 Then
                            ' The delete is logged from the prv_ values.
                            msg_flg2 = 0
                            msglog("", "", "", prv_unit, prv_Name, prv_code, "User", "Deleted Record")

                            ' temp tz  ***********************************************************

                            If KeypadDataSet.TempTZ.Count <> 0 Then

                                For ii As Integer = 0 To KeypadDataSet.TempTZ.Count - 1
                                    If KeypadDataSet.TempTZ.Rows(ii).Item("code") = prv_code Then
                                        KeypadDataSet.TempTZ(ii).Delete()
                                        TempTZBindingSource.EndEdit()
                                        TempTZTableAdapter.Update(KeypadDataSet.TempTZ)
                                        TempTZTableAdapter.Fill(KeypadDataSet.TempTZ)
                                        msg_flg2 = 0
                                        msglog("", "", "", unit_TB.Text, TB_name.Text, prv_code, "GarnoNor", "  Temp TZ Deleted  ")
                                        Exit For
                                    End If

                                Next

                            End If

                            ' ********************************************************************************

                            Dim newRow5 As DataRow = KeypadDataSet.changes.NewRow
                            ' The removal row is built from the _Text fields rather than from the
                            ' form controls; only VIP is read from the checkbox.
                            newRow5("changecode") = "0"
                            newRow5("unit") = unit_TB_Text
                            newRow5("code") = TB_code_Text
                            newRow5("name") = TB_name_Text
                            newRow5("status") = CB_status_Text
                            newRow5("tz") = ComboBox7_Text
                            newRow5("AccessZone") = AccessZoneComboBox_Text
                            newRow5("expire") = TB_expire_Text
                            newRow5("start") = TB_Start_Text
                            newRow5("maxcnt") = "999"
                            newRow5("VIP") = CB_Vip.Checked
                            newRow5("currentcnt") = "1"
                            KeypadDataSet.changes.AddchangesRow(newRow5)

                        End If

                        ' Whatever branch ran, the queue is committed, stored and reloaded here.
                        ' When no flag was set, nothing was queued and this only reloads the
                        ' table.
                        ChangesBindingSource.EndEdit()
                        ChangesTableAdapter.Update(KeypadDataSet.changes)
                        ChangesTableAdapter.Fill(KeypadDataSet.changes)

                    End If


                End If

            End If


            ' Every green marker is cleared, so the next edit starts with no fields marked for
            ' copying.
            Label19.BackColor = SystemColors.Control
            Label1.BackColor = SystemColors.Control
            Label5.BackColor = SystemColors.Control
            Label2.BackColor = SystemColors.Control
            AccessZoneLabel.BackColor = SystemColors.Control
            CB_Vip.BackColor = SystemColors.Control
            L_start.BackColor = SystemColors.Control
            L_expo.BackColor = SystemColors.Control

            ' delete_flg is cleared here so the next save runs code validation again.
            delete_flg = False

            ' The codes table is written here for every path, after the changes queue, so the grid
            ' edits from any branch are stored together. ValidateChildren first writes the boxes'
            ' values to the record, as .NET's EndEdit does and Mono's does not.
            Me.ValidateChildren()
            ' The codes table is committed, written and reloaded; Fill replaces its rows with what
            ' the database now holds.
            Codes_BS.EndEdit()

            CodesTableAdapter.Update(KeypadDataSet.codes)
            CodesTableAdapter.Fill(KeypadDataSet.codes)


            'Remove blank record used to get around update issue.
            If no_code_records = True Then

                ' The flag is cleared before the delete, so the blank row is removed only once.
                ' Rows(0) is the first row after the reload above.
                no_code_records = False
                KeypadDataSet.codes.Rows(0).Delete()
                Codes_BS.EndEdit()
                CodesTableAdapter.Update(KeypadDataSet.codes)
                CodesTableAdapter.Fill(KeypadDataSet.codes)


            End If

            ' The saved values become the baseline that the next save compares against for
            ' code-change and delete logging.
            prv_code = TB_code.Text
            prv_Name = TB_name.Text
            prv_unit = unit_TB.Text
            temp_LB.Items.Clear()

            ' The temp list is rebuilt from rows whose unit is exactly TEMP. Val turns each code
            ' into a number, so "0420" shows as 420 and a non-numeric code shows as 0.
            Dim Rows2() As DataRow = KeypadDataSet.codes.Select("unit = 'TEMP'")
            If Rows2.Length >= 1 Then
                Dim Codes_Table2 As DataTable = Rows2.CopyToDataTable
                For iii As Integer = 0 To Codes_Table2.Rows.Count - 1
                    temp_LB.Items.Add(Val(Codes_Table2.Rows(iii).Item("code")))
                Next
            End If

            ' The timers are restarted here inside the Try and again at the end.
            minut_timer.Enabled = True
            hour_timer.Enabled = True

        Catch ex As Exception
            ' Any exception lands here and its message is shown. The steps below still run, so the
            ' buttons are restored even after a failed update.
            MsgBox("Error Updating Data. " & ex.Message)
        End Try



        ' The change flags are cleared for every outcome that reaches this point, including caught
        ' errors, so a later save does not repeat an old add, change or delete.
        DBchange_add = 0
        DBchange_change = 0
        DBchange_delete = 0

        ' The grid, panel and buttons return to their browsing state.
        SaveToolStripButton.Enabled = False
        search_btn.Enabled = True
        event_search_btn.Enabled = True
        usb_update_btn.Enabled = True
        accounts_btn.Enabled = True
        Undo_Btn.Enabled = False
        Edit_Mode.Visible = False
        dup_mode.Visible = False
        ME_mode.Visible = False
        del_mode.Visible = False
        Add_mode.Visible = False
        temp_LB.Enabled = True
        codesDG.Enabled = True

        Panel1.Enabled = True

        ' restore buttons.

        If KeypadDataSet.codes.Count = 0 Then

            ' With no records there is nothing to browse or delete, so the record panel and the
            ' delete button are disabled. Otherwise both return, with delete only when units may
            ' be deleted.
            Panel3.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False

        Else

            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                tempTZ_btn.Enabled = True
            End If

            Panel3.Enabled = True
            If dont_del_units = False Then
                BindingNavigatorDeleteItem.Enabled = True
            End If

        End If

        ' This enables Add whenever units may be deleted, without any row-count test.
        If dont_del_units = False Then
            BindingNavigatorAddNewItem.Enabled = True
        End If
        Codes_BN2.Enabled = True
        ' The grid is sorted by unit again so it shows unit order after the reload.
        codesDG.Sort(codesDG.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        codesDG.Focus()
        ' Until these are set again, the apply-to-all question can appear only for a record whose
        ' name and code are both empty.
        name_save = ""
        code_save = ""

        If sitelink = 1 Then

            ' With sitelink 1, the record panel and navigator stay disabled, overriding the
            ' restore above.
            Panel3.Enabled = False
            Codes_BN.Enabled = False

        End If

        Dim Count As UInt64
        ' The count runs to 100,000,000 on the UI thread, which holds the form for that time
        ' before the test group and polling resume.
        For Count = 1 To 100000000 ' Short delay
        Next Count

        ' The test code group is shown only for On-Site; the duplicate path hid it and returned
        ' before reaching this point.
        If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
            test_code_grp.Visible = True
        End If

        MultiEdit.Enabled = True
        minut_timer.Enabled = True
        hour_timer.Enabled = True
        ' poll_toggle_flg is set last, after the timers, whether the save completed or failed.
        poll_toggle_flg = True

    End Sub

#End Region


End Class
