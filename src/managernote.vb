''' <summary>
''' Manager note entry, shown when the event log grid is double-clicked. OK hands the typed unit,
''' code, name and note to Form1 through Module1's mgrunit, mgrcode, mgrname and mgrmessage and
''' closes with DialogResult OK; Form1 then adds the note to the log.
''' </summary>
Public Class managernote

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        mgrunit = UnitTextBox.Text
        mgrcode = CodeTextBox.Text
        mgrname = NameTextBox.Text
        mgrmessage = MessageTextBox.Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
