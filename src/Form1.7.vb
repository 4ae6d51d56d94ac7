' Exports the keypad code table to removable drives from a single button handler. It locks the
' form, picks a USB drive, tidies and regenerates codes in the database, builds codes.RCS in the
' data folder, and copies that file with the board and holiday files to the drive. The database
' work comes first: TEMP and DELQ rows are purged, statuses may be advanced by date, and fresh
' temporary and delinquent codes are added. Each change is saved through CodesTableAdapter and
' then reloaded, so the export is built from what the database holds. Copying repeats for more
' drives while fewer drives than boards have been written, and the early aborts and the normal
' path all end at jumpout, which restores the controls.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub usb_update_btn_Click(sender As Object, e As EventArgs) Handles usb_update_btn.Click
        Dim drvecnt As Short
        Dim x As Long
        Dim y As Long
        Dim z As Long
        Dim randcode As Long
        Dim drive As String = ""
        Dim codestr As String
        Dim zonestr As String
        Dim stemp As String
        Dim counter As Long
        Dim bin1 As Byte
        Dim bin6 As Byte
        Dim bin7 As Byte
        Dim stuff2 As Long
        Dim strf As String
        ' usb_counter is local, so it starts at zero on each click and counts only the drives
        ' written during this run. It is compared with the board count to decide whether to ask
        ' for another drive.
        Dim usb_counter As UShort
        Dim xx As Date
        Dim yy As Date
        ' Controls are disabled and both the file watcher and the timer are stopped, so no import
        ' or edit can change the codes table while it is rewritten. The timer's previous Enabled
        ' state is kept in qbtimersetting for jumpout to restore.
        Codes_BN.Enabled = False
        ToolStripButton1_Click(Me, e)
        FileWatcher.EnableRaisingEvents = False
        Dim qbtimersetting As Boolean = QuickBooksTimer.Enabled
        QuickBooksTimer.Enabled = False
        usb_update_btn.Enabled = False
        Panel1.Enabled = False
        wait.Visible = True
        Panel4.Enabled = False
        ImportBtn.Visible = False
        Panel3.Enabled = False
        search_btn.Enabled = False
        event_search_btn.Enabled = False
        yy = Now
        xx = Now
        ' Me.Update repaints the form now, so the disabled controls and the wait indicator appear
        ' before the long synchronous work below blocks the UI thread.
        Me.Update()
        z = 0
        ' Counts the removable drives that are ready. drive keeps the name of the last one found,
        ' which is only used when exactly one drive exists.
        For Each drv As System.IO.DriveInfo In System.IO.DriveInfo.GetDrives()
            If drv.DriveType = IO.DriveType.Removable AndAlso drv.IsReady Then
                drvecnt = drvecnt + 1S
                drive = drv.Name
            End If
        Next
        ' UsbStandIn runs between the scan and the Select Case, so the values of drvecnt and drive
        ' after this call decide which branch runs.
        UsbStandIn(drvecnt, drive)

        ' Zero drives aborts and one drive is used directly. Several drives open Drive_picker, and
        ' cancelling it aborts as well. mypath keeps the chosen drive root for the copy phase.
        Select Case drvecnt
            Case 0
                MessageBox.Show("No removable drives available. Insert USB drive and try again.", "No Drives Available", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                GoTo jumpout
            Case 1
                mypath = drive
            Case Else
                Drive_picker.ShowDialog()
                If Drive_picker.DialogResult = DialogResult.OK Then
                    mypath = Drive_picker.usb_drv
                    Drive_picker.Dispose()
                Else
                    Drive_picker.Dispose()
                    GoTo jumpout
                End If
        End Select


        Try

            Dim mytempdt As DataTable = Nothing

            ' Aborts before any row is deleted or added when the table already holds more than
            ' 14950 codes.
            If KeypadDataSet.codes.Count > 14950 Then
                MsgBox("Data Exceeds Maximun Codes.")
                GoTo jumpout
            End If

            temp_LB.Items.Clear()
            Dim mycodesrow As KeypadDataSet.codesRow

            Dim reps As Integer = 25
            ' Purges every TEMP and DELQ row so that fresh ones can be generated below. Delete
            ' only marks loaded rows, and the Update call sends the deletions to the database
            ' before Fill reloads the table.
            For n = 0 To KeypadDataSet.codes.Count - 1
                If KeypadDataSet.codes.Rows(n).Item("unit") = "TEMP" Or KeypadDataSet.codes.Rows(n).Item("unit") = "DELQ" Then
                    KeypadDataSet.codes(n).Delete()
                End If
            Next

            Codes_BS.EndEdit()
            CodesTableAdapter.Update(KeypadDataSet.codes)
            CodesTableAdapter.Fill(KeypadDataSet.codes)

            ' With sitelink = 0, statuses are advanced by date. DateDiff("d", dt1, Today) > -1
            ' holds when dt1 is today or earlier: a date yesterday gives 1, a date tomorrow gives
            ' -1. Because of the ElseIf, a row moves at most one step per run, from Current to
            ' Payment Due on its start date, or from Payment Due to Locked Out on its expire date.
            If sitelink = 0 Then
                Dim cnt As Long = KeypadDataSet.codes.Count - 1

                x = 0

                Do Until x > cnt
                    If KeypadDataSet.codes.Rows(x).Item("status") = "Current" Then
                        Dim dt1 As Date = KeypadDataSet.codes.Rows(x).Item("start")
                        If DateDiff("d", dt1, Today) > -1 Then
                            KeypadDataSet.codes.Rows(x).Item("status") = "Payment Due"
                            msg_flg2 = 0
                            ' The log entry takes its unit, name and code from the form's text
                            ' boxes, not from the row being changed.
                            msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "GarnoNor", "Auto Status Change")
                        End If
                    ElseIf KeypadDataSet.codes.Rows(x).Item("status") = "Payment Due" Then
                        Dim dt1 As Date = KeypadDataSet.codes.Rows(x).Item("expire")
                        If DateDiff("d", dt1, Today) > -1 Then
                            KeypadDataSet.codes.Rows(x).Item("status") = "Locked Out"
                            msg_flg2 = 0
                            msglog("", "", "", unit_TB.Text, TB_name.Text, TB_code.Text, "GarnoNor", "Auto Status Change")
                        End If
                    End If
                    x = x + 1
                Loop
                ' Saves all status changes in one Update and reloads, so the code generation below
                ' sees the stored state.
                Codes_BS.EndEdit()
                CodesTableAdapter.Update(KeypadDataSet.codes)
                CodesTableAdapter.Fill(KeypadDataSet.codes)
            End If

            ' When the dontusetempcodes setting is True, reps (25) TEMP codes are generated, each
            ' one checked against the existing codes and saved on its own.
            If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("dontusetempcodes") = True Then
                Randomize()
                For n = 1 To reps
                    ' check list
                    Dim rows1() = KeypadDataSet.codes.Select()
                    If rows1.Length < 1 Then
                        ' if not in file
                    Else
                        mytempdt = rows1.CopyToDataTable

                    End If

