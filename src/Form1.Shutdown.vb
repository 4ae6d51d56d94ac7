Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Tray menu and shutdown"

    ''' <summary>
    ''' Set by the tray's Exit, so that closing the window ends the program instead of hiding it.
    ''' </summary>
    Private exit_requested As Boolean = False

    ''' <summary>
    ''' Tray Open shows the window that closing it (quit_Click) hid to the tray.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Me.Visible = True
        Me.WindowState = FormWindowState.Normal
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Tray Exit shuts the program down, after the question quit_Click asks before a shut-down.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        If MsgBox("Are you sure you want to shut-down GarnoNor?", MsgBoxStyle.YesNo, "Shut-down?") = MsgBoxResult.Yes Then
            STAT_lab2 = "Shut Down"
            msg_flg2 = 0
            msglog("", "", "", "", "", "", "GarnoNor", "Program Shut Down")
            exit_requested = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The window's own Close is the Exit button (Quit, which the form keeps hidden): quit_Click
    ''' hides the window to the tray, or on a UFLASH system asks and shuts down. Any other close
    ''' (the tray's Exit, Application.Exit after Setup's or Sites' shut-down, Windows shutting down)
    ''' ends the program: as quit_Click does, the serial port is closed with RTS dropped and the
    ''' tray icon hidden, and good_shutdown is saved so the next start logs no Abnormal Shutdown.
    ''' Those callers log "Program Shut Down" themselves.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing And Not exit_requested Then
            e.Cancel = True
            quit_Click(Me, e)
            Exit Sub
        End If
        If comm.IsOpen = True Then
            comm.RtsEnable = False
            comm.Close()
        End If
        log_DataSet.status.Rows(0).Item("good_shutdown") = True
        StatusBindingSource.EndEdit()
        StatusTableAdapter.Update(log_DataSet.status)
        NotifyIcon.Visible = False
    End Sub

#End Region

End Class
