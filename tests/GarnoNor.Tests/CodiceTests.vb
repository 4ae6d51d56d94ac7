Imports System.Diagnostics
Imports System.Windows.Forms

' The Codice cloud link and the P2P table against this machine's MariaDB, which .ci/run starts
' (src/db/mysql/serve). Each test plays the Codice side with the mariadb client, as another
' program would: it loads the shipped schema, makes the site's request and response tables afresh
' and, in its own setup only, adds the activation row. The program runs as a user starts it; its
' sqlQueryTimer takes the requests. Codice asks for a unit before it changes it, so a change
' follows a search, whose answer the change's answer replaces.
Public Class CodiceTests
    Implements IDisposable

    Private ReadOnly dir As String = TestSite.Create()

    Public Sub New()
        Dim schema As String = Path.Combine(TestSite.SchemaDir, "mysql")
        Sql(File.ReadAllText(Path.Combine(schema, "codice.sql")) &
            "DROP DATABASE IF EXISTS garnonor_test; DELETE FROM codice.activate; DELETE FROM codice.p;" &
            File.ReadAllText(Path.Combine(schema, "codice_site.sql")).Replace("SITE_DB", "garnonor_test").Replace("PREFIX", "t"))
        GarnoNor.My.MySettings.Default.CodiceServer = "localhost;port=" & Sql("SELECT @@port").Trim()
        GarnoNor.My.MySettings.Default.P2PServer = GarnoNor.My.MySettings.Default.CodiceServer
        ' The Codice state as a new process has it.
        GarnoNor.Module1.codicedb = "" : GarnoNor.Module1.codiceTable = "" : GarnoNor.Module1.codiceactive = ""
        GarnoNor.Module1.dbCon = New MySql.Data.MySqlClient.MySqlConnection()
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE SysMan SET Site_Name = 'TEST-SITE'")
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET DefaultStart = '2026-01-01 00:00:00', DefaulrExpire = '2030-12-31 00:00:00'")
        TestSite.Execute(dir, "TZdb.mdb", "INSERT INTO timezones (id, tzname) VALUES (1, '24 Hours'), (2, 'Days')")
        TestSite.Execute(dir, "KP_Boards.mdb", "INSERT INTO KPZones (ZoneNum, ZoneName) VALUES ('1', 'All'), ('2', 'Front')")
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, TZ, AccessZone, Expire, Start, maxcnt, currentcnt, VIP) VALUES ('B202', '5678', 'Lee', 'Current', '24 Hours', 'All', '06/30/29', '01/01/26', 999, 1, 0)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TestSite.CloseMainWindow()
        GarnoNor.Module1.online = False
    End Sub

    ' Runs SQL with Debian's mariadb client (root through the socket; MYSQL_HOME may name a
    ' my.cnf for another server) and gives its output, tab-separated.
    Private Shared Function Sql(text As String) As String
        Dim psi As New ProcessStartInfo("mariadb", "-N -B")
        psi.UseShellExecute = False
        psi.RedirectStandardInput = True
        psi.RedirectStandardOutput = True
        Using p As Process = Process.Start(psi)
            p.StandardInput.Write(text)
            p.StandardInput.Close()
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New Exception("mariadb failed on " & text)
            Return output
        End Using
    End Function

    Private Shared Sub Activate(Optional isactive As Integer = 1)
        Sql("INSERT INTO codice.activate (activation_code, site_db_name, table_prefix, isactive) VALUES ('TEST-SITE', 'garnonor_test', 't', " & isactive & ")")
    End Sub

    Private Function StartMainWindow() As GarnoNor.Form1
        Dim form As GarnoNor.Form1 = GarnoNor.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        form.sqlQueryTimer.Interval = 50
        Return form
    End Function

    ' Codice puts a request in; the program's timer runs until it has taken it.
    Private Shared Sub Request(columns As String, values As String)
        Sql("INSERT INTO garnonor_test.t_request (" & columns & ") VALUES (" & values & ")")
        Dim until As Date = Now.AddSeconds(10)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop Until Now > until OrElse Sql("SELECT COUNT(*) FROM garnonor_test.t_request").Trim() = "0"
        Application.DoEvents()
    End Sub

    Private Shared Function Responses(Optional columns As String = "code, name, unit, message") As String
        Return Sql("SELECT " & columns & " FROM garnonor_test.t_response ORDER BY sysman_index").Replace(vbTab, ",")
    End Function

    ' The site's stored codes and the changes queued to the keypads, read back from keypad.mdb.
    Private Function Stored() As String
        Dim ds As New GarnoNor.keypadDataSet()
        Call New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter().Fill(ds.codes)
        Call New GarnoNor.keypadDataSetTableAdapters.changesTableAdapter().Fill(ds.changes)
        Return String.Join(" | ", ds.codes.Select(Function(r) r.unit & " " & r.code & " " & r.name & " " & r.status & " " & r.TZ & " " & r.AccessZone & " " & r.Expire & " " & r.VIP)) & " || " &
               String.Join(" | ", ds.changes.Rows.Cast(Of DataRow).Select(Function(r) r("changecode") & " " & r("unit") & " " & r("code")))
    End Function

    ' The site's event log, "board: message" a line.
    Private Function Logged() As String()
        Dim log As New GarnoNor.kplogdbDataSet()
        Call New GarnoNor.kplogdbDataSetTableAdapters.logTableAdapter().Fill(log.log)
        Return log.log.Select(Function(r) r.BOARD_NUM & ": " & r.message).ToArray()
    End Function

    <Fact>
    Public Sub Add_request_adds_the_code_shows_it_queues_it_and_answers_Code_Added()
        Activate()
        Dim form As GarnoNor.Form1 = StartMainWindow()
        Assert.False(form.codice_stat_label.Visible)
        Request("code, unit", "'S', 'A101'")
        Assert.Equal("S, ,A101,No Unit Found" & vbLf, Responses())
        Request("code, gate, unit, name, status, tz, az, vip", "'4321', 'Add', 'A101', 'Pat', '6', '2', '2', 'on'")
        Assert.Equal("4321,Pat,A101,Code Added" & vbLf, Responses())
        Assert.Equal("B202 5678 Lee Current 24 Hours All 06/30/29 False | A101 4321 Pat Valid Days Front 12/31/30 True || 1 A101 4321", Stored())
        Assert.Equal(2, form.codesDG.Rows.Count)
    End Sub

    <Fact>
    Public Sub Edit_request_changes_the_code_queues_it_and_answers_Code_Edited()
        Activate()
        StartMainWindow()
        Request("code, unit", "'S', 'B202'")
        Request("code, gate, unit, name, status, tz, az, vip, expo, oldcode, oldunit", "'8765', 'Edit', 'B202', 'Lee Ann', '2', '2', '1', 'off', '2031-03-15', '5678', 'B202'")
        Assert.Equal("8765,Lee Ann,B202,Code Edited" & vbLf, Responses())
        Assert.Equal("B202 8765 Lee Ann Payment Due Days All 03/15/31 False || 0 B202 5678 | 1 B202 8765", Stored())
    End Sub

    <Fact>
    Public Sub Delete_request_removes_the_code_queues_it_and_answers_Code_Deleted()
        Activate()
        Dim form As GarnoNor.Form1 = StartMainWindow()
        Request("code, unit", "'S', 'B202'")
        Request("code, gate, unit, name", "'5678', 'Delete', 'B202', 'Lee'")
        Assert.Equal("5678,Lee,B202,Code Deleted" & vbLf, Responses())
        Assert.Equal(" || 0 B202 5678", Stored())
        Assert.Equal(0, form.codesDG.Rows.Count)
    End Sub

    <Fact>
    Public Sub Search_request_answers_each_code_of_the_unit_and_No_Unit_Found_for_an_unknown_unit()
        Activate()
        StartMainWindow()
        Request("code, unit", "'S', 'B202'")
        Request("code, unit", "'S', 'Z999'")
        Assert.Equal("5678,Lee,B202,1,1,1,off,2029-06-30,Found" & vbLf & "S, ,Z999,NULL,NULL,NULL,NULL,NULL,No Unit Found" & vbLf,
                     Responses("code, name, unit, status, tz, az, vip, expo, message"))
    End Sub

    ' A change that the rules refuse answers with the code's error and changes nothing: a code the
    ' site holds already, a time zone it does not have, an edit or a delete of a code that is not
    ' there (any more).
    <Theory>
    <InlineData("'5678', 'Add', '1', '', ''", "5678,Lee,B202,Duplicate Code Found")>
    <InlineData("'4321', 'Add', '9', '', ''", "4321,Lee,B202,Tenant Data Error")>
    <InlineData("'4321', 'Edit', '1', '1111', 'B202'", "4321,Lee,B202,Tenant Data Error")>
    <InlineData("'4321', 'Delete', '1', '', ''", "4321,Lee,B202,Tenant Data Error")>
    Public Sub Refused_change_answers_with_the_error_and_changes_nothing(values As String, answer As String)
        Activate()
        StartMainWindow()
        Request("code, unit", "'S', 'B202'")
        Request("code, gate, tz, oldcode, oldunit, unit, name, status, az, expo", values & ", 'B202', 'Lee', '6', '1', '2031-03-15'")
        Assert.Equal(answer & vbLf, Responses())
        Assert.Equal("B202 5678 Lee Current 24 Hours All 06/30/29 False || ", Stored())
    End Sub

    <Fact>
    Public Sub Relay_request_becomes_a_relay_command_for_the_board()
        Activate()
        Dim form As GarnoNor.Form1 = StartMainWindow()
        Request("code, gate, user", "'A', '1', 'Sam'")
        Assert.Equal({CByte(&HCE), 210, 13, 13}, {GarnoNor.Module1.command_byte, GarnoNor.Module1.relay_command_byte_array(1), GarnoNor.Module1.relay_command_byte_array(33), GarnoNor.Module1.relay_command_byte_array(34)})
        Assert.Contains("Entry Keypad Relay 1: Codice Cmd - Open", Logged())
        Assert.Equal("", Responses())
        ' Gate 34 is SYS-MAN's own relay 2.
        Request("code, gate, user", "'A', '34', 'Sam'")
        Assert.Equal({2, 13}, {GarnoNor.Module1.relay_command_byte_array(34), GarnoNor.Module1.relay_command_byte_array(33)})
        Assert.Contains("SYS-MAN Relay 2: Codice Cmd - Open", Logged())
    End Sub

    <Fact>
    Public Sub F_request_downloads_all_as_Setups_DL_All_does()
        Activate()
        Dim form As GarnoNor.Form1 = StartMainWindow()
        Request("code, gate, user", "'F', '1', 'Sam'")
        Dim sent As Integer = GarnoNor.Module1.command_byte
        form.downloading_Timer.Enabled = False
        GarnoNor.Module1.downloading = False
        Assert.Equal({&HE9, 1}, {sent, form.DL_ALL})
        Assert.Contains("GarnoNor: DL All Started", Logged())
    End Sub

    <Fact>
    Public Sub G_request_starts_AnyDesk_from_the_interface_folder()
        Dim anydesk As String = Path.Combine(dir, "C", "kpcgate", "AnyDesk.exe")
        File.WriteAllText(anydesk, "#!/bin/sh" & vbLf & "touch " & anydesk & ".ran" & vbLf)
        Process.Start("chmod", "+x " & anydesk).WaitForExit()
        Activate()
        StartMainWindow()
        Request("code, gate, user", "'G', '1', 'Sam'")
        Dim until As Date = Now.AddSeconds(5)
        Do Until File.Exists(anydesk & ".ran") Or Now > until
            Threading.Thread.Sleep(50)
        Loop
        Assert.True(File.Exists(anydesk & ".ran"))
    End Sub

    ' With codice_enable_all (the new site's setting) a code from Codice that the site holds but
    ' has not enabled for Codice is enabled, and goes to the keypads as a remote code.
    <Fact>
    Public Sub Code_request_enables_the_code_sends_it_as_a_remote_code_and_answers_the_keypads_answer()
        Activate()
        Dim form As GarnoNor.Form1 = StartMainWindow()
        Request("code, gate, unit", "'5678', '1', 'B202'")
        Assert.True(form.remoteCode)
        Assert.Equal({"XXXXXX5678", "X1"}, {form.rCode, form.rGate})
        Assert.True(form.KeypadDataSet.codes(0)("Codice_enabled"))
        ' The poll sends it (processingRemoteCode); the keypad's answer goes back to Codice.
        form.processingRemoteCode = True
        GarnoNor.Module1.online = True
        Dim f() As Byte = GarnoNor.Module1.rvc_data_aray
        Array.Clear(f, 0, f.Length)
        f(2) = &HEF : f(3) = Today.Month : f(4) = Today.Day : f(5) = Today.Year Mod 100 : f(9) = 1 : f(10) = 2
        Text.Encoding.ASCII.GetBytes("B202  Lee                 XXXXXX5678").CopyTo(f, 11)
        form.ip_comm_event_Handler()
        Assert.Equal("* * * *,Lee,B202,Codice 1 -Entry Keypad,Access Granted" & vbLf, Responses("code, name, unit, location, message"))
    End Sub

    ' Standard Codice (codiceii off) takes requests while SYS-MAN is on-line and the ping site
    ' answers: a relay command, or a code passed on to the keypads.
    <Fact>
    Public Sub Standard_mode_turns_requests_into_relay_commands_and_remote_codes()
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET codiceii = 0, ping_site = 'localhost'")
        Activate()
        Dim form As GarnoNor.Form1 = StartMainWindow()
        GarnoNor.Module1.online = True
        Request("code, gate", "'B', '1'")
        Assert.Equal({211, 13, 13}, {GarnoNor.Module1.relay_command_byte_array(1), GarnoNor.Module1.relay_command_byte_array(33), GarnoNor.Module1.relay_command_byte_array(34)})
        Assert.Contains("Entry Keypad Relay 1: Codice Cmd - Hold", Logged())
        Request("code, gate", "'1234', '1'")
        Assert.Equal({"XXXXXX1234", "X1"}, {form.rCode, form.rGate})
    End Sub

    ' Remote mode (no SYS-MAN here) looks the site up, clears what a crash left in the request and
    ' response tables, and starts Codice.
    <Fact>
    Public Sub Remote_mode_start_clears_old_requests_and_starts_Codice()
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET SysType = 'Remote'")
        Activate()
        Sql("INSERT INTO garnonor_test.t_request (code, gate) VALUES ('A', '1'); INSERT INTO garnonor_test.t_response (code, message) VALUES ('5678', 'Found')")
        Dim form As GarnoNor.Form1 = StartMainWindow()
        Assert.False(form.codice_stat_label.Visible)
        Assert.Equal("0 0", Sql("SELECT (SELECT COUNT(*) FROM garnonor_test.t_request), (SELECT COUNT(*) FROM garnonor_test.t_response)").Trim().Replace(vbTab, " "))
        Assert.Contains("GarnoNor: Codice Started", Logged())
    End Sub

    ' A Codice server that can't be reached at start is retried by codice_reset from the timer:
    ' once it answers, the site is looked up again and requests are taken.
    <Fact>
    Public Sub Codice_unreachable_at_start_comes_on_when_the_server_answers()
        Activate()
        Dim server As String = GarnoNor.My.MySettings.Default.CodiceServer
        GarnoNor.My.MySettings.Default.CodiceServer = "localhost;port=1"
        Dim form As GarnoNor.Form1 = StartMainWindow()
        Assert.True(form.codice_stat_label.Visible)
        GarnoNor.My.MySettings.Default.CodiceServer = server
        Dim until As Date = Now.AddSeconds(10)
        While form.codice_stat_label.Visible AndAlso Now < until
            Application.DoEvents()
        End While
        Request("code, unit", "'S', 'B202'")
        Assert.Equal("5678,Lee,B202,Found" & vbLf, Responses())
    End Sub

    ' The activation lookup is a subscription check: without an active row Codice shows off and
    ' no request is read.
    <Theory, InlineData("On-Site", False), InlineData("On-Site", True), InlineData("Remote", False)>
    Public Sub Without_an_active_activation_row_Codice_stays_off(sysType As String, inactiveRow As Boolean)
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET SysType = '" & sysType & "'")
        If inactiveRow Then Activate(0)
        Dim form As GarnoNor.Form1 = StartMainWindow()
        Sql("INSERT INTO garnonor_test.t_request (code, unit) VALUES ('S', 'B202')")
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        Assert.True(form.codice_stat_label.Visible)
        Assert.Equal("1", Sql("SELECT COUNT(*) FROM garnonor_test.t_request").Trim())
    End Sub

    ' In P2P mode, SYS-MAN coming back on-line removes the controller's row from the P2P table.
    <Fact>
    Public Sub P2P_reconnect_removes_the_controllers_row()
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET ip_protocol = 'P2P', Tibbo_mac = '0.36.119.1.2.3'")
        Sql("INSERT INTO codice.p (tmac) VALUES ('0.36.119.1.2.3'), ('0.36.119.9.9.9')")
        Dim form As GarnoNor.Form1 = StartMainWindow()
        GarnoNor.Module1.online = False
        form.ip_comm_event_Handler()
        Assert.Equal("0.36.119.9.9.9" & vbLf, Sql("SELECT tmac FROM codice.p"))
    End Sub
End Class