500:
                    ' Draws a code with the configured digit count. Rnd returns values in [0,1),
                    ' so for 4 digits Floor(9000 * Rnd()) + 1000 lies in 1000..9999. Any digit
                    ' count not listed falls back to six digits.
                    Select Case Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("RandomDigitCount")

                        Case 4
                            randcode = CInt(Math.Floor(9000 * Rnd())) + 1000

                        Case 5
                            randcode = CInt(Math.Floor(90000 * Rnd())) + 10000

                        Case 6
                            randcode = CInt(Math.Floor(900000 * Rnd())) + 100000

                        Case 7
                            randcode = CInt(Math.Floor(9000000 * Rnd())) + 1000000

                        Case 8
                            randcode = CInt(Math.Floor(90000000 * Rnd())) + 10000000

                        Case 9
                            randcode = CInt(Math.Floor(900000000 * Rnd())) + 100000000

                        ' Ten digits are built from two five-digit halves joined as text and
                        ' converted back to Long, e.g. 12345 and 67890 give 1234567890. A single
                        ' draw scaled to ten digits would not fit through CInt.
                        Case 10
                            Dim newnumber As Integer
                            randcode = CInt(Math.Floor(90000 * Rnd())) + 10000
                            newnumber = CInt(Math.Floor(90000 * Rnd())) + 10000
                            randcode = randcode & newnumber

                        Case Else
                            randcode = CInt(Math.Floor(900000 * Rnd())) + 100000

                    End Select


                    ' A match with any existing code jumps back to label 500 to draw again,
                    ' keeping the same n, so the TEMP names stay numbered 1 to reps.
                    For counter = 0 To KeypadDataSet.codes.Rows.Count - 1
                        If randcode = CLng(mytempdt.Rows(counter).Item("code")) Then
                            GoTo 500
                        End If
                    Next

                    ' Each TEMP row takes its defaults from the first settings row. Start and
                    ' expire are stored as MM/dd/yy text, the form the export later reorders by
                    ' character position.
                    mycodesrow = KeypadDataSet.codes.NewRow

                    mycodesrow.unit = "TEMP"
                    mycodesrow.code = randcode.ToString
                    mycodesrow.name = "TEMP-" & n.ToString
                    mycodesrow.status = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("defaultstatus")
                    mycodesrow.TZ = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("defaulttimezone")
                    mycodesrow.AccessZone = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("defaultaccesszone")
                    Dim tempdt As Date = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("defaulrexpire")
                    mycodesrow.Expire = Format(tempdt, "MM/dd/yy")
                    tempdt = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("defaultstart")
                    mycodesrow.Start = Format(tempdt, "MM/dd/yy")
                    mycodesrow.maxcnt = 999
                    mycodesrow.currentcnt = 1
                    mycodesrow.VIP = False
                    KeypadDataSet.codes.Rows.Add(mycodesrow)
                    Me.Update()
                    ' temp_LB lists the TEMP codes generated in this run. It was cleared before
                    ' the purge.
                    temp_LB.Items.Add(randcode)

                    ' Generation ends early once the table reaches 15001 rows.
                    If KeypadDataSet.codes.Count = 15001 Then
                        Exit For
                    End If

                    ' Saving inside the loop writes each new TEMP row to the database as soon as
                    ' it is added.
                    Codes_BS.EndEdit()
                    CodesTableAdapter.Update(KeypadDataSet.codes)
                Next

                CodesTableAdapter.Fill(KeypadDataSet.codes)

            End If

            ' One DELQ code is drawn on each run, using the same digit-count rules as above.
            ' delqretry is the retry point when a draw matches an existing code. The old DELQ row
            ' was purged at the start, so this code replaces it.
            Randomize()
