Partial Public Class SM_IP_config
    Inherits System.Windows.Forms.Form

#Region " Set IP Address for SYSMAN "

    ''' <summary>
    ''' LostFocus handler for part 2 of the polling address. It runs the range checks on all four
    ''' boxes, not just its own, so a bad value in any box blocks the save whenever this handler
    ''' fires. Only after every part passes does it normalise part 2's text, rebuild the full dotted
    ''' string from all four boxes and store it in the settings row.
    ''' </summary>
    Private Sub SM_Polling_Adress_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SM_Polling_Adress_2.LostFocus
        ' A part is rejected if its value is over 255, or if it is under 100 and contains an 8 or
        ' a 9. So "89", "8" and "98" fail, while "189" and "255" pass. Val reads only the leading
        ' digits and returns 0 for an empty box, so an empty part passes this check and is padded
        ' further down.
        If (Val(SM_Polling_Adress_1.Text) > 255 Or (InStr(SM_Polling_Adress_1.Text, "8") > 0 And Val(SM_Polling_Adress_1.Text) < 100) Or (InStr(SM_Polling_Adress_1.Text, "9") > 0 And Val(SM_Polling_Adress_1.Text) < 100)) Then
            ' The salmon colour is the only error signal on this path; no message box is shown for
            ' an out-of-range part.
            SM_Polling_Adress_1.BackColor = Color.Salmon
            ' Focus is sent back to the failing box even though the event came from part 2's box,
            ' so the user lands on the part that needs editing; leaving it again raises its
            ' LostFocus event and the checks repeat.
            SM_Polling_Adress_1.Focus()
            ' Exiting here skips padding and the save, so sysman_IP keeps its previous value while
            ' any part is out of range. Checks run in order 1 to 4, so only the first failing part
            ' is marked on each pass.
            Exit Sub
        End If
        ' Examples: "300" fails on the ceiling, "19" fails because it is under 100 and holds a 9,
        ' and "190" passes because the digit rule applies only below 100.
        If (Val(SM_Polling_Adress_2.Text) > 255 Or (InStr(SM_Polling_Adress_2.Text, "8") > 0 And Val(SM_Polling_Adress_2.Text) < 100) Or (InStr(SM_Polling_Adress_2.Text, "9") > 0 And Val(SM_Polling_Adress_2.Text) < 100)) Then
            SM_Polling_Adress_2.BackColor = Color.Salmon
            SM_Polling_Adress_2.Focus()
            Exit Sub
        End If
        ' Every two-digit value from "80" to "99" fails, as do "18" and "29", while "17" and "100"
        ' pass.
        If (Val(SM_Polling_Adress_3.Text) > 255 Or (InStr(SM_Polling_Adress_3.Text, "8") > 0 And Val(SM_Polling_Adress_3.Text) < 100) Or (InStr(SM_Polling_Adress_3.Text, "9") > 0 And Val(SM_Polling_Adress_3.Text) < 100)) Then
            SM_Polling_Adress_3.BackColor = Color.Salmon
            SM_Polling_Adress_3.Focus()
            Exit Sub
        End If
        ' Part 4 is reached only when parts 1 to 3 all pass, so it is marked only when it is the
        ' sole failing part.
        If (Val(SM_Polling_Adress_4.Text) > 255 Or (InStr(SM_Polling_Adress_4.Text, "8") > 0 And Val(SM_Polling_Adress_4.Text) < 100) Or (InStr(SM_Polling_Adress_4.Text, "9") > 0 And Val(SM_Polling_Adress_4.Text) < 100)) Then
            SM_Polling_Adress_4.BackColor = Color.Salmon
            SM_Polling_Adress_4.Focus()
            Exit Sub
        End If
        ' An empty part is stored as "000", so the joined string always has four dotted parts.
        If SM_Polling_Adress_2.Text = "" Then
            SM_Polling_Adress_2.Text = "000"
            SM_Polling_Adress_2.BackColor = Control.DefaultBackColor
        Else
            ' Both branches reset the colour, so a salmon mark left on this box by an earlier
            ' failure clears once all four parts pass; the other three boxes keep whatever colour
            ' they had.
            SM_Polling_Adress_2.BackColor = Control.DefaultBackColor
        End If

        ' Pads this part to three digits: "7" becomes "007" and "42" becomes "042". Text of three
        ' or more characters is left as it is.
        Select Case Len(SM_Polling_Adress_2.Text)
            Case 1
                ' A single "0" becomes "000", the same text an empty box gets.
                SM_Polling_Adress_2.Text = "00" & SM_Polling_Adress_2.Text
            Case 2
                ' A three-character text such as "012" or "255" matches neither case, so repeated
                ' focus changes never add more zeros.
                SM_Polling_Adress_2.Text = "0" & SM_Polling_Adress_2.Text
        End Select

        Try
            ' Validate and the row write share one Catch. An exception from either shows the same
            ' message and leaves the stored address unchanged. This includes a Settings table that
            ' has no row 0.
            validate()
            ' The joined string is local and rebuilt on every call from the current box texts; no
            ' earlier joined value is reused.
            Dim str As String
            str = SM_Polling_Adress_1.Text & "." & SM_Polling_Adress_2.Text & "." & SM_Polling_Adress_3.Text & "." & SM_Polling_Adress_4.Text
            ' The polling address is stored in column sysman_IP of row 0. The actual-address
            ' handlers write to sysman_actual_address instead.
            GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_IP") = str
        Catch ex As Exception
            ' The box keeps its padded text even when this message appears and nothing is stored.
            MsgBox("Invalid SYSMAN IP Address")
        End Try
    End Sub

    Private Sub SM_Polling_Adress_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SM_Polling_Adress_3.LostFocus
        ' Same checks, padding and save as the part 2 handler, applied to part 3.
        If (Val(SM_Polling_Adress_1.Text) > 255 Or (InStr(SM_Polling_Adress_1.Text, "8") > 0 And Val(SM_Polling_Adress_1.Text) < 100) Or (InStr(SM_Polling_Adress_1.Text, "9") > 0 And Val(SM_Polling_Adress_1.Text) < 100)) Then
            SM_Polling_Adress_1.BackColor = Color.Salmon
            SM_Polling_Adress_1.Focus()
            Exit Sub
        End If
        If (Val(SM_Polling_Adress_2.Text) > 255 Or (InStr(SM_Polling_Adress_2.Text, "8") > 0 And Val(SM_Polling_Adress_2.Text) < 100) Or (InStr(SM_Polling_Adress_2.Text, "9") > 0 And Val(SM_Polling_Adress_2.Text) < 100)) Then
            SM_Polling_Adress_2.BackColor = Color.Salmon
            SM_Polling_Adress_2.Focus()
            Exit Sub
        End If
        If (Val(SM_Polling_Adress_3.Text) > 255 Or (InStr(SM_Polling_Adress_3.Text, "8") > 0 And Val(SM_Polling_Adress_3.Text) < 100) Or (InStr(SM_Polling_Adress_3.Text, "9") > 0 And Val(SM_Polling_Adress_3.Text) < 100)) Then
            SM_Polling_Adress_3.BackColor = Color.Salmon
            SM_Polling_Adress_3.Focus()
            Exit Sub
        End If
        If (Val(SM_Polling_Adress_4.Text) > 255 Or (InStr(SM_Polling_Adress_4.Text, "8") > 0 And Val(SM_Polling_Adress_4.Text) < 100) Or (InStr(SM_Polling_Adress_4.Text, "9") > 0 And Val(SM_Polling_Adress_4.Text) < 100)) Then
            SM_Polling_Adress_4.BackColor = Color.Salmon
            SM_Polling_Adress_4.Focus()
            Exit Sub
        End If
        If SM_Polling_Adress_3.Text = "" Then
            SM_Polling_Adress_3.Text = "000"
            SM_Polling_Adress_3.BackColor = Control.DefaultBackColor
        Else
            SM_Polling_Adress_3.BackColor = Control.DefaultBackColor
        End If

        Select Case Len(SM_Polling_Adress_3.Text)
            Case 1
                SM_Polling_Adress_3.Text = "00" & SM_Polling_Adress_3.Text
            Case 2
                SM_Polling_Adress_3.Text = "0" & SM_Polling_Adress_3.Text
        End Select

        Try
            ' VB ignores case, so validate() is the same form Validate method the actual-address
            ' handlers call. It raises the Validating and Validated events for the control losing
            ' focus; its Boolean result is discarded, so only a thrown exception stops the write
            ' below.
            validate()
            Dim str As String
            str = SM_Polling_Adress_1.Text & "." & SM_Polling_Adress_2.Text & "." & SM_Polling_Adress_3.Text & "." & SM_Polling_Adress_4.Text
            ' Only the in-memory Settings row is changed; these handlers do not write the dataset
            ' back to any store.
            GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_IP") = str
        Catch ex As Exception
            MsgBox("Invalid SYSMAN IP Address")
        End Try
    End Sub

    ''' <summary>
    ''' Since every handler rebuilds the whole string, leaving part 4 after editing part 1 also
    ''' refreshes the stored value with part 1's new text.
    ''' </summary>
    Private Sub SM_Polling_Adress_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SM_Polling_Adress_4.LostFocus
        ' Same checks, padding and save as the part 2 handler, applied to part 4.
        If (Val(SM_Polling_Adress_1.Text) > 255 Or (InStr(SM_Polling_Adress_1.Text, "8") > 0 And Val(SM_Polling_Adress_1.Text) < 100) Or (InStr(SM_Polling_Adress_1.Text, "9") > 0 And Val(SM_Polling_Adress_1.Text) < 100)) Then
            ' Part 1 is checked first in every handler, so an out-of-range part 1 is reported no
            ' matter which box was left.
            SM_Polling_Adress_1.BackColor = Color.Salmon
            SM_Polling_Adress_1.Focus()
            Exit Sub
        End If
        If (Val(SM_Polling_Adress_2.Text) > 255 Or (InStr(SM_Polling_Adress_2.Text, "8") > 0 And Val(SM_Polling_Adress_2.Text) < 100) Or (InStr(SM_Polling_Adress_2.Text, "9") > 0 And Val(SM_Polling_Adress_2.Text) < 100)) Then
            SM_Polling_Adress_2.BackColor = Color.Salmon
            SM_Polling_Adress_2.Focus()
            Exit Sub
        End If
        If (Val(SM_Polling_Adress_3.Text) > 255 Or (InStr(SM_Polling_Adress_3.Text, "8") > 0 And Val(SM_Polling_Adress_3.Text) < 100) Or (InStr(SM_Polling_Adress_3.Text, "9") > 0 And Val(SM_Polling_Adress_3.Text) < 100)) Then
            SM_Polling_Adress_3.BackColor = Color.Salmon
            SM_Polling_Adress_3.Focus()
            Exit Sub
        End If
        If (Val(SM_Polling_Adress_4.Text) > 255 Or (InStr(SM_Polling_Adress_4.Text, "8") > 0 And Val(SM_Polling_Adress_4.Text) < 100) Or (InStr(SM_Polling_Adress_4.Text, "9") > 0 And Val(SM_Polling_Adress_4.Text) < 100)) Then
            ' Marking and refocusing part 4 itself keeps the user in the box just left until it
            ' holds a value the check accepts.
            SM_Polling_Adress_4.BackColor = Color.Salmon
            SM_Polling_Adress_4.Focus()
            Exit Sub
        End If
        If SM_Polling_Adress_4.Text = "" Then
            ' An empty part 4 becomes "000" here, and the Select below then sees length 3 and
            ' leaves it alone.
            SM_Polling_Adress_4.Text = "000"
            SM_Polling_Adress_4.BackColor = Control.DefaultBackColor
        Else
            SM_Polling_Adress_4.BackColor = Control.DefaultBackColor
        End If

        Select Case Len(SM_Polling_Adress_4.Text)
            Case 1
                SM_Polling_Adress_4.Text = "00" & SM_Polling_Adress_4.Text
            Case 2
                SM_Polling_Adress_4.Text = "0" & SM_Polling_Adress_4.Text
        End Select

        Try
            validate()
            Dim str As String
            str = SM_Polling_Adress_1.Text & "." & SM_Polling_Adress_2.Text & "." & SM_Polling_Adress_3.Text & "." & SM_Polling_Adress_4.Text
            GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_IP") = str
        Catch ex As Exception
            MsgBox("Invalid SYSMAN IP Address")
        End Try
    End Sub

