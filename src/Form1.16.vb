' Handles three buttons on the main form: one builds a numeric validation code from an entered
' number and minute offset and logs it through msglog, one re-sorts the log grid and clears its
' highlight colours, and one opens the temporary settings dialog with file watching and the
' QuickBooks timer paused, then reloads settings.
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Microsoft.Win32
Imports It.BukkHert.KeyboardLights
Imports System.Web
Imports EASendMail
Imports System.Data.SqlTypes
Imports System.Net.Mail
Imports System.IO
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Imports System.IO.Ports
Imports Microsoft.Reporting.WinForms
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Dim counter, timecounter, counterex As UInt32
        Dim mydate As Date = Now
        Dim day As String = Weekday(mydate, vbSunday).ToString
        Dim invalue As String = InputBox("Must Enter Validation # (1 to 99 max).")
        If invalue <> "" Then
            Dim invalue_time As String = InputBox("Must Enter Validation Time (1 to 999 max).")
            If invalue_time <> "" Then
                Dim intimevalue As UInt16 = Val(invalue_time)
                ' Timer counts seconds since midnight, so this is minutes elapsed today, and 1440
                ' minus it is minutes left.
                Dim minlefttoday As Double = CLng(DateAndTime.Timer) / 60
                minlefttoday = 1440 - minlefttoday
                ' Keeps the expiry within today with five minutes spare; at 23:00 only 60 minutes
                ' remain, so a request for 120 becomes 55.
                If intimevalue > minlefttoday Then
                    intimevalue = Math.Max(0, minlefttoday - 5)
                End If
                mydate = DateAdd(DateInterval.Minute, intimevalue, mydate)
                ' Weekday digit, day and month joined as digits; Monday 5 March gives 20503.
                timecounter = CUInt(Val(day & Format(mydate, "dd") & Format(mydate, "MM")))
                ' Entered number followed by the expiry's seconds, minutes and hours; the XOR of
                ' both values is logged with a leading "0".
                counter = CUInt(Val(invalue & Format(mydate, "ss") & Format(mydate, "mm") & Format(mydate, "HH")))
                counterex = timecounter Xor counter
                msg_flg2 = 0
                msglog("", "", "", "VALID", invalue & " (" & intimevalue & " Min)", "0" & counterex, "User", "Validation Created")
            End If
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        logDG.Sort(logDG.Columns(8), System.ComponentModel.ListSortDirection.Descending)
        Button2.BackColor = Control.DefaultBackColor
        Label7.BackColor = Control.DefaultBackColor
    End Sub

    Private Sub tempTZ_btn_Click(sender As Object, e As EventArgs) Handles tempTZ_btn.Click
        If downloading Then
            MsgBox("Download in Progress, Please Wait, Then Try Again.")
        Else
            ' Both sources stay paused while the dialog is open; qbkt remembers the timer's prior
            ' state.
            Me.FileWatcher.EnableRaisingEvents = False
            Dim qbkt As Boolean = Me.QuickBooksTimer.Enabled
            Me.QuickBooksTimer.Enabled = False
            TZ_temp_frm.ShowDialog()
            Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)
            ' Monitoring resumes only when sitelink is 1; otherwise both stay off.
            If sitelink = 1 Then
                If mangment_interface_company = "QuickBooks" Then
                    Me.QuickBooksTimer.Enabled = qbkt
                Else
                    Me.FileWatcher.EnableRaisingEvents = True
                End If
            End If
        End If
    End Sub


End Class