delqretry:

            Dim rows = KeypadDataSet.codes.Select()
            ' Nothing is generated when the table is empty, because CopyToDataTable would throw on
            ' no rows.
            If rows.Length > 0 Then
                Dim mydelqcodedt As DataTable = rows.CopyToDataTable
                Select Case Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("RandomDigitCount")
                    Case 4
                        randcode = CInt(Math.Floor(9000 * Rnd())) + 1000

                    Case 5
                        randcode = CInt(Math.Floor(90000 * Rnd())) + 10000

                    Case 6
                        randcode = CInt(Math.Floor(900000 * Rnd())) + 100000

                    Case 7
                        randcode = CInt(Math.Floor(9000000 * Rnd())) + 1000000

                    Case 8
                        randcode = CInt(Math.Floor(90000000 * Rnd())) + 10000000

                    Case 9
                        randcode = CInt(Math.Floor(900000000 * Rnd())) + 100000000

                    Case 10
                        Dim newnumber As Integer
                        randcode = CInt(Math.Floor(90000 * Rnd())) + 10000
                        newnumber = CInt(Math.Floor(90000 * Rnd())) + 10000
                        randcode = randcode & newnumber

                    Case Else
                        randcode = CInt(Math.Floor(900000 * Rnd())) + 100000

                End Select


                For counter = 0 To KeypadDataSet.codes.Rows.Count - 1
                    If randcode = CLng(mydelqcodedt.Rows(counter).Item("code")) Then
                        GoTo delqretry
                    End If
                Next
                ' Label8 shows the new DELQ code on the form.
                Label8.Text = randcode

                mycodesrow = KeypadDataSet.codes.NewRow
                mycodesrow.unit = "DELQ"
                mycodesrow.code = randcode.ToString
                mycodesrow.name = "DELQ CODE"
                ' The DELQ row always gets status Valid, which the export writes as status digit
                ' 6.
                mycodesrow.status = "Valid"
                mycodesrow.TZ = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("defaulttimezone")
                mycodesrow.AccessZone = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("defaultaccesszone")
                Dim tempdt As Date = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("defaulrexpire")
                mycodesrow.Expire = Format(tempdt, "MM/dd/yy")
                tempdt = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("defaultstart")
                mycodesrow.Start = Format(tempdt, "MM/dd/yy")
                mycodesrow.maxcnt = 999
                mycodesrow.currentcnt = 1
                mycodesrow.VIP = False
                KeypadDataSet.codes.Rows.Add(mycodesrow)
                msg_flg2 = 0
                msglog("", "", "", "DELQ", "DELQ CODE", randcode.ToString, "GarnoNor", "Delq code Updated")

                Me.Update()

            End If
            Codes_BS.EndEdit()
            CodesTableAdapter.Update(KeypadDataSet.codes)
            CodesTableAdapter.Fill(KeypadDataSet.codes)

        Catch ex As Exception
            ' A failure in the database phase is reported but does not stop the run. Execution
            ' continues to the export, which reloads the table first.
            MsgBox("Code file error. Run update function from management program. " & ex.ToString)
        End Try

        ' bin1 stays zero and serves as the padding byte for the binary block.
        y = 0
        bin1 = 0

        Try
            ' updated to add timezones to files
            Me.TZ_TA.Fill(Me.TZ_DataSet.timezones)
            ' The timezone and codes tables are reloaded so that the export reflects the saved
            ' database state.
            CodesTableAdapter.Fill(KeypadDataSet.codes)

            ' FileMode.Create truncates the file, so it is rebuilt from scratch. Its first block
            ' holds the codes as packed binary, one five-byte slot per row.
            Dim ba As New BinaryWriter(File.Open(MachinePath(data_Path & "\codes.RCS"), System.IO.FileMode.Create))

            For x = 0 To KeypadDataSet.codes.Rows.Count - 1

                ' Format with an empty format string gives the code's general text.
                ' Decimal.Truncate drops any fractional part, e.g. "1234.7" becomes "1234", and
                ' Val turns the result into a number. Non-numeric code text throws here and ends
                ' the export.
                stemp = Format(KeypadDataSet.codes.Rows(x).Item("code"), "")
                stemp = Decimal.Truncate(stemp)
                stuff2 = Val(stemp)
                ' Codes that begin with 0 or evaluate to 0 are written as 10000000000 instead of
                ' their own value.
                If "0" = Microsoft.VisualBasic.Left(stemp, 1) Or stuff2 = 0 Then
                    stuff2 = 10000000000
                End If

                ' Write(Long) emits eight little-endian bytes. Seeking back three makes the next
                ' write overwrite the top three, so each code takes five bytes, e.g. 1234 is
                ' stored as D2 04 00 00 00. Five bytes hold values below 2^40, which covers
                ' 10000000000.
                ba.Write(stuff2)
                ba.Seek(-3, SeekOrigin.Current)
            Next
            ' Pads with zero bytes up to 15000 five-byte slots, e.g. 14998 rows add 10 bytes. The
            ' first padding bytes also overwrite the three high bytes left over after the last
            ' code.
            If KeypadDataSet.codes.Rows.Count < 15000 Then
                For y = 1 To (15000 - KeypadDataSet.codes.Rows.Count) * 5
                    ba.Write(bin1)
                Next
            End If
            ' Three more zero bytes close the block. When no padding was written, these are what
            ' overwrite the leftover bytes, so the binary block is 75003 bytes whenever there are
            ' at most 15000 rows.
            ba.Write(bin1)
            ba.Write(bin1)
            ba.Write(bin1)
            ' The writer is closed before the text appends below, which reopen the file by path
            ' and would be blocked by the still-open stream.
            ba.Flush()
            ba.Close()
            ba.Dispose()
            ' CR LF separates the binary block from the text records that follow, one record per
            ' row, each ending with its own CR LF.
            Dim buf1(1) As Byte
            buf1(0) = 13
            buf1(1) = 10
            My.Computer.FileSystem.WriteAllBytes(MachinePath(data_Path & "\codes.RCS"), buf1, True)
            ' Each record is appended in this order: five zone bytes, a five-character flag field,
            ' the name, a status digit, three timezone fields, the unit, then expire and start,
            ' with commas between.
            For x = 0 To KeypadDataSet.codes.Rows.Count - 1
                Dim bin1oct As Byte = 0
                Dim bin2oct As Byte = 0
                Dim bin3oct As Byte = 0
                Dim bin4oct As Byte = 0
                Dim bin5oct As Byte = 0
                Dim bin8 As Byte = 0
                ' true is tied to 1 lest is high and false is tied to 0 lest is low

                zonestr = KeypadDataSet.codes.Rows(x).Item("AccessZone")
                'BD 1

                For y = 0 To Me.KP_BoardsDataSet.KPZones.Count - 1
                    ' Finds the KPZones row whose ZoneName equals the code's AccessZone. Columns 3
                    ' to 10, 11 to 18, 19 to 26 and 27 to 34 become bits 0 to 7 of bytes one to
                    ' four, and column 35 becomes bit 0 of byte five. For example, only columns 3
                    ' and 5 true give byte one = 1 + 4 = 5. If no zone matches, all five bytes
                    ' stay zero.
                    If Me.KP_BoardsDataSet.KPZones.Rows(y).Item("ZoneName") = zonestr Then
                        'BD 1
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(3) = True Then
                            bin1oct = bin1oct + 1
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(4) = True Then
                            bin1oct = bin1oct + 2
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(5) = True Then
                            bin1oct = bin1oct + 4
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(6) = True Then
                            bin1oct = bin1oct + 8
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(7) = True Then
                            bin1oct = bin1oct + 16
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(8) = True Then
                            bin1oct = bin1oct + 32
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(9) = True Then
                            bin1oct = bin1oct + 64
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(10) = True Then
                            bin1oct = bin1oct + 128
                        End If
                        'BD 2
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(11) = True Then
                            bin2oct = bin2oct + 1
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(12) = True Then
                            bin2oct = bin2oct + 2
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(13) = True Then
                            bin2oct = bin2oct + 4
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(14) = True Then
                            bin2oct = bin2oct + 8
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(15) = True Then
                            bin2oct = bin2oct + 16
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(16) = True Then
                            bin2oct = bin2oct + 32
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(17) = True Then
                            bin2oct = bin2oct + 64
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(18) = True Then
                            bin2oct = bin2oct + 128
                        End If
                        'BD 3
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(19) = True Then
                            bin3oct = bin3oct + 1
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(20) = True Then
                            bin3oct = bin3oct + 2
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(21) = True Then
                            bin3oct = bin3oct + 4
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(22) = True Then
                            bin3oct = bin3oct + 8
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(23) = True Then
                            bin3oct = bin3oct + 16
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(24) = True Then
                            bin3oct = bin3oct + 32
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(25) = True Then
                            bin3oct = bin3oct + 64
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(26) = True Then
                            bin3oct = bin3oct + 128
                        End If
                        'BD 4
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(27) = True Then
                            bin4oct = bin4oct + 1
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(28) = True Then
                            bin4oct = bin4oct + 2
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(29) = True Then
                            bin4oct = bin4oct + 4
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(30) = True Then
                            bin4oct = bin4oct + 8
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(31) = True Then
                            bin4oct = bin4oct + 16
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(32) = True Then
                            bin4oct = bin4oct + 32
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(33) = True Then
                            bin4oct = bin4oct + 64
                        End If
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(34) = True Then
                            bin4oct = bin4oct + 128
                        End If
                        'BD 5 and TB 
                        If Me.KP_BoardsDataSet.KPZones.Rows(y).Item(35) = True Then
                            bin5oct = bin5oct + 1
                        End If
                        'relay access
                        Select Case Me.KP_BoardsDataSet.KPZones.Rows(y).Item("relay")
                            ' relay maps Primary, Secondary, Both and None to 1, 2, 3 and 0, and
                            ' any other text to 1. bin6 and bin7 are declared for the whole
                            ' method, so a row with no matching zone reuses the previous row's
                            ' values, or 0 for the first row.
                            Case "Primary"
                                bin6 = 1
                            Case "Secondary"
                                bin6 = 2
                            Case "Both"
                                bin6 = 3
                            Case "None"
                                bin6 = 0
                            Case Else
                                bin6 = 1
                        End Select
                        ' timer_enable True gives 1 and False gives 2, and bin7 is written as that
                        ' digit.
                        Select Case Me.KP_BoardsDataSet.KPZones.Rows(y).Item("timer_enable")
                            Case True
                                bin7 = 1
                            Case False
                                bin7 = 2
                            Case Else
                                bin7 = 1
                        End Select

                        ' Exit For stops at the first matching zone name, so a duplicate ZoneName
                        ' further down the table is ignored.
                        Exit For
                    End If ' for endif
                Next
                ' VIP is recorded twice: bin8 becomes 1, and bit 7 (&H80) of byte five is set
                ' alongside the zone bit in bit 0.
                If KeypadDataSet.codes.Rows(x).Item("vip") = True Then
                    bin8 = "1"
                    bin5oct = bin5oct Or &H80
                Else
                    bin8 = "0"
                End If


                ' timed_pb_time is split by integer division and Mod, e.g. 150 gives 2 and 30. The
                ' two values are written as single characters through Chr, not as digits.
                Dim bin9 As Byte = Me.GarnoNorSettingsDataSet.SysMan.Rows(0).Item("timed_pb_time") \ 60
                Dim bin10 As Byte = Me.GarnoNorSettingsDataSet.SysMan.Rows(0).Item("timed_pb_time") Mod 60

                Dim buf(4) As Byte
                buf(0) = bin1oct
                buf(1) = bin2oct
                buf(2) = bin3oct
                buf(3) = bin4oct
                buf(4) = bin5oct
                ' strf joins bin8, bin9, bin10, bin6 and bin7. The Byte values bin8, bin6 and bin7
                ' turn into their decimal digits as text, e.g. VIP with relay Both and the timer
                ' enabled gives "1" & Chr(bin9) & Chr(bin10) & "31".
                strf = bin8 & Chr(bin9) & Chr(bin10) & bin6 & bin7
                ' The zone bytes are appended raw with WriteAllBytes, and the flag field follows
                ' as text. Each call reopens the file in append mode.
                My.Computer.FileSystem.WriteAllBytes(MachinePath(data_Path & "\codes.RCS"), buf, True)
                My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), strf & ",", True)
                ' end bd code
                codestr = "          " & Trim(KeypadDataSet.codes.Rows(x).Item("name").ToString) & "          "
                y = Len(codestr)
                y = y / 2
                y = y - 9
                If y < 1 Then y = 1

                My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), Mid(codestr, y, 20) & ",", True)

                ' The status text maps to a digit: Vacant 0, Current 1, Payment Due 2, Locked Out
                ' 3, Auto Expire 4, Additional 5, Valid and Non Tenant 6, Latch Code 7, Usage 8.
                ' Any other text is written as 6.
                Select Case KeypadDataSet.codes.Rows(x).Item("status")
                    Case "Vacant"
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "0,", True)
                    Case "Current"
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "1,", True)
                    Case "Payment Due"
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "2,", True)
                    Case "Locked Out"
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "3,", True)
                    Case "Auto Expire"
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "4,", True)
                    Case "Additional"
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "5,", True)
                    Case "Valid"
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "6,", True)
                    Case "Non Tenant"
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "6,", True)
                    Case "Latch Code"
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "7,", True)
                    Case "Usage"
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "8,", True)
                    Case Else
                        My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), "6,", True)
                End Select

                ' do times
                Dim dtz As DataTable = TZ_DataSet.timezones.Select("tzname = '" & KeypadDataSet.codes.Rows(x).Item("tz").ToString.Replace("'", "''") & "'").CopyToDataTable
                ' dtz holds the timezones rows whose tzname equals the code's tz, with single
                ' quotes doubled for the filter expression. Only its first row is used. When none
                ' match, CopyToDataTable throws and control goes to the Catch that abandons the
                ' export.
                Dim barl1 As String
                Dim barl2 As String
                Dim barl3 As String
                Dim barl4 As String
                ' Each time string is read by position as hh:mm, with an A at character 7 for
                ' morning. It becomes five characters: 0 for A or 1 otherwise, then the hour with
                ' 12 written as 00, then the minutes from characters 4 and 5. For example, "07:30
                ' AM" gives 00730 and "12:15 PM" gives 10015.
                If Mid(dtz.Rows(0).Item("tzsun1").ToString, 7, 1) = "A" Then
                    barl1 = "0"
                    If Mid(dtz.Rows(0).Item("tzsun1").ToString, 1, 2) = "12" Then
                        barl2 = "00"
                    Else
                        barl2 = Mid(dtz.Rows(0).Item("tzsun1").ToString, 1, 2)
                    End If
                Else
                    barl1 = "1"
                    If Mid(dtz.Rows(0).Item("tzsun1").ToString, 1, 2) = "12" Then
                        barl2 = "00"
                    Else
                        barl2 = Mid(dtz.Rows(0).Item("tzsun1").ToString, 1, 2)
                    End If
                End If
                If Mid(dtz.Rows(0).Item("tzsun2").ToString, 7, 1) = "A" Then
                    barl3 = "0"
                    If Mid(dtz.Rows(0).Item("tzsun2").ToString, 1, 2) = "12" Then
                        barl4 = "00"
                    Else
                        barl4 = Mid(dtz.Rows(0).Item("tzsun2").ToString, 1, 2)
                    End If
                Else
                    barl3 = "1"
                    If Mid(dtz.Rows(0).Item("tzsun2").ToString, 1, 2) = "12" Then
                        barl4 = "00"
                    Else
                        barl4 = Mid(dtz.Rows(0).Item("tzsun2").ToString, 1, 2)
                    End If
                End If
                ' The Sunday field is the two encoded times, tzsun1 then tzsun2, joined into ten
                ' characters and followed by a comma.
                My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), barl1 & barl2 & Mid(dtz.Rows(0).Item("tzsun1").ToString, 4, 2) & barl3 & barl4 & Mid(dtz.Rows(0).Item("tzsun2").ToString, 4, 2) & ",", True)
                ' The weekday field repeats the same encoding for tzweek1 and tzweek2.
                If Mid(dtz.Rows(0).Item("tzweek1").ToString, 7, 1) = "A" Then
                    barl1 = "0"
                    If Mid(dtz.Rows(0).Item("tzweek1").ToString, 1, 2) = "12" Then
                        barl2 = "00"
                    Else
                        barl2 = Mid(dtz.Rows(0).Item("tzweek1").ToString, 1, 2)
                    End If
                Else
                    barl1 = "1"
                    If Mid(dtz.Rows(0).Item("tzweek1").ToString, 1, 2) = "12" Then
                        barl2 = "00"
                    Else
                        barl2 = Mid(dtz.Rows(0).Item("tzweek1").ToString, 1, 2)
                    End If
                End If
                If Mid(dtz.Rows(0).Item("tzweek2").ToString, 7, 1) = "A" Then
                    barl3 = "0"
                    If Mid(dtz.Rows(0).Item("tzweek2").ToString, 1, 2) = "12" Then
                        barl4 = "00"
                    Else
                        barl4 = Mid(dtz.Rows(0).Item("tzweek2").ToString, 1, 2)
                    End If
                Else
                    barl3 = "1"
                    If Mid(dtz.Rows(0).Item("tzweek2").ToString, 1, 2) = "12" Then
                        barl4 = "00"
                    Else
                        barl4 = Mid(dtz.Rows(0).Item("tzweek2").ToString, 1, 2)
                    End If
                End If
                My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), barl1 & barl2 & Mid(dtz.Rows(0).Item("tzweek1").ToString, 4, 2) & barl3 & barl4 & Mid(dtz.Rows(0).Item("tzweek2").ToString, 4, 2) & ",", True)
                ' The Saturday field repeats the same encoding for tzsat1 and tzsat2.
                If Mid(dtz.Rows(0).Item("tzsat1").ToString, 7, 1) = "A" Then
                    barl1 = "0"
                    If Mid(dtz.Rows(0).Item("tzsat1").ToString, 1, 2) = "12" Then
                        barl2 = "00"
                    Else
                        barl2 = Mid(dtz.Rows(0).Item("tzsat1").ToString, 1, 2)
                    End If
                Else
                    barl1 = "1"
                    If Mid(dtz.Rows(0).Item("tzsat1").ToString, 1, 2) = "12" Then
                        barl2 = "00"
                    Else
                        barl2 = Mid(dtz.Rows(0).Item("tzsat1").ToString, 1, 2)
                    End If
                End If
                If Mid(dtz.Rows(0).Item("tzsat2").ToString, 7, 1) = "A" Then
                    barl3 = "0"
                    If Mid(dtz.Rows(0).Item("tzsat2").ToString, 1, 2) = "12" Then
                        barl4 = "00"
                    Else
                        barl4 = Mid(dtz.Rows(0).Item("tzsat2").ToString, 1, 2)
                    End If
                Else
                    barl3 = "1"
                    If Mid(dtz.Rows(0).Item("tzsat2").ToString, 1, 2) = "12" Then
                        barl4 = "00"
                    Else
                        barl4 = Mid(dtz.Rows(0).Item("tzsat2").ToString, 1, 2)
                    End If
                End If
                My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), barl1 & barl2 & Mid(dtz.Rows(0).Item("tzsat1").ToString, 4, 2) & barl3 & barl4 & Mid(dtz.Rows(0).Item("tzsat2").ToString, 4, 2) & ",", True)
                ' unit is right-aligned in six characters by left padding, e.g. "12A" becomes
                ' three spaces followed by 12A. Units longer than six characters match no Case and
                ' are written unchanged.
                codestr = KeypadDataSet.codes.Rows(x).Item("unit")
                y = Len(codestr)

                Select Case y
                    Case 0
                        codestr = "      "
                    Case 1
                        codestr = "     " & codestr
                    Case 2
                        codestr = "    " & codestr
                    Case 3
                        codestr = "   " & codestr
                    Case 4
                        codestr = "  " & codestr
                    Case 5
                        codestr = " " & codestr
                    Case 6
                        codestr = codestr
                End Select
                My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), codestr & ",", True)
                ' expire is read as MM/dd/yy text by character position and reordered to yyMMdd,
                ' followed by a comma.
                stemp = Mid(KeypadDataSet.codes.Rows(x).Item("expire").ToString, 7, 2) & Mid(KeypadDataSet.codes.Rows(x).Item("expire").ToString, 1, 2) & Mid(KeypadDataSet.codes.Rows(x).Item("expire").ToString, 4, 2) & ","
                My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), stemp, True)
                ' start is reordered the same way but has no trailing comma, because the CR LF
                ' after it ends the record.
                stemp = Mid(KeypadDataSet.codes.Rows(x).Item("start").ToString, 7, 2) & Mid(KeypadDataSet.codes.Rows(x).Item("start").ToString, 1, 2) & Mid(KeypadDataSet.codes.Rows(x).Item("start").ToString, 4, 2)
                My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), stemp, True)
                My.Computer.FileSystem.WriteAllText(MachinePath(data_Path & "\codes.RCS"), vbCrLf, True)

            Next

        Catch ex As Exception
            ' This message is shown for any exception in the build, e.g. a missing timezone row or
            ' a non-numeric code, not only for drive problems.
            MsgBox("File copy error1. Try again and make sure that you are copying to the USB drive. ")
            ' A code file left unfinished is not copied to the drive.
            GoTo jumpout
        End Try

