''' <summary>
''' The list of who is on site now: the OnSite table of keypad.mdb, one row per code that has
''' entered and not yet left. Form1's serial and IP handlers keep the rows through this form's
''' KeypadDataSet, OnSiteTableAdapter and OnSiteBindingSource.
''' </summary>
Public Class On_site

    Private Sub On_site_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.OnSiteTableAdapter.Fill(Me.KeypadDataSet.OnSite)
            ' With "show codes" off the codes stay hidden here, as they are in the log.
            DataGridViewTextBoxColumn1.Visible = Form1.GarnoNorSettingsDataSet.Settings.Rows(0)("show codes")
        Catch ex As Exception
            MsgBox("data error while loading")
        End Try
    End Sub

End Class
