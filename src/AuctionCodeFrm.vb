''' <summary>
''' Edits keypad visitor codes held in a codes table, switching the form between a view/edit mode on
''' bound controls and an add mode on a parallel set of controls whose names end in _n. Adds,
''' updates and deletes are saved through this form's own table adapters and also through Form1's
''' adapters and data set, after which both copies of the codes table are refilled so they agree.
''' When the settings row's SysType is "On-Site", each change also queues rows in a changes table
''' with a changecode of "0", "1" or "2". the_prv_code and prv_name hold the selected row's values
''' before editing, so an update can tell a changed code or name from an unchanged one.
''' </summary>
Public Class AuctionCodeFrm
    ''' <summary>
    ''' Code of the selected record before the user edits it; set by Load, CellClick,
    ''' PositionChanged and after a successful update, and used to tell a changed code from a
    ''' matching code in the duplicate check.
    ''' </summary>
    Dim the_prv_code As String
    Dim auction_expo As String
    ''' <summary>
    ''' Name of the selected record before editing, stored with any " MM/dd" suffix already applied;
    ''' the update handler compares it with Name_tb to decide which change rows to write.
    ''' </summary>
    Dim prv_name As String

    ''' <summary>
    ''' One shared cryptographic generator feeds every random code on the form, in place of the VB
    ''' Rnd function.
    ''' </summary>
    Private Shared ReadOnly code_rng As System.Security.Cryptography.RandomNumberGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()

    ''' <summary>
    ''' Returns a Single in [0, 1): 32 random bits are shifted right by 8, leaving 24 bits (0 to
    ''' 16777215), which are divided by 2^24. Twenty-four bits fit the Single mantissa exactly, and
    ''' the largest result, 16777215/16777216, is below 1, so Int(n * SecureRnd()) stays in the
    ''' range 0 to n-1 for the digit counts used below.
    ''' </summary>
    Private Shared Function SecureRnd() As Single
        Dim bytes(3) As Byte
        code_rng.GetBytes(bytes)
        Return CSng((BitConverter.ToUInt32(bytes, 0) >> 8) / 16777216.0)
    End Function

    ''' <summary>
    ''' Loads zones, time zones, codes and settings before anything reads them; every later handler
    ''' assumes Settings has a row 0.
    ''' </summary>
    Private Sub AuctionCodeFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.KPZonesTableAdapter.Fill(Me.KP_BoardsDataSet.KPZones)
            Me.TimezonesTableAdapter.Fill(Me.TZ_DataSet.timezones)
            Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
            Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)

            ' A non-empty Code_tb means the binding already shows a record, so its code becomes
            ' the baseline for the duplicate check in update_record_btn_Click.
            If Not Code_tb.Text = "" Then

                the_prv_code = Code_tb.Text

            End If

            start_DateTimePicker_n.Value = Today
            ExpoDateTimePicker_n.Value = Today

            ' With no current record the edit group is disabled, so update and delete cannot run
            ' on empty fields.
            If Code_tb.Text = "" Then GroupBox.Enabled = False


        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        ' Sits outside the Try, so an empty Settings table raises here instead of being shown in
        ' the message box.
        auction_expo = Format(GarnoNorSettingsDataSet.Settings.Rows(0).Item(7), "MM/dd/yy")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles done_btn.Click
        ' Close followed by Dispose releases the form's controls and adapters at once rather than
        ' waiting for collection.
        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Enters add mode: every button that could act on the bound record is disabled, the bound
    ''' inputs are hidden and blank _n inputs shown in their place, and the grid is locked so the
    ''' selection cannot move while a new code is typed. save_add_record_btn_Click or
    ''' cancel_btn_Click restore the normal layout.
    ''' </summary>
    Private Sub newcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles add_record_btn.Click
        Try

            add_record_btn.Enabled = False
            update_record_btn.Enabled = False
            random.Visible = False
            Delete.Enabled = False
            done_btn.Enabled = False

            start_DateTimePicker.Visible = False
            ExpoDateTimePicker.Visible = False
            start_DateTimePicker_n.Visible = True
            start_DateTimePicker_n.Value = Today
            ExpoDateTimePicker_n.Visible = True
            ExpoDateTimePicker_n.Value = Today
            Name_tb.Visible = False
            Code_tb.Visible = False
            TZnameComboBox.Visible = False
            ZonenameComboBox.Visible = False
            CodesDataGridView.Enabled = False

            Name_tb_n.Visible = True
            Code_tb_n.Visible = True
            TZnameComboBox_n.Visible = True
            ZonenameComboBox_n.Visible = True

            save_add_record_btn.Visible = True
            random_n.Visible = True
            cancel_btn.Visible = True

            Name_tb_n.Text = ""
            Code_tb_n.Text = ""
            ' Index 0 preselects the first time zone and access zone so a new code never leaves
            ' either list blank unless the user clears it.
            TZnameComboBox_n.SelectedIndex = 0
            ZonenameComboBox_n.SelectedIndex = 0

            GroupBox.Enabled = True

            ' Tables are reloaded so the lists and the codes used by the duplicate checks reflect
            ' anything saved from elsewhere since the form opened.
            Me.KPZonesTableAdapter.Fill(Me.KP_BoardsDataSet.KPZones)
            Me.TimezonesTableAdapter.Fill(Me.TZ_DataSet.timezones)
            Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
            Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)
        Catch ex As System.Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes the code shown in Code_tb from Form1's copy of the codes table, saves through
    ''' Form1's adapter, and refills both forms' copies. The search stops at the first match; if no
    ''' row matches, nothing is deleted, but the update and refill still run.
    ''' </summary>
    Private Sub Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete.Click
        Try
            Dim prv_code As String = Code_tb.Text
            Dim prv_name As String = Name_tb.Text
            For Index As Integer = 0 To Form1.KeypadDataSet.codes.Count - 1
                ' The cell is an Object compared with a String through late binding, so the match
                ' is on text value.
                If Form1.KeypadDataSet.codes.Rows(Index).Item("code") = prv_code Then
                    ' On an On-Site system the removed code is first queued as a changes row with
                    ' changecode "0", the same value the update handler uses for a replaced old
                    ' code; this row is saved right away, before the codes row itself is deleted.
                    If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                        Dim changesrow As DataRow = Form1.KeypadDataSet.changes.NewRow()
                        Dim unit As String = Form1.KeypadDataSet.codes.Rows(Index).Item("unit")
                        Dim code As String = Form1.KeypadDataSet.codes.Rows(Index).Item("code")
                        changesrow("changecode") = "0"
                        changesrow("unit") = unit
                        changesrow("code") = code
                        changesrow("name") = Form1.KeypadDataSet.codes.Rows(Index).Item("name")
                        changesrow("status") = Form1.KeypadDataSet.codes.Rows(Index).Item("status")
                        changesrow("tz") = Form1.KeypadDataSet.codes.Rows(Index).Item("tz")
                        changesrow("AccessZone") = Form1.KeypadDataSet.codes.Rows(Index).Item("accesszone")
                        changesrow("expire") = Form1.KeypadDataSet.codes.Rows(Index).Item("expire")
                        changesrow("start") = Form1.KeypadDataSet.codes.Rows(Index).Item("start")
                        changesrow("maxcnt") = "999"
                        changesrow("VIP") = Form1.KeypadDataSet.codes.Rows(Index).Item("vip")
                        changesrow("currentcnt") = "1"
                        Form1.KeypadDataSet.changes.AddchangesRow(changesrow)
                        Form1.ChangesBindingSource.EndEdit()
                        Form1.ChangesTableAdapter.Update(Form1.KeypadDataSet.changes)
                        Form1.ChangesTableAdapter.Fill(Form1.KeypadDataSet.changes)
                    End If
                    ' Delete only marks the row; the Update call after the loop sends the deletion
                    ' to the database, and the Exit For keeps the loop from reading indexes past
                    ' the deleted row.
                    Form1.KeypadDataSet.codes(Index).Delete()
                    ' msg_flg2 is reset before each msglog call in this form, as in the add and
                    ' update handlers.
                    msg_flg2 = 0
                    Form1.msglog("", "", "", "VISIT", prv_name, prv_code, "User", "Visitor Code Deleted")
                    Exit For
                End If
            Next
            Codes_BS.EndEdit()
            Form1.CodesTableAdapter.Update(Form1.KeypadDataSet.codes)
            Form1.CodesTableAdapter.Fill(Form1.KeypadDataSet.codes)
            ' This form's own copy is refilled too, since the row was deleted in Form1's copy and
            ' not here.
            Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)

            ' After the refill the binding may have no current row; the group is then disabled so
            ' the empty fields cannot be saved or deleted.
            If Code_tb.Text = "" Then
                GroupBox.Enabled = False
                Exit Sub
            End If
        Catch ex As System.Exception
            MsgBox("Visitor Code Error. " + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a random code of the length set by the RandomDigitCount setting into Code_tb and
    ''' draws again until no row in the codes table already has it. Each case adds 10^(d-1) to a
    ''' value in 0 to 9*10^(d-1)-1, so the result has exactly d digits; for 4 digits, Int(9000 * r)
    ''' gives 0 to 8999 and adding 1000 gives 1000 to 9999.
    ''' </summary>
    Private Sub ADD_Act_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles random.Click
        Dim FourDigit As Integer
        Dim FiveDigit As Integer
        Dim SixDigit As Integer
        Dim SevenDigit As Integer
        Dim EightDigit As Integer
        Dim NineDigit As Integer
        Dim TenDigit As String
        Dim TenDigit_S As Integer
        Dim TenDigit_T As Integer
        Dim dr() As DataRow
        Dim ds As DataTable
AGAIN:
        Select Case GarnoNorSettingsDataSet.Settings.Rows(0).Item("RandomDigitCount")
            Case 4
                FourDigit = CInt(Int(9000 * SecureRnd())) + 1000
                Code_tb.Text = FourDigit.ToString
            Case 5
                FiveDigit = CInt(Int(90000 * SecureRnd())) + 10000
                Code_tb.Text = FiveDigit.ToString
            Case 6
                SixDigit = CInt(Int(900000 * SecureRnd())) + 100000
                Code_tb.Text = SixDigit.ToString
            Case 7
                SevenDigit = CInt(Int(9000000 * SecureRnd())) + 1000000
                Code_tb.Text = SevenDigit.ToString
            Case 8
                EightDigit = CInt(Int(90000000 * SecureRnd())) + 10000000
                Code_tb.Text = EightDigit.ToString
            Case 9
                NineDigit = CInt(Int(900000000 * SecureRnd())) + 100000000
                Code_tb.Text = NineDigit.ToString
            ' Ten digits are built from two five-digit halves of 10000 to 99999 each, joined as
            ' text: 12345 and 67890 give "1234567890". Neither half has a leading zero, so the
            ' first and sixth digits are never 0.
            Case 10
                TenDigit_S = CInt(Int(90000 * SecureRnd())) + 10000
                TenDigit_T = CInt(Int(90000 * SecureRnd())) + 10000
                TenDigit = TenDigit_S.ToString + TenDigit_T.ToString
                Code_tb.Text = TenDigit
            ' Any setting other than 4 to 10 falls back to six digits.
            Case Else
                SixDigit = CInt(Int(900000 * SecureRnd())) + 100000
                Code_tb.Text = SixDigit.ToString
        End Select
        ' The rows are copied into a separate table, and the candidate is compared with each
        ' copied code; a match jumps back to AGAIN for a fresh draw, so the loop only ends on an
        ' unused code.
        dr = KeypadDataSet.codes.Select()
        If dr.Length >= 1 Then
            ds = dr.CopyToDataTable
            For Index As Integer = 0 To KeypadDataSet.codes.Rows.Count - 1
                If Code_tb.Text = ds.Rows(Index).Item("code") Then
                    GoTo AGAIN
                End If
            Next
        End If
    End Sub

    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves add mode without saving: CancelEdit discards any pending edit on the bound source,
    ''' the _n inputs are cleared and hidden, and the bound controls, buttons and grid come back as
    ''' they were before newcode_Click.
    ''' </summary>
    Private Sub cancel_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_btn.Click
        Codes_BS.CancelEdit()
        Name_tb_n.Text = ""
        Code_tb_n.Text = ""
        TZnameComboBox_n.Text = ""
        ZonenameComboBox_n.Text = ""

        add_record_btn.Enabled = True
        update_record_btn.Enabled = True
        random.Visible = True
        Delete.Enabled = True
        done_btn.Enabled = True

        start_DateTimePicker.Visible = True
        ExpoDateTimePicker.Visible = True
        start_DateTimePicker_n.Visible = False
        ExpoDateTimePicker_n.Visible = False
        Name_tb.Visible = True
        Code_tb.Visible = True
        TZnameComboBox.Visible = True
        ZonenameComboBox.Visible = True
        CodesDataGridView.Enabled = True

        Name_tb_n.Visible = False
        Code_tb_n.Visible = False
        TZnameComboBox_n.Visible = False
        ZonenameComboBox_n.Visible = False
        save_add_record_btn.Visible = False
        random_n.Visible = False
        cancel_btn.Visible = False
        ' With no current record the group stays disabled, as after Load.
        If Code_tb.Text = "" Then GroupBox.Enabled = False
    End Sub

    ''' <summary>
    ''' The same generator as the random button's handler, but it writes to Code_tb_n so a fresh
    ''' code can be drawn while a new record is being added.
    ''' </summary>
    Private Sub random_n_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles random_n.Click
        Dim FourDigit As Integer
        Dim FiveDigit As Integer
        Dim SixDigit As Integer
        Dim SevenDigit As Integer
        Dim EightDigit As Integer
        Dim NineDigit As Integer
        Dim TenDigit As String
        Dim TenDigit_S As Integer
        Dim TenDigit_T As Integer
        Dim dr() As DataRow
        Dim ds As DataTable