#End Region

#Region " Sysman Help "

    ''' <summary>
    ''' Shows setup guidance in a single modal message box and returns when it is closed; it reads
    ''' and changes no box or dataset column.
    ''' </summary>
    Private Sub Actual_SM_help_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actual_SM_help_btn.Click

        ' The default address and port in this text are only shown to the user. Nothing in this
        ' form applies them.
        MsgBox("Call us with any questions." & vbNewLine & _
               "For Local networks (LAN) enter in the IP address of the SYSMAN. " & vbNewLine & _
               "(192.168.1.42 Is the default, you may need to change this" & vbNewLine & _
               "depending On the local routers subnet setting). Select an" & vbNewLine & _
               "address that will not be used by another computer," & vbNewLine & _
               "device or camera system (including all the IP cameras)." & vbNewLine & _
               "Also make sure the SYSMAN address is not within the DHCP range of the router." & vbNewLine & _
               "After inputing the IP address, press the 'Set SYSMAN IP' button." & vbNewLine & _
               "If The SYSMAN is at a remote site and connected to the internet," & vbNewLine & _
               "you must decide to use either a 'static' IP address at the " & vbNewLine & _
               "remote site or use the DDNS option. We recomend using a static IP" & vbNewLine & _
               "In either case you will need to foward port 16670 on the remote router" & vbNewLine & _
               "to the IP address of the SYSMAN (192.168.1.42 is the default, you may" & vbNewLine & _
               "need to change this depending on the local routers subnet setting)." & vbNewLine & _
               "You can set the IP address of the SYSMAN by connecting to it directly" & vbNewLine & _
               "or through the local network whith an ethernet cable and the GarnoNor" & vbNewLine & _
               "system software. Then, at the main site, enter the remote routers static" & vbNewLine & _
               "IP address into the 'SYSMAN IP Address' field in the KP-Control setup screen." & vbNewLine & _
               "If you decide to use the DDNS method, " & vbNewLine & _
               "you will also need to turn on the DDNS function in the remote router. " & vbNewLine & _
               "Set it to the 'No-IP.com' service. Additionally you will need to turn off" & vbNewLine & _
               "the 'Filter internet NAT redirection' security filter in the remote router." & vbNewLine & _
               "Check the 'Use DDNS' checkbox in the KP-Control setup screen and " & vbNewLine & _
               "contact us to get a DDNS name to enter into the 'SYSMAN DDNS field." & vbNewLine & _
               "We will need to know the current 'dynamic' IP address at the remote site.")

    End Sub

