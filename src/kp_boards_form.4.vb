' Edits keypad boards and access zones in KP_BoardsDataSet, adapting the grids to the system type
' at load and writing zone edits back to the database. Load fills both tables, sets which columns
' and buttons show, enables toolbar buttons by row count, labels the board checkboxes, and only
' then sets floaded. The zone grid events and the save button share new_tz, prv_kpz_name,
' new_kpz_name and az_name_changed. Begin-edit captures the old zone name, value-changed records a
' rename, and save pushes that rename into the codes table and the default setting. Adding a zone
' sets new_tz, which suspends row-leave autosave until save clears it.
Partial Public Class kp_Boards_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both Fill calls must come before the row-count checks and the checkbox loop below, because
    ''' those read the freshly loaded tables.
    ''' </summary>
    Private Sub kp_Boards_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KPZonesTableAdapter.Fill(Me.KP_BoardsDataSet.KPZones)
        BoardsTableAdapter1.Fill(Me.KP_BoardsDataSet.Boards)
        ' Settings row 0 holds the system type. UFLASH hides the done, relay-setup and elevator
        ' controls and shows the USB button. It also shows the nameb/entryexitb columns and hides
        ' the other option columns. Every other type shows the full column set except
        ' nameb/entryexitb.
        If Form1.GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then
            Btn_Done.Visible = False
            USB_Btn.Visible = True
            zone_rely_setup_btn.Visible = False
            eleGroupBox.Visible = False
            Me.BoardsDataGridView1.Columns("Active").Visible = False
            Me.BoardsDataGridView1.Columns("Board").Visible = True
            Me.BoardsDataGridView1.Columns("name1").Visible = True
            Me.BoardsDataGridView1.Columns("entryexit1").Visible = True
            Me.BoardsDataGridView1.Columns("passback").Visible = False
            Me.BoardsDataGridView1.Columns("arming").Visible = False
            Me.BoardsDataGridView1.Columns("shownames").Visible = False
            Me.BoardsDataGridView1.Columns("KP_Type").Visible = False
            Me.BoardsDataGridView1.Columns("KP_COM_Source").Visible = False
            Me.BoardsDataGridView1.Columns("relaytimers").Visible = True
            Me.BoardsDataGridView1.Columns("allowdue").Visible = False
            Me.BoardsDataGridView1.Columns("nameb").Visible = True
            Me.BoardsDataGridView1.Columns("entryexitb").Visible = True
            Me.BoardsDataGridView1.Columns("sysman_relays").Visible = False
            Me.BoardsDataGridView1.Columns("aux_Relay_board").Visible = False
        Else
            Btn_Done.Visible = True
            USB_Btn.Visible = False
            zone_rely_setup_btn.Visible = True
            eleGroupBox.Visible = True
            Me.BoardsDataGridView1.Columns("Active").Visible = True
            Me.BoardsDataGridView1.Columns("Board").Visible = True
            Me.BoardsDataGridView1.Columns("name1").Visible = True
            Me.BoardsDataGridView1.Columns("entryexit1").Visible = True
            Me.BoardsDataGridView1.Columns("passback").Visible = True
            Me.BoardsDataGridView1.Columns("arming").Visible = True
            Me.BoardsDataGridView1.Columns("shownames").Visible = True
            Me.BoardsDataGridView1.Columns("KP_Type").Visible = True
            Me.BoardsDataGridView1.Columns("KP_COM_Source").Visible = True
            Me.BoardsDataGridView1.Columns("relaytimers").Visible = True
            Me.BoardsDataGridView1.Columns("allowdue").Visible = True
            Me.BoardsDataGridView1.Columns("nameb").Visible = False
            Me.BoardsDataGridView1.Columns("entryexitb").Visible = False
            Me.BoardsDataGridView1.Columns("sysman_relays").Visible = True
            Me.BoardsDataGridView1.Columns("aux_Relay_board").Visible = True
        End If

        ' ToolStripButton6 needs at least two board rows, and ToolStripButton5 turns off above 31
        ' rows. For example, 32 boards disables ToolStripButton5 and 1 board disables
        ' ToolStripButton6. Zone buttons 8 and 7 use the same limits on KPZones.
        If Me.KP_BoardsDataSet.Boards.Rows.Count < 2 Then
            ToolStripButton6.Enabled = False
        Else
            ToolStripButton6.Enabled = True
        End If
        If Me.KP_BoardsDataSet.Boards.Rows.Count > 31 Then
            ToolStripButton5.Enabled = False
        Else
            ToolStripButton5.Enabled = True
        End If
        If Me.KP_BoardsDataSet.KPZones.Rows.Count < 2 Then
            ToolStripButton8.Enabled = False
        Else
            ToolStripButton8.Enabled = True
        End If
        If Me.KP_BoardsDataSet.KPZones.Rows.Count > 31 Then
            ToolStripButton7.Enabled = False
        Else
            ToolStripButton7.Enabled = True
        End If

        ' This runs after the system-type branch, so for this interface value it overrides the
        ' allowdue visibility set there.
        If Form1.mangment_interface_company = "LifeOS" Then
            Me.BoardsDataGridView1.Columns("allowdue").Visible = False
        End If

        ' Board numbers label the checkboxes offset by one: board 1 sets CheckBox2, board 5 sets
        ' CheckBox6, and board 32 sets CheckBox33. Board values outside 1–32 are ignored, and a
        ' checkbox with no matching board keeps its existing text.
        For ix = 0 To KP_BoardsDataSet.Boards.Count - 1
            Dim bs = KP_BoardsDataSet.Boards.Rows(ix).Item("Board")
            If bs = 1 Then
                Me.CheckBox2.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 2 Then
                Me.CheckBox3.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 3 Then
                Me.CheckBox4.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 4 Then
                Me.CheckBox5.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 5 Then
                Me.CheckBox6.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 6 Then
                Me.CheckBox7.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 7 Then
                Me.CheckBox8.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 8 Then
                Me.CheckBox9.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 9 Then
                Me.CheckBox10.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 10 Then
                Me.CheckBox11.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 11 Then
                Me.CheckBox12.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 12 Then
                Me.CheckBox13.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 13 Then
                Me.CheckBox14.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 14 Then
                Me.CheckBox15.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 15 Then
                Me.CheckBox16.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 16 Then
                Me.CheckBox17.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 17 Then
                Me.CheckBox18.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 18 Then
                Me.CheckBox19.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 19 Then
                Me.CheckBox20.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 20 Then
                Me.CheckBox21.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 21 Then
                Me.CheckBox22.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 22 Then
                Me.CheckBox23.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 23 Then
                Me.CheckBox24.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 24 Then
                Me.CheckBox25.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 25 Then
                Me.CheckBox26.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 26 Then
                Me.CheckBox27.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 27 Then
                Me.CheckBox28.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 28 Then
                Me.CheckBox29.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 29 Then
                Me.CheckBox30.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 30 Then
                Me.CheckBox31.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 31 Then
                Me.CheckBox32.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            ElseIf bs = 32 Then
                Me.CheckBox33.Text = Me.KP_BoardsDataSet.Boards.Rows(ix).Item("Name")
            End If
        Next
        ' This is set last so that value changes raised while the tables load are not recorded as
        ' renames by CellValueChanged.
        floaded = 1
    End Sub

    Private Sub ToolStripButton13_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        Try
            ' If an On-Site system has all seven floor boxes clear, floor 1 is forced on before
            ' validation so that one elevator relay stays active.
            If Form1.GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" And Fl1CheckBox.Checked = False And Fl2CheckBox.Checked = False And Fl3CheckBox.Checked = False And Fl4CheckBox.Checked = False And Fl5CheckBox.Checked = False And Fl6CheckBox.Checked = False And Fl7CheckBox.Checked = False Then
                Fl1CheckBox.Checked = True
                MsgBox("One of the elevator relays needs to be active, turning on floor 1.")
            End If
            ValidateActive(Me)
            ' EndEdit commits the grid's pending edit into the dataset first. Without it,
            ' HasChanges and the Update calls would miss the row still being edited.
            Me.KPZonesBindingSource.EndEdit()
            If KP_BoardsDataSet.HasChanges Then changedsite = 2
            KPZonesTableAdapter.Update(KP_BoardsDataSet.KPZones)
            Me.TableAdapterManager1.UpdateAll(Me.KP_BoardsDataSet)
            ' The zones are reloaded after the writes. Clearing new_tz then resumes row-leave
            ' autosave and rename tracking after an add.
            Me.KPZonesTableAdapter.Fill(Me.KP_BoardsDataSet.KPZones)
            new_tz = 0
            ' A rename recorded by CellValueChanged is applied to every code whose AccessZone text
            ' equals the old name. For example, renaming Lobby to Front moves all Lobby codes to
            ' Front. The codes are then saved and reloaded.
            If az_name_changed = 1 Then
                Form1.Codes_BS.EndEdit()
                Dim i As Integer
                For i = 0 To Form1.KeypadDataSet.codes.Rows.Count - 1
                    If prv_kpz_name = Form1.KeypadDataSet.codes.Rows(i).Item("AccessZone").ToString Then
                        Form1.KeypadDataSet.codes.Rows(i).Item("AccessZone") = new_kpz_name
                    End If
                Next
                Form1.CodesTableAdapter.Update(Form1.KeypadDataSet.codes)
                Form1.CodesTableAdapter.Fill(Form1.KeypadDataSet.codes)
                ' If the renamed zone was the default access zone, the setting is rewritten as
                ' well. The setup dialog then reloads its settings so it does not keep the old
                ' name.
                If prv_kpz_name = Form1.GarnoNorSettingsDataSet.Settings.Rows(0).Item("DefaultAccessZone").ToString Then
                    Form1.GarnoNorSettingsDataSet.Settings.Rows(0).Item("DefaultAccessZone") = new_kpz_name
                    Form1.SettingsTableAdapter.Update(Form1.GarnoNorSettingsDataSet.Settings)
                    Form1.SettingsTableAdapter.Fill(Form1.GarnoNorSettingsDataSet.Settings)
                    setup_Dialog1.RefillSettings()
                End If
                az_name_changed = 0
            End If
            ' The button limits are recomputed because the save may have changed the zone count.
            If Me.KP_BoardsDataSet.KPZones.Rows.Count < 2 Then
                ToolStripButton8.Enabled = False
            Else
                ToolStripButton8.Enabled = True
            End If
            If Me.KP_BoardsDataSet.KPZones.Rows.Count > 31 Then
                ToolStripButton7.Enabled = False
            Else
                ToolStripButton7.Enabled = True
            End If
        Catch ex As Exception
            MsgBox("Error saving data, check your data and save again.")
        End Try
    End Sub

    ''' <summary>
    ''' Checks whether any code uses the current zone. Both zone buttons are disabled first. The
    ''' zone name is read by using the binding position as an index into the KPZones rows.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        Dim zone_in_use As String = "  "
        Dim fnd_cnt As Integer = 0
        Try
            ToolStripButton8.Enabled = False
            ToolStripButton7.Enabled = False
            record_pos = BindingNavigator1.BindingSource.Position
            zone_in_use = Me.KP_BoardsDataSet.KPZones.Rows(BindingNavigator1.BindingSource.Position).Item("ZoneName")
            For ix = 0 To Form1.KeypadDataSet.codes.Rows.Count - 1
                If zone_in_use = Form1.KeypadDataSet.codes.Rows(ix).Item("AccessZone") Then
                    fnd_cnt = fnd_cnt + 1
                End If

            Next
            ' When codes use the zone, for example three of them, the message reports "3 Codes".
            ' The pending edit is then cancelled, the zones are reloaded from the database, and
            ' the form closes.
            If fnd_cnt > 0 Then
                MsgBox("Access Zone '" & zone_in_use & "' is in use by " & fnd_cnt & " Codes. Can't delete it now.")
                Me.KPZonesBindingSource.CancelEdit()
                KPZonesTableAdapter.Fill(Me.KP_BoardsDataSet.KPZones)
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub KPZonesDataGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles KPZonesDataGridView.CellBeginEdit
        Try
            ' Captures the zone name before editing so CellValueChanged can detect a rename. This
            ' is skipped while a new zone row is being added, since that row has no previous name.
            If new_tz <> 1 Then prv_kpz_name = KPZonesBindingSource(e.RowIndex)("ZoneName")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub KPZonesDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles KPZonesDataGridView.CellValueChanged
        Try
            ' The floaded check keeps load-time changes out, and the new_tz check keeps a new zone
            ' from counting as a rename. Only a ZoneName that differs from the captured name sets
            ' az_name_changed for the save handler.
            If floaded = 1 And new_tz <> 1 Then
                If prv_kpz_name <> KPZonesBindingSource(e.RowIndex)("ZoneName") Then
                    new_kpz_name = KPZonesBindingSource(e.RowIndex)("ZoneName")
                    az_name_changed = 1
                End If
            End If
            ' Any dataset change, not only a rename, sets changedsite to 2.
            If KP_BoardsDataSet.HasChanges Then changedsite = 2
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click

        Try
            ' At 64 zones the current zones are committed and saved, the limit is reported, and
            ' the form closes.
            If KP_BoardsDataSet.KPZones.Count = 64 Then
                Me.KPZonesBindingSource.EndEdit()
                KPZonesTableAdapter.Update(KP_BoardsDataSet.KPZones)
                MsgBox("No more AccessZones are allowed.")
                Me.Close()
            Else
                ' Otherwise both zone buttons stay disabled. new_tz = 1 suspends row-leave
                ' autosave and rename tracking until the save handler clears it.
                ToolStripButton7.Enabled = False
                ToolStripButton8.Enabled = False
                new_tz = 1
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub KPZonesDataGridView_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles KPZonesDataGridView.RowLeave
        Try
            ' Autosaves when the user leaves a zone row. It uses the same validation and commit as
            ' the save button, but it skips the floor check and the rename propagation.
            If new_tz <> 1 Then
                ValidateActive(Me)
                Me.KPZonesBindingSource.EndEdit()
                TableAdapterManager1.UpdateAll(Me.KP_BoardsDataSet)
                new_tz = 0
            End If
        Catch ex As Exception
            MsgBox("Error saving data, check your data and save again.")
            ' On failure the current edit is cancelled and the zones are reloaded from the
            ' database, which discards unsaved zone edits.
            KPZonesBindingSource.CancelEdit()
            KPZonesTableAdapter.Fill(Me.KP_BoardsDataSet.KPZones)
        End Try
    End Sub

End Class
