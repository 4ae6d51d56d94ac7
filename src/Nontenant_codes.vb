''' <summary>
''' The non-tenant codes: the codes rows whose Nontenant is "Non Tenant", as the Codice add makes
''' them. A new one takes the site's code defaults. Done saves them and, as the visitor codes form
''' does, queues each change for the keypads (On-Site): "1" for a new code, "0" for the old code
''' and "1" for the new one when a code changes, else "2", and "0" for a deleted code.
''' </summary>
Public Class Nontenant_codes

    Private Sub Nontenant_codes_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Me.KPZonesTableAdapter.Fill(Me.KP_BoardsDataSet.KPZones)
            Me.TimezonesTableAdapter.Fill(Me.TZ_DataSet.timezones)
            Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
        Catch ex As Exception
            MsgBox("data error while loading")
        End Try
        Form1.set_code_defaults(KeypadDataSet.codes)
        KeypadDataSet.codes.Columns("Nontenant").DefaultValue = "Non Tenant"
    End Sub

    Private Sub done_Click(ByVal sender As Object, ByVal e As EventArgs) Handles done.Click
        Try
            ValidateActive(Me)
            Me.CodesBindingSource.EndEdit()
            For Each r As DataRow In KeypadDataSet.codes.Rows
                Select Case r.RowState
                    Case DataRowState.Added
                        Form1.queue_change("1", r)
                        log(r, "Non-Tenant Code Added")
                    Case DataRowState.Modified
                        Dim old As DataRow = original(r)
                        If old("code").ToString <> r("code").ToString Then
                            Form1.queue_change("0", old)
                            Form1.queue_change("1", r)
                        Else
                            Form1.queue_change("2", r)
                        End If
                        log(r, "Non-Tenant Code Updated")
                    Case DataRowState.Deleted
                        Form1.queue_change("0", original(r))
                        log(original(r), "Non-Tenant Code Deleted")
                End Select
            Next
            Me.CodesTableAdapter.Update(Me.KeypadDataSet.codes)
            Form1.save_queued_changes()
            Me.Close()
        Catch ex As Exception
            MsgBox("Error saving data, check your data and save again.")
        End Try
    End Sub

    ''' <summary>
    ''' The row as it was loaded, the only values a deleted row still has.
    ''' </summary>
    Private Function original(ByVal r As DataRow) As DataRow
        Dim o As DataRow = KeypadDataSet.codes.NewRow
        For Each c As DataColumn In KeypadDataSet.codes.Columns
            o(c) = r(c, DataRowVersion.Original)
        Next
        Return o
    End Function

    Private Sub log(ByVal r As DataRow, ByVal message As String)
        msg_flg2 = 0
        Form1.msglog("", "", "", r("unit").ToString, r("name").ToString, r("code").ToString, "User", message)
    End Sub

    ''' <summary>
    ''' Handling this event stops the grid's default error dialog for bad cell values.
    ''' </summary>
    Private Sub CodesDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles CodesDataGridView.DataError
        'trap for data errors
    End Sub

End Class