#End Region

#Region " Set Actual IP Address for SYSMAN "

    ''' <summary>
    ''' Actual-address counterpart of the polling handlers: the same check-all-four, mark, pad and
    ''' rebuild flow, but the result goes to a different column of the same row 0, so the actual and
    ''' polling addresses are edited and stored independently.
    ''' </summary>
    Private Sub Actual_SM_Address_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Actual_SM_Address_1.LostFocus
        ' The actual address is checked only against the 255 ceiling. It has no 8 or 9 rule, so
        ' "89" is accepted here but would be rejected in the polling boxes.
        If Val(Actual_SM_Address_1.Text) > 255 Then
            Actual_SM_Address_1.BackColor = Color.Salmon
            ' Returning focus keeps the user in the first failing box; boxes after it are not
            ' checked on this pass.
            Actual_SM_Address_1.Focus()
            Exit Sub
        End If
        ' Val("256") is 256 and fails, while Val("255") passes. A four-digit entry such as "0100"
        ' passes with Val 100 and is stored as typed, because the Select pads only lengths 1 and
        ' 2.
        If Val(Actual_SM_Address_2.Text) > 255 Then
            Actual_SM_Address_2.BackColor = Color.Salmon
            Actual_SM_Address_2.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_3.Text) > 255 Then
            Actual_SM_Address_3.BackColor = Color.Salmon
            Actual_SM_Address_3.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_4.Text) > 255 Then
            Actual_SM_Address_4.BackColor = Color.Salmon
            Actual_SM_Address_4.Focus()
            Exit Sub
        End If

        ' The salmon mark is cleared only on this part, and only after all four parts pass.
        ' Another part that was marked earlier stays salmon until its own box loses focus.
        Actual_SM_Address_1.BackColor = Control.DefaultBackColor

        If Actual_SM_Address_1.Text = "" Then
            ' Without this, an empty box would leave an empty part between two dots, as in
            ' "10..5.1".
            Actual_SM_Address_1.Text = "000"
            Actual_SM_Address_1.BackColor = Control.DefaultBackColor
        End If

        ' "5" becomes "005" and "10" becomes "010". Because the key filter allows digits only, the
        ' text cannot hold anything else to pad.
        Select Case Len(Actual_SM_Address_1.Text)
            Case 1
                ' Length-3 texts, including the "000" set just above, skip both branches.
                Actual_SM_Address_1.Text = "00" & Actual_SM_Address_1.Text
            Case 2
                Actual_SM_Address_1.Text = "0" & Actual_SM_Address_1.Text
        End Select

        Try
            ' An exception from Validate or from the row write, including a missing row 0, shows
            ' one message and leaves sysman_actual_address unchanged.
            Validate()
            Dim str As String
            ' The other three parts are joined as they read now. Only this part has been padded.
            str = Actual_SM_Address_1.Text & "." & Actual_SM_Address_2.Text & "." & Actual_SM_Address_3.Text & "." & Actual_SM_Address_4.Text
            ' The assignment replaces the whole column value, so the previous actual address is
            ' overwritten rather than merged part by part.
            GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address") = str
        Catch ex As Exception
            ' One message covers every failure inside the Try, so the user sees the same text for
            ' a Validate exception and for a failed row write.
            MsgBox("Invalid SYSMAN IP Address")
        End Try
    End Sub

    ''' <summary>
    ''' Part 2 of the actual address; like every handler in this group, a bad value in a box other
    ''' than its own stops it before its own text is touched.
    ''' </summary>
    Private Sub Actual_SM_Address_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Actual_SM_Address_2.LostFocus
        ' Same checks, padding and save as the part 1 handler, applied to part 2.
        If Val(Actual_SM_Address_1.Text) > 255 Then
            Actual_SM_Address_1.BackColor = Color.Salmon
            Actual_SM_Address_1.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_2.Text) > 255 Then
            Actual_SM_Address_2.BackColor = Color.Salmon
            Actual_SM_Address_2.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_3.Text) > 255 Then
            Actual_SM_Address_3.BackColor = Color.Salmon
            Actual_SM_Address_3.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_4.Text) > 255 Then
            Actual_SM_Address_4.BackColor = Color.Salmon
            Actual_SM_Address_4.Focus()
            Exit Sub
        End If

        ' This box has passed the ceiling check above, so its mark is cleared before padding.
        Actual_SM_Address_2.BackColor = Control.DefaultBackColor

        If Actual_SM_Address_2.Text = "" Then
            Actual_SM_Address_2.Text = "000"
            Actual_SM_Address_2.BackColor = Control.DefaultBackColor
        End If

        Select Case Len(Actual_SM_Address_2.Text)
            Case 1
                Actual_SM_Address_2.Text = "00" & Actual_SM_Address_2.Text
            Case 2
                Actual_SM_Address_2.Text = "0" & Actual_SM_Address_2.Text
        End Select

        Try
            Validate()
            Dim str As String
            str = Actual_SM_Address_1.Text & "." & Actual_SM_Address_2.Text & "." & Actual_SM_Address_3.Text & "." & Actual_SM_Address_4.Text
            GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address") = str
        Catch ex As Exception
            MsgBox("Invalid SYSMAN IP Address")
        End Try
    End Sub

    Private Sub Actual_SM_Address_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Actual_SM_Address_3.LostFocus
        ' Same checks, padding and save as the part 1 handler, applied to part 3.
        If Val(Actual_SM_Address_1.Text) > 255 Then
            Actual_SM_Address_1.BackColor = Color.Salmon
            Actual_SM_Address_1.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_2.Text) > 255 Then
            Actual_SM_Address_2.BackColor = Color.Salmon
            Actual_SM_Address_2.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_3.Text) > 255 Then
            Actual_SM_Address_3.BackColor = Color.Salmon
            Actual_SM_Address_3.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_4.Text) > 255 Then
            Actual_SM_Address_4.BackColor = Color.Salmon
            Actual_SM_Address_4.Focus()
            Exit Sub
        End If

        Actual_SM_Address_3.BackColor = Control.DefaultBackColor

        If Actual_SM_Address_3.Text = "" Then
            Actual_SM_Address_3.Text = "000"
            Actual_SM_Address_3.BackColor = Control.DefaultBackColor
        End If

        Select Case Len(Actual_SM_Address_3.Text)
            Case 1
                Actual_SM_Address_3.Text = "00" & Actual_SM_Address_3.Text
            Case 2
                Actual_SM_Address_3.Text = "0" & Actual_SM_Address_3.Text
        End Select

        Try
            Validate()
            Dim str As String
            str = Actual_SM_Address_1.Text & "." & Actual_SM_Address_2.Text & "." & Actual_SM_Address_3.Text & "." & Actual_SM_Address_4.Text
            ' Writes the same column as the part 1, 2 and 4 handlers, so whichever box loses focus
            ' last determines the stored string.
            GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address") = str
        Catch ex As Exception
            MsgBox("Invalid SYSMAN IP Address")
        End Try
    End Sub

    Private Sub Actual_SM_Address_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Actual_SM_Address_4.LostFocus
        ' Same checks, padding and save as the part 1 handler, applied to part 4.
        If Val(Actual_SM_Address_1.Text) > 255 Then
            Actual_SM_Address_1.BackColor = Color.Salmon
            Actual_SM_Address_1.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_2.Text) > 255 Then
            Actual_SM_Address_2.BackColor = Color.Salmon
            Actual_SM_Address_2.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_3.Text) > 255 Then
            Actual_SM_Address_3.BackColor = Color.Salmon
            Actual_SM_Address_3.Focus()
            Exit Sub
        End If
        ' Part 4 is checked here even though its own box is the one losing focus, in the same
        ' fixed order as the other handlers.
        If Val(Actual_SM_Address_4.Text) > 255 Then
            Actual_SM_Address_4.BackColor = Color.Salmon
            Actual_SM_Address_4.Focus()
            Exit Sub
        End If

        Actual_SM_Address_4.BackColor = Control.DefaultBackColor

        If Actual_SM_Address_4.Text = "" Then
            Actual_SM_Address_4.Text = "000"
            Actual_SM_Address_4.BackColor = Control.DefaultBackColor
        End If

        Select Case Len(Actual_SM_Address_4.Text)
            Case 1
                Actual_SM_Address_4.Text = "00" & Actual_SM_Address_4.Text
            Case 2
                Actual_SM_Address_4.Text = "0" & Actual_SM_Address_4.Text
        End Select

        Try
            ' As in the polling handlers, the Validate result is ignored; only an exception
            ' reaches the Catch below.
            Validate()
            Dim str As String
            str = Actual_SM_Address_1.Text & "." & Actual_SM_Address_2.Text & "." & Actual_SM_Address_3.Text & "." & Actual_SM_Address_4.Text
            GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address") = str
        Catch ex As Exception
            MsgBox("Invalid SYSMAN IP Address")
        End Try
    End Sub

    Private Sub Actual_SM_Address_1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Actual_SM_Address_1.KeyPress
        ' Any typed character other than a digit or backspace is replaced with NullChar, which
        ' drops the key press. Backspace is let through so digits can still be deleted.
        If e.KeyChar <> ControlChars.Back Then
            ' Char comparison is ordinal, so only the ten characters "0" through "9" lie inside
            ' the range; ".", "-", space and letters fall outside and are replaced.
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ControlChars.NullChar
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same digit-only filter as part 1.
    ''' </summary>
    Private Sub Actual_SM_Address_2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Actual_SM_Address_2.KeyPress
        ' Identical to the part 1 filter; a change to the allowed keys has to be made in all four
        ' handlers to keep the boxes consistent.
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ControlChars.NullChar
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same digit-only filter as part 1.
    ''' </summary>
    Private Sub Actual_SM_Address_3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Actual_SM_Address_3.KeyPress
        ' Backspace is tested first so it skips the digit range test, which it would otherwise
        ' fail.
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ControlChars.NullChar
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same digit-only filter as part 1.
    ''' </summary>
    Private Sub Actual_SM_Address_4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Actual_SM_Address_4.KeyPress
        ' With non-digits blocked, Val in the LostFocus checks reads the whole typed text rather
        ' than stopping at a stray character.
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ControlChars.NullChar
            End If
        End If
    End Sub

#End Region
End Class
