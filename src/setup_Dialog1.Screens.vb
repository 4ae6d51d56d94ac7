Partial Public Class setup_Dialog1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The site's time zones. Each screen below is disposed when it closes, so the next click
    ''' opens it afresh with the saved data.
    ''' </summary>
    Private Sub tz_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tz_btn.Click
        TZ_setup.ShowDialog()
        TZ_setup.Dispose()
    End Sub

    Private Sub nonten_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles nonten_btn.Click
        Nontenant_codes.ShowDialog()
        Nontenant_codes.Dispose()
    End Sub

    Private Sub make_cards_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles make_cards_btn.Click
        Make_cards.ShowDialog()
        Make_cards.Dispose()
    End Sub

    Private Sub Notification_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Notification_btn.Click
        Notifications.ShowDialog()
        Notifications.Dispose()
    End Sub

    ''' <summary>
    ''' System Edit: SYS-MAN's own record, the SysMan row's relay times and the SYS-MAN relays'
    ''' names (Settings) and times, on a copy of the rows, saved when the screen is done. As after
    ''' IP Config and the SiteLink API screen, this dialog takes the rows saved and keeps its own
    ''' changes; the main window's copies are filled again. SYS-MAN Config sends it.
    ''' </summary>
    Private Sub sys_edit_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sys_edit_btn.Click
        Dim ds As New GarnoNorSettingsDataSet
        SysManTableAdapter.Fill(ds.SysMan)
        SettingsTableAdapter.Fill(ds.Settings)
        If Relay_times_frm.ShowDialog(ds.SysMan.Rows(0), ds.Settings.Rows(0)) = DialogResult.OK Then
            SysManTableAdapter.Update(ds.SysMan)
            SettingsTableAdapter.Update(ds.Settings)
            RefillSettings()
            Form1.SysManTableAdapter.Fill(Form1.GarnoNorSettingsDataSet.SysMan)
            Form1.SettingsTableAdapter.Fill(Form1.GarnoNorSettingsDataSet.Settings)
        End If
        Relay_times_frm.Dispose()
    End Sub

    ''' <summary>
    ''' The keypad boards (the main window's Boards rows), one line a board, drawn as one block at
    ''' (100, 100) on a single page as the main window's time print draws its file.
    ''' </summary>
    Private Sub Print_boards_doc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Print_boards_doc.PrintPage
        Dim Verdana12Font As Font = New Font("Arial", 14, FontStyle.Regular)
        Dim boards As String = "Keypad Boards" & vbCrLf & vbCrLf
        For Each r As DataRow In Form1.KP_BoardsDataSet.Boards.Rows
            boards &= r("Board") & "   " & r("Name") & "   " & r("EntryExit") & "   " & r("KP_Type") & vbCrLf
        Next
        e.Graphics.DrawString(boards, Verdana12Font, Brushes.Black, 100, 100)
    End Sub

End Class
