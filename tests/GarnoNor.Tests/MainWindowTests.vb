Imports System.Windows.Forms

' The main window, started as My.Application starts it: Form1's default instance, shown, which
' runs Form1_Load. Runs under Xvfb where there is no display.
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own site from TestSite.Create, and this path is where the test seeds that
    ''' site's databases before the window starts.
    ''' </summary>
    Private ReadOnly dir As String = TestSite.Create()

    ''' <summary>
    ''' Takes the My.Forms default instance, so the form is the one the application itself would
    ''' show. DoEvents lets Form1_Load and any queued messages run before the caller looks at the
    ''' form.
    ''' </summary>
    Private Function StartMainWindow() As GarnoNor.Form1
        Dim form As GarnoNor.Form1 = GarnoNor.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        TestSite.CloseMainWindow()
    End Sub

    <Fact>
    Public Sub Main_window_opens_filled_from_the_sites_databases()
        ' Both rows must reach codesDG once the window loads.
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, VIP) VALUES ('  A101', '1234', 'Pat', 'Valid', 0), ('  B202', '5678', 'Lee', 'Valid', 0)")
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET DefaultTimeZone = '24 Hours'")
        Dim form As GarnoNor.Form1 = StartMainWindow()
        Assert.True(form.Visible)
        Assert.Equal(2, form.codesDG.Rows.Count)
        Assert.Equal("Pat", form.KeypadDataSet.codes.Rows(0)("name"))
        Assert.Equal("24 Hours", form.GarnoNorSettingsDataSet.Settings.Rows(0)("DefaultTimeZone"))
        ' SysType is not written here, so this checks the value that the created site or the
        ' window's loading gives it.
        Assert.Equal("On-Site", form.GarnoNorSettingsDataSet.Settings.Rows(0)("SysType"))
    End Sub

    <Fact>
    Public Sub An_event_recorded_through_msglog_is_in_the_log_table()
        Dim form As GarnoNor.Form1 = StartMainWindow()
        ' The last five arguments come back in the saved log row: unit, name and code in their own
        ' columns, and the last text as message.
        form.msglog("", "", "", "  A101", "Pat", "1234", "Front Gate", "Access Granted")
        Application.DoEvents()
        Dim log As New GarnoNor.kplogdbDataSet()
        ' A new dataset and adapter read the log from the database and not from the form's memory,
        ' so the row must have been saved, not only added.
        Call New GarnoNor.kplogdbDataSetTableAdapters.logTableAdapter().Fill(log.log)
        Dim row As DataRow = log.log.Select("message = 'Access Granted'").Single()
        ' The date column is compared with today as yyyy-MM-dd text, so msglog stamps the row with
        ' the current date in that form.
        Assert.Equal({"  A101", "Pat", "1234", Format(Today, "yyyy-MM-dd")}, {row("unit"), row("name"), row("code"), row("date")})
    End Sub
End Class