' qqq is the start of the copy phase and is re-entered for each further drive. The codes file is
' not rebuilt, so every drive receives the same file.
qqq:
        Try
            ' Clears Ry_Bd_1 through Ry_Bd_32 and Hol_lst from the drive root, ignoring files that
            ' are absent or can't be deleted. This way a board with no file in the data folder
            ' leaves no old copy behind.
            y = 1
            Do
                Try
                    My.Computer.FileSystem.DeleteFile(MachinePath(mypath & "\Ry_Bd_" & y & ".rcs"))
                Catch ex As Exception
                End Try

                y = y + 1
            Loop Until y > 32
            Try
                My.Computer.FileSystem.DeleteFile(MachinePath(mypath & "\Hol_lst.rcs"))
            Catch ex As Exception
            End Try
            ' Copies each board's Ry_Bd_ file from the data folder when it exists, overwriting any
            ' copy on the drive. Missing files are skipped without a message.
            For x = 0 To Me.KP_BoardsDataSet.Boards.Rows.Count - 1
                If System.IO.File.Exists(MachinePath(data_Path & "\Ry_Bd_" & Me.KP_BoardsDataSet.Boards.Rows(x).Item("board").ToString & ".rcs")) = True Then
                    System.IO.File.Copy(MachinePath(data_Path & "\Ry_Bd_" & Me.KP_BoardsDataSet.Boards.Rows(x).Item("board").ToString & ".rcs"), MachinePath(mypath & "\Ry_Bd_" & Me.KP_BoardsDataSet.Boards.Rows(x).Item("board").ToString & ".rcs"), True)
                End If
            Next
            If System.IO.File.Exists(MachinePath(data_Path & "\Hol_lst.rcs")) = True Then
                System.IO.File.Copy(MachinePath(data_Path & "\Hol_lst.rcs"), MachinePath(mypath & "\Hol_lst.rcs"), True)
            End If
            ' The freshly built codes file goes to the drive root, replacing any previous one.
            If System.IO.File.Exists(MachinePath(data_Path & "\codes.rcs")) = True Then
                System.IO.File.Copy(MachinePath(data_Path & "\codes.rcs"), MachinePath(mypath & "\codes.rcs"), True)
            End If
            ' codes_update_flag is True only while viewfile_Click runs here, and it is reset right
            ' after.
            codes_update_flag = True
            viewfile_Click(Me, e)
            codes_update_flag = False
        Catch ex As Exception
            MsgBox("File copy error2. Try again and make sure that you are copying to the USB drive. ")
        End Try
        Try
            usb_counter = usb_counter + 1US
            msg_flg2 = 0
            msglog("", "", "", "", "USB #" & usb_counter.ToString, "", "GarnoNor", "Updated USB")
            ' Reloads the settings held by setup_Dialog1 after the export.
            setup_Dialog1.SettingsTableAdapter.Fill(setup_Dialog1.GarnoNorSettingsDataSet.Settings)
            ' Spins ten million iterations calling Application.DoEvents, a pause during which the
            ' form still handles messages before the next prompt.
            y = 1
            Do
                Application.DoEvents()
                y = y + 1
            Loop Until y > 10000000
            ' Another drive is requested while fewer drives have been written in this run than
            ' there are rows in Boards, e.g. three boards lead to up to three copies.
            If Me.KP_BoardsDataSet.Boards.Count > usb_counter Then
