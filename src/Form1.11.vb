' Picks its action from the interval commTimer was armed with: a 2900 ms firing sets commtimeout,
' a 15-second firing searches for the serial port unless polling over IP, and an offline_time
' firing marks SYS-MAN off-line, notifies, drops the IP or serial link and rearms for a 15-second
' search. Errors are logged unless setup_d_state is set.
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Web
Imports MySql.Data.MySqlClient

Imports EASendMail    'smtp mail component http://www.emailarchitect.net/easendmail/doc/vb.net/
Imports System.Net.Sockets
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "timers"

#End Region

#Region "general variables"


#End Region

#Region "Timer modules"

    Public Sub commTimerEventProcessor(ByVal myObject As Object, ByVal myEventArgs As System.EventArgs)
        ' While Comm_start_timer runs, the handler returns and leaves commTimer enabled.
        If Comm_start_timer.Enabled Then Exit Sub
        Try
            ' Each firing is one-shot. Only the off-line branch rearms the timer.
            commTimer.Enabled = False
            ' The branches are checked in order, so if offline_time were 2900 or 15000, the
            ' earlier branch would take that firing.
            If commTimer.Interval = 2900 Then  'turn on tx output check timeout
                commtimeout = True
                Exit Sub
            ElseIf commTimer.Interval = 15000 Then  '15 sec
                If ip_polling_mode Then
                Else
                    Getcommport(Application.OpenForms.Item("Form1"), Nothing)
                End If


            ElseIf commTimer.Interval = offline_time Then   'sys-man disconnect too long
                online = False
                StatusLabel2.BackColor = Color.FromArgb(255, 250, 128, 114)
                downloading = False

                STAT_lab2 = "SYS-MAN Off-Line"
                pollcount = 0
                msg_flg2 = 0

                msglog("", "", "", "", port & " ", "", "GarnoNor", "SYS-MAN Off-Line")

                If all_events_send Or online_offline_send Then
                    Dim event_str As String = " SYS-MAN Off-Line "
                    send_notification(Now, "", event_str)
                End If

                ' TCP mode discards the client and server, while other IP modes restart polling
                ' instead.
                If ip_polling_mode Then
                    If IP_Protocol_Mode = "TCP" Then
                        Client.Client.Close()
                        Client.Client.Dispose()
                        Client.IsListening = False
                        ip_connected = False
                        Client = Nothing
                        Server = Nothing
                    Else
                        comm_poll_Timer.Enabled = True      'sys-man check server Ip. if off GET server IP 15 sec
                        If IP_Protocol_Mode = "P2P" Then
                            ip_timer.Enabled = True
                        End If
                    End If
                End If
                If comm.IsOpen Then
                    comm.RtsEnable = False      'sys-man off_line add RTS turn off
                    comm.Close()
                End If

                ' The next firing has Interval 15000, so it reaches the port-search branch.
                commTimer.Enabled = False
                commTimer.Interval = 15000
                commTimer.Enabled = True    'wait 15 sec to search sys-man
            End If
        Catch ex As Exception
            If Not setup_d_state Then
                msg_flg2 = 0
                msglog("", "", "", "", "", "", "GarnoNor", "ComTimer Error, Reboot PC")  'commtimer error
            End If

        End Try

    End Sub

#End Region

End Class
