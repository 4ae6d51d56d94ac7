Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Main window buttons"

    ''' <summary>
    ''' Setup opens the setup dialog. It is disposed when it closes, so the next Setup opens it
    ''' afresh with the saved settings. When Setup shut the program down to apply changes, it ends
    ''' here, from the main window's own loop: under Mono, Application.Exit inside a dialog ends
    ''' neither the dialog's loop nor the program's.
    ''' </summary>
    Private Sub setupBtn_Click(sender As Object, e As EventArgs) Handles setupBtn.Click
        setup_Dialog1.ShowDialog()
        setup_Dialog1.Dispose()
        If reboot Then Application.Exit()
    End Sub

    ''' <summary>
    ''' Counts opens the lane counts form, as Controls opens the relay form: closed first, and shown
    ''' again only while no download is running.
    ''' </summary>
    Private Sub counts_btn_Click(sender As Object, e As EventArgs) Handles counts_btn.Click
        counts.Close()
        If downloading = False Then
            counts.Show()
        End If
    End Sub

    ''' <summary>
    ''' Support Help starts the remote-support program from the interface folder, the AnyDesk that
    ''' the Codice "G" request starts, so that support can reach this computer.
    ''' </summary>
    Private Sub support_btn_Click(sender As Object, e As EventArgs) Handles support_btn.Click
        start_kpcgate("AnyDesk.exe")
    End Sub

    ''' <summary>
    ''' Starts a program of the interface folder C:\kpcgate (Support Help, Setup's Device Explorer).
    ''' </summary>
    Public Sub start_kpcgate(ByVal file_name As String)
        If File.Exists(MachinePath("C:\kpcgate\" & file_name)) Then
            System.Diagnostics.Process.Start(MachinePath("C:\kpcgate\" & file_name))
        Else
            MsgBox(file_name & " Not Found in KPCGate Folder.")
        End If
    End Sub

    ''' <summary>
    ''' QR, beside the site's Codice code, opens the site's Codice latch link (activate.latch_link,
    ''' read at start), the page tenants reach the gate through.
    ''' </summary>
    Private Sub QR_btn_Click(sender As Object, e As EventArgs) Handles QR_btn.Click
        Try
            System.Diagnostics.Process.Start(codicelatchlink)
        Catch ex As Exception
            MsgBox("No Codice Link for this Site.")
        End Try
    End Sub

    ''' <summary>
    ''' Visit / Hours takes digits only, as the count boxes do.
    ''' </summary>
    Private Sub Rpt_count_text_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Rpt_count_text.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If e.KeyChar < Chr(48) Or e.KeyChar > Chr(57) Then
                e.KeyChar = ""
            End If
        End If
    End Sub

#End Region

#Region "Code test group"

    ''' <summary>
    ''' Test Code sends the record's code to the keypad chosen beside it, as a Codice request hands
    ''' a code on (remoteCode, rCode and rGate, X-filled to 10 and 2), with code_testing set: the
    ''' receive handlers then log the keypad's answer as "Testing: ..." and put its display in
    ''' sim_kp_top and sim_kp_bottom. The click waits up to 10 s for that answer, then shows it.
    ''' </summary>
    Private Sub Test_Code_Click(sender As Object, e As EventArgs) Handles Test_Code.Click
        If downloading Then
            MsgBox("Download in Progress, Please Wait, Then Try Again.")
            Exit Sub
        End If
        If Trim(TB_code.Text) = "" Then
            MsgBox("Select some records first.")
            Exit Sub
        End If
        code_testing_result = False
        sim_kp_top = ""
        sim_kp_bottom = ""
        rCode = Strings.Right("XXXXXXXXXX" + Trim(TB_code.Text), 10)
        rGate = Strings.Right("XX" + test_coad_brd.SelectedValue.ToString, 2)
        code_testing = True
        remoteCode = True
        msg_flg2 = 0
        msglog("", "", "", Trim(unit_TB.Text), Trim(TB_name.Text), TB_code.Text, test_coad_brd.Text, "Testing Code")
        Dim wait_until As Date = Now.AddSeconds(10)
        Do
            Application.DoEvents()
        Loop Until code_testing_result Or Now > wait_until
        code_testing = False
        ' A code the poll has not sent yet (SYS-MAN off line) is not sent later.
        remoteCode = False
        If code_testing_result Then
            kp_sim_btn_Click(sender, e)
        Else
            MsgBox("No Answer from the Keypad.")
        End If
    End Sub

    ''' <summary>
    ''' Show KP shows the keypad's display from the last code test: the name on the top line and
    ''' the result on the bottom line.
    ''' </summary>
    Private Sub kp_sim_btn_Click(sender As Object, e As EventArgs) Handles kp_sim_btn.Click
        MsgBox(sim_kp_top + vbCrLf + sim_kp_bottom, MsgBoxStyle.OkOnly, test_coad_brd.Text)
    End Sub

    ''' <summary>
    ''' Open Once opens relay 1 of the keypad chosen beside it once, as the relay form's Apply sends
    ''' "Open Once" (&amp;H2): every other board and relay gets "no change" (&amp;HD), and
    ''' &amp;HCE goes out on the next poll. Apply's refusals hold here too.
    ''' </summary>
    Private Sub open_btn_Click(sender As Object, e As EventArgs) Handles open_btn.Click
        If (command_byte = &HEE) Or (db_udating_flg = True) Then
            MsgBox("System Busy, Try again.")
            Exit Sub
        End If
        If holiday_ctl = True Then
            MsgBox("The System is in 'Holiday Mode', Edit Holidays if you wish to use Relay Controls.")
            Exit Sub
        End If
        For i As Integer = 1 To 32
            relay_command_byte_array(i) = &HDD
        Next
        relay_command_byte_array(33) = &HD
        relay_command_byte_array(34) = &HD
        relay_command_byte_array(Val(test_coad_brd.SelectedValue.ToString)) = &HD2
        msg_flg2 = 0
        msglog("", "", "", "", "", "", test_coad_brd.Text + " Relay 1", "Relay Cmd - Open")
        command_byte_holder = &HCE
        command_byte = &HCE
    End Sub

#End Region

End Class
