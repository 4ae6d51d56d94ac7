Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Event log"

    ''' <summary>
    ''' Writes one entry to the event log: a row of the kplogdb log table, saved at once and shown in
    ''' logDG. log_date (yyyy-MM-dd), log_dow (day name) and log_time are the event's time as the
    ''' keypad reported it; when empty, the PC clock gives them. unit, name and code are the tenant's,
    ''' location is the board or the source (GarnoNor, User, Codice, SYS-MAN), message the event.
    ''' msg_flg2 = 1 writes no row: the caller only wants the status labels updated (a repeated
    ''' On-Line, or an error while error messages are off). StatusLabel2 and StatusLabel3 take
    ''' STAT_lab2 and STAT_lab3 either way.
    ''' The serial port and the System.Timers timers call this on worker threads, so the work is then
    ''' posted to the UI thread, with the flag and the labels as they were at the call.
    ''' </summary>
    Public Sub msglog(ByVal log_date As String, ByVal log_dow As String, ByVal log_time As String, ByVal unit As String, ByVal name As String, ByVal code As String, ByVal location As String, ByVal message As String)
        If log_date = "" Then log_date = Format(Today, "yyyy-MM-dd")
        If log_dow = "" Then log_dow = WeekdayName(Weekday(Today))
        If log_time = "" Then log_time = Format(Now, "h:mm:ss tt")
        Dim add_row As Boolean = msg_flg2 <> 1
        Dim lab2 As String = STAT_lab2
        Dim lab3 As String = STAT_lab3

        Dim write_log As Action = Sub()
                                      If add_row Then
                                          Dim r As kplogdbDataSet.logRow = CType(log_DataSet.log.NewRow, kplogdbDataSet.logRow)
                                          r._date = log_date
                                          r.dow = log_dow
                                          r.time = log_time
                                          r.unit = unit
                                          r.name = name
                                          r.code = code
                                          r.BOARD_NUM = location
                                          r.message = message
                                          log_DataSet.log.Rows.Add(r)
                                          KPLog_BS.EndEdit()
                                          LogTA.Update(log_DataSet.log)
                                      End If

                                      StatusLabel2.Text = lab2
                                      StatusLabel3.Text = lab3

                                      ' The reload gives the new row its id, which logDG sorts on.
                                      If add_row Then LogTA.Fill(log_DataSet.log)
                                  End Sub
        If InvokeRequired Then
            BeginInvoke(write_log)
        Else
            write_log()
        End If
    End Sub

#End Region

#Region "Notifications"

    ''' <summary>
    ''' Sends an event alert to the site's people: by e-mail to email1 to email5, and by text to
    ''' sms_phone1 to sms_phone5 through each phone's carrier e-mail gateway (text_carrier1 to 5 hold
    ''' the gateway's domain, so the address is phone@domain). Empty entries are skipped. subject is
    ''' the event text the caller built (unit, name, event and time) and board where it happened,
    ''' empty for SYS-MAN events. The callers have already checked that the site wants this event.
    ''' The mail goes out on a thread of its own so that the serial and timer handlers calling this
    ''' are not held up by the mail server. A failed send is logged as "Message Not Sent".
    ''' </summary>
    Public Sub send_notification(ByVal event_time As Date, ByVal board As String, ByVal subject As String)
        Dim send_to As New List(Of String)
        For Each address As String In {email1, email2, email3, email4, email5}
            If address <> "" Then send_to.Add(address)
        Next
        Dim phones() As String = {text1, text2, text3, text4, text5}
        Dim carriers() As String = {t_carier1, t_carier2, t_carier3, t_carier4, t_carier5}
        For i As Integer = 0 To 4
            If phones(i) <> "" Then send_to.Add(phones(i) & "@" & carriers(i))
        Next
        If send_to.Count = 0 Then Exit Sub

        Dim oMail As New EASendMail.SmtpMail("")
        oMail.From = site_email
        oMail.To = String.Join(",", send_to)
        oMail.Subject = site_name & " - " & Trim(subject)
        oMail.TextBody = "Site: " & site_name & vbCrLf & "Location: " & board & vbCrLf & "Time: " & Format(event_time, "yyyy-MM-dd h:mm:ss tt") & vbCrLf & Trim(subject)

        Dim oServer As New EASendMail.SmtpServer(smtp_host)
        oServer.Port = Val(smtp_port)
        oServer.User = smtp_user
        oServer.Password = smtp_pw
        oServer.ConnectType = EASendMail.SmtpConnectType.ConnectTryTLS

        Dim mail_thread As New Threading.Thread(Sub()
                                                     Try
                                                         Dim oSmtp As New EASendMail.SmtpClient()
                                                         oSmtp.SendMail(oServer, oMail)
                                                     Catch ex As Exception
                                                         msg_flg2 = 0
                                                         msglog("", "", "", "", "", "", "GarnoNor", "Message Not Sent")
                                                     End Try
                                                 End Sub)
        mail_thread.IsBackground = True
        mail_thread.Start()
    End Sub

#End Region

#Region "Hourly job"

    ''' <summary>
    ''' The hourly job (hour_timer, 1 h; also run once at start). First it removes the visitor codes
    ''' (unit VISIT, status Auto Expire) whose expiry date has passed, queuing their removal from the
    ''' keypads on an On-Site system as the visitor form's Delete does, and logs each as "Visitor code
    ''' Expired". Then, when the site asked for overstay alerts, each tenant still on site (OnSite
    ''' table) longer than tenant_overstay_hrs since entry is reported by send_notification and logged
    ''' as "Overstay/Tailgate Sent". The On-Site start-up call (first_hour_tick) sends no alerts: the
    ''' first go out an hour after start. Editing and the search views stop hour_timer, so the codes
    ''' table is not changed under them.
    ''' </summary>
    Public Sub hour_timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles hour_timer.Tick
        Dim expired As Boolean = False
        ' Delete only marks rows loaded from the database, so the indexes stay valid in this loop.
        For k As Integer = 0 To KeypadDataSet.codes.Count - 1
            Dim c As DataRow = KeypadDataSet.codes.Rows(k)
            If c("unit").ToString = "VISIT" And c("status").ToString = "Auto Expire" Then
                If CDate(c("expire")) < Today Then
                    If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "On-Site" Then
                        Dim changesrow As DataRow = KeypadDataSet.changes.NewRow()
                        changesrow("changecode") = "0"
                        For Each col As String In {"unit", "code", "name", "status", "tz", "AccessZone", "expire", "start", "VIP"}
                            changesrow(col) = c(col)
                        Next
                        changesrow("maxcnt") = "999"
                        changesrow("currentcnt") = "1"
                        KeypadDataSet.changes.AddchangesRow(changesrow)
                    End If
                    msg_flg2 = 0
                    msglog("", "", "", "VISIT", c("name"), c("code"), "GarnoNor", "Visitor code Expired")
                    c.Delete()
                    expired = True
                End If
            End If
        Next
        If expired Then
            ChangesBindingSource.EndEdit()
            ChangesTableAdapter.Update(KeypadDataSet.changes)
            ChangesTableAdapter.Fill(KeypadDataSet.changes)
            Codes_BS.EndEdit()
            CodesTableAdapter.Update(KeypadDataSet.codes)
            CodesTableAdapter.Fill(KeypadDataSet.codes)
        End If

        If (tenant_overstay_send Or all_events_send) And Not first_hour_tick Then
            On_site.OnSiteTableAdapter.Fill(On_site.KeypadDataSet.OnSite)
            For Each r As keypadDataSet.OnSiteRow In On_site.KeypadDataSet.OnSite
                ' entrydate is yyyy-MM-dd and onsitetime h:mm:ss AM, as the keypad event gave them.
                If (Now - CDate(r.entrydate & " " & r.onsitetime)).TotalHours >= tenant_overstay_hrs Then
                    send_notification(Now, r.lastlocation, "Tenant Overstay : Unit: " + Trim(r.Unit) + " Name: " + Trim(r.UserName) + " On-Site since " + r.onsitetime)
                    msg_flg2 = 0
                    msglog("", "", "", Trim(r.Unit), Trim(r.UserName), r.code, "GarnoNor", "Overstay/Tailgate Sent")
                End If
            Next
        End If
    End Sub

