Imports System.Data.Odbc

Partial Public Class Form1

    ''' <summary>
    ''' The tenant records of the last QuickBooks read that was brought into codes. A read that
    ''' gives the same records again changes nothing and logs nothing.
    ''' </summary>
    Private qb_read As String

    ''' <summary>
    ''' With ManagementSoftware QuickBooks, Form1_Load starts this timer (30 s) in place of the file
    ''' watcher.
    ''' </summary>
    Private Sub QuickBooksTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles QuickBooksTimer.Tick
        quickbooks_update()
    End Sub

    Private Sub quickbooks_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles quickbooks_btn.Click
        quickbooks_update()
    End Sub

    ''' <summary>
    ''' Reads the QuickBooks customers through the ODBC data source (sConnectString, query1 to
    ''' query10) and brings them into codes as the management software's export is brought in
    ''' (ImportRecords), queued to the keypads. Each customer is one tenant record: unit from the
    ''' custom field UNIT, gate code from the job description, name, time zone from the customer
    ''' type, access zone from the job type, account from the account number. An inactive customer
    ''' makes the unit Vacant, unless an active customer holds it. An active customer's status
    ''' comes from its total balance: paid up is Current, due on the next monthly due day; with a
    ''' balance it is Payment Due from the last due day and Locked Out once the grace days have
    ''' passed. Start and Expire hold these Due and Lock dates. When the data source cannot be read,
    ''' the status bar shows "QuickBooks Data Error" (logged too unless error messages are off) and
    ''' nothing changes.
    ''' </summary>
    Private Sub quickbooks_update()
        ' As for the export file, nothing is read during a code download.
        If downloading Then Exit Sub

        Dim customers As New DataTable
        Try
            _cn = New OdbcConnection(sConnectString)
            _cn.Open()
            Call New OdbcDataAdapter(query1 & query2 & query3 & query4 & query5 & query6 & query7 & query8 & query9 & query10, _cn).Fill(customers)
        Catch ex As Exception
            STAT_lab2 = "QuickBooks Data Error"
            If disable_error_msgs Then msg_flg2 = 1 Else msg_flg2 = 0
            msglog("", "", "", "", "", "", "QuickBooks", "QuickBooks Data Error")
            Exit Sub
        Finally
            _cn.Close()
        End Try

        Dim recs As New List(Of String())
        For Each c As DataRow In customers.Rows
            If Not c("IsActive") Then Continue For
            Dim balance As Double = Val(c("TotalBalance").ToString)
            Dim day As Integer = Val(c("CustomFieldMonthlyDueDay").ToString)
            ' The due day in the month m months from this one; past the month's end, its last day.
            Dim due_in = Function(m As Integer) As Date
                             Dim d As Date = Today.AddDays(1 - Today.Day).AddMonths(m)
                             Return d.AddDays(Math.Min(day, Date.DaysInMonth(d.Year, d.Month)) - 1)
                         End Function
            Dim due As Date = due_in(0)
            If balance > 0 And due > Today Then due = due_in(-1)
            If balance <= 0 And due <= Today Then due = due_in(1)
            Dim lock As Date = due.AddDays(Val(c("CustomFieldGraceDays").ToString))
            Dim status As String = "Current"
            If balance > 0 Then status = If(Today >= lock, "Locked Out", "Payment Due")
            recs.Add(New String() {c("CustomFieldUNIT").ToString, c("JobDesc").ToString, c("Name").ToString, status,
                                   c("CustomerTypeRefFullName").ToString, c("JobTypeRefFullName").ToString,
                                   c("AccountNumber").ToString, Format(due, "MM/dd/yy"), Format(lock, "MM/dd/yy")})
        Next
        For Each c As DataRow In customers.Rows
            Dim unit As String = Trim(c("CustomFieldUNIT").ToString)
            If Not c("IsActive") And Not recs.Exists(Function(x) Trim(x(0)) = unit) Then recs.Add(New String() {unit, "", "", "Vacant", "", ""})
        Next
        ' No customers is taken as QuickBooks not ready, not as every tenant moving out.
        If recs.Count = 0 Then Exit Sub

        Dim read As String = String.Join(vbLf, recs.Select(Function(x) String.Join(vbTab, x)))
        If read = qb_read Then Exit Sub
        qb_read = read
        ImportRecords(recs)
    End Sub

End Class
