' sign_control switches a full sign on or off and pushes the matching relay commands to every
' board. It compares the total1 count with the fullon and fulloff thresholds, or follows
' full_sign_stat when full_manual_stat is 1. On a change it logs the event, stores the state in
' the counts row and fills relay_command_byte_array with one byte per board. It then sends that
' array by calling the poll handler directly.
Imports MySql.Data.MySqlClient
Imports System.IO.Ports
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports EASendMail

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub sign_control()
        Dim j As Integer
        ' On the first call after count_reset_stat is cleared, control jumps into the on or off
        ' branch, so relays are sent even if full_sign_stat already matches. A total between the
        ' thresholds falls through to the normal checks.
        If count_reset_stat = 0 Then
            count_reset_stat = 1
            If (KP_BoardsDataSet.counts.Rows(0)("total1") >= KP_BoardsDataSet.counts.Rows(0)("fullon")) Then
                GoTo full_sign_on
            ElseIf (KP_BoardsDataSet.counts.Rows(0)("total1") <= KP_BoardsDataSet.counts.Rows(0)("fulloff")) Then
                GoTo full_sign_off
            End If
        End If
        ' Manual mode resends the current full_sign_stat on every call, whatever the counts say.
        If full_manual_stat = 1 Then
            If full_sign_stat = 1 Then
                GoTo full_sign_on
            ElseIf full_sign_stat = False Then
                GoTo full_sign_off
            End If
        End If

        ' Outside manual mode, relays are sent only when the state changes. Totals between fulloff
        ' and fullon leave the sign unchanged.
        If (KP_BoardsDataSet.counts.Rows(0)("total1") >= KP_BoardsDataSet.counts.Rows(0)("fullon")) Then
            If full_sign_stat = False Then
                STAT_lab2 = "SYS-MAN On-Line"
                msg_flg2 = 0
                msglog("", "", "", "", "", "", "GarnoNor", "Full Sign 'On'")
full_sign_on:
                full_sign_stat = 1
                counts.sign_status_cb.ForeColor = Color.Red
                KP_BoardsDataSet.counts.Rows(0)("full_sign_stat") = full_sign_stat
                ' Slots 1 to 32 are reset to 255, so boards not listed in Boards keep 255.
                For j = 1 To 32
                    relay_command_byte_array(j) = 255
                Next j
                For k = 0 To KP_BoardsDataSet.Boards.Count - 1
                    If KP_BoardsDataSet.Boards.Rows(k)("lotfulloutput") = True Then
                        ' For example, a full-output board gets 13 + 48 = 61 when on, and any
                        ' other board gets 13 + 208 = 221.
                        relay_command_byte_array(Val(KP_BoardsDataSet.Boards.Rows(k)("Board"))) = 13
                        relay_command_byte_array(Val(KP_BoardsDataSet.Boards.Rows(k)("Board"))) += 48
                    Else
                        relay_command_byte_array(Val(KP_BoardsDataSet.Boards.Rows(k)("Board"))) = 13
                        relay_command_byte_array(Val(KP_BoardsDataSet.Boards.Rows(k)("Board"))) += 128 + 64 + 16
                    End If
                Next
                ' Calling the timer handler directly sends command 206 now rather than on the next
                ' tick.
                command_byte = 206
                comm_poll_TimerEventProcessor(Me, Nothing)
            End If
        ElseIf (KP_BoardsDataSet.counts.Rows(0)("total1") <= KP_BoardsDataSet.counts.Rows(0)("fulloff")) Then
            If full_sign_stat = 1 Then
                STAT_lab2 = "SYS-MAN On-Line"
                msg_flg2 = 0
                msglog("", "", "", "", "", "", "GarnoNor", "Full Sign 'Off'")
full_sign_off:
                full_sign_stat = False
                counts.sign_status_cb.ForeColor = Color.DarkGray
                KP_BoardsDataSet.counts.Rows(0)("full_sign_stat") = full_sign_stat
                For j = 1 To 32
                    relay_command_byte_array(j) = 255
                Next j
                For k = 0 To KP_BoardsDataSet.Boards.Count - 1
                    If KP_BoardsDataSet.Boards.Rows(k)("lotfulloutput") = True Then
                        ' When off, a full-output board gets 13 + 64 = 77, and other boards get
                        ' the same 221 as when on.
                        relay_command_byte_array(Val(KP_BoardsDataSet.Boards.Rows(k)("Board"))) = 13
                        relay_command_byte_array(Val(KP_BoardsDataSet.Boards.Rows(k)("Board"))) += 64
                    Else
                        relay_command_byte_array(Val(KP_BoardsDataSet.Boards.Rows(k)("Board"))) = 13
                        relay_command_byte_array(Val(KP_BoardsDataSet.Boards.Rows(k)("Board"))) += 128 + 64 + 16
                    End If
                Next
                command_byte = 206
                comm_poll_TimerEventProcessor(Me, Nothing)
            End If
        End If

    End Sub

End Class
