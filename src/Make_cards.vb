''' <summary>
''' Make Cards: adds a run of card codes, the first number and the numbers after it up to the
''' count, as unit "CARD" and name "Card" and the number, with the site's code defaults (status,
''' time zone, access zone, start, expire), each queued to the keypads as a new code. A number a
''' code already holds is skipped. "Bulk Cards Added" is logged once, with the first number and
''' how many cards were added.
''' </summary>
Public Class Make_cards

    Private Sub Make_cards_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
        Form1.set_code_defaults(KeypadDataSet.codes)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Try
            Dim first As Long = Val(First_TB.Text)
            Dim added As Integer = 0
            ' An empty first number adds no cards, as an empty count does.
            For n As Long = first To first + If(First_TB.Text = "", 0, Val(Count_TB.Text)) - 1
                If KeypadDataSet.codes.Select("code = '" & n & "'").Length > 0 Then Continue For
                Dim r As DataRow = KeypadDataSet.codes.NewRow
                r("unit") = "CARD"
                r("code") = n.ToString
                r("name") = "Card " & n
                KeypadDataSet.codes.Rows.Add(r)
                Form1.queue_change("1", r)
                added += 1
            Next
            Me.CodesTableAdapter.Update(Me.KeypadDataSet.codes)
            Form1.save_queued_changes()
            If added > 0 Then
                msg_flg2 = 0
                Form1.msglog("", "", "", "CARD", added & " Cards", first.ToString, "User", "Bulk Cards Added")
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox("Error saving data, check your data and save again.")
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both numbers are digits; backspace passes.
    ''' </summary>
    Private Sub number_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles First_TB.KeyPress, Count_TB.KeyPress
        If e.KeyChar <> ControlChars.Back And (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then e.KeyChar = ChrW(0)
    End Sub

End Class
