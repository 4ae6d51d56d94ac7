Imports System.Windows.Forms

' SiteLink API mode: the codes come from the call-center web service, here its stand-in
' (stubs/CallCenterWs), run as a process of its own on a port of this test's.
Public Class ApiSyncTests
    Implements IDisposable

    ''' <summary>
    ''' Each instance makes its own site folder, so the CSV and the .mdb edits below never reach
    ''' another test's data.
    ''' </summary>
    Private ReadOnly dir As String = TestSite.Create()
    Private ReadOnly units As String = Path.Combine(dir, "units.csv")
    Private ReadOnly server As Process
    Private Const Columns As String = "sUnitName,bRented,sFName,sLName,sAccessCode,iKeypadZoneID,iTimeZoneID,bGateLocked"

    Public Sub New()
        File.WriteAllLines(units, {Columns, "A101,true,Pat,Jones,1234,1,1,false", "A102,true,Lee,Smith,5678,1,1,false", "B202,true,Kim,Park,4321,1,1,false"})
        ' Mod binds tighter than +, so the port falls in 8800–9799; a process id of 12345 gives
        ' 8800 + 345 = 9145. The web service and this test then agree on the port without a fixed
        ' one.
        Dim port As Integer = 8800 + Process.GetCurrentProcess().Id Mod 1000
        GarnoNor.My.MySettings.Default("GarnoNor_net_syderio_api_CallCenterWs") = "http://localhost:" & port & "/CallCenterWs.asmx"
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(TestSite.AppDir, "CallCenterWs.exe") & """ " & units & " " & port)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        server = Process.Start(psi)
        ' ReadLine blocks until the server prints its first line, so the form below does not call
        ' the service before it listens.
        server.StandardOutput.ReadLine() ' listening
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET ManagementSoftware = 'SiteLink', API_mode = 1, DefaultStart = '2024-01-01 00:00:00', DefaulrExpire = '2030-12-31 00:00:00'")
        TestSite.Execute(dir, "TZdb.mdb", "INSERT INTO timezones (tzname) VALUES ('24 Hours')")
        TestSite.Execute(dir, "KP_Boards.mdb", "INSERT INTO KPZones (ZoneNum, ZoneName) VALUES ('1', 'All Keypads')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The window is closed while the server still runs, and WaitForExit keeps the next test
        ' from starting before the killed process has gone.
        TestSite.CloseMainWindow()
        server.Kill()
        server.WaitForExit()
    End Sub

    Private Shared Function Codes(form As GarnoNor.Form1) As String()
        ' Each row becomes one space-joined string, and the list is sorted so the asserts do not
        ' depend on row order.
        Return form.KeypadDataSet.codes.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r("unit"), r("code"), r("name"), r("status"), r("TZ"), r("AccessZone"))).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub Start_and_timer_bring_the_tenants_in_changed_and_locked()
        Dim form As GarnoNor.Form1 = GarnoNor.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        Assert.Equal({"A101 1234 Pat Jones Valid 24 Hours All Keypads", "A102 5678 Lee Smith Valid 24 Hours All Keypads", "B202 4321 Kim Park Valid 24 Hours All Keypads"}, Codes(form))
        Assert.Equal(3, form.codesDG.Rows.Count)
        ' Each of the three new tenants is queued once with changecode '1'.
        Assert.Equal(3, form.KeypadDataSet.changes.Select("changecode = '1'").Length)

        File.WriteAllLines(units, {Columns, "A101,true,Pat,Brown,1234,1,1,false", "A102,true,Lee,Smith,5678,1,1,true", "B202,true,Kim,Park,4321,1,1,false"})
        form.GarnoNorSettingsDataSet.Settings.Rows(0)("API_Last_Update") = Now.AddMinutes(-10)
        ' OnTick is protected on Timer, so reflection raises one Tick at once instead of waiting
        ' for the interval.
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.API_timer, {EventArgs.Empty})
        Application.DoEvents()
        Assert.Contains("A101 1234 Pat Brown Valid 24 Hours All Keypads", Codes(form))
        Assert.Contains("A102 5678 Lee Smith Locked Out 24 Hours All Keypads", Codes(form))
        ' Only A101 (new last name) and A102 (bGateLocked now true) changed, so two changecode '2'
        ' rows appear; B202 is unchanged and adds none.
        Assert.Equal(2, form.KeypadDataSet.changes.Select("changecode = '2'").Length)
        ' A fresh DataSet filled from keypad.mdb shows that the lock-out reached the file and not
        ' only the form's DataSet.
        Dim saved As New GarnoNor.keypadDataSet()
        Call New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter().Fill(saved.codes)
        Assert.Single(saved.codes.Select("unit = 'A102' and status = 'Locked Out'"))
    End Sub

    <Fact>
    Public Sub A_rented_unit_without_a_code_is_skipped()
        ' C303 has an empty code and C304 the code 0. Both are rentals that the service returns,
        ' and each must be skipped with one log line.
        File.AppendAllLines(units, {"C303,true,Ann,Lee,,1,1,false", "C304,true,Bo,Ray,0,1,1,false"})
        Dim form As GarnoNor.Form1 = GarnoNor.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        Assert.Equal(3, Codes(form).Length)
        ' Only the three valid tenants are queued. The two skipped units add nothing to changes.
        Assert.Equal(3, form.KeypadDataSet.changes.Rows.Count)
        Assert.Equal(2, form.log_DataSet.log.Select("message = 'Bad Code, Skipped Record'").Length)
    End Sub
End Class
