''' <summary>
''' The site's time zones (TZdb.mdb, table timezones): a name and, for Sunday, Monday to Friday
''' and Saturday, the start and end of access as "hh:mm AM", the form the downloads read. Done
''' saves them; any change has setup's OK send the configuration (config_DL_needed), which sends
''' the time zones to SYS-MAN.
''' </summary>
Public Class TZ_setup

    Private Sub TZ_setup_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Me.TimezonesTableAdapter.Fill(Me.TZ_DataSet.timezones)
        Catch ex As Exception
            MsgBox("data error while loading")
        End Try
    End Sub

    ''' <summary>
    ''' A renamed time zone is carried into the codes and the default time zone, as Keypad Setup
    ''' carries a renamed access zone, after the time zones are saved.
    ''' </summary>
    Private Sub done_Click(ByVal sender As Object, ByVal e As EventArgs) Handles done.Click
        Try
            ValidateActive(Me)
            Me.TimezonesBindingSource.EndEdit()
            If TZ_DataSet.HasChanges Then setup_Dialog1.config_DL_needed = True
            ' The old names are read before the save, which makes them the rows' original values.
            Dim renamed As New List(Of String())
            For Each r As DataRow In TZ_DataSet.timezones.Rows
                If r.RowState = DataRowState.Modified AndAlso r("tzname", DataRowVersion.Original).ToString <> r("tzname").ToString Then
                    renamed.Add({r("tzname", DataRowVersion.Original).ToString, r("tzname").ToString})
                End If
            Next
            Me.TimezonesTableAdapter.Update(Me.TZ_DataSet.timezones)

            Dim s As DataRow = Form1.GarnoNorSettingsDataSet.Settings.Rows(0)
            ' The main window's pending edit of its current code is ended first, as before Accounts
            ' opens, so that its row takes the new name and is saved.
            Form1.Codes_BS.EndEdit()
            For Each n As String() In renamed
                For Each c As DataRow In Form1.KeypadDataSet.codes.Rows
                    If c.RowState <> DataRowState.Deleted AndAlso c("TZ").ToString = n(0) Then c("TZ") = n(1)
                Next
                If s("DefaultTimeZone").ToString = n(0) Then s("DefaultTimeZone") = n(1)
            Next
            If renamed.Count > 0 Then
                Form1.CodesTableAdapter.Update(Form1.KeypadDataSet.codes)
                Form1.CodesTableAdapter.Fill(Form1.KeypadDataSet.codes)
                Form1.SettingsTableAdapter.Update(Form1.GarnoNorSettingsDataSet.Settings)
                Form1.SettingsTableAdapter.Fill(Form1.GarnoNorSettingsDataSet.Settings)
                ' setup_Dialog1 keeps its own copy of Settings, so it is refilled too.
                setup_Dialog1.RefillSettings()
            End If

            ' The main window's lists and the setup dialog's default time zone list take the saved
            ' time zones.
            Form1.TZ_TA.Fill(Form1.TZ_DataSet.timezones)
            setup_Dialog1.TimezonesTableAdapter.Fill(setup_Dialog1.TZ_DataSet.timezones)
            Me.Close()
        Catch ex As Exception
            MsgBox("Error saving data, check your data and save again.")
        End Try
    End Sub

    ''' <summary>
    ''' Handling this event stops the grid's default error dialog for bad cell values.
    ''' </summary>
    Private Sub TimezonesDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles TimezonesDataGridView.DataError
        'trap for data errors
    End Sub

End Class