AGAIN:
        Select Case GarnoNorSettingsDataSet.Settings.Rows(0).Item("RandomDigitCount")
            Case 4
                FourDigit = CInt(Int(9000 * SecureRnd())) + 1000
                Code_tb_n.Text = FourDigit.ToString
            Case 5
                FiveDigit = CInt(Int(90000 * SecureRnd())) + 10000
                Code_tb_n.Text = FiveDigit.ToString
            Case 6
                SixDigit = CInt(Int(900000 * SecureRnd())) + 100000
                Code_tb_n.Text = SixDigit.ToString
            Case 7
                SevenDigit = CInt(Int(9000000 * SecureRnd())) + 1000000
                Code_tb_n.Text = SevenDigit.ToString
            Case 8
                EightDigit = CInt(Int(90000000 * SecureRnd())) + 10000000
                Code_tb_n.Text = EightDigit.ToString
            Case 9
                NineDigit = CInt(Int(900000000 * SecureRnd())) + 100000000
                Code_tb_n.Text = NineDigit.ToString
            Case 10
                TenDigit_S = CInt(Int(90000 * SecureRnd())) + 10000
                TenDigit_T = CInt(Int(90000 * SecureRnd())) + 10000
                TenDigit = TenDigit_S.ToString + TenDigit_T.ToString
                Code_tb_n.Text = TenDigit
            Case Else
                SixDigit = CInt(Int(900000 * SecureRnd())) + 100000
                Code_tb_n.Text = SixDigit.ToString
        End Select
        dr = KeypadDataSet.codes.Select()
        If dr.Length >= 1 Then
            ds = dr.CopyToDataTable
            For Index As Integer = 0 To KeypadDataSet.codes.Rows.Count - 1
                If Code_tb_n.Text = ds.Rows(Index).Item("code") Then
                    GoTo AGAIN
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Saves edits to the selected code. It checks for blanks, rejects a code that already exists
    ''' unless it equals the record's own original code, and on On-Site systems queues change rows,
    ''' then saves codes through this form's adapter, logs the update, and refills this form's and
    ''' Form1's copies. Finally it resets the_prv_code and prv_name so the next update compares
    ''' against what was just saved.
    ''' </summary>
    Private Sub update_record_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles update_record_btn.Click
        Try
            Dim changettype As String
            Dim changezone As String
            Dim changezonee As String
            Dim changeexpiree As Date
            Dim changestart As Date

            ' Or evaluates both sides, which is harmless here since both are plain text
            ' comparisons.
            If Code_tb.Text = "" Or Name_tb.Text = "" Then
                MsgBox("Missing Infomation")
                Exit Sub
            End If

            For Index As Integer = 0 To Form1.KeypadDataSet.codes.Rows.Count - 1
                If Code_tb.Text = Form1.KeypadDataSet.codes.Rows(Index).Item("code") Then
                    ' A matching code is a duplicate only if it differs from the record's original
                    ' code; re-saving a record with its own unchanged code passes.
                    If Not Code_tb.Text = the_prv_code Then
                        MsgBox("Duplicate Code " + Code_tb.Text)
                        Exit Sub
                    End If
                End If
            Next
            changettype = "Auto Expire"
            changezone = TZnameComboBox.Text
            changezonee = ZonenameComboBox.Text
            changeexpiree = ExpoDateTimePicker.Value
            changestart = start_DateTimePicker.Value
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                Dim iValue As String
                Dim cvalue As Double
                Dim id As Integer
                ' Restores leading zeros that Val strips, so iValue ends up the same length as the
                ' typed code: for "00123", id is 5, Val gives 123, "123" has length 3, and the
                ' difference 2 selects "00" & "123" = "00123". Of the two branches below, only the
                ' unchanged-record branch writes iValue; the other writes the code text as typed.
                id = Len(Code_tb.Text)
                iValue = Code_tb.Text
                cvalue = Val(iValue)
                iValue = cvalue.ToString
                Select Case id - Len(iValue)
                    Case 10
                        iValue = "0000000000"
                    Case 9
                        iValue = "000000000" & iValue
                    Case 8
                        iValue = "00000000" & iValue
                    Case 7
                        iValue = "0000000" & iValue
                    Case 6
                        iValue = "000000" & iValue
                    Case 5
                        iValue = "00000" & iValue
                    Case 4
                        iValue = "0000" & iValue
                    Case 3
                        iValue = "000" & iValue
                    Case 2
                        iValue = "00" & iValue
                    Case 1
                        iValue = "0" & iValue
                    Case 0
                        iValue = iValue
                    Case Else
                        iValue = iValue
                End Select
                ' A new code or name is sent as two changes rows: changecode "0" carrying the old
                ' code, saved at once, then changecode "1" carrying the new code and name, saved
                ' after the codes table is updated below.
                If the_prv_code <> Code_tb.Text Or prv_name <> Name_tb.Text Then
                    Dim changesrow As DataRow
                    changesrow = KeypadDataSet.changes.NewRow()
                    changesrow("changecode") = "0"
                    changesrow("unit") = "VISIT"
                    changesrow("code") = the_prv_code
                    ' An expiry already on the name is taken off, then the name is cut to 14
                    ' characters and given the expiry as " MM/dd". For example, "Unit 12" or
                    ' "Unit 12 03/01" expiring April 26 becomes "Unit 12 04/26".
                    If Name_tb.Text Like "* ##/##" Then Name_tb.Text = Strings.Left(Name_tb.Text, Len(Name_tb.Text) - 6)
                    Name_tb.Text = Strings.Left(Name_tb.Text, 14)
                    Name_tb.Text = Name_tb.Text & " " & Format(changeexpiree, "MM/dd")
                    changesrow("name") = Name_tb.Text
                    changesrow("status") = changettype
                    changesrow("tz") = changezone
                    changesrow("AccessZone") = changezonee
                    changesrow("expire") = Format(changeexpiree, "MM/dd/yy")
                    changesrow("start") = Format(changestart, "MM/dd/yy")
                    changesrow("maxcnt") = "999"
                    changesrow("VIP") = False
                    changesrow("currentcnt") = "1"
                    KeypadDataSet.changes.AddchangesRow(changesrow)
                    Form1.ChangesBindingSource.EndEdit()
                    Form1.ChangesTableAdapter.Update(KeypadDataSet.changes)
                    Form1.ChangesTableAdapter.Fill(KeypadDataSet.changes)

                    Dim changesrow2 As DataRow
                    changesrow2 = KeypadDataSet.changes.NewRow()
                    changesrow2("changecode") = "1"
                    changesrow2("unit") = "VISIT"
                    changesrow2("code") = Code_tb.Text
                    changesrow2("name") = Name_tb.Text
                    changesrow2("status") = changettype
                    changesrow2("tz") = changezone
                    changesrow2("AccessZone") = changezonee
                    changesrow2("expire") = Format(changeexpiree, "MM/dd/yy")
                    changesrow2("start") = Format(changestart, "MM/dd/yy")
                    changesrow2("maxcnt") = "999"
                    changesrow2("VIP") = False
                    changesrow2("currentcnt") = "1"
                    KeypadDataSet.changes.AddchangesRow(changesrow2)
                Else
                    Dim changesrow As DataRow
                    changesrow = KeypadDataSet.changes.NewRow()
                    changesrow("changecode") = "2"
                    changesrow("unit") = "VISIT"
                    changesrow("code") = iValue
                    ' Trims the old suffix and re-appends the expiry, as in the branch above, so
                    ' repeated updates keep one date suffix instead of stacking them.
                    If Name_tb.Text Like "* ##/##" Then Name_tb.Text = Strings.Left(Name_tb.Text, Len(Name_tb.Text) - 6)
                    Name_tb.Text = Strings.Left(Name_tb.Text, 14)
                    Name_tb.Text = Name_tb.Text & " " & Format(changeexpiree, "MM/dd")
                    changesrow("name") = Name_tb.Text
                    changesrow("status") = changettype
                    changesrow("tz") = changezone
                    changesrow("AccessZone") = changezonee
                    changesrow("expire") = Format(changeexpiree, "MM/dd/yy")
                    changesrow("start") = Format(changestart, "MM/dd/yy")
                    changesrow("maxcnt") = "999"
                    changesrow("VIP") = False
                    changesrow("currentcnt") = "1"
                    KeypadDataSet.changes.AddchangesRow(changesrow)
                End If
            End If
            ' EndEdit commits the bound controls into the current codes row before this form's
            ' adapter writes it.
            Codes_BS.EndEdit()
            Me.CodesTableAdapter.Update(Me.KeypadDataSet.codes)
            msg_flg2 = 0
            Form1.msglog("", "", "", "VISIT", Name_tb.Text, Code_tb.Text, "User", "Visitor Code Updated")
            ' This form's copy is written and refilled first; Form1's copy is then updated and
            ' refilled so both forms show the saved row.
            Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
            Form1.CodesTableAdapter.Update(Form1.KeypadDataSet.codes)
            Form1.CodesTableAdapter.Fill(Form1.KeypadDataSet.codes)
            ' The changes rows added above to this form's changes table are written through
            ' Form1's adapter; this also saves the changecode "1" or "2" row, which was only
            ' added, not saved, inside the branches.
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                Form1.ChangesBindingSource.EndEdit()
                Form1.ChangesTableAdapter.Update(KeypadDataSet.changes)
                Form1.ChangesTableAdapter.Fill(KeypadDataSet.changes)
                Form1.ChangesTableAdapter.Fill(Form1.KeypadDataSet.changes)
            End If
            ' The saved values become the new baseline for the duplicate check and the changed or
            ' unchanged test on the next update.
            the_prv_code = Code_tb.Text
            prv_name = Name_tb.Text

        Catch ex As System.Exception
            MsgBox("Visitor Code Error. " + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the record typed in add mode. After the blank and duplicate checks it restores the
    ''' normal layout, adds a codes row whose name carries the expiry as " MM/dd" (for example,
    ''' "Smith" expiring April 26 is stored as "Smith 04/26"), queues a changecode "1" row on
    ''' On-Site systems, saves, refills both forms' copies, logs, and clears the add fields.
    ''' </summary>
    Private Sub save_add_record_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_add_record_btn.Click

        Try
            Dim changettype As String
            Dim changezone As String
            Dim changezonee As String
            Dim changeexpiree As Date
            Dim changestart As Date

            If Code_tb_n.Text = "" Or Name_tb_n.Text = "" Then
                MsgBox("Missing Infomation")
                Exit Sub
            End If

            ' Every existing code in Form1's copy is a duplicate here; unlike an update, there is
            ' no original code to exempt.
            For Index As Integer = 0 To Form1.KeypadDataSet.codes.Rows.Count - 1
                If Code_tb_n.Text = Form1.KeypadDataSet.codes.Rows(Index).Item("code") Then
                    MsgBox("Duplicate Code " + Code_tb_n.Text)
                    Exit Sub
                End If
            Next
            ' The layout is restored only after both checks pass, so a rejected save leaves the
            ' user in add mode with their input intact.
            add_record_btn.Enabled = True
            update_record_btn.Enabled = True
            random.Visible = True
            Delete.Enabled = True
            done_btn.Enabled = True

            start_DateTimePicker.Visible = True
            ExpoDateTimePicker.Visible = True
            start_DateTimePicker_n.Visible = False
            ExpoDateTimePicker_n.Visible = False
            Name_tb.Visible = True
            Code_tb.Visible = True
            TZnameComboBox.Visible = True
            ZonenameComboBox.Visible = True
            CodesDataGridView.Enabled = True

            Name_tb_n.Visible = False
            Code_tb_n.Visible = False
            TZnameComboBox_n.Visible = False
            ZonenameComboBox_n.Visible = False

            save_add_record_btn.Visible = False
            random_n.Visible = False
            cancel_btn.Visible = False

            changettype = "Auto Expire"
            changezone = TZnameComboBox_n.Text
            changezonee = ZonenameComboBox_n.Text
            changeexpiree = ExpoDateTimePicker_n.Value
            changestart = start_DateTimePicker_n.Value

            ' Dates are stored as "MM/dd/yy" text, and maxcnt 999, currentcnt 1 and VIP False are
            ' fixed for every visitor code added here.
            Dim newcode As keypadDataSet.codesRow = KeypadDataSet.codes.NewRow()
            newcode.unit = "VISIT"
            newcode.code = Code_tb_n.Text
            newcode.name = Name_tb_n.Text & " " & Format(changeexpiree, "MM/dd")
            newcode.status = changettype
            newcode.TZ = changezone
            newcode.AccessZone = changezonee
            newcode.Expire = Format(changeexpiree, "MM/dd/yy")
            newcode.Start = Format(changestart, "MM/dd/yy")
            newcode.maxcnt = 999
            newcode.currentcnt = 1
            newcode.VIP = False
            KeypadDataSet.codes.Rows.Add(newcode)

            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                Dim iValue As String
                Dim cvalue As Double
                Dim id As Integer
                ' Same zero-padding as in update_record_btn_Click: the code's length before Val is
                ' compared with its length after, and the lost leading zeros are put back for the
                ' changes row.
                id = Len(Code_tb_n.Text)
                iValue = Code_tb_n.Text
                cvalue = Val(iValue)
                iValue = cvalue.ToString
                Select Case id - Len(iValue)
                    Case 10
                        iValue = "0000000000"
                    Case 9
                        iValue = "000000000" & iValue
                    Case 8
                        iValue = "00000000" & iValue
                    Case 7
                        iValue = "0000000" & iValue
                    Case 6
                        iValue = "000000" & iValue
                    Case 5
                        iValue = "00000" & iValue
                    Case 4
                        iValue = "0000" & iValue
                    Case 3
                        iValue = "000" & iValue
                    Case 2
                        iValue = "00" & iValue
                    Case 1
                        iValue = "0" & iValue
                    Case 0
                        iValue = iValue
                    Case Else
                        iValue = iValue
                End Select

                Dim changesrow As DataRow
                changesrow = KeypadDataSet.changes.NewRow()
                changesrow("changecode") = "1"
                changesrow("unit") = "VISIT"
                changesrow("code") = iValue
                changesrow("name") = Name_tb_n.Text & " " & Format(changeexpiree, "MM/dd")
                changesrow("status") = changettype
                changesrow("tz") = changezone
                changesrow("AccessZone") = changezonee
                changesrow("expire") = Format(changeexpiree, "MM/dd/yy")
                changesrow("start") = Format(changestart, "MM/dd/yy")
                changesrow("maxcnt") = "999"
                changesrow("VIP") = False
                changesrow("currentcnt") = "1"
                KeypadDataSet.changes.AddchangesRow(changesrow)
            End If

            Codes_BS.EndEdit()
            ' Only this form's adapter writes the new row; Form1's copy is then refilled so it
            ' reads the row back from the database.
            Me.CodesTableAdapter.Update(Me.KeypadDataSet.codes)
            Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
            Form1.CodesTableAdapter.Fill(Form1.KeypadDataSet.codes)
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                Form1.ChangesBindingSource.EndEdit()
                Form1.ChangesTableAdapter.Update(KeypadDataSet.changes)
                Form1.ChangesTableAdapter.Fill(KeypadDataSet.changes)
                Form1.ChangesTableAdapter.Fill(Form1.KeypadDataSet.changes)
            End If
            ' Control.Update makes Form1 repaint now, showing its refilled tables.
            Form1.Update()
            msg_flg2 = 0
            ' The logged name is rebuilt with the same " MM/dd" suffix stored on the row, since
            ' Name_tb_n still holds the undated name typed by the user.
            Form1.msglog("", "", "", "VISIT", Name_tb_n.Text & " " & Format(changeexpiree, "MM/dd"), Code_tb_n.Text, "User", "Visitor Code Added ")


            Name_tb_n.Text = ""
            Code_tb_n.Text = ""
            TZnameComboBox_n.Text = ""
            ZonenameComboBox_n.Text = ""

            ' Adding does not change the bound record; if none was selected, the group goes back
            ' to disabled.
            If Code_tb.Text = "" Then
                GroupBox.Enabled = False
            End If


        Catch ex As System.Exception
            MsgBox("Error Adding Visitor Code. " + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Lets only backspace (Chr 8) and the digits 0 to 9 (Chr 48 to 57) through; any other key is
    ''' replaced by Chr(0) and never reaches the text box, which keeps codes numeric for Val and the
    ''' padding step.
    ''' </summary>
    Private Sub Code_tb_n_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Code_tb_n.KeyPress
        If e.KeyChar <> Chr(8) Then
            If e.KeyChar < Chr(48) Or e.KeyChar > Chr(57) Then
                e.KeyChar = Chr(0)
            End If
        End If
    End Sub

    Private Sub Code_tb_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Code_tb.KeyPress
        If e.KeyChar <> Chr(8) Then
            If e.KeyChar < Chr(48) Or e.KeyChar > Chr(57) Then
                e.KeyChar = Chr(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' These KeyDown and KeyPress handlers set Handled on the zone lists and date pickers so
    ''' keystrokes are not processed and values come only from picking in the list or calendar,
    ''' never from free typing.
    ''' </summary>
    Private Sub TZnameComboBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TZnameComboBox.KeyDown
        e.Handled = True
    End Sub

    Private Sub TZnameComboBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TZnameComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub ZonenameComboBox_n_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZonenameComboBox_n.KeyDown
        e.Handled = True
    End Sub

    Private Sub ZonenameComboBox_n_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZonenameComboBox_n.KeyPress
        e.Handled = True
    End Sub

    Private Sub start_DateTimePicker_n_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles start_DateTimePicker_n.KeyDown
        e.Handled = True
    End Sub

    Private Sub start_DateTimePicker_n_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles start_DateTimePicker_n.KeyPress
        e.Handled = True
    End Sub

    Private Sub ExpoDateTimePicker_n_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ExpoDateTimePicker_n.KeyDown
        e.Handled = True
    End Sub

    Private Sub ExpoDateTimePicker_n_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ExpoDateTimePicker_n.KeyPress
        e.Handled = True
    End Sub

    Private Sub TZnameComboBox_n_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TZnameComboBox_n.KeyDown
        e.Handled = True
    End Sub

    Private Sub TZnameComboBox_n_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TZnameComboBox_n.KeyPress
        e.Handled = True
    End Sub

    Private Sub start_DateTimePicker_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles start_DateTimePicker.KeyPress
        e.Handled = True
    End Sub

    Private Sub start_DateTimePicker_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles start_DateTimePicker.KeyDown
        e.Handled = True
    End Sub

    Private Sub ExpoDateTimePicker_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ExpoDateTimePicker.KeyDown
        e.Handled = True
    End Sub

    Private Sub ExpoDateTimePicker_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ExpoDateTimePicker.KeyPress
        e.Handled = True
    End Sub

    Private Sub TZnameComboBox_n_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TZnameComboBox_n.SelectedIndexChanged

    End Sub

    Private Sub ZonenameComboBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZonenameComboBox.KeyDown
        e.Handled = True
    End Sub

    Private Sub ZonenameComboBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZonenameComboBox.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Reads the code's Original row version, which is the value last loaded or saved, even if the
    ''' user has already started editing the cell.
    ''' </summary>
    Private Sub CodesDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CodesDataGridView.CellClick
        If Not Code_tb.Text = "" Then
            the_prv_code = CType(Codes_BS.Current, DataRowView).Row("code", DataRowVersion.Original).ToString
        End If
    End Sub

    ''' <summary>
    ''' A move to another record refreshes both baselines from the bound text boxes; with no current
    ''' record they keep their old values.
    ''' </summary>
    Private Sub Codes_BS_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Codes_BS.PositionChanged
        If Not Code_tb.Text = "" Then
            the_prv_code = Code_tb.Text
            prv_name = Name_tb.Text
        End If
    End Sub
End Class
