' Saves the setup dialog's settings when OK is pressed and passes the result to the main window
' and to shared program state. The handler commits pending edits in the bound controls and notes
' whether any stored value really changed. It then writes both tables back through their adapters
' and copies six database files into a timestamped backup folder. Next it sets the main window's
' file watcher or timer for the chosen management software, records that choice in bit 0 of
' config_bits, and saves and reloads that table for both forms. Last, it maps the communication
' speed to a delay and, if anything changed, releases the serial port and timers and sets the main
' window's reboot flag.
Partial Public Class setup_Dialog1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the Try block is guarded. The speed mapping, codice2, the shutdown and Close run after
    ''' it either way, and each reads row 0 of both tables.
    ''' </summary>
    Public Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim mystr4 As String

        Try
            ' Timer polling is switched off first. It comes back on below only for the timer-based
            ' management choice, so any other choice, or an exception, leaves it off.
            Form1.QuickBooksTimer.Enabled = False
            SM_Comm_settings.Visible = False
            update_btn.Visible = False
            Button1.Visible = False

            ' An empty stored password counts as logged in, and the main window's logon button and
            ' its label are hidden.
            If GarnoNorSettingsDataSet.Settings.Rows(0)("userpw").ToString = "" Then
                logged_in = 1
                Form1.logon_btn.Visible = False
                Form1.Label18.Visible = False
            End If

            ' Validate and EndEdit must run before the check below. Otherwise edits still pending in
            ' the bound controls are not counted.
            ValidateActive(Me)

            Me.SettingsBindingSource.EndEdit()

            Me.SysManBindingSource.EndEdit()

            ' This is checked before the adapter updates, because a successful Update accepts the
            ' changes. Mono's bindings write every box back into its row, a stored null as the ""
            ' or the date (today) that the box shows for it, so only a value that differs counts.
            Dim changed = Function(r As DataRow) r.RowState = DataRowState.Modified AndAlso r.Table.Columns.Cast(Of DataColumn).Any(Function(c) r(c, DataRowVersion.Original).ToString <> r(c).ToString And Not (IsDBNull(r(c, DataRowVersion.Original)) And r(c).Equals(Today)))
            ' changedsite is what later triggers closing the port and the restart request, so a
            ' save with no real change skips them.
            If changed(GarnoNorSettingsDataSet.Settings.Rows(0)) Or changed(GarnoNorSettingsDataSet.SysMan.Rows(0)) Then

                changedsite = 1

            End If

            ' Settings is saved before SysMan, and SysMan is saved again below after config_bits
            ' is edited.
            Me.SettingsTableAdapter.Update(Me.GarnoNorSettingsDataSet.Settings)

            Me.SysManTableAdapter.Update(Me.GarnoNorSettingsDataSet.SysMan)


            If Me.GarnoNorSettingsDataSet.Settings.Rows(0)("disable_error_messages") = True Then
                disable_error_msgs = True
            Else
                disable_error_msgs = False

            End If


            'backup databases after setup save
            mystr4 = Now

            mystr4 = Replace(mystr4, ":", "-")

            mystr4 = Replace(mystr4, "/", "_")

            Dim objDirectory As System.IO.Directory
            ' CreateDirectory is Shared and does nothing if the backup folder already exists.
            objDirectory.CreateDirectory(MachinePath(data_Path & "\garnonor Backup"))

            ' Each copy overwrites a backup of the same name, so two saves in the same second keep
            ' only the later one. A missing source file throws, and the rest of the Try block is
            ' skipped, including the management setup.
            System.IO.File.Copy(MachinePath(data_Path & "\keypad.mdb"), MachinePath(data_Path & "\garnonor Backup\keypad " & mystr4 & ".mdb"), True)
            System.IO.File.Copy(MachinePath(data_Path & "\garnonorsettings.mdb"), MachinePath(data_Path & "\garnonor Backup\garnonorsettings " & mystr4 & ".mdb"), True)
            System.IO.File.Copy(MachinePath(data_Path & "\kplogdb.mdb"), MachinePath(data_Path & "\garnonor Backup\kplogdb " & mystr4 & ".mdb"), True)
            System.IO.File.Copy(MachinePath(data_Path & "\relay_times_db.mdb"), MachinePath(data_Path & "\garnonor Backup\relay_times_db " & mystr4 & ".mdb"), True)
            System.IO.File.Copy(MachinePath(data_Path & "\tzdb.mdb"), MachinePath(data_Path & "\garnonor Backup\tzdb " & mystr4 & ".mdb"), True)
            System.IO.File.Copy(MachinePath(data_Path & "\KP_Boards.mdb"), MachinePath(data_Path & "\garnonor Backup\KP_Boards " & mystr4 & ".mdb"), True)

            ' Any choice other than None turns the link on: sitelink becomes 1, the watcher filter
            ' picks the file name whose change triggers an update, and Panel3 and both code
            ' buttons are disabled.
            If Me.GarnoNorSettingsDataSet.Settings.Rows(0)("ManagementSoftware") <> "None" Then

                Form1.sitelink = 1

                Form1.mangment_interface_company = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("ManagementSoftware")

                ' Most choices change only the filter and keep the watcher's current folder. The
                ' timer-based choice disables the watcher instead, and a name not listed here
                ' leaves the watcher as it was.
                Select Case Form1.mangment_interface_company
                    Case "SiteLink"
                        Form1.FileWatcher.Filter = "update.xml"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "Storage Commander"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "Space Control"
                        Form1.FileWatcher.Filter = "update.dta"

                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "LifeOS"
                        Form1.FileWatcher.Filter = "update.dta"

                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "DOMICO"
                        Form1.FileWatcher.Filter = "DMUCI"
                        Form1.FileWatcher.EnableRaisingEvents = True

                    Case "QuickBooks"
                        Form1.FileWatcher.EnableRaisingEvents = False
                        Form1.QuickBooksTimer.Enabled = True
                    Case "Self Storage Manager"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "Yardi Genesis2"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "Yardi Store"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "StorEDGE"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "Stor Master"
                        ' The folder name begins with ChrW(160), a non-breaking space, not an
                        ' ordinary space, so typing a plain space would point at a different
                        ' folder.
                        Form1.FileWatcher.Path = MachinePath("C:\" + ChrW(160) + "PTI")
                        Form1.FileWatcher.Filter = "PTI.DAT"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "TRACKUM"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "SyraSoft"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "WebSelfStorage"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "Slave Site"
                        Form1.FileWatcher.Filter = "update.rcs"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "Quikstor Express"
                        Form1.FileWatcher.Filter = "QSLink.FIL"
                        Form1.FileWatcher.EnableRaisingEvents = True
                    Case "Quikstor Cloud"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True

                    Case "SWAMP"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True

                    Case "Hummingbird"
                        Form1.FileWatcher.Filter = "update.dta"
                        Form1.FileWatcher.EnableRaisingEvents = True
                End Select

                ' Or &H1 sets bit 0 and keeps the other bits, so 6 becomes 7.
                GarnoNorSettingsDataSet.SysMan.Rows(0)("config_bits") = GarnoNorSettingsDataSet.SysMan.Rows(0)("config_bits") Or &H1
                Form1.Panel3.Enabled = False
                Form1.Codes_BN.Enabled = False
                Form1.Codes_BN2.Enabled = False

            Else
                Form1.sitelink = 0
                ' And &HFE clears bit 0 but also drops any bits above the low eight, so 7 becomes
                ' 6 and 263 also becomes 6.
                GarnoNorSettingsDataSet.SysMan.Rows(0)("config_bits") = GarnoNorSettingsDataSet.SysMan.Rows(0)("config_bits") And &HFE

                ' With no codes loaded, Panel3 is disabled. Otherwise it is enabled only when
                ' logged in, and a user not logged in leaves it as it was.
                If Form1.KeypadDataSet.codes.Count = 0 Then
                    Form1.Panel3.Enabled = False

                ElseIf logged_in = 1 And Me.GarnoNorSettingsDataSet.Settings.Rows(0)("ManagementSoftware") = "None" Then
                    Form1.Panel3.Enabled = True
                End If

                If logged_in = 1 Then
                    Form1.Codes_BN.Enabled = True
                End If
                Form1.Codes_BN2.Enabled = True

                ' With no link, both the watcher and the timer are stopped.
                Form1.FileWatcher.EnableRaisingEvents = False
                Form1.QuickBooksTimer.Enabled = False

            End If
            ' config_bits was written straight into the row, so this second Update stores it. Fill
            ' then reloads the table here and in the main window's own dataset, so both see the
            ' saved value.
            Me.SysManBindingSource.EndEdit()
            Me.SysManTableAdapter.Update(Me.GarnoNorSettingsDataSet.SysMan)
            Me.SysManTableAdapter.Fill(Me.GarnoNorSettingsDataSet.SysMan)

            Form1.SysManTableAdapter.Fill(Form1.GarnoNorSettingsDataSet.SysMan)

        Catch emsg As Exception
            ' The full exception text is shown, and the handler carries on with whatever was saved
            ' before the failure.
            MsgBox("Data Error. " & emsg.ToString)
        End Try

        ' FAST gives 1, Normal 10,000,000, SLOW 1,000,000,000, and the digits 2 to 9 give the
        ' values between. Anything else falls to 100,000,000, including "4" and a null, which
        ' ToString turns into "".
        Select Case Me.GarnoNorSettingsDataSet.SysMan.Rows(0)("sysman_com_type").ToString
            Case Is = "FAST"
                sysman_comm_type_delay = 1
            Case Is = "2"
                sysman_comm_type_delay = 10000
            Case Is = "3"
                sysman_comm_type_delay = 1000000
            Case "Normal"
                sysman_comm_type_delay = 10000000
            Case Is = "5"
                sysman_comm_type_delay = 50000000
            Case Is = "6"
                sysman_comm_type_delay = 100000000
            Case Is = "7"
                sysman_comm_type_delay = 250000000
            Case Is = "8"
                sysman_comm_type_delay = 500000000
            Case Is = "9"
                sysman_comm_type_delay = 750000000
            Case "SLOW"
                sysman_comm_type_delay = 1000000000
            Case Else

                sysman_comm_type_delay = 100000000

        End Select

        ' codice2 is refreshed on every OK, whether or not anything changed.
        codice2 = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("codiceii")


        If changedsite = 1 Then

            ' Polling stops before the log entries are written and before the port is released.
            comm_poll_Timer.Enabled = False
            msg_flg2 = 0
            Form1.msglog("", "", "", "", "", "", "GarnoNor", "Setting Changed")
            comm.RtsEnable = False
            msg_flg2 = 0
            Form1.msglog("", "", "", "", "", "", "GarnoNor", "Program Shut Down")
            'close comm port because something changed in the settings

            Form1.log_DataSet.status.Rows(0)("good_shutdown") = True
            ' good_shutdown is saved to the status table before the port is closed and disposed.
            Form1.StatusBindingSource.EndEdit()
            Form1.StatusTableAdapter.Update(Form1.log_DataSet.status)
            If comm.IsOpen = True Then
                comm.Close()
            End If
            comm.Dispose()
            commTimer.Dispose()
            comm_poll_Timer.Dispose()

            xip1 = Val(Microsoft.VisualBasic.Left(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_ip"), 3)).ToString
            xip2 = Val(Mid(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_ip"), 5, 3)).ToString
            xip3 = Val(Mid(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_ip"), 9, 3)).ToString
            xip4 = Val(Microsoft.VisualBasic.Right(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_ip"), 3)).ToString

            ' ip_polling_mode is only ever set to True here, so any other port value leaves it
            ' unchanged. This value comes from the SysMan row, while sysman_ipPORT below comes
            ' from Settings.
            If Me.GarnoNorSettingsDataSet.SysMan.Rows(0)("sysman_port") = "IP Mode" Then
                ip_polling_mode = True
            End If

            xip1 = Val(Microsoft.VisualBasic.Left(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_ip"), 3)).ToString
            xip2 = Val(Mid(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_ip"), 5, 3)).ToString
            xip3 = Val(Mid(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_ip"), 9, 3)).ToString
            xip4 = Val(Microsoft.VisualBasic.Right(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_ip"), 3)).ToString

            sysman_IP = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_ip")
            sysman_ipPORT = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_port")

            sysman_DDNS = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_dns")
            'update connection data

            use_ddns = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("lan_wan")
            DDNS_provider = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("DDNS_provider")

            MsgBox("GarnoNor is Shutting Down To Apply Setup Changes. Please re-start GarnoNor.")
            ' The main window ends the program once this dialog has closed.
            Form1.reboot = True

        End If

        ' The dialog closes even when the Try block failed.
        OK_Button.Focus()

        Me.Close()

        ' config_DL_needed is not set in this handler. When it is True, the configuration download
        ' runs after Close through the button handler, with Nothing as its EventArgs.
        If config_DL_needed = True Then
            DL_Config_btn_Click(Me, Nothing)
        End If

    End Sub

End Class
