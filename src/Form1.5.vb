' Starts the form for one site and prepares the shared state the rest of the class runs on. Load
' first picks the site: the single configured one, or in multi-site mode the Sites row whose
' site_code equals the command line. It points |DataDirectory| and the interface folder at that
' site and holds a lock file so only one copy runs per folder. It then fills every data set,
' copies settings into shared fields and branches on SysType: On-Site wires the serial, timer and
' optional UDP handlers, UFLASH trims the UI, and Remote empties the request and response tables
' in the remote MySQL database. Last it arms the file watcher or timer for the chosen management
' interface and sets the codes grid's edit state; load_sms_settings copies the notification row
' into fields.
Option Explicit On
Imports EASendMail
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Drawing.Printing
Imports System.Timers
Imports System.Threading
Imports Microsoft.Win32
Imports Microsoft.Reporting.WinForms
Imports CodiceRepositories


Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Order matters throughout: DataDirectory is switched before most Fill calls, the lock is
    ''' taken before any data is written, and settings fields are loaded before the SysType branch
    ''' reads them. Every Rows(0) access assumes the table holds at least one row, so an empty
    ''' settings, status, SysMan, counts or controls_status table throws here.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These three tables are filled before DataDirectory is switched. The delinquents, Sites
        ' and currentsite rows therefore always come from the default data directory, not from the
        ' selected site's folder.
        Me.DelinquentsTableAdapter.Fill(Me.KeypadDataSet.delinquents)
        ' DoEvents lets the splash paint before the long run of fills; the splash is closed as the
        ' last step of Load.
        RALRIRO_splash.Show()
        Application.DoEvents()
        Process.GetCurrentProcess.PriorityClass = ProcessPriorityClass.RealTime

        Me.SitesTableAdapter.Fill(Me.SitesDataSet.Sites)
        Me.CurrentSiteTableAdapter.Fill(Me.SitesDataSet.currentsite)
        ' The currentsite row decides the mode. With usemultisites False, only one copy may run
        ' per machine, found by process name. With it True, each copy is bound to one site folder
        ' and exclusivity comes from the lock file below.
        If Me.SitesDataSet.currentsite.Rows(0).Item("usemultisites") = False Then
            ' GetProcessesByName includes this process, so UBound greater than zero means at least
            ' two processes share the name. For example, two running copies give an array of
            ' length 2 and UBound 1.
            If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
                ' The flag and hidden form are set before End, which stops the process at once
                ' without running the rest of Load or any closing handlers.
                changedsite = 1
                Me.Visible = False
                NotifyIcon.ContextMenuStrip = ContextMenuStripNotifyIcon
                NotifyIcon.ShowBalloonTip(10000, "KP-Control", "KP-Control Is Already Running in the Background, Please open it from the System Tray (The Arrow Down by the Clock).", ToolTipIcon.Info)
                End
            End If
            ' The SMS table is filled here only to build the window title and tray text;
            ' load_sms_settings refills it later.
            Me.SMSTableAdapter.Fill(Me.SMS_SettingsDataSet.SMS)
            ' In single-site mode the title and tray text carry the site name from the SMS
            ' settings row; multi-site mode takes it from the Sites row instead.
            Me.Text = Me.Text + "       " & Me.SMS_SettingsDataSet.SMS.Rows(0).Item("Site_Name")
            ContextMenuStripNotifyIcon.Items(0).Text = "KP-Control"
            NotifyIcon.Text = "KP-Control: " & Me.SMS_SettingsDataSet.SMS.Rows(0).Item("Site_Name")
            ' These are the fixed folders for single-site mode. interface_dir is where the lock
            ' file and the management trigger files are looked for.
            data_Path = ("c:\garnonor")
            interface_dir = "c:\kpcgate"
        Else
            ' Defaults are set first and then overwritten from currentsite; a matching command
            ' line may override them again from a Sites row.
            data_Path = ("c:\garnonor")
            interface_dir = "c:\kpcgate"
            CurrentSiteNameComboBox.Visible = True
            ' Setting the DataDirectory app-domain value redirects every connection string that
            ' uses |DataDirectory|, so the Fill calls after this point read the selected site's
            ' databases. data_Path is made absolute by GetFullPath, which resolves a relative
            ' stored path against the current working directory.
            AppDomain.CurrentDomain.SetData("DataDirectory", MachinePath(Me.SitesDataSet.currentsite.Rows(0).Item("currentsitepath").ToString))
            interface_dir = Me.SitesDataSet.currentsite.Rows(0).Item("currentinterfacedir")
            data_Path = Path.GetFullPath(Me.SitesDataSet.currentsite.Rows(0).Item("currentsitepath").ToString)
            ' The watcher's folder follows the site's interface folder, passed through MachinePath
            ' like the other paths.
            FileWatcher.Path = MachinePath(interface_dir)
            ' Command() returns the whole argument string, so a site is selected only when the
            ' entire command line equals a site_code such as "003". With extra arguments or an
            ' unknown code no row matches, and the currentsite values set above remain. The site
            ' combo box is hidden whenever any argument is given.
            CommandLine = Command()
            If CommandLine <> "" Then
                CurrentSiteNameComboBox.Visible = False
                For j As Integer = 0 To Me.SitesDataSet.Sites.Count - 1 Step 1
                    If Me.SitesDataSet.Sites.Rows(j).Item("site_code").ToString = CommandLine Then
                        ' The query timer is staggered by site code, so copies started for
                        ' different sites tick at different intervals. Codes 001–005 and 006–010
                        ' each step through 4000, 4500, 5000, 5500 and 6000 ms, so "007" gets 4500
                        ' ms; any other code gets 5000 ms.
                        Select Case CommandLine
                            Case "001"
                                sqlQueryTimer.Interval = 4000
                            Case "002"
                                sqlQueryTimer.Interval = 4500
                            Case "003"
                                sqlQueryTimer.Interval = 5000
                            Case "004"
                                sqlQueryTimer.Interval = 5500
                            Case "005"
                                sqlQueryTimer.Interval = 6000
                            Case "006"
                                sqlQueryTimer.Interval = 4000
                            Case "007"
                                sqlQueryTimer.Interval = 4500
                            Case "008"
                                sqlQueryTimer.Interval = 5000
                            Case "009"
                                sqlQueryTimer.Interval = 5500
                            Case "010"
                                sqlQueryTimer.Interval = 6000
                            Case Else
                                sqlQueryTimer.Interval = 5000
                        End Select
                        ' This repeats the redirection done for currentsite, but from the matched
                        ' Sites row. interface_dir, data_Path and the watcher path are all
                        ' replaced, so the lock file and trigger files come from this site's
                        ' folders.
                        AppDomain.CurrentDomain.SetData("DataDirectory", MachinePath(Me.SitesDataSet.Sites.Rows(j).Item("site_path").ToString))
                        interface_dir = Me.SitesDataSet.Sites.Rows(j).Item("site_interfacedir").ToString
                        data_Path = Path.GetFullPath(Me.SitesDataSet.Sites.Rows(j).Item("site_path").ToString)
                        FileWatcher.Path = MachinePath(interface_dir)
                        Me.Text = Me.Text + "       " + Me.SitesDataSet.Sites.Rows(j).Item("site_name").ToString
                        ContextMenuStripNotifyIcon.Items(0).Text = "KP-Control"
                        NotifyIcon.Text = "KP-Control: " + Me.SitesDataSet.Sites.Rows(j).Item("site_name").ToString
                        ' Only the exact text "IP Mode" turns IP polling on here. On-Site mode can
                        ' also turn it on later from the SysMan row, and nothing in Load turns it
                        ' back off.
                        If Me.SitesDataSet.Sites.Rows(j).Item("site_port") = "IP Mode" Then ip_polling_mode = True
                        Exit For
                    End If
                Next
            End If
        End If
        ' One copy may run per site (in multi-site mode, per site folder), so exclusivity comes
        ' from this lock file, also where the process-name test above finds no other copy (under
        ' Mono the other copies are listed under mono's name). The file is opened with
        ' FileShare.None and its first byte locked, and the handle is kept in isrunning_ptr, so a
        ' second copy pointed at the same interface directory fails to open or lock it (Mono
        ' enforces only the lock across processes). Any exception here, including a missing
        ' directory, is treated as "already running" and ends the process with exit code 0.
        Try
            If File.Exists(MachinePath(interface_dir & "\isrunning.ralriro")) Then
                isrunning_ptr = File.Open(MachinePath(interface_dir & "\isrunning.ralriro"), FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            Else
                isrunning_ptr = File.Open(MachinePath(interface_dir & "\isrunning.ralriro"), FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
            End If
            isrunning_ptr.Lock(0, 1)
        Catch ex As Exception
            Me.Visible = False
            NotifyIcon.ContextMenuStrip = ContextMenuStripNotifyIcon
            NotifyIcon.ShowBalloonTip(10000, "KP-Control", "KP-Control Is Running in the Background, Please open it from the System Tray.", ToolTipIcon.Info)
            System.Environment.Exit(0)
        End Try

        Process.GetCurrentProcess.PriorityClass = ProcessPriorityClass.RealTime
        ' From here on, every Fill runs against the data directory chosen above.
        Me.StatusTableAdapter.Fill(Me.log_DataSet.status)
        Me.HolidaysTableAdapter.Fill(Me.TZ_DataSet.Holidays)
        Me.Delay_updatesTableAdapter.Fill(Me.TZ_DataSet.delay_updates)
        Me.Controls_statusTableAdapter.Fill(Me.GarnoNorSettingsDataSet.controls_status)
        Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)
        Me.TempTZTableAdapter.Fill(Me.KeypadDataSet.TempTZ)
        Me.SysManTableAdapter.Fill(Me.GarnoNorSettingsDataSet.SysMan)
        Me.Counts_historyTableAdapter.Fill(Me.ReportDataSet.counts_history)
        Me.CountsTableAdapter.Fill(Me.KP_BoardsDataSet.counts)
        Me.Report_Log_TA.Fill(Me.ReportDataSet.log)
        Me.Report_Codes_TA.Fill(Me.ReportDataSet.codes)
        ' A failure to fill the log table is ignored here. The log is filled again later inside a
        ' Try that reports errors in a message box.
        Try
            Me.LogTA.Fill(Me.log_DataSet.log)
        Catch ex As Exception
        End Try
        Me.ChangesTableAdapter.Fill(Me.KeypadDataSet.changes)
        Me.Relay_Times_TableTableAdapter.Fill(Me.Relay_Times_DS.Relay_Times_Table)
        Me.KPZonesTableAdapter.Fill(Me.KP_BoardsDataSet.KPZones)
        Me.BoardsTableAdapter.Fill(Me.KP_BoardsDataSet.Boards)
        Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
        Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)
        Me.TZ_TA.Fill(Me.TZ_DataSet.timezones)

        ' This refills the SMS table and copies its columns into the alert fields before the
        ' SysType branch runs.
        load_sms_settings()

        ping_site = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("ping_site")
        reset_codes = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("Download_required")
        Dim SPACE As String = " "
        Dim args As Array = Command().Split(SPACE.ToCharArray())
        ' The codes grid is sorted ascending on its first column and the log grid descending on
        ' column index 8. The log grid's selection is cleared so no row starts highlighted.
        codesDG.Sort(codesDG.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        logDG.Sort(logDG.Columns(8), System.ComponentModel.ListSortDirection.Descending)
        logDG.ClearSelection()
        mangment_interface_company = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("ManagementSoftware")
        ' The "show codes" setting hides both the code column and the code text box; the codes
        ' themselves stay in the data set.
        If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
            codesDG.Columns.Item("Code_Column").Visible = False
            TB_code.Visible = False
        End If

        ' An empty userpw means no sign-on: logged_in is 1 and the logon controls are hidden.
        ' Otherwise logged_in is 0 and the setup, search, import/export, counts and code-editing
        ' controls start disabled. Later checks in Load on the temp TZ button, Panel4, Codes_BN
        ' and Panel3 also test logged_in, so those stay locked too.
        If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("userpw").ToString = "" Then
            logon_btn.Visible = False
            Label18.Visible = False
            logged_in = 1
        Else
            logged_in = 0
            test_code_grp.Enabled = False
            setupBtn.Enabled = False
            Panel6.Enabled = False 'clear/copy codes
            Panel2.Enabled = False 'stats
            logon_btn.Visible = True
            Label18.Visible = True
            Panel3.Enabled = False
            Panel4.Enabled = False 'import/export
            ImportBtn.Visible = False
            Codes_BN.Enabled = False
            Label18.Text = "Signed Off"
            search_btn.Enabled = False
            event_search_btn.Enabled = False
            Controls_BTN.Enabled = False
            counts_btn.Enabled = False

        End If
        Dim d As DateTime
        ' Format produces a date-only string that is converted back into a Date, which drops the
        ' time of day. That value goes into the delqate column.
        d = Format((Now()), "MM/dd/yy")
        Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("delqate") = d
        SettingsBindingSource.EndEdit()
        ' Saving and then refilling pulls the stored row back, so the settings read below come
        ' from the database copy.
        SettingsTableAdapter.Update(Me.GarnoNorSettingsDataSet.Settings)
        Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)

        ' With dont_delete_units True the unit text box is locked. Further down, the add and
        ' delete navigator buttons are then never enabled.
        dont_del_units = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("dont_delete_units")
        If dont_del_units = True Then
            unit_TB.Enabled = False
        End If
        'check if dynamic expire is on
        DU_allowed = False
        DU_enable = False
        Dim kpbc As Short
        Dim i As Short
        Dim num_active_boards As Short
        Dim lopcount As Integer
        ' SysType selects one of three start-up paths. Any other value shows a database error and
        ' asks the application to exit.
        If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
            ' The delay-update window is read only when d_u_enabled is True; otherwise DU_allowed
            ' stays False from the reset above.
            DU_enable = Me.TZ_DataSet.delay_updates.Rows(0).Item("d_u_enabled")
            If DU_enable = True Then
                DU_SunOn = Me.TZ_DataSet.delay_updates.Rows(0).Item("tzsun1")
                DU_SunOff = Me.TZ_DataSet.delay_updates.Rows(0).Item("tzsun2")
                DU_Won = Me.TZ_DataSet.delay_updates.Rows(0).Item("tzweek1")
                DU_Woff = Me.TZ_DataSet.delay_updates.Rows(0).Item("tzweek2")
                DU_SatOn = Me.TZ_DataSet.delay_updates.Rows(0).Item("tzsat1")
                DU_SatOff = Me.TZ_DataSet.delay_updates.Rows(0).Item("tzsat2")
                'check if DU is in range
                Select Case Today.DayOfWeek
                    Case DayOfWeek.Sunday
                        If Now.TimeOfDay >= DU_SunOn.TimeOfDay And Now.TimeOfDay <= DU_SunOff.TimeOfDay Then DU_allowed = True
                    Case DayOfWeek.Saturday
                        If Now.TimeOfDay >= DU_SatOn.TimeOfDay And Now.TimeOfDay <= DU_SatOff.TimeOfDay Then DU_allowed = True
                    Case Else
                        If Now.TimeOfDay >= DU_Won.TimeOfDay And Now.TimeOfDay <= DU_Woff.TimeOfDay Then DU_allowed = True
                End Select
            End If
            ' These labels, the temp-codes panel and the custom message and tracking check boxes
            ' are shown only in On-Site mode.
            Label20.Visible = True
            Label22.Visible = True
            Panel6.Visible = True
            Custom_msg_chkbox.Visible = True
            TrackCB.Visible = True


            'get last status
            If log_DataSet.status.Rows(0).Item("ac_stat") = True Then ac_status1 = True
            If log_DataSet.status.Rows(0).Item("Bat_stat") = True Then bat_status1 = True
            If log_DataSet.status.Rows(0).Item("gate_stat") = True Then gate_status1 = True
            If log_DataSet.status.Rows(0).Item("board_stat") = True Then Board_status1 = True

            'setup ip sysman
            If Me.GarnoNorSettingsDataSet.SysMan.Rows(0).Item("sysman_port") = "IP Mode" Then
                ip_polling_mode = True
            End If
            is_remote_SM = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("is_remote_sysman")
            ' For a local system manager, the stored sysman_ip is rebuilt from this host's own
            ' address. The first three octets come from the host and the last is kept from the
            ' stored value. Each octet is zero-padded to three digits so the fixed-position
            ' parsing further down lines up.
            If is_remote_SM = False Then
                Dim st1, st2, st3, st4, st5 As String

                st1 = ""
                st2 = ""
                st3 = ""
                st4 = ""
                st5 = ""
                ' The parsing expects the first resolved address to be dotted IPv4. InStr finds
                ' each dot and Mid takes the text before it.
                st1 = System.Net.Dns.Resolve(System.Net.Dns.GetHostName()).AddressList(0).ToString
                st2 = Mid(st1, 1, InStr(st1, ".") - 1)
                Select Case Len(st2)
                    Case 1
                        st2 = "00" & st2
                    Case 2
                        st2 = "0" & st2
                End Select
                st1 = Microsoft.VisualBasic.Right(st1, Len(st1) - InStr(st1, "."))
                st3 = Mid(st1, 1, InStr(st1, ".") - 1)
                Select Case Len(st3)
                    Case 1
                        st3 = "00" & st3
                    Case 2
                        st3 = "0" & st3
                End Select
                st1 = Microsoft.VisualBasic.Right(st1, Len(st1) - InStr(st1, "."))
                st4 = Mid(st1, 1, InStr(st1, ".") - 1)
                Select Case Len(st4)
                    Case 1
                        st4 = "00" & st4
                    Case 2
                        st4 = "0" & st4
                End Select

                xip4 = Microsoft.VisualBasic.Right(Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("sysman_ip"), 3)
                st5 = st2 & "." & st3 & "." & st4 & "." & xip4
                Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("sysman_ip") = st5
                Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("Actual_sm_ad1") = st2
                Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("Actual_sm_ad2") = st3
                Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("Actual_sm_ad3") = st4
                SettingsBindingSource.EndEdit()
                SettingsTableAdapter.Update(Me.GarnoNorSettingsDataSet.Settings)
                Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)
            End If
            Dim ns As Double
            ns = Val(Strings.Left(Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("sysman_ip"), 3))
            xip1 = ns.ToString
            ns = Val(Mid(Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("sysman_ip"), 5, 3))
            xip2 = ns.ToString
            ns = Val(Mid(Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("sysman_ip"), 9, 3))
            xip3 = ns.ToString
            ns = Val(Microsoft.VisualBasic.Right(Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("sysman_ip"), 3))
            xip4 = ns.ToString
            sysman_IP = xip1 + "." + xip2 + "." + xip3 + "." + xip4
            ' The port, dynamic-DNS name, LAN/WAN choice, DNS provider, MAC and protocol are
            ' copied into fields. IP_Protocol_Mode is tested below to decide whether a UDP
            ' listener is started.
            sysman_ipPORT = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("sysman_port")
            sysman_DDNS = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("sysman_dns")
            use_ddns = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("lan_wan")
            DDNS_provider = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("DDNS_provider")
            tibbo_mac_address = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("Tibbo_mac").ToString
            IP_Protocol_Mode = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("ip_protocol")

            ' disable_error_msgs decides whether the activation lookup's error handler below shows
            ' a message box.
            If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("disable_error_messages") = True Then
                disable_error_msgs = True
            Else
                disable_error_msgs = False
            End If
            ' A non-empty SysMan Site_Name is used as the activation code for a lookup in the
            ' remote MySQL database. An empty name skips the lookup, and the info panel stays
            ' hidden.
            If Not (Me.GarnoNorSettingsDataSet.SysMan.Rows(0).Item("Site_Name") = "") Then
                Try

                    sys_info_grp.Visible = True

                    Dim code_base As String = Me.GarnoNorSettingsDataSet.SysMan.Rows(0).Item("Site_Name")
                    ' The server comes from My.Settings.CodiceServer. The query is parameterised
                    ' and takes the oldest matching activation row (ORDER BY id, LIMIT 1).
                    Dim strSQLConnection2 As String = "server=" & My.Settings.CodiceServer & "; User ID=vkey; password=YOUR_DB_PASSWORD; database=codice; SslMode=Required; Pooling=True; Min Pool Size=0; Max Pool Size=100;"
                    dbCon2 = New MySqlConnection(strSQLConnection2)
                    strQuery = "SELECT activate.site_db_name, activate.table_prefix, activate.isactive, activate.codice_subdomain, activate.latch_link FROM activate WHERE activation_code=@activation_code ORDER BY id ASC LIMIT 1;"

                    sqlCmd2 = New MySqlCommand(strQuery, dbCon2)
                    sqlCmd2.Parameters.AddWithValue("@activation_code", code_base)
                    dbCon2.Open()
                    sqlDR2 = sqlCmd2.ExecuteReader()
                    ' Read returns False when there is no row, so an unknown activation code takes
                    ' the Else path and is treated like an inactive one, with codiceactive "0".
                    If sqlDR2.Read And sqlDR2.HasRows Then
                        codicedb = sqlDR2("site_db_name")
                        codiceTable = sqlDR2("table_prefix")
                        codiceactive = sqlDR2("isactive")
                        codicesubdomain = sqlDR2("codice_subdomain")
                        codicelatchlink = sqlDR2("latch_link")
                        sqlDR2.Close()
                        dbCon2.Close()

                    Else
                        codiceactive = "0"
                        sqlDR2.Close()
                        dbCon2.Close()
                    End If
                    ' An inactive or unknown site logs the inactive message and shows the status
                    ' label. An active one passes the site database name and table prefix to
                    ' ClearCodiceTables.
                    If codiceactive = "0" Then
                        msg_flg2 = 0
                        msglog("", "", "", "", "", "", "GarnoNor", "Codice Inactive")
                        codice_stat_label.Visible = True
                    Else
                        ClearCodiceTables(codicedb, codiceTable)
                    End If

                Catch ex As Exception

                    ' Any failure in the lookup, such as an unreachable server, logs a retry
                    ' message and marks server_running False, but still enables sqlQueryTimer.
                    If disable_error_msgs = False Then
                        MsgBox(ex.ToString)
                    End If
                    sqlQueryTimer.Enabled = True
                    server_running = False
                    msg_flg2 = 0
                    msglog("", "", "", "", "", "", "GarnoNor", "Codice Network Retrying")
                    codice_stat_label.Visible = True
                End Try
            End If
            ' codice2 comes from the codiceii setting whatever the lookup's result was.
            codice2 = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("codiceii")


            pollcount = 0
            msg_flg2 = 0 'remove this so you can set state before online starts.
            STAT_lab2 = "SYS-MAN Off-Line"
            ' A good_shutdown still False from the previous run means that run never set it True,
            ' so an abnormal shutdown is logged. The flag is then saved as False for this run, so
            ' the next start reports an abnormal shutdown unless it is set True before then.
            If log_DataSet.status.Rows(0).Item("good_shutdown") = False Then
                msglog("", "", "", "", "", "", "GarnoNor", "Abnormal Shutdown")
            End If
            msglog("", "", "", "", "", "", "GarnoNor", "On-Site Mode Started")
            log_DataSet.status.Rows(0).Item("good_shutdown") = False
            StatusBindingSource.EndEdit()
            StatusTableAdapter.Update(log_DataSet.status)
            msg_flg2 = 0 'remove this so you can set state before online starts.
            STAT_lab2 = "SYS-MAN Off-Line"
            ' The fifth msglog argument carries the port field's value followed by a space.
            msglog("", "", "", "", port & " ", "", "GarnoNor", "SYS-MAN Off-Line")
            ' The serial baud rate is fixed at 19200 regardless of any setting.
            baud = 19200
            'setup data saver
            If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("cellular_data_saver") = True Then
                poll_speed = 9000
            Else
                poll_speed = 2500
            End If
            ' DL_Delay maps Slow to 500, Medium to 250 and Fast to 1. Any other text, including an
            ' empty value, falls back to 250, the Medium value.
            Select Case Me.GarnoNorSettingsDataSet.SysMan.Rows(0).Item("DL_Delay")
                Case "Slow"
                    dl_speed = 500
                Case "Medium"
                    dl_speed = 250
                Case "Fast"
                    dl_speed = 1
                Case Else
                    dl_speed = 250
            End Select
            ' The named values FAST, Normal and SLOW sit among the digit codes 2, 3 and 5–9. Any
            ' unlisted value, such as "4" or "1", gets 100000000, the same as "6".
            Select Case Me.GarnoNorSettingsDataSet.SysMan.Rows(0).Item("sysman_com_type").ToString
                Case "FAST"
                    sysman_comm_type_delay = 1
                Case "2"
                    sysman_comm_type_delay = 10000
                Case "3"
                    sysman_comm_type_delay = 1000000
                Case "Normal"
                    sysman_comm_type_delay = 10000000
                Case "5"
                    sysman_comm_type_delay = 50000000
                Case "6"
                    sysman_comm_type_delay = 100000000
                Case "7"
                    sysman_comm_type_delay = 250000000
                Case "8"
                    sysman_comm_type_delay = 500000000
                Case "9"
                    sysman_comm_type_delay = 750000000
                Case "SLOW"
                    sysman_comm_type_delay = 1000000000
                Case Else
                    sysman_comm_type_delay = 100000000
            End Select
            ' i is 1-based and indexes row i - 1. Has_exit_kp becomes True when any active board's
            ' EntryExit text contains "Exit", using InStr's default case-sensitive compare. It is
            ' not reset to False here.
            kpbc = Me.KP_BoardsDataSet.Boards.Count
            For i = 1 To kpbc Step 1
                If Me.KP_BoardsDataSet.Boards.Rows(i - 1).Item("Active") = True Then
                    num_active_boards = num_active_boards + 1
                    If InStr(Me.KP_BoardsDataSet.Boards.Rows(i - 1).Item("EntryExit").ToString, "Exit") > 0 Then Has_exit_kp = True
                End If
            Next

            ' The offline timeout grows with the number of active boards: 7 active boards give
            ' commTimer 40000 ms. Counts above 32 match no case and leave offline_time at its
            ' earlier value.
            Select Case num_active_boards
                Case Is < 3
                    offline_time = 30000
                Case 3, 4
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
            If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("beep_with_access") = True Then
                beep_with_access = True
            Else
                beep_with_access = False
            End If

            ' The counts button is shown when at least one board has counts enabled; the loop
            ' stops at the first such board.
            For lopcount = 0 To Me.KP_BoardsDataSet.Boards.Count - 1
                If Me.KP_BoardsDataSet.Boards.Rows(lopcount).Item("counts") = True Then
                    counts_btn.Visible = True
                    Exit For
                End If
            Next


            codesDG.Width = 1020
            ' The sign and manual "full" states come from the first counts row.
            full_sign_stat = Me.KP_BoardsDataSet.counts.Rows(0).Item("full_sign_stat")
            full_manual_stat = Me.KP_BoardsDataSet.counts.Rows(0).Item("full_manual_stat")
            ' These handlers are attached only in On-Site mode. Serial data, serial errors, the
            ' comm timers and system time changes are therefore handled only in that mode.
            AddHandler SystemEvents.TimeChanged, AddressOf time_changed
            AddHandler comm.DataReceived, AddressOf comm_event_Handler
            AddHandler comm.ErrorReceived, AddressOf comm_REV_ERROR_Handler
            AddHandler commTimer.Elapsed, AddressOf commTimerEventProcessor
            AddHandler comm_poll_Timer.Elapsed, AddressOf comm_poll_TimerEventProcessor

            ' downloading_Timer gets a 50000 ms interval here but is not started in Load.
            AddHandler downloading_Timer.Elapsed, AddressOf downloading_TimerEventProcessor
            downloading_Timer.Interval = 50000
            Panel4.Visible = False
            ImportBtn.Visible = False
            StatusLabel2.Text = "Off-Line"
            StatusLabel3.Text = "None"
            ' commcount holds the number of serial ports present at start, before Comm_start_timer
            ' is enabled.
            commcount = My.Computer.Ports.SerialPortNames.Count
            Comm_start_timer.Enabled = True
            ' The temporary time-zone button is visible in On-Site mode, but disabled when there
            ' are no codes or no one is signed on.
            If (KeypadDataSet.codes.Count = 0 Or logged_in = 0) Then tempTZ_btn.Enabled = False
            tempTZ_btn.Visible = True
            ' The jump skips the expiry loop and its save when there are no temporary time-zone
            ' rows.
            If KeypadDataSet.TempTZ.Count = 0 Then GoTo JumpTempTZ
            For j As Integer = 0 To Me.KeypadDataSet.TempTZ.Count - 1 Step 1

                ' Only rows whose expireTZ equals today's date exactly are expired; a row dated
                ' before today does not match here. For each match, the code's current fields are
                ' queued as a changes row with changecode "2", maxcnt "999" and currentcnt "1".
                ' The TempTZ row is then logged and deleted.
                If Me.KeypadDataSet.TempTZ.Rows(j).Item("expireTZ") = Today Then
                    For k As Integer = 0 To Me.KeypadDataSet.codes.Count - 1
                        ' The inner loop stops at the first codes row with the same code. If there
                        ' is none, no change row is queued, but the TempTZ row is still logged and
                        ' deleted.
                        If Me.KeypadDataSet.codes.Rows(k).Item("code") = Me.KeypadDataSet.TempTZ.Rows(j).Item("code") Then
                            Dim NewChangesRow As DataRow
                            NewChangesRow = Me.KeypadDataSet.changes.NewRow()
                            NewChangesRow("changecode") = "2"
                            NewChangesRow("unit") = Me.KeypadDataSet.codes.Rows(k).Item("unit")
                            NewChangesRow("code") = Me.KeypadDataSet.codes.Rows(k).Item("code")
                            NewChangesRow("name") = Me.KeypadDataSet.codes.Rows(k).Item("name")
                            NewChangesRow("status") = Me.KeypadDataSet.codes.Rows(k).Item("status")
                            NewChangesRow("tz") = Me.KeypadDataSet.codes.Rows(k).Item("TZ")
                            NewChangesRow("AccessZone") = Me.KeypadDataSet.codes.Rows(k).Item("AccessZone")
                            NewChangesRow("expire") = Me.KeypadDataSet.codes.Rows(k).Item("expire")
                            NewChangesRow("start") = Me.KeypadDataSet.codes.Rows(k).Item("start")
                            NewChangesRow("maxcnt") = "999"
                            NewChangesRow("VIP") = Me.KeypadDataSet.codes.Rows(k).Item("vip")
                            NewChangesRow("currentcnt") = "1"
                            Me.KeypadDataSet.changes.AddchangesRow(NewChangesRow)
                            ChangesBindingSource.EndEdit()
                            ' Each queued change is written and the table reloaded before the next
                            ' one is built, so each change row reaches the database on its own.
                            ChangesTableAdapter.Update(Me.KeypadDataSet.changes)
                            ChangesTableAdapter.Fill(Me.KeypadDataSet.changes)
                            Exit For
                        End If
                    Next
                    msg_flg2 = 0
                    msglog("", "", "", Me.KeypadDataSet.TempTZ.Rows(j).Item("unit"), Me.KeypadDataSet.TempTZ.Rows(j).Item("name"), Me.KeypadDataSet.TempTZ.Rows(j).Item("code"), "GarnoNor", "  Temp TZ Deleted  ")
                    ' Delete on a filled row only marks it as deleted, so it stays in the
                    ' collection and index j keeps pointing at the same rows. The rows are removed
                    ' from the database by the Update after the loop.
                    Me.KeypadDataSet.TempTZ(j).Delete()
                End If
            Next
            TempTZBindingSource.EndEdit()
            TempTZTableAdapter.Update(Me.KeypadDataSet.TempTZ)
            TempTZTableAdapter.Fill(Me.KeypadDataSet.TempTZ)

JumpTempTZ:
            ' Slots 1 to 34 of relay_command_byte_array take columns 1 to 34 of the
            ' controls_status row; slot 0 and column 0 are not used here.
            For lopcount = 1 To 32 Step 1
                relay_command_byte_array(lopcount) = Me.GarnoNorSettingsDataSet.controls_status.Rows(0).Item(lopcount)
            Next
            relay_command_byte_array(33) = Me.GarnoNorSettingsDataSet.controls_status.Rows(0).Item(33)
            relay_command_byte_array(34) = Me.GarnoNorSettingsDataSet.controls_status.Rows(0).Item(34)
            ' first_hour_tick is True only for this direct call, so hour_timer_Tick can tell the
            ' start-up run from timer ticks. Nothing is passed as the event arguments.
            first_hour_tick = True
            hour_timer_Tick(Me, Nothing)
            first_hour_tick = False
            ' The board test selector is stepped through every index and left on the first board,
            ' so any selection-change handling runs for each board in turn. The board count must
            ' not exceed the selector's item count.
            For lopcount = 0 To Me.KP_BoardsDataSet.Boards.Count - 1
                test_coad_brd.SelectedIndex = lopcount
                test_coad_brd.SelectedIndex = lopcount
                test_coad_brd.SelectedIndex = lopcount
                test_coad_brd.SelectedIndex = lopcount
            Next
            test_coad_brd.SelectedIndex = 0
            ' In IP polling mode, ip_timer gets its handler and a 3000 ms interval but is not
            ' started here.
            If ip_polling_mode = True Then

                AddHandler ip_timer.Elapsed, AddressOf ip_timerEventProcessor
                ip_timer.Interval = 3000
                ' For any protocol other than "TCP", a UdpClient is bound to the local port taken
                ' from sysman_ipPORT. Val turns "5000" into 5000, while non-numeric text gives 0,
                ' which binds any free port. Binding fails when another copy already holds the
                ' port, and the message then asks for a different port per site.
                If IP_Protocol_Mode <> "TCP" Then
                    Try
                        Dim dcount As UShort = Val(sysman_ipPORT)
                        myClient = New UdpClient(dcount)
                        AddHandler udp_message_received, AddressOf ip_comm_event_Handler
                        ' Datagrams are read on a background thread, which does not keep the
                        ' process alive at exit. udp_message_received is routed to
                        ' ip_comm_event_Handler.
                        Dim newStart As New ThreadStart(AddressOf Receiver_thread)
                        receivingThread = New Thread(newStart)
                        receivingThread.IsBackground = True
                        receivingThread.Start()

                    Catch ex As Exception
                        MsgBox("You must select unique IP ports for each of your multi site locations.")

                    End Try


                End If
            End If
        ElseIf Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then
            ' UFLASH mode hides the test panel and the custom message, tracking and remote-enabled
            ' columns and controls, and relabels Quit as Exit.
            msg_flg2 = 0 'remove this so you can set state before online starts.
            msglog("", "", "", "", "", "", "GarnoNor", "UFLASH Mode Started")
            StatusLabel2.Hide()
            Quit.Text = "Exit"
            test_code_grp.Visible = False
            codesDG.Columns.Item("custom_msg").Visible = False
            codesDG.Columns.Item("track").Visible = False
            codesDG.Columns.Item("Codice_enabled").Visible = False
            Codice_E_Search.Visible = False
            Codice_enabled_CB.Visible = False
            ' dontusetempcodes False hides the temporary code list and widens the grid; True shows
            ' the list.
            If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("dontusetempcodes") = False Then
                temp_LB.Visible = False
                Label12.Visible = False
                codesDG.Width = 1020
            Else
                temp_LB.Visible = True
                Label12.Visible = True
            End If
            ' The import/export panel is enabled only for a signed-on user. hour_timer_Tick then
            ' runs once without first_hour_tick being set True here.
            If logged_in = 1 Then Panel4.Enabled = True
            tempTZ_btn.Visible = False
            hour_timer_Tick(Me, Nothing)
        ElseIf Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "Remote" Then

            ' Remote mode looks up the site database name and table prefix with the same
            ' activation code, but without the isactive check used in On-Site mode.
            Try

                Dim code_base As String = Me.GarnoNorSettingsDataSet.SysMan.Rows(0).Item("Site_Name")
                Dim strSQLConnection2 As String = "server=" & My.Settings.CodiceServer & "; User ID=vkey; password=YOUR_DB_PASSWORD ; database=codice;"
                dbCon2 = New MySqlConnection(strSQLConnection2)
                strQuery = "SELECT activate.site_db_name, activate.table_prefix FROM activate WHERE activation_code=@activation_code ORDER BY id ASC LIMIT 1;"
                sqlCmd2 = New MySqlCommand(strQuery, dbCon2)
                sqlCmd2.Parameters.AddWithValue("@activation_code", code_base)
                dbCon2.Open()
                sqlDR2 = sqlCmd2.ExecuteReader()

                ' If no row matches, codicedb and codiceTable are not assigned here and keep
                ' whatever values they already held.
                If sqlDR2.Read() Then
                    codicedb = sqlDR2("site_db_name")
                    codiceTable = sqlDR2("table_prefix")


                    sqlDR2.Close()
                    dbCon2.Close()
                Else
                    sqlDR2.Close()
                    dbCon2.Close()
                End If
                'double check to make sure there are no pending requests from last on-line crash
                Dim cdb = codicedb
                ' The database name and table prefix come straight from the activation row. For
                ' example, prefix "s1" makes the two deletes target s1_request and then
                ' s1_response.
                Dim strSQLConnection As String = "server=" & My.Settings.CodiceServer & "; User ID=vkey; password=YOUR_DB_PASSWORD ; database= " & cdb & ";"
                dbCon = New MySqlConnection(strSQLConnection)
                strQuery = "DELETE FROM " & codiceTable & "_request;"

                sqlCmd = New MySqlCommand(strQuery, dbCon)
                dbCon.Open()
                sqlDR = sqlCmd.ExecuteReader()
                If Not (sqlDR Is Nothing) Then
                    If Not (sqlDR.IsClosed) Then
                        Try
                            sqlDR.Close()
                        Catch ex As Exception

                        End Try
                    End If
                End If

                ' The reader and then the connection are closed so that the same dbCon can be
                ' opened again for the second DELETE; Open on an already open connection throws.
                If Not (dbCon Is Nothing) Then
                    If Not (dbCon.State = ConnectionState.Closed) Then
                        Try
                            dbCon.Close()
                        Catch ex As Exception

                        End Try
                    End If
                End If
                strQuery = "DELETE FROM " & codiceTable & "_response;"
                sqlCmd = New MySqlCommand(strQuery, dbCon)
                dbCon.Open()
                sqlDR = sqlCmd.ExecuteReader()
                If Not (sqlDR Is Nothing) Then
                    If Not (sqlDR.IsClosed) Then
                        Try
                            sqlDR.Close()
                        Catch ex As Exception

                        End Try
                    End If
                End If

                If Not (dbCon Is Nothing) Then
                    If Not (dbCon.State = ConnectionState.Closed) Then
                        Try
                            dbCon.Close()
                        Catch ex As Exception

                        End Try
                    End If
                End If
                ' Success marks server_running True, hides the status label and enables
                ' sqlQueryTimer. On any failure the same timer is still enabled, but
                ' server_running is False and the disabled state is logged.
                server_running = True

                msg_flg2 = 2
                STAT_lab2 = "Codice Started"
                msglog("", "", "", "", "", "", "GarnoNor", "Codice Started")
                codice_stat_label.Visible = False
                sqlQueryTimer.Enabled = True
            Catch ex As Exception
                sqlQueryTimer.Enabled = True
                server_running = False
                msg_flg2 = 0
                STAT_lab2 = "Codice Disabled"
                msglog("", "", "", "", "", "", "GarnoNor", "Codice Disabled")
                codice_stat_label.Visible = True
            End Try
        Else
            ' Application.Exit does not stop this method, so the statements after this If still
            ' run before the forms close.
            MsgBox("KP-Control Setup Database Error")
            Application.Exit()
        End If

        ' Column 3 of the settings row set to anything but "None" selects a management interface.
        ' Code editing is then locked, and updates arrive through a watched trigger file, an API
        ' timer or a polling timer.
        If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item(3) <> "None" Then
            ' Changed and Created both go to FileWatcher_Changed, so writing or creating the
            ' trigger file runs the same handler.
            FileWatcher.NotifyFilter = (NotifyFilters.Attributes Or NotifyFilters.Size Or NotifyFilters.LastWrite Or NotifyFilters.LastAccess Or NotifyFilters.CreationTime)
            AddHandler FileWatcher.Changed, AddressOf FileWatcher_Changed
            AddHandler FileWatcher.Created, AddressOf FileWatcher_Changed
            ' Stopped here, so each case below starts the watcher on its own file, not the designer's.
            FileWatcher.EnableRaisingEvents = False
            sitelink = 1
            accounts_btn.Enabled = False
            accounts_btn.Visible = False
            msg_flg2 = 0

            ' For the interface that uses PTI.DAT, single-site mode replaces interface_dir with a
            ' folder whose name starts with a non-breaking space, ChrW(160), rather than an
            ' ordinary space.
            If mangment_interface_company = "Stor Master" And Me.SitesDataSet.currentsite.Rows(0).Item("usemultisites") = False Then
                interface_dir = "c:\" & ChrW(160) & "PTI"
            End If
            ' Each case names its trigger file in Filter and starts the watcher. Before that, if
            ' the file already exists, it calls FileWatcher_Changed once so a file written while
            ' the program was closed is handled. FileWatcher_Changed must therefore cope with a
            ' Nothing event argument. A value matching no case leaves the watcher stopped.
            Select Case mangment_interface_company
                Case "SiteLink"
                    FileWatcher.Filter = "update.xml"
                    If File.Exists(MachinePath(interface_dir & "\update.xml")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    ' With api_mode True the watcher is never started for this interface, and
                    ' API_timer drives the updates instead.
                    api_sitelink = Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("api_mode")
                    If api_sitelink = True Then
                        msglog("", "", "", "", "", "", "GarnoNor", "SiteLink API Mode")

                        ' DateDiff in minutes counts minute boundaries. A last update at 10:00
                        ' gives 4 at 10:04:59 and no call, but 5 at 10:05:00 and an immediate
                        ' update. API_timer is enabled either way.
                        If DateDiff(DateInterval.Minute, Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("api_last_update"), Now()) > 4 Then
                            API_config.api_update_Click(Me, e)
                        End If

                        API_timer.Enabled = True
                    Else
                        FileWatcher.EnableRaisingEvents = True
                        msglog("", "", "", "", "", "", "GarnoNor", "SiteLink Interface")
                    End If
                    ' The API button in the setup dialog is shown for this interface whether or
                    ' not API mode is on.
                    setup_Dialog1.API_BTN.Visible = True
                Case "Storage Commander"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Storage Commander Interface")
                Case "Space Control"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Space Control Interface")
                Case "LifeOS"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "LifeOS Interface")
                Case "DOMICO"
                    FileWatcher.Filter = "DMUCI"
                    If File.Exists(MachinePath(interface_dir & "\DMUCI")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "DOMICO Interface")
                ' This case polls through QuickBooksTimer instead of the file watcher and shows
                ' its button.
                Case "QuickBooks"
                    QuickBooksTimer.Enabled = True
                    quickbooks_btn.Visible = True
                    msglog("", "", "", "", "", "", "GarnoNor", "QuickBooks Interface")
                Case "Self Storage Manager"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "SS Manager Interface")
                Case "Yardi Genesis2"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Yardi G2 Interface")
                Case "Yardi Store"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Yardi Store Interface")
                Case "Yardi Breeze"
                    FileWatcher.Filter = "update.txt"
                    If File.Exists(MachinePath(interface_dir & "\update.txt")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Yardi Breeze Interface")
                Case "WinSen"
                    FileWatcher.Filter = "update.txt"
                    If File.Exists(MachinePath(interface_dir & "\update.txt")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "WinSen Interface")
                Case "Easy Storage Solutions"
                    FileWatcher.Filter = "update.txt"
                    If File.Exists(MachinePath(interface_dir & "\update.txt")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Easy Storage Interface")
                Case "StorEDGE"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "StorEdge Interface")
                Case "Stor Master"
                    ' Here the watcher's folder is set directly to the non-breaking-space folder
                    ' instead of being taken from interface_dir.
                    FileWatcher.Path = MachinePath("c:\" & ChrW(160) & "PTI")
                    FileWatcher.Filter = "PTI.DAT"
                    If File.Exists(MachinePath(interface_dir & "\PTI.DAT")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Stor Master Interface")
                Case "TRACKUM"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "TRACKUM Interface")
                Case "SyraSoft"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "SyraSoft Interface")
                Case "SyraSoft Cloud"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "SyraSoft Cloud Interface")
                Case "RALRIRO"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "RALRIRO Interface")
                Case "WebSelfStorage"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "WebSS Interface")
                Case "Slave Site"
                    FileWatcher.Filter = "update.ralriro"
                    If File.Exists(MachinePath(interface_dir & "\update.ralriro")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Slave Site Interface")
                ' These three cases share the QSLink.FIL trigger file name and differ only in
                ' their log text.
                Case "Easy Storage QS"
                    FileWatcher.Filter = "QSLink.FIL"
                    If File.Exists(MachinePath(interface_dir & "\QSLink.FIL")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "ESS QS Interface")
                Case "QuikStor Express"
                    FileWatcher.Filter = "QSLink.FIL"
                    If File.Exists(MachinePath(interface_dir & "\QSLink.FIL")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "QuickStor Interface")
                Case "Sitelink Desktop"
                    FileWatcher.Filter = "QSLink.FIL"
                    If File.Exists(MachinePath(interface_dir & "\QSLink.FIL")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Sitelink Dsktp Interface")
                Case "QuikStor Cloud"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "QuikStor Interface")
                Case "SWAMP"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "SWAMP Interface")
                Case "Hummingbird"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Hummingbird Interface")
                Case "Storage360"
                    FileWatcher.Filter = "update.dta"
                    If File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                        FileWatcher_Changed(Me, Nothing)
                    End If
                    FileWatcher.EnableRaisingEvents = True
                    msglog("", "", "", "", "", "", "GarnoNor", "Storage360 Interface")

            End Select
            'disable code setup
            Panel3.Enabled = False
            ' Code setup stays disabled for every interface value, including one that matched no
            ' case; only the None branch enables it.
            Codes_BN.Enabled = False
            Codes_BN2.Enabled = False
            accounts_btn.Visible = False
        Else
            'None management selected
            msg_flg2 = 0

            ' In the None branch codes are edited by hand. Codes_BN needs a signed-on user,
            ' Codes_BN2 and the accounts button are always available, and the watcher and
            ' QuickBooksTimer are stopped.
            accounts_btn.Visible = True
            msglog("", "", "", "", "", "", "GarnoNor", "No Management Interface")
            sitelink = 0
            If logged_in = 1 Then Codes_BN.Enabled = True
            Codes_BN2.Enabled = True
            FileWatcher.EnableRaisingEvents = False
            QuickBooksTimer.Enabled = False
            accounts_btn.Visible = True
        End If
        ' wait is shown while codes and logs are reloaded and is hidden again just before the
        ' splash closes.
        wait.Visible = True


        Try

            ' The log, time zones and codes are reloaded here. Any failure in this block,
            ' including the DELQ cleanup, is shown in a message box and Load carries on.
            Me.LogTA.Fill(Me.log_DataSet.log)

            'fill the time zones
            TZ_TA.Fill(Me.TZ_DataSet.timezones)
            'Fill the codes file 
            'if in on-site, delete any users with DELQ unit/ name
            Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)

            ' Codes whose unit is "TEMP" are listed by numeric value, and Val drops leading zeros,
            ' so "0123" appears as 123. CopyToDataTable throws on an empty row set, which is why
            ' it runs only when at least one row matched.
            Dim row() As DataRow = KeypadDataSet.codes.Select("unit = 'TEMP'")
            If row.Length >= 1 Then
                Dim dtab As DataTable = row.CopyToDataTable()
                For k As Integer = 0 To dtab.Rows.Count - 1
                    Me.temp_LB.Items.Add(Val(dtab.Rows(k).Item("code")))
                Next
            End If

            ' In On-Site mode, each code whose unit is "DELQ" is deleted, then the table is saved
            ' and reloaded. Delete leaves filled rows in place until Update, so index k stays
            ' valid.
            If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                For k As Integer = 0 To Me.KeypadDataSet.codes.Count - 1
                    If Me.KeypadDataSet.codes.Rows(k).Item("unit") = "DELQ" Then
                        Me.KeypadDataSet.codes.Rows(k).Delete()
                    End If
                Next
                Codes_BS.EndEdit()
                CodesTableAdapter.Update(Me.KeypadDataSet.codes)
                Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
            End If
            ' With Use_DST on, the import button is relabeled "Update USB" and shown. When
            ' dontusetempcodes is also True, the temporary code list is moved and the import panel
            ' resized and enabled.
            If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("Use_DST") = True Then
                If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("dontusetempcodes") = True Then
                    temp_LB.Visible = True
                    Label12.Visible = True
                    codesDG.Width = 900
                    Label12.Location = New Drawing.Point(6, 63)
                    temp_LB.Location = New Drawing.Point(6, 85)
                    Panel4.Height = 267
                    Panel4.Enabled = True
                    Panel4.Visible = True
                End If
                ImportBtn.Text = "Update USB"
                ImportBtn.Visible = True
                ImportBtn.Enabled = True

            End If
        Catch ex As Exception
            MsgBox("Data Load Error. " & ex.ToString)
        End Try
        ' The first date picker starts one month ahead and the second starts at today.
        DateTimePicker1.Value = Today.AddMonths(1)
        DateTimePicker2.Value = Today

        ' The add button is enabled only when there are fewer than 15000 codes and units may be
        ' deleted; at exactly 15000 codes it is not enabled here.
        If KeypadDataSet.codes.Count < 15000 Then
            If dont_del_units = False Then
                BindingNavigatorAddNewItem.Enabled = True
            End If

        End If
        ' This resets the editing UI to browse mode: mode labels hidden, undo and save off, grid
        ' enabled.
        Panel1.Enabled = True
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
        ' With no codes, the code panel and delete button are off. With codes, they turn on only
        ' when there is no management interface and a user is signed on; delete also needs units
        ' to be deletable.
        If KeypadDataSet.codes.Count = 0 Then
            Panel3.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
        ElseIf KeypadDataSet.codes.Count > 0 And Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("managementsoftware") = "None" And logged_in = 1 Then
            Panel3.Enabled = True
            If Not (dont_del_units = True) Then BindingNavigatorDeleteItem.Enabled = True
        End If
        wait.Visible = False

        ' Closing the splash is the last step, so a Load that ends early through End or
        ' Environment.Exit never reaches it.
        RALRIRO_splash.Close()
    End Sub

    ''' <summary>
    ''' The notification settings (SMS_Settings.mdb, table SMS) that the alerts are sent by, read at
    ''' start and again when the Notifications screen saves them.
    ''' </summary>
    Public Sub load_sms_settings()
        ' The SMS table is refilled before reading, so the fields pick up values saved since the
        ' last fill. Only row 0 is read, and an empty table throws. Columns read with ToString
        ' turn a DBNull into an empty string; the others are assigned as stored.
        Me.SMSTableAdapter.Fill(Me.SMS_SettingsDataSet.SMS)
        tenant_overstay_send = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("send_tenant_overstay")
        tenant_overstay_hrs = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("overstay_delay_hrs")
        all_events_send = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("send_all_events")
        send_tenant_tracking = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("send_tenant_tracking")
        online_offline_send = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("online_offline")
        invalid_code_atempts_lockout_send = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("invalid_code_lockout")
        tailgate_send = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("tailgate_send")
        smtp_port = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("smtp_port").ToString
        smtp_user = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("smtp_user").ToString
        smtp_pw = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("smtp_pw").ToString
        smtp_host = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("smtp_host").ToString
        ' The five carrier, phone and email slots fill matching numbered fields. The alarm and
        ' reset texts belong to inputs 1 and 2.
        t_carier1 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("text_carrier1")
        t_carier2 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("text_carrier2")
        t_carier3 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("text_carrier3")
        t_carier4 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("text_carrier4")
        t_carier5 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("text_carrier5")
        input1_alarm = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("alarm1").ToString
        input1_reset = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("reset1").ToString
        input2_alarm = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("alarm2").ToString
        input2_reset = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("reset2").ToString
        text1 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("sms_phone1").ToString
        text2 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("sms_phone2").ToString
        text3 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("sms_phone3").ToString
        text4 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("sms_phone4").ToString
        text5 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("sms_phone5").ToString

        email1 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("email1").ToString
        email2 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("email2").ToString
        email3 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("email3").ToString
        email4 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("email4").ToString
        email5 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("email5").ToString

        site_name = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("site_name").ToString
        site_email = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("site_email").ToString
        ' Alarm 1, alarm 2 and tamper each get the same set of values: a send flag, two relay
        ' flags, pulse and hold values and a board.
        alarm1_delay = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a1_delay_time")
        alarm2_delay = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a2_delay_time")

        send_alarm1 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("send_a1")
        send_alarm2 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("send_a2")
        send_tamper = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("send_tamper")

        a1_relay1 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a1_relay_1")
        a1_relay2 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a1_relay_2")

        a2_relay1 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a2_relay_1")
        a2_relay2 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a2_relay_2")

        tamper_relay1 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("tamper_relay_1")
        tamper_relay2 = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("tamper_relay_2")

        a1_pulse = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a1_pulse")
        a1_hold = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a1_hold")

        a2_pulse = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a2_pulse")
        a2_hold = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a2_hold")

        tamper_pulse = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("tamper_pulse")
        tamper_hold = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("tamper_hold")

        a1_board = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a1_board")
        a2_board = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("a2_board")
        tamper_board = Me.SMS_SettingsDataSet.SMS.Rows(0).Item("tamper_board")
    End Sub

End Class
