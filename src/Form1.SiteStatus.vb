Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Minute job and the status labels"

    ''' <summary>
    ''' The minute job (minut_timer, 58 s; edits stop it). It finds the delay-updates window again,
    ''' as Form1_Load found it at start, so queued changes go out only inside it. An input alarm
    ''' that the site is told of (send_alarm1/2 or all events) and that is still on after its delay
    ''' (a1/a2_delay_time, minutes) is logged and sent once; state 2 then lets the receive handlers
    ''' log and send its reset. With Configure Counts' Automatic on, the counts are reset as its
    ''' Reset Now does at the first tick from the day's reset time on (once: last_reset is then
    ''' past it), logged as "Reset Counts". Last the status labels show the states the handlers keep.
    ''' </summary>
    Private Sub minut_timer_Tick(sender As Object, e As EventArgs) Handles minut_timer.Tick
        If DU_enable Then
            DU_allowed = False
            Select Case Today.DayOfWeek
                Case DayOfWeek.Sunday
                    If Now.TimeOfDay >= DU_SunOn.TimeOfDay And Now.TimeOfDay <= DU_SunOff.TimeOfDay Then DU_allowed = True
                Case DayOfWeek.Saturday
                    If Now.TimeOfDay >= DU_SatOn.TimeOfDay And Now.TimeOfDay <= DU_SatOff.TimeOfDay Then DU_allowed = True
                Case Else
                    If Now.TimeOfDay >= DU_Won.TimeOfDay And Now.TimeOfDay <= DU_Woff.TimeOfDay Then DU_allowed = True
            End Select
        End If

        Dim counts_row As DataRow = KP_BoardsDataSet.counts.Rows(0)
        If counts_row("auto_reset") = True Then
            Dim reset_at As Date = Today.AddHours(counts_row("reset_time").Hour).AddMinutes(counts_row("reset_time").Minute)
            If Now >= reset_at And counts_row("last_reset") < reset_at Then count_config.reset_counts(KP_BoardsDataSet, "GarnoNor", "Reset Counts")
        End If

        ' The arrays are indexed by board number, as the receive handlers keep them.
        For b As Integer = 0 To 32
            If alarm1_state(b) = 1 And (send_alarm1 Or all_events_send) And Now >= alarm1_time(b).AddMinutes(alarm1_delay) Then
                alarm1_state(b) = 2
                alarm_notice(b, input1_alarm, send_alarm1)
            End If
            If alarm2_state(b) = 1 And (send_alarm2 Or all_events_send) And Now >= alarm2_time(b).AddMinutes(alarm2_delay) Then
                alarm2_state(b) = 2
                alarm_notice(b, input2_alarm, send_alarm2)
            End If
        Next

        AC_stat.Visible = ac_status1
        Bat_stat.Visible = bat_status1
        Gate_stat.Visible = gate_status1
        Board_stat.Visible = Board_status1
        Holiday.Visible = holiday_master
        Label23.Visible = Array.IndexOf(tamper_state, True) >= 0
        alarm1_lb.Visible = Array.Exists(alarm1_state, Function(s) s > 0)
        alarm2_lb.Visible = Array.Exists(alarm2_state, Function(s) s > 0)
    End Sub

    ''' <summary>
    ''' Sends a delayed alarm, with the board named as the receive handlers name it. With the
    ''' site's own alarm setting off (all events only), the handler has logged it already.
    ''' </summary>
    Private Sub alarm_notice(ByVal board As Integer, ByVal alarm As String, ByVal log_it As Boolean)
        Dim board_name As String = board.ToString + " -Not Defined"
        For Each r As DataRow In KP_BoardsDataSet.Boards.Rows
            If r("board").ToString = board.ToString Then board_name = board.ToString + " -" + r("Name").ToString
        Next
        If log_it Then
            msg_flg2 = 0
            msglog("", "", "", "", "", "", board_name, alarm)
        End If
        send_notification(Now, board_name, alarm)
    End Sub

    ''' <summary>
    ''' Clicking AC Fail acknowledges it: the saved AC state is cleared and the label hidden,
    ''' until SYS-MAN reports another failure.
    ''' </summary>
    Private Sub AC_stat_MouseClick(sender As Object, e As MouseEventArgs) Handles AC_stat.MouseClick
        ac_status1 = False
        log_DataSet.status.Rows(0).Item("ac_stat") = False
        StatusBindingSource.EndEdit()
        StatusTableAdapter.Update(log_DataSet.status)
        AC_stat.Visible = False
    End Sub

    ''' <summary>
    ''' Clicking BATT Fail acknowledges it as AC Fail does, until a battery test fails again.
    ''' </summary>
    Private Sub Bat_stat_MouseClick(sender As Object, e As MouseEventArgs) Handles Bat_stat.MouseClick
        bat_status1 = False
        log_DataSet.status.Rows(0).Item("Bat_stat") = False
        StatusBindingSource.EndEdit()
        StatusTableAdapter.Update(log_DataSet.status)
        Bat_stat.Visible = False
    End Sub

    ''' <summary>
    ''' Clicking Alarm 2 acknowledges the input-2 alarms: each board goes back to reset (state 0),
    ''' so no delayed notice or reset notice follows, and the label is hidden.
    ''' </summary>
    Private Sub alarm2_lb_Click(sender As Object, e As EventArgs) Handles alarm2_lb.Click
        For b As Integer = 0 To 32
            alarm2_state(b) = 0
            alarm2_time(b) = nulldate
        Next
        alarm2_lb.Visible = False
    End Sub

#End Region

End Class
