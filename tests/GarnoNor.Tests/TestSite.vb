Imports System.Diagnostics

' Makes a site folder of database files from the shipped schema (src/db/*.sql, one file a database)
' with Debian's sqlite3, as the start script does, and points |DataDirectory| at it.
Public Module TestSite

    ' The folder of the tests and of the program's files (the runner's own folder may differ).
    Public ReadOnly Property AppDir As String = Path.GetDirectoryName(GetType(TestSite).Assembly.Location)

    Public ReadOnly Property SchemaDir As String = Path.Combine(AppDir, "db")

    Public Function Create() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "garnonor-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        For Each sql As String In Directory.GetFiles(SchemaDir, "*.sql")
            Dim psi As New ProcessStartInfo("sqlite3", Path.Combine(dir, Path.GetFileNameWithoutExtension(sql) & ".mdb"))
            psi.UseShellExecute = False
            psi.RedirectStandardInput = True
            Using p As Process = Process.Start(psi)
                p.StandardInput.Write(File.ReadAllText(sql))
                p.StandardInput.Close()
                p.WaitForExit()
                If p.ExitCode <> 0 Then Throw New Exception("sqlite3 failed on " & sql)
            End Using
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        ' The folder that stands for drive C: on this machine, laid out as the start script lays out
        ' the program's: C:\garnonor is the site's folder, C:\KPCgate the interface folder.
        Directory.CreateDirectory(Path.Combine(dir, "C", "kpcgate"))
        Using ln As Process = Process.Start("ln", "-s .. """ & Path.Combine(dir, "C", "garnonor") & """")
            ln.WaitForExit()
        End Using
        File.Copy(Path.Combine(AppDir, "Resources", "Ring10.wav"), Path.Combine(dir, "Ring10.wav"))
        GarnoNor.My.MySettings.Default.DriveC = Path.Combine(dir, "C")
        Return dir
    End Function

    ' Runs SQL on one database file of the site, as another program would.
    Public Sub Execute(dir As String, database As String, sql As String)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(dir, database))
            cn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Closes the main window as the program's Exit does: the tray icon goes first, then the window.
    ' The link to SYS-MAN and the timers of Module1 end with the program's process; here they are
    ' made anew for the next test's window.
    Public Sub CloseMainWindow()
        Dim form As GarnoNor.Form1 = GarnoNor.My.MyProject.Forms.Form1
        form.NotifyIcon.Visible = False
        form.Dispose()
        GarnoNor.Module1.comm_poll_Timer.Dispose()
        GarnoNor.Module1.comm_poll_Timer = New Timers.Timer()
        GarnoNor.Module1.commTimer.Dispose()
        GarnoNor.Module1.commTimer = New Timers.Timer()
        If GarnoNor.Module1.Client IsNot Nothing Then
            GarnoNor.Module1.Client.IsListening = False
            GarnoNor.Module1.Client.Client.Close()
            GarnoNor.Module1.Client = Nothing
        End If
        If GarnoNor.Module1.comm.IsOpen Then GarnoNor.Module1.comm.Close()
    End Sub
End Module
