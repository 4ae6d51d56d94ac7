' Event handlers for the main form. Typing a start date puts the form into an edit mode, and log
' grid cells are coloured by their status text. A new codes record gets defaults from the first
' settings row. The import, print, on-site and accounts actions hand off to other routines or
' dialogs, and the accounts action reloads the account and codes tables afterwards.
Imports System.Data.OleDb
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.IO.Ports

Imports System.Threading
Imports System.Security.AccessControl
Imports System.Web.HttpUtility

Imports EASendMail

Imports Microsoft.Reporting

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub TB_Start_TextChanged(sender As Object, e As EventArgs) Handles TB_Start.TextChanged
        ' Edit mode starts only when the user types while the box has focus, so text set in code,
        ' such as the defaults in Codes_BS_CurrentChanged, leaves the controls as they are.
        If TB_Start.Focused = True Then
            search_btn.Enabled = False
            event_search_btn.Enabled = False
            usb_update_btn.Enabled = False
            codesDG.Enabled = False
            SaveToolStripButton.Enabled = True
            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            Panel1.Enabled = False
            Undo_Btn.Enabled = True
            Edit_Mode.Visible = True
            test_code_grp.Visible = False
            temp_LB.Enabled = False
            Codes_BN2.Enabled = False
        End If

        ' Name and code are saved on every change, focused or not, and focus then moves to the
        ' name box.
        name_save = TB_name.Text
        code_save = TB_code.Text
        TB_name.Select()
    End Sub

    Private Sub logDG_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles logDG.CellFormatting

        ' Column 7 holds the event text. Any alarm, lockout, payment, failure or off-line phrase
        ' found in it paints the cell coral.
        If logDG.Rows(e.RowIndex).Cells(7).Value = "Invalid Attempt 4" Or logDG.Rows(e.RowIndex).Cells(7).Value = "Locked Out" _
        Or InStr(logDG.Rows(e.RowIndex).Cells(7).Value, "Payment Due") <> 0 Or InStr(logDG.Rows(e.RowIndex).Cells(7).Value, "Alarm") <> 0 _
        Or InStr(logDG.Rows(e.RowIndex).Cells(7).Value, input1_alarm) <> 0 Or InStr(logDG.Rows(e.RowIndex).Cells(7).Value, input2_alarm) <> 0 _
        Or InStr(logDG.Rows(e.RowIndex).Cells(7).Value, "Fail") <> 0 Or InStr(logDG.Rows(e.RowIndex).Cells(7).Value, "Off-Line") Then

            e.CellStyle.BackColor = Color.LightCoral
        ElseIf logDG.Rows(e.RowIndex).Cells(6).Value = "Manager Note" Or InStr(logDG.Rows(e.RowIndex).Cells(7).Value, "OK") <> 0 Or InStr(logDG.Rows(e.RowIndex).Cells(7).Value, "On-Line") <> 0 Then
            e.CellStyle.BackColor = Color.LightGreen
        End If

    End Sub

    Private Sub Comm_start_timer_Tick(sender As Object, e As EventArgs) Handles Comm_start_timer.Tick
        ' Turning the timer off first makes Getcommport run once for each time the timer is
        ' started.
        Comm_start_timer.Enabled = False

        Getcommport(Me, e)


    End Sub
    Private Sub Codes_BS_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles Codes_BS.CurrentChanged

        ' The flag is cleared before filling so the defaults are applied once per new record. Both
        ' dates are shown as MM/dd/yy.
        If newrec = 1 Then
            newrec = 0
            Random_btn_Click(Me, e)
            CB_status.Text = GarnoNorSettingsDataSet.Settings.Rows(0)("defaultstatus")
            TZ_box.Text = GarnoNorSettingsDataSet.Settings.Rows(0)("defaulttimezone")
            AZ_Box.Text = GarnoNorSettingsDataSet.Settings.Rows(0)("defaultaccesszone")

            Dim tempdate As Date
            tempdate = GarnoNorSettingsDataSet.Settings.Rows(0)("defaulrexpire")
            TB_expire.Text = Format(tempdate, "MM/dd/yy")
            tempdate = GarnoNorSettingsDataSet.Settings.Rows(0)("defaultstart")
            TB_Start.Text = Format(tempdate, "MM/dd/yy")
        End If

    End Sub

    Private Sub ImportBtn_Click(sender As Object, e As EventArgs) Handles ImportBtn.Click
        ' The button's caption decides whether it updates the USB or views the file.
        If ImportBtn.Text = "Update USB" Then
            usb_update_btn_Click(Me, Nothing)

        Else
            ' The wait indicator stays visible only while viewfile runs.
            wait.Visible = True
            viewfile_Click(Me, e)
            wait.Visible = False
        End If


    End Sub

    Private Sub Print_time_doc_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles Print_time_doc.PrintPage
        Dim Verdana12Font As Font = New Font("Arial", 14, FontStyle.Regular)
        Dim FileName As String = "c:/garnonor/layout2.rcs"
        ' The whole file is drawn as one string at (100,100) in 14-point Arial, and no further
        ' pages are requested.
        Dim stream As IO.StreamReader = New IO.StreamReader(FileName)

        e.Graphics.DrawString(stream.ReadToEnd, Verdana12Font, Brushes.Black, 100, 100)


        stream.Close()
        stream.Dispose()
        Verdana12Font.Dispose()

    End Sub
    Private Sub On_Site_btn_Click(sender As Object, e As EventArgs) Handles On_Site_btn.Click
        ' The window is closed before it is shown again, so it reopens fresh; while downloading,
        ' it stays closed.
        on_site.Close()
        If downloading = False Then
            on_site.Show()
        End If

    End Sub

    Private Sub Add_info_btn_Click(sender As Object, e As EventArgs) Handles accounts_btn.Click
        Try
            ' Pending edits are committed before the dialog opens, and any exception is shown in a
            ' message box.
            Codes_BS.EndEdit()
            Accounts.ShowDialog()

            AccountTableAdapter.Fill(KeypadDataSet.Account)
            CodesTableAdapter.Fill(KeypadDataSet.codes)
            AccountTableAdapter.Fill(KeypadDataSet.Account)
            CodesTableAdapter.Fill(KeypadDataSet.codes)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