#End Region

#Region "Event log search"

    ''' <summary>
    ''' Enters or leaves the event-log search view, as search_btn_Click does for the codes. The view
    ''' hides codesDG, which uncovers the tr_* filters behind it, and shows Run Search. It stops
    ''' hour_timer and starts Report_Timer; report_mode_status 2 tells Report_timer_alert to come back
    ''' here when it closes the view.
    ''' </summary>
    Public Sub event_search_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles event_search_btn.Click
        If log_DataSet.log.Count = 0 Then
            MsgBox("There are no records to search")
            Exit Sub
        End If
        If event_search_mode = 1 Then
            Report_Timer.Enabled = False
            report_mode_status = 0
            in_report_mode_flg = False
            hour_timer.Enabled = True
            event_search_mode = 0
            event_search_btn.Text = "Search \ Report"
            event_search_btn.BackColor = Color.PeachPuff
            Event_Run_Search_btn.Visible = False
            make_log_report_btn.Visible = False
            tr_search_cnt_label.Visible = False
            codesDG.Visible = True
            ' A search shows its results from a copied table; this puts the bound log back.
            logDG.DataSource = KPLog_BS
            LogTA.Fill(log_DataSet.log)

            search_btn.Enabled = True
            setupBtn.Enabled = True
            On_Site_btn.Enabled = True
            Codes_BN2.Enabled = True
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") <> "UFLASH" Then
                Controls_BTN.Enabled = True
                counts_btn.Enabled = True
            End If
            If sitelink <> 1 Then
                Codes_BN.Enabled = True
                If KeypadDataSet.codes.Count > 0 Then Panel3.Enabled = True
            End If
            If GarnoNorSettingsDataSet.Settings.Rows(0).Item("userpw").ToString <> "" Then
                logon_btn.Enabled = True
            End If
        Else
            Report_Timer.Enabled = True
            report_mode_status = 2
            in_report_mode_flg = True
            hour_timer.Enabled = False
            event_search_mode = 1
            event_search_btn.Text = "Done"
            event_search_btn.BackColor = Color.LightCoral
            codesDG.Visible = False
            Event_Run_Search_btn.Visible = True
            tr_search_cnt_label.Visible = False

            search_btn.Enabled = False
            logon_btn.Enabled = False
            setupBtn.Enabled = False
            On_Site_btn.Enabled = False
            Controls_BTN.Enabled = False
            counts_btn.Enabled = False
            Codes_BN.Enabled = False
            Codes_BN2.Enabled = False
            Panel3.Enabled = False

            ' The filters are cleared on entry so an earlier search does not carry over. The date
            ' pickers start at today but unticked.
            tr_name.Text = ""
            tr_unit.Text = ""
            tr_code.Text = ""
            tr_start.Value = Today
            tr_start.Checked = False
            tr_end.Value = Today
            tr_end.Checked = False
            tr_loc1.ClearSelected()
            tr_loc2.ClearSelected()
            tr_loc3.ClearSelected()
            tr_message.ClearSelected()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Clicking the site name in the system box opens the Sites dialog, disposed when it closes
    ''' as Setup is (one left to the finalizer takes the program down). When Sites shut the
    ''' program down to apply changes, it ends here, as after Setup.
    ''' </summary>
    Private Sub Site_NameLabel_Click(ByVal sender As Object, ByVal e As EventArgs)
        Sites.ShowDialog()
        Sites.Dispose()
        If reboot Then Application.Exit()
    End Sub

End Class
