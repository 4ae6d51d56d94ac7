''' <summary>
''' SiteLink API: the call-center web service's credentials for this site (Settings API_corp_code,
''' API_Loc_code, API_Username, API_password), API mode, the time of the last update, and the
''' update itself, which the main window also runs at start and on API_timer in API mode.
''' </summary>
Public Class API_config

    Private Sub API_config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)
        last_update_lbl.Text = Form1.GarnoNorSettingsDataSet.Settings.Rows(0)("API_Last_Update").ToString
    End Sub

    Private Sub Save_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_btn.Click
        save_settings()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the form's Settings row, then reloads the main window's and setup's copies, since the
    ''' update reads the credentials from the main window and both write their whole row back when
    ''' they save; setup keeps its settings not saved yet. API mode takes effect at the next start,
    ''' where Form1_Load sets it up.
    ''' </summary>
    Private Sub save_settings()
        ValidateActive(Me)
        Me.SettingsBindingSource.EndEdit()
        Me.SettingsTableAdapter.Update(Me.GarnoNorSettingsDataSet.Settings)
        Form1.SettingsTableAdapter.Fill(Form1.GarnoNorSettingsDataSet.Settings)
        setup_Dialog1.RefillSettings()
    End Sub

    ''' <summary>
    ''' The SiteLink API update. GateAccessData gives one row a unit of the site (table 0: sUnitName,
    ''' bRented, sFName, sLName, sAccessCode, iKeypadZoneID, iTimeZoneID, bGateLocked). Each unit
    ''' is kept as one codes row of the main window, found by its unit: a rented unit has its
    ''' tenant's code and name, status "Locked Out" when the gate is locked to it, else "Valid"; a
    ''' vacant unit code "0", name "Vacant Unit", status "Vacant", as Save stores it. The time zone
    ''' and access zone are the ones whose id and ZoneNum the service gives, as the Codice add finds
    ''' them; a unit with an unknown zone is logged "Skipped Record". A new unit is added with the
    ''' default start and expire dates, maxcnt 999 and currentcnt 1, and queued as changecode "1"; a
    ''' new code queues "0" for the old code, then "1"; another change "2". Codes of other units and
    ''' other rows (TEMP, visitors) are left alone. Only On-Site systems queue changes.
    ''' Then API_Last_Update is set to now. From the Update Now button the form's settings are
    ''' saved first.
    ''' </summary>
    Public Sub api_update_Click(ByVal sender As Object, ByVal e As EventArgs) Handles api_update.Click
        If sender Is api_update Then save_settings()
        Dim settings As DataRow = Form1.GarnoNorSettingsDataSet.Settings.Rows(0)
        Dim codes As keypadDataSet.codesDataTable = Form1.KeypadDataSet.codes
        Try
            ' 0 when the site was never updated.
            Dim minutes As Integer = 0
            If Not IsDBNull(settings("API_Last_Update")) Then minutes = DateDiff(DateInterval.Minute, settings("API_Last_Update"), Now())
            Dim ws As New net.syderio.api.CallCenterWs
            Dim units As DataTable = ws.GateAccessData(settings("API_corp_code"), settings("API_Loc_code"), settings("API_Username"), settings("API_password"), minutes).Tables(0)

            For Each u As DataRow In units.Rows
                Dim unit As String = u("sUnitName")
                Dim code As String = "0"
                Dim name As String = "Vacant Unit"
                Dim status As String = "Vacant"
                If u("bRented") = True Then
                    code = u("sAccessCode")
                    name = Trim(u("sFName") & " " & u("sLName"))
                    status = If(u("bGateLocked") = True, "Locked Out", "Valid")
                    ' As the file import does, a tenant without a code (empty or zero) is skipped.
                    If Val(code) = 0 Then
                        msg_flg2 = 0
                        Form1.msglog("", "", "", unit, name, code, "SiteLink", "Bad Code, Skipped Record")
                        Continue For
                    End If
                End If
                Try
                    Dim tz As String = Form1.TZ_DataSet.timezones.Select("id = '" & u("iTimeZoneID") & "'")(0)("tzname")
                    Dim az As String = Form1.KP_BoardsDataSet.KPZones.Select("zonenum = '" & u("iKeypadZoneID") & "'")(0)("zonename")
                    Dim found() As DataRow = codes.Select("unit = '" & Replace(unit, "'", "''") & "'")
                    msg_flg2 = 0
                    If found.Length = 0 Then
                        Dim r As keypadDataSet.codesRow = codes.NewcodesRow
                        r.unit = unit
                        r.code = code
                        r.name = name
                        r.status = status
                        r.TZ = tz
                        r.AccessZone = az
                        r.Expire = Format(CDate(settings("DefaulrExpire")), "MM/dd/yy")
                        r.Start = Format(CDate(settings("DefaultStart")), "MM/dd/yy")
                        r.maxcnt = 999
                        r.currentcnt = 1
                        r.VIP = False
                        codes.AddcodesRow(r)
                        Form1.queue_change("1", r)
                        Form1.msglog("", "", "", unit, name, code, "SiteLink", "Added Record")
                    Else
                        Dim r As DataRow = found(0)
                        Dim old_code As String = r("code").ToString
                        If old_code <> code Or r("name").ToString <> name Or r("status").ToString <> status Or r("TZ").ToString <> tz Or r("AccessZone").ToString <> az Then
                            If old_code <> code Then Form1.queue_change("0", r)
                            r("code") = code
                            r("name") = name
                            r("status") = status
                            r("TZ") = tz
                            r("AccessZone") = az
                            If old_code <> code Then
                                Form1.queue_change("1", r)
                                Form1.msglog("", "", "", unit, name, code, "SiteLink", "Changed Code " & old_code)
                            Else
                                Form1.queue_change("2", r)
                                Form1.msglog("", "", "", unit, name, code, "SiteLink", "Changed Record")
                            End If
                        End If
                    End If
                Catch ex As Exception
                    msg_flg2 = 0
                    Form1.msglog("", "", "", unit, name, code, "SiteLink", "Skipped Record")
                End Try
            Next

            Form1.Codes_BS.EndEdit()
            Form1.CodesTableAdapter.Update(codes)
            Form1.CodesTableAdapter.Fill(codes)
            Form1.ChangesBindingSource.EndEdit()
            Form1.ChangesTableAdapter.Update(Form1.KeypadDataSet.changes)
            Form1.ChangesTableAdapter.Fill(Form1.KeypadDataSet.changes)

            settings("API_Last_Update") = Now()
            Form1.SettingsBindingSource.EndEdit()
            Form1.SettingsTableAdapter.Update(Form1.GarnoNorSettingsDataSet.Settings)
        Catch ex As Exception
            msg_flg2 = 0
            Form1.msglog("", "", "", "", "", "", "SiteLink", "SiteLink API Error")
        End Try
        last_update_lbl.Text = settings("API_Last_Update").ToString
    End Sub
End Class
