Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' API_timer (1 min), started by Form1_Load in SiteLink API mode: runs the SiteLink API update
    ''' once more than 4 minutes have passed since the last one, the test Form1_Load makes at start.
    ''' It waits while a download runs or a record is being edited (editing stops minut_timer), so
    ''' the codes table is not changed under them.
    ''' </summary>
    Private Sub API_timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles API_timer.Tick
        If downloading Or Not minut_timer.Enabled Then Exit Sub
        If IsDBNull(Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("api_last_update")) OrElse DateDiff(DateInterval.Minute, Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("api_last_update"), Now()) > 4 Then
            API_config.api_update_Click(Me, e)
        End If
    End Sub

End Class
