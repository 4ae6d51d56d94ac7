''' <summary>
''' Lets the user keep Form1's report timer running, or stop it and rerun the search chosen by
''' Form1.report_mode_status. If the alert timer ticks first, it takes the stop-and-rerun path. Each
''' path disables and disposes the alert timer, then closes the window.
''' </summary>
Public Class Report_timer_alert


    ''' <summary>
    ''' Stay turns Report_Timer back on, so reporting goes on while only this window's timer is
    ''' discarded.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stay_Button.Click
        Form1.Report_Timer.Enabled = True
        Me.Alert_window_Timer.Enabled = False
        Me.Alert_window_Timer.Dispose()

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_report_Button.Click
        Me.Alert_window_Timer.Enabled = False
        Me.Alert_window_Timer.Dispose()
        Form1.Report_Timer.Enabled = False

        Form1.Report_Timer.Dispose()
        ' Mode 1 reruns the plain search and mode 2 the event search; any other value reruns
        ' nothing.
        If Form1.report_mode_status = 1 Then
            Form1.search_btn_Click(Me, Nothing)
        ElseIf Form1.report_mode_status = 2 Then
            Form1.event_search_btn_Click(Me, Nothing)
        End If
        Me.Close()
    End Sub

    Private Sub Alert_window_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alert_window_Timer.Tick
        ' This does the same as the close button.
        Me.Alert_window_Timer.Enabled = False
        Me.Alert_window_Timer.Dispose()
        Form1.Report_Timer.Enabled = False
        Form1.Report_Timer.Dispose()
        If Form1.report_mode_status = 1 Then
            Form1.search_btn_Click(Me, Nothing)
        ElseIf Form1.report_mode_status = 2 Then
            Form1.event_search_btn_Click(Me, Nothing)
        End If
        Me.Close()
    End Sub


End Class
