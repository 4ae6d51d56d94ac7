Imports System.Windows.Forms
Imports GarnoNor

' USB mode (SysType UFLASH), on a site with a board, a time zone and a code. The folder C:\USB (C/USB
' of the test site) stands in for the USB drive, as Mono reports no drive as removable; it holds a
' keypad log, log.rcs. Message boxes are closed as they show.
Public Class UsbModeTests
    Implements IDisposable

    Private ReadOnly dir As String = TestSite.Create()
    Private ReadOnly usb As String = Path.Combine(dir, "C", "USB")
    Private ReadOnly answer As New Timer With {.Interval = 50}
    Private ReadOnly main As Form1

    Public Sub New()
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET SysType = 'UFLASH', DefaultTimeZone = '24 Hours', DefaultAccessZone = 'All', DefaultStart = '2026-01-01 00:00:00', DefaulrExpire = '2030-12-31 00:00:00'")
        TestSite.Execute(dir, "TZdb.mdb", "INSERT INTO timezones (tzname) VALUES ('24 Hours')")
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, TZ, AccessZone, Expire, Start, VIP) VALUES ('A101', '1234', 'Pat', 'Valid', '24 Hours', 'All', '12/31/30', '01/01/26', 0)")
        Directory.CreateDirectory(usb)
        File.WriteAllText(Path.Combine(usb, "log.rcs"), String.Join(ChrW(30), {"Mon", "09:15:30P", "26-12-14", "A101", "1234", "Pat", "Access Granted", "A 1"}) & vbCrLf)
        AddHandler answer.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList().ForEach(Sub(f) f.Close())
        answer.Start()
        main = GarnoNor.My.MyProject.Forms.Form1
        main.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answer.Dispose()
        TestSite.CloseMainWindow()
    End Sub

    ' The drive's log was brought into the event log and emptied.
    Private Sub AssertLogImported()
        Dim log As New kplogdbDataSet()
        Call New kplogdbDataSetTableAdapters.logTableAdapter().Fill(log.log)
        Assert.Single(log.log.Select("unit = 'A101' AND message = 'Access Granted' AND BOARD_NUM = '1 -Entry Keypad'"))
        Assert.Equal("", File.ReadAllText(Path.Combine(usb, "log.rcs")))
    End Sub

    ' The fifth access byte of a name's record: it stands 15 bytes before the name's end.
    Private Function AccessByte5(ByVal file_text As String, ByVal name As String) As Integer
        Return AscW(file_text(file_text.IndexOf(name & "         ,6") - 15))
    End Function

    <Fact>
    Public Sub Update_USB_writes_the_codes_to_the_drive_and_brings_its_log_in()
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, TZ, AccessZone, Expire, Start, VIP) VALUES ('A102', '5678', 'Kim', 'Valid', '24 Hours', 'All', '12/31/30', '01/01/26', 1)")
        main.usb_update_btn.PerformClick()
        Dim written As String = File.ReadAllText(Path.Combine(usb, "codes.rcs"), Text.Encoding.GetEncoding(28591))
        Assert.Contains("Pat         ,6,11,11,11,  A101,301231,260101", written)
        ' A VIP code keeps its board 5 access and has the VIP bit besides.
        Assert.Equal(AccessByte5(written, "Pat") Or &H80, AccessByte5(written, "Kim"))
        AssertLogImported()
    End Sub

    <Fact>
    Public Sub A_code_file_that_cannot_be_built_is_not_copied_to_the_drive()
        TestSite.Execute(dir, "keypad.mdb", "UPDATE codes SET TZ = 'Gone'")
        main.usb_update_btn.PerformClick()
        Assert.False(File.Exists(Path.Combine(usb, "codes.rcs")))
    End Sub

    <Fact>
    Public Sub Import_Log_brings_the_drives_log_in()
        main.ImportBtn.PerformClick()
        AssertLogImported()
    End Sub

    ' Works the dialog of type T with act once it shows.
    Private Shared Sub WhenShown(Of T As Form)(act As Action(Of T))
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                  If f Is Nothing Then Exit Sub
                                  poll.Dispose()
                                  act(f)
                              End Sub
        poll.Start()
    End Sub

    <Fact>
    Public Sub Save_to_USB_writes_the_boards_files_and_returns_to_setup()
        WhenShown(Of setup_Dialog1)(Sub(setup)
                                        WhenShown(Of kp_Boards_form)(Sub(kp) kp.USB_Btn.PerformClick())
                                        setup.KP_Setup_BTN.PerformClick()
                                        setup.Close()
                                    End Sub)
        main.setupBtn.PerformClick()
        GarnoNor.My.MyProject.Forms.setup_Dialog1.Dispose()
        Assert.True(File.Exists(Path.Combine(dir, "Ry_Bd_1.rcs")))
    End Sub
End Class
