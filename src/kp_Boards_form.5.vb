Imports System.IO
Imports System.Net.Mail
Imports EASendMail
Imports MySql.Data.MySqlClient
Partial Public Class kp_Boards_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Save handler for the form. It stores the boards and zones edits and carries a renamed access
    ''' zone over to the codes table and the default setting. It then refreshes the main window's
    ''' tables and rebuilds one schedule file per board from this form's Boards rows. All of this
    ''' runs in a fixed order inside one Try, so a failure stops every step after it but leaves
    ''' earlier database writes and files in place.
    ''' </summary>
    Sub USB_Btn_Click(sender As Object, e As System.EventArgs) Handles USB_Btn.Click
        ' Scratch values reused for all 28 fields, whatever day the columns belong to. firstsunon
        ' and firstsunoff hold the on-time flag and hour; secondsunon and secondsunoff hold the
        ' off-time flag and hour. The If/Else pairs before each Write assign all four, so nothing
        ' carries over from the previous field.
        Dim firstsunon, firstsunoff, secondsunon, secondsunoff As String
        ' b is the row index in both the codes loop and the Boards loop, and c counts board
        ' numbers for the delete loop. The zeros set below are overwritten by the loops before
        ' either variable is read.
        Dim b, c As Long
        b = 0
        c = 0

        ' One Try guards every step. The database writes are separate Update and UpdateAll calls
        ' with no transaction around them here, so a failure part way through leaves the calls
        ' that already ran committed.
        Try
            ' Validate pushes the value in the focused control into its binding, and EndEdit
            ' commits the current row to the DataTable. Without both steps, UpdateAll would not
            ' see the last edit made before the click.
            ValidateActive(Me)
            BoardsBindingSource1.EndEdit()
            ' This pass stores the boards edit. The zones edit is committed only just below, so a
            ' second UpdateAll is needed to send it. Rows already stored in this pass have been
            ' accepted and are not sent again.
            TableAdapterManager1.UpdateAll(KP_BoardsDataSet)
            ' Repeated so the zones EndEdit below also follows a push from the focused control
            ' into its binding.
            ValidateActive(Me)
            KPZonesBindingSource.EndEdit()
            ' If this second pass throws, the boards changes stored by the first pass stay in the
            ' database; nothing in this method undoes them.
            TableAdapterManager1.UpdateAll(KP_BoardsDataSet)

            ' The rename runs only after the zones table has been stored above, so codes are moved
            ' onto a zone name that is already saved. It rewrites every code whose AccessZone
            ' equals the old name exactly, then does the same for the default setting.
            If az_name_changed = 1 Then
                ' Commits any edit pending on the main window's codes binding. The current row is
                ' then a committed row when the loop below reads and rewrites AccessZone, and when
                ' Update sends it.
                Form1.Codes_BS.EndEdit()
                ' Walks every codes row by index. Rows are only changed, never added or removed,
                ' so the count stays fixed while the loop runs.
                For b = 0 To Form1.KeypadDataSet.codes.Rows.Count - 1 Step 1
                    ' ToString turns a DBNull AccessZone into an empty string, so a row with no
                    ' zone is compared rather than throwing. Example: with prv_kpz_name "Front", a
                    ' row holding "Front" matches, while "Front " with a trailing space does not.
                    If prv_kpz_name = Form1.KeypadDataSet.codes.Rows(b)("AccessZone").ToString Then
                        ' Setting the field marks an unchanged row Modified, which is what lets
                        ' CodesTableAdapter.Update below send it. Example: renaming "Front" to
                        ' "Lobby" turns every "Front" code into "Lobby" and leaves codes in other
                        ' zones untouched.
                        Form1.KeypadDataSet.codes.Rows(b)("AccessZone") = new_kpz_name
                    End If
                Next
                ' Stores the renamed codes, then Fill reloads the table from the database. The
                ' main window's grid then shows the stored values rather than the in-memory edits.
                Form1.CodesTableAdapter.Update(Form1.KeypadDataSet.codes)
                Form1.CodesTableAdapter.Fill(Form1.KeypadDataSet.codes)
                ' Reads only Rows(0). The Settings table must already hold at least one row; if it
                ' does not, the exception goes to the Catch below, after the codes have already
                ' been renamed and stored.
                If prv_kpz_name = Form1.GarnoNorSettingsDataSet.Settings.Rows(0)("DefaultAccessZone").ToString Then
                    ' Same exact-text match as the codes loop, applied to the single default
                    ' value.
                    Form1.GarnoNorSettingsDataSet.Settings.Rows(0)("DefaultAccessZone") = new_kpz_name
                    ' Stored to the database before the setup dialog is refilled further down, so
                    ' that refill can pick up the renamed default.
                    Form1.SettingsTableAdapter.Update(Form1.GarnoNorSettingsDataSet.Settings)
                    Form1.SettingsTableAdapter.Fill(Form1.GarnoNorSettingsDataSet.Settings)
                    ' The setup dialog keeps its own Settings table. It is refilled here so it
                    ' shows the new default zone and does not later write the old name back.
                    setup_Dialog1.RefillSettings()
                End If
                ' Cleared only when every rename step has succeeded. If an exception is thrown
                ' first, the flag stays 1 and the next save repeats the rename. The repeat does no
                ' harm, because rows already moved no longer match the old name.
                az_name_changed = 0
            End If


            ' Pushes any changes still pending in the main window's own datasets, then refills
            ' KPZones, codes and Boards from the database. The main window then reflects what this
            ' form just stored through its own dataset. Updating before filling keeps Fill from
            ' overwriting edits that were still pending there.
            Form1.kpzone_TableAdapterManager.UpdateAll(Form1.KP_BoardsDataSet)
            Form1.Codes_TableAdapterManager.UpdateAll(Form1.KeypadDataSet)
            ' This call and the kpzone manager's call two lines up both work on
            ' Form1.KP_BoardsDataSet. Rows the first call stores are accepted, so this call sends
            ' only what is still pending after it.
            Form1.Boards_TableAdapterManager.UpdateAll(Form1.KP_BoardsDataSet)
            Form1.KPZonesTableAdapter.Fill(Form1.KP_BoardsDataSet.KPZones)
            ' When the rename ran, codes is filled a second time here, after the Fill inside the
            ' rename block. This Fill also picks up whatever the Codes manager call above just
            ' stored.
            Form1.CodesTableAdapter.Fill(Form1.KeypadDataSet.codes)
            Form1.BoardsTableAdapter.Fill(Form1.KP_BoardsDataSet.Boards)

            ' floaded is cleared after the main window's tables are reloaded and before any
            ' schedule file is touched; nothing later in this method reads it.
            floaded = 0
            ' Deletion starts at 1, so this loop does not remove a file for board 0 or for any
            ' board above 32.
            c = 1
            ' Do ... Loop Until tests at the bottom, so the body runs for c = 1 through 32
            ' inclusive.
            Do
                ' Example: with c = 5 the loop tries to delete data_Path\RY_Bd_5.rcs. The name
                ' passes through MachinePath just as the name used for writing below does, so both
                ' point to the same place.
                Try
                    ' Removes the files for board numbers 1 to 32 before any are rewritten, so a
                    ' board deleted from the table leaves no file behind. Each delete sits in its
                    ' own Try, so a missing or locked file does not stop the loop or reach the
                    ' outer Catch. The name here starts "RY_" while the write below uses "Ry_".
                    ' These refer to the same file only because Windows file names ignore case by
                    ' default.
                    My.Computer.FileSystem.DeleteFile(MachinePath(data_Path & "\RY_Bd_" & c & ".rcs"))
                Catch ex As Exception

                End Try
                ' After the last pass c is 33; c is not used again in this method.
                c = c + 1
            Loop Until c > 32
            ' This runs after UpdateAll has stored the changes. Rows deleted on this form have by
            ' then been removed from the table. The loop therefore reads only live rows, and it
            ' never reads fields of a deleted row, which would throw. With no rows, no files are
            ' written, and the deletes above leave boards 1 to 32 without any file.
            For b = 0 To KP_BoardsDataSet.Boards.Rows.Count - 1 Step 1
                ' One file per Boards row, named from the "board" column. For example, board 3
                ' gives data_Path\Ry_Bd_3.rcs. FileMode.Create truncates any existing file, so
                ' board numbers outside 1 to 32 are still overwritten. Two rows with the same
                ' board number leave only the later row's schedule.
                Dim rcsfile As New StreamWriter(IO.File.Open(MachinePath(data_Path & "\Ry_Bd_" & KP_BoardsDataSet.Boards.Rows(b)("board").ToString & ".rcs"), FileMode.Create))

                ' Each time value is sliced by position, so it must be fixed width, for example
                ' "08:30 AM": characters 1-2 are the hour, 4-5 are the minutes, and character 7
                ' picks the flag. Only "A" in position 7 gives flag "0". Any other character gives
                ' "1", including a missing one from a short, empty or DBNull value. The hour is
                ' copied as text, so a one-digit hour such as "8:30 AM" shifts every slice.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on").ToString, 7, 1) = "A" Then
                    ' Example: sun1on "09:05 AM" has "A" at position 7, so the flag is "0". The
                    ' hour test below keeps "09", and the minutes "05" are sliced in the Write,
                    ' giving "00905" at the very start of the file.
                    firstsunon = "0"
                    ' Hour "12" is written as "00" under both flags, so the encoded hour runs 00
                    ' to 11. Example: "12:45 AM" becomes "00045" and "12:45 PM" becomes "10045".
                    ' Only the exact text "12" matches, so " 12" or "12" in other positions is
                    ' copied unchanged.
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on").ToString, 1, 2) = "12" Then
                        ' "12" is the only hour text rewritten. For "12:10 AM" this gives "00",
                        ' and with the minutes "10" sliced later the on time becomes "00010".
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on").ToString, 1, 2)
                    End If
                Else
                    ' Every value whose seventh character is not "A" lands here, including "PM"
                    ' values and values shorter than seven characters. For "04:20 PM" the flag is
                    ' "1", the hour "04" and the minutes "20", giving "10420".
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        ' PM hours are not converted to a 24-hour clock. "05:00 PM" keeps hour
                        ' "05", so only the flag "1" separates it from "05:00 AM", which encodes
                        ' as "00500".
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on").ToString, 1, 2)
                    End If
                End If
                ' Same encoding as the on time, applied to the off-time column of the same pair.
                ' It fills the second five characters of the field.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off").ToString, 1, 2)
                    End If
                Else
                    ' sun1off "11:59 PM" reaches this branch: flag "1", hour "11", minutes "59".
                    ' That gives "11159", the last five characters of field 1.
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off").ToString, 1, 2)
                    End If
                End If
                ' Writes one ten-character field: a five-character on time followed by a
                ' five-character off time. Each is flag, two-digit hour and two-digit minutes.
                ' Example: sun1on "08:30 AM" and sun1off "05:15 PM" give "00830" and "10515",
                ' written as "0083010515,". An empty value yields only the flag "1" with no
                ' digits, which makes this field and every later offset shorter.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off").ToString, 4, 2) & ",")

                ' Field 2 opens here, built only from sun2on and sun2off. Example: sun2on "01:05
                ' AM" gives flag "0", hour "01" and minutes "05", so "00105".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on").ToString, 1, 2)
                    End If
                End If
                ' sun2off "12:30 PM" takes the non-"A" branch, and its hour "12" becomes "00", so
                ' the off half is "10030". Together with "01:05 AM" above, field 2 reads
                ' "0010510030".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off").ToString, 1, 2)
                    End If
                End If
                ' Field 2 (sun2on/sun2off), starting at offset 11 when earlier fields are full
                ' width. Each field starts 11 characters after the one before: ten characters plus
                ' a comma.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off").ToString, 4, 2) & ",")

                ' Example for field 3: mon1on "07:00 AM" and mon1off "03:45 PM" give "00700" and
                ' "10345", written as "0070010345,".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on").ToString, 1, 2)
                    End If
                End If
                ' A value padded with a leading space, such as " 3:45 PM", still has "P" at
                ' position 7. It gives flag "1", hour " 3" and minutes "45", so "1 345": five
                ' characters, but with a space where a digit would be.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off").ToString, 1, 2)
                    End If
                End If
                ' Field 3 (mon1on/mon1off), offset 22.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off").ToString, 4, 2) & ",")

                ' A value that carries seconds, such as "06:15:00 AM", has "0" at position 7 and
                ' falls to the "1" branch. The hour "06" and minutes "15" give "10615", the same
                ' text that "06:15 PM" produces.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on").ToString, 1, 2)
                    End If
                End If
                ' Hour text "00" is copied unchanged. "00:30 AM" therefore encodes as "00030", the
                ' same as "12:30 AM", whose "12" is rewritten to "00".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off").ToString, 1, 2)
                    End If
                End If
                ' Field 4 (mon2on/mon2off), offset 33.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off").ToString, 4, 2) & ",")

                ' Trace of a one-digit hour: "8:30 AM" has "8:" at positions 1-2, "0 " at 4-5 and
                ' "M" at 7. It yields flag "1", hour "8:" and minutes "0 ", so the on half reads
                ' "18:0 ".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on").ToString, 1, 2)
                    End If
                End If
                ' Nothing here compares the on and off times of a pair. tue1on "10:00 PM" with
                ' tue1off "02:00 AM" is written as given, "11000" then "00200".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off").ToString, 1, 2)
                    End If
                End If
                ' Field 5 (tue1on/tue1off), offset 44.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off").ToString, 4, 2) & ",")

                ' Hour digits are copied without a range test. "13:00 PM" has "P" at position 7
                ' and gives flag "1" and hour "13", so "11300".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on").ToString, 1, 2)
                    End If
                End If
                ' Only characters 1, 2, 4, 5 and 7 are read; characters 3 and 6 and anything after
                ' 7 are ignored. "09-15 AM" and "09:15 AM" both give "00915".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off").ToString, 1, 2)
                    End If
                End If
                ' Field 6 (tue2on/tue2off), offset 55.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off").ToString, 4, 2) & ",")

                ' The DataRow indexer throws if a named column such as "wed1on" is missing from
                ' the table. Control then goes to the Catch after FileMode.Create has already
                ' emptied this board's file.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off").ToString, 1, 2)
                    End If
                End If
                ' Field 7 (wed1on/wed1off), offset 66.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off").ToString, 4, 2) & ",")

                ' Mid counts from 1, so position 7 is the seventh character. In "05:50 PM" that
                ' character is "P", which gives "10550".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off").ToString, 1, 2)
                    End If
                End If
                ' Field 8 (wed2on/wed2off), offset 77.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off").ToString, 4, 2) & ",")

                ' Example: thu1on "11:45 AM" gives "01145", and thu1off "12:15 PM" gives "10015".
                ' The encoded off hour "00" is lower than the on hour "11" even though it is later
                ' in the day, because 12 is written as 00 under either flag.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off").ToString, 1, 2)
                    End If
                End If
                ' Field 9 (thu1on/thu1off), offset 88.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off").ToString, 4, 2) & ",")

                If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off").ToString, 1, 2)
                    End If
                End If
                ' Field 10 (thu2on/thu2off), offset 99.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off").ToString, 4, 2) & ",")

                ' Example: fri1on "06:00 AM" and fri1off "06:00 PM" give "0060010600". The two
                ' halves differ only in their flag character.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off").ToString, 1, 2)
                    End If
                End If
                ' Field 11 (fri1on/fri1off), offset 110.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off").ToString, 4, 2) & ",")

                ' Minutes are copied as text just like the hour, with no range test. "08:75 AM"
                ' gives "00875".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off").ToString, 1, 2)
                    End If
                End If
                ' Field 12 (fri2on/fri2off), offset 121.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off").ToString, 4, 2) & ",")

                ' Example: sat1on "12:05 AM" gives flag "0", hour "00" and minutes "05", so
                ' "00005".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off").ToString, 1, 2)
                    End If
                End If
                ' Field 13 (sat1on/sat1off), offset 132.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off").ToString, 4, 2) & ",")

                ' Last field of the first set. With well-formed values it fills offsets 143 to
                ' 152, and the comma after it at 153 puts field 15 at offset 154.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off").ToString, 1, 2)
                    End If
                End If
                ' Field 14 (sat2on/sat2off), offset 143. This ends the first set of 14 fields. The
                ' file carries no labels, so position is the only thing that identifies a field,
                ' and the write order must not change.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off").ToString, 4, 2) & ",")

                ' The same row supplies both sets, so field 1 and field 15 can hold different
                ' times for the same day and slot. Example: sun1on "08:00 AM" and sun1on2 "09:00
                ' AM" give "00800" at offset 0 and "00900" at offset 154.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off2").ToString, 1, 2)
                    End If
                End If
                ' Field 15 (sun1on2/sun1off2), offset 154. This starts the second set of 14
                ' fields, taken from the columns ending in "2", in the same day and slot order as
                ' the first set.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sun1off2").ToString, 4, 2) & ",")

                ' Mid returns an empty string when the start lies past the end of the text, rather
                ' than throwing. A short value such as "9:5" gives flag "1", hour "9:" and empty
                ' minutes, so only "19:" is written for this half.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off2").ToString, 1, 2)
                    End If
                End If
                ' Field 16 (sun2on2/sun2off2), offset 165.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sun2off2").ToString, 4, 2) & ",")

                ' Example: mon1on2 "10:30 PM" and mon1off2 "11:30 PM" give "10030" and "11130",
                ' written as "1003011130,".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off2").ToString, 1, 2)
                    End If
                End If
                ' Field 17 (mon1on2/mon1off2), offset 176.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("mon1off2").ToString, 4, 2) & ",")

                ' A 24-hour value such as "14:30" is only five characters long, so position 7 is
                ' missing and the flag is "1". With hour "14" and minutes "30" it gives "11430".
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off2").ToString, 1, 2)
                    End If
                End If
                ' Field 18 (mon2on2/mon2off2), offset 187.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("mon2off2").ToString, 4, 2) & ",")

                If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off2").ToString, 1, 2)
                    End If
                End If
                ' Field 19 (tue1on2/tue1off2), offset 198.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("tue1off2").ToString, 4, 2) & ",")

                If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off2").ToString, 1, 2)
                    End If
                End If
                ' Field 20 (tue2on2/tue2off2), offset 209.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("tue2off2").ToString, 4, 2) & ",")

                If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off2").ToString, 1, 2)
                    End If
                End If
                ' Field 21 (wed1on2/wed1off2), offset 220.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("wed1off2").ToString, 4, 2) & ",")

                If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off2").ToString, 1, 2)
                    End If
                End If
                ' Field 22 (wed2on2/wed2off2), offset 231.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("wed2off2").ToString, 4, 2) & ",")

                If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off2").ToString, 1, 2)
                    End If
                End If
                ' Field 23 (thu1on2/thu1off2), offset 242.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("thu1off2").ToString, 4, 2) & ",")

                If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off2").ToString, 1, 2)
                    End If
                End If
                ' Field 24 (thu2on2/thu2off2), offset 253.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("thu2off2").ToString, 4, 2) & ",")

                If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off2").ToString, 1, 2)
                    End If
                End If
                ' Field 25 (fri1on2/fri1off2), offset 264.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("fri1off2").ToString, 4, 2) & ",")

                If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off2").ToString, 1, 2)
                    End If
                End If
                ' Field 26 (fri2on2/fri2off2), offset 275.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("fri2off2").ToString, 4, 2) & ",")

                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off2").ToString, 1, 2)
                    End If
                End If
                ' Field 27 (sat1on2/sat1off2), offset 286.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sat1off2").ToString, 4, 2) & ",")

                ' Final pair. Example: sat2on2 "12:00 PM" and sat2off2 "12:00 AM" give "10000" and
                ' "00000", so the file ends with "1000000000" and no comma after it.
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on2").ToString, 7, 1) = "A" Then
                    firstsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on2").ToString, 1, 2)
                    End If
                Else
                    firstsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on2").ToString, 1, 2) = "12" Then
                        firstsunoff = "00"
                    Else
                        firstsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on2").ToString, 1, 2)
                    End If
                End If
                If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off2").ToString, 7, 1) = "A" Then
                    secondsunon = "0"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off2").ToString, 1, 2)
                    End If
                Else
                    secondsunon = "1"
                    If Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off2").ToString, 1, 2) = "12" Then
                        secondsunoff = "00"
                    Else
                        secondsunoff = Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off2").ToString, 1, 2)
                    End If
                End If
                ' The 28th and last field has no trailing comma. With every value well formed, the
                ' file holds 28 fields of 10 characters and 27 commas, 307 characters in all, with
                ' no line break. This field starts at offset 297.
                rcsfile.Write(firstsunon & firstsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2on2").ToString, 4, 2) & secondsunon & secondsunoff & Mid(KP_BoardsDataSet.Boards.Rows(b)("sat2off2").ToString, 4, 2))

                ' Close releases the file handle before the next board's file is opened. Anything
                ' written before a failure is not flushed unless this line is reached.
                rcsfile.Flush()
                rcsfile.Close()
                rcsfile.Dispose()
            Next
            ' Disposes the form only after the database writes and all schedule files have
            ' completed. On an exception the form stays open so the operator can correct the data
            ' and save again. Close ends the dialog first: Mono's ShowDialog does not end on
            ' Dispose alone, which leaves Setup disabled.
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            ' ex.ToString shows the full exception text, including the stack trace. Database
            ' updates and files finished before the failure remain in place.
            MsgBox("Error saving data, check your data and save again." & vbCrLf & vbCrLf & ex.ToString)
            ' Cancels only the pending Boards edit and reloads Boards from the database, dropping
            ' unsaved board changes on this form. The zones table and any files already written
            ' are left as they are.
            BoardsBindingSource1.CancelEdit()
            ' This is the form's own adapter, not Form1.BoardsTableAdapter. If the failure came
            ' before the main window's tables were refreshed, the main window keeps the data it
            ' held before the click.
            Me.BoardsTableAdapter.Fill(Me.KP_BoardsDataSet.Boards)

        End Try
    End Sub
End Class
