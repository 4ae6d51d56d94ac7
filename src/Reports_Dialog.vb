''' <summary>
''' Lets the user pick one of three reports: each button writes a report number into the shared
''' Form1.reportnum, then opens Report_Form modally, so the number must be set before the ShowDialog
''' call.
''' </summary>
Public Class Reports_Dialog
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The code that opened this dialog sees Cancel as its result.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub all_activity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles all_activity.Click
        ' Each button stores its report number in Form1.reportnum before opening Report_Form: 1
        ' all units/accounts, 2 all activity, 3 unit activity.
        Form1.reportnum = 2
        ' ShowDialog blocks until Report_Form closes, so this dialog stays open behind it.
        Report_Form.ShowDialog()
    End Sub

    Private Sub All_units_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles All_units.Click
        Form1.reportnum = 1
        Report_Form.ShowDialog()
    End Sub

    Private Sub Activity_by_uint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Activity_by_uint.Click
        Form1.reportnum = 3
        Report_Form.ShowDialog()
    End Sub



End Class