1:
                ' Label 1 is where the prompt repeats when the rescan finds no ready drive.
                If MsgBox("Remove the USB drive and insert another. Click 'Yes' to continue.", MsgBoxStyle.YesNo, "Code file Copy to USB") = MsgBoxResult.Yes Then

                    drvecnt = 0
                    drive = ""
                    For Each drv As System.IO.DriveInfo In System.IO.DriveInfo.GetDrives()
                        If drv.DriveType = IO.DriveType.Removable AndAlso drv.IsReady Then
                            drvecnt = drvecnt + 1S
                            drive = drv.Name
                        End If
                    Next
                    UsbStandIn(drvecnt, drive)

                    ' Drive selection works as at the start, with two differences: no drive loops
                    ' back to the prompt, and cancelling the picker or answering No ends the copy
                    ' loop at 800 instead of aborting.
                    Select Case drvecnt
                        Case 0
                            MessageBox.Show("No removable drives available. Insert USB drive and try again.", "No Drives Available", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            GoTo 1
                        Case 1
                            mypath = drive
                        Case Else
                            Drive_picker.ShowDialog()
                            If Drive_picker.DialogResult = DialogResult.OK Then
                                mypath = Drive_picker.usb_drv
                                Drive_picker.Dispose()
                            Else
                                Drive_picker.Dispose()
                                GoTo 800
                            End If
                    End Select
                    ' Goes through 700 to qqq to copy the same files to the newly chosen drive.
                    GoTo 700
                Else
                    GoTo 800
                End If
700:
                GoTo qqq
            End If
800:
        Catch ex As Exception
            MsgBox("File copy error. " + ex.ToString)
        End Try
' jumpout is reached from the early aborts as well as after copying. It hides the wait indicator
' and re-enables controls.
jumpout:
        wait.Visible = False
        ' With an empty table, editing stays off except Codes_BN and, unless dont_del_units is
        ' set, the add button. With rows, the editing controls come back only when
        ' managementsoftware is None. Otherwise they stay disabled as set at the start.
        If KeypadDataSet.codes.Count = 0 Then
            Panel3.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            If dont_del_units = False Then
                BindingNavigatorAddNewItem.Enabled = True
            End If
            MultiEdit.Enabled = False
            Codes_BN.Enabled = True
        Else
            If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("managementsoftware") = "None" Then
                Codes_BN.Enabled = True
                Panel3.Enabled = True
                MultiEdit.Enabled = True
                If dont_del_units = False Then
                    BindingNavigatorDeleteItem.Enabled = True
                End If
                If dont_del_units = False Then
                    BindingNavigatorAddNewItem.Enabled = True
                End If
            End If
        End If

        Panel1.Enabled = True
        usb_update_btn.Enabled = True
        ' The file watcher and the timer, both stopped at the start, are restored only when
        ' sitelink = 1. Depending on mangment_interface_company, either the timer returns to its
        ' saved Enabled state or the watcher is switched on. With any other sitelink value, both
        ' stay off.
        If sitelink = 1 Then
            If mangment_interface_company = "QuickBooks" Then
                QuickBooksTimer.Enabled = qbtimersetting
            Else
                FileWatcher.EnableRaisingEvents = True
            End If
        End If
        Panel4.Enabled = True
        ImportBtn.Visible = True
        search_btn.Enabled = True
        event_search_btn.Enabled = True

    End Sub

End Class
