' Saves the edits made on this board and keypad-zone editor and spreads them into the main form's
' data. The Done handler makes sure at least one floor relay is on, commits the bindings and
' writes the local dataset. When a zone was renamed, it rewrites matching AccessZone values in the
' codes table and the default-zone setting. It then writes and reloads the main form's copies,
' recounts active boards to size the comm timer interval, and flags a download if anything
' changed. The Save handler commits without closing, reloads boards, sets two toolbar buttons by
' row count and relabels the 32 board checkboxes.
Imports System
Imports System.Threading.Thread
Imports System.IO.Ports
Imports GarnoNor.Form1

Partial Public Class kp_Boards_form
    Inherits System.Windows.Forms.Form


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Done.Click
        Dim c As Short
        ' Assigning Nothing to a Short gives 0, so the active-board count starts from zero.
        Dim Active_boards As Short = Nothing
        Try

            ' If none of the seven floor checkboxes is ticked, floor 1 is forced on and the user
            ' is told. This happens before validation and EndEdit, so the forced value is in place
            ' when the commit runs.
            If Fl1CheckBox.Checked = False And Fl2CheckBox.Checked = False And Fl3CheckBox.Checked = False And Fl4CheckBox.Checked = False And Fl5CheckBox.Checked = False And Fl6CheckBox.Checked = False And Fl7CheckBox.Checked = False Then
                Fl1CheckBox.Checked = True
                MsgBox("One of the elevator relays needs to be active, turning on floor 1.")
            End If

            ValidateActive(Me)
            BoardsBindingSource1.EndEdit()
            KPZonesBindingSource.EndEdit()
            ' HasChanges is read before UpdateAll, because a successful update accepts the row
            ' changes and HasChanges is false afterwards.
            If KP_BoardsDataSet.HasChanges Then changedsite = 2
            TableAdapterManager1.UpdateAll(KP_BoardsDataSet)

            ' az_name_changed = 1 means a keypad zone was renamed from prv_kpz_name to
            ' new_kpz_name. Every reference to the old name is moved to the new one.
            If az_name_changed = 1 Then
                Form1.Codes_BS.EndEdit()

                Dim copy_rwidx As Integer

                ' Every codes row whose AccessZone text equals the old name gets the new name.
                ' Non-matching rows are left untouched.
                For copy_rwidx = 0 To Form1.KeypadDataSet.codes.Rows.Count - 1


                    If prv_kpz_name = Form1.KeypadDataSet.codes.Rows(copy_rwidx)("AccessZone").ToString Then
                        Form1.KeypadDataSet.codes.Rows(copy_rwidx)("AccessZone") = new_kpz_name
                    End If
                Next

                ' The renamed rows are written first, then the table is reloaded so the in-memory
                ' copy matches the database.
                Form1.CodesTableAdapter.Update(Form1.KeypadDataSet.codes)

                Form1.CodesTableAdapter.Fill(Form1.KeypadDataSet.codes)

                ' Only the first Settings row is read. The default zone follows the rename only
                ' when it held the old name, and setup_Dialog1 is refilled so it shows the new
                ' value.
                If prv_kpz_name = Form1.GarnoNorSettingsDataSet.Settings.Rows(0).Item("DefaultAccessZone").ToString Then
                    Form1.GarnoNorSettingsDataSet.Settings.Rows(0).Item("DefaultAccessZone") = new_kpz_name

                    Form1.SettingsTableAdapter.Update(Form1.GarnoNorSettingsDataSet.Settings)

                    Form1.SettingsTableAdapter.Fill(Form1.GarnoNorSettingsDataSet.Settings)
                    setup_Dialog1.RefillSettings()
                End If
                ' Cleared so the same rename is not applied again on a later save.
                az_name_changed = 0

            End If


            ' The main form's own datasets are written before they are refilled, so pending
            ' changes there are not overwritten by the reload.
            Form1.kpzone_TableAdapterManager.UpdateAll(Form1.KP_BoardsDataSet)
            Form1.Codes_TableAdapterManager.UpdateAll(Form1.KeypadDataSet)
            Form1.Boards_TableAdapterManager.UpdateAll(Form1.KP_BoardsDataSet)

            Form1.KPZonesTableAdapter.Fill(Form1.KP_BoardsDataSet.KPZones)
            Form1.CodesTableAdapter.Fill(Form1.KeypadDataSet.codes)

            Form1.BoardsTableAdapter.Fill(Form1.KP_BoardsDataSet.Boards)
            DialogResult = Windows.Forms.DialogResult.OK

            Me.Close()

            ' Reset before the scan, so it ends up True only when at least one active board has
            ' "Exit" in its EntryExit text. InStr returns 0 when the text is absent.
            Has_exit_kp = False

            ' Rows are indexed from c - 1 because the loop counts from 1. An empty Boards table
            ' skips the loop and leaves the count at 0.
            For c = 1 To KP_BoardsDataSet.Boards.Count
                If KP_BoardsDataSet.Boards.Rows(c - 1).Item("Active") = True Then
                    Active_boards += 1
                    If InStr(KP_BoardsDataSet.Boards.Rows(c - 1).Item("EntryExit").ToString(), "Exit") > 0 Then
                        Has_exit_kp = True
                    End If

                End If
            Next

            ' The count picks offline_time: for example, 12 active boards falls in 10 To 14 and
            ' gives 45000, and 2 boards gives 30000. A count above 32 matches no case, so
            ' offline_time keeps its earlier value.
            Select Case Active_boards
                Case Is < 3
                    offline_time = 30000
                Case 3 To 4
                    offline_time = 35000
                Case 5 To 9
                    offline_time = 40000
                Case 10 To 14
                    offline_time = 45000
                Case 15 To 19
                    offline_time = 65000
                Case 20 To 24
                    offline_time = 80000
                Case 25 To 32
                    offline_time = 100000
            End Select

            commTimer.Interval = offline_time


            ' changedsite is 2 only when a HasChanges check found edits. It is reset here,
            ' downloading is set and both command variables get &HE7 before setup_Dialog1 is
            ' closed.
            If changedsite = 2 Then
                changedsite = 0
                downloading = True
                command_byte_holder = &HE7
                command_byte = &HE7
                setup_Dialog1.Close()
            End If

        Catch ex As Exception
            MsgBox("Error saving data, check your data and save again.")
            ' On failure the pending edit is cancelled and Boards is reloaded from the database,
            ' so the grid drops values that could not be saved. The form stays open.
            BoardsBindingSource1.CancelEdit()
            BoardsTableAdapter.Fill(Me.KP_BoardsDataSet.Boards)

        End Try
        ' Runs after both the success and the failure path.
        floaded = 0
    End Sub

    Private Sub BoardsBindingSource1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoardsBindingSource1BindingNavigatorSaveItem.Click

        Dim c As Integer
        Try
            ValidateActive(Me)
            BoardsBindingSource1.EndEdit()

            If KP_BoardsDataSet.HasChanges Then changedsite = 2
            TableAdapterManager1.UpdateAll(KP_BoardsDataSet)
            BoardsTableAdapter1.Fill(KP_BoardsDataSet.Boards)
            ' ToolStripButton6 is enabled only when at least two board rows exist.
            ' ToolStripButton5 is enabled only while there are 31 rows or fewer, so it turns off
            ' at 32.
            If KP_BoardsDataSet.Boards.Rows.Count < 2 Then
                ToolStripButton6.Enabled = False
            Else
                ToolStripButton6.Enabled = True
            End If
            If KP_BoardsDataSet.Boards.Rows.Count > 31 Then
                ToolStripButton5.Enabled = False
            Else
                ToolStripButton5.Enabled = True
            End If


            ' Every label is reset to its number first, so a checkbox whose board row is gone
            ' shows its number again instead of a stale name.
            CheckBox2.Text = "1"
            CheckBox3.Text = "2"
            CheckBox4.Text = "3"
            CheckBox5.Text = "4"
            CheckBox6.Text = "5"
            CheckBox7.Text = "6"
            CheckBox8.Text = "7"
            CheckBox9.Text = "8"
            CheckBox10.Text = "9"
            CheckBox11.Text = "10"
            CheckBox12.Text = "11"
            CheckBox13.Text = "12"
            CheckBox14.Text = "13"
            CheckBox15.Text = "14"
            CheckBox16.Text = "15"
            CheckBox17.Text = "16"
            CheckBox18.Text = "17"
            CheckBox19.Text = "18"
            CheckBox20.Text = "19"
            CheckBox21.Text = "20"
            CheckBox22.Text = "21"
            CheckBox23.Text = "22"
            CheckBox24.Text = "23"
            CheckBox25.Text = "24"
            CheckBox26.Text = "25"
            CheckBox27.Text = "26"
            CheckBox28.Text = "27"
            CheckBox29.Text = "28"
            CheckBox30.Text = "29"
            CheckBox31.Text = "30"
            CheckBox32.Text = "31"
            CheckBox33.Text = "32"

            For c = 0 To KP_BoardsDataSet.Boards.Count - 1
                ' Board numbers 1 to 32 map to CheckBox2 to CheckBox33, an offset of one. A row
                ' with a Board value outside that range changes no label.
                Select Case KP_BoardsDataSet.Boards.Rows(c).Item("Board")
                    Case 1
                        CheckBox2.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 2
                        CheckBox3.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 3
                        CheckBox4.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 4
                        CheckBox5.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 5
                        CheckBox6.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 6
                        CheckBox7.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 7
                        CheckBox8.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 8
                        CheckBox9.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 9
                        CheckBox10.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 10
                        CheckBox11.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 11
                        CheckBox12.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 12
                        CheckBox13.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 13
                        CheckBox14.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 14
                        CheckBox15.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 15
                        CheckBox16.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 16
                        CheckBox17.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 17
                        CheckBox18.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 18
                        CheckBox19.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 19
                        CheckBox20.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 20
                        CheckBox21.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 21
                        CheckBox22.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 22
                        CheckBox23.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 23
                        CheckBox24.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 24
                        CheckBox25.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 25
                        CheckBox26.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 26
                        CheckBox27.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 27
                        CheckBox28.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 28
                        CheckBox29.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 29
                        CheckBox30.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 30
                        CheckBox31.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 31
                        CheckBox32.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                    Case 32
                        CheckBox33.Text = KP_BoardsDataSet.Boards.Rows(c).Item("Name")
                End Select

            Next


        Catch ex As Exception
            ' Unlike the Done handler, this shows the exception text and does not cancel or
            ' reload, so the user's edits stay on screen for another try.
            MsgBox("Error saving data, check your data and save again." & vbCrLf & vbCrLf & ex.ToString)

        End Try

    End Sub


End Class
