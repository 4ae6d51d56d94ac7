Imports System.Windows.Forms

' The QuickBooks sync: the main window of a site whose management software is QuickBooks, reading
' the stand-in data source "QuickBooks Data" (a user DSN in the file ODBCINI names, on a SQLite file
' holding stubs/QuickBooks/Customer.sql).
Public Class QuickBooksTests
    Implements IDisposable

    ''' <summary>
    ''' A separate site per test; the constructor and the helpers below all write into it.
    ''' </summary>
    Private ReadOnly dir As String = TestSite.Create()

    ''' <summary>
    ''' Order matters: the setting comes first, then QuickBooks.db is built by running Customer.sql
    ''' from the program's QuickBooks folder, then the DSN is pointed at it. Every test starts from
    ''' this before adding its own customers.
    ''' </summary>
    Public Sub New()
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET ManagementSoftware = 'QuickBooks'")
        TestSite.Execute(dir, "QuickBooks.db", File.ReadAllText(Path.Combine(TestSite.AppDir, "QuickBooks", "Customer.sql")))
        ' Runs in every constructor, so the DSN always exists; the missing-source test later
        ' rewrites it to a path that is not there.
        DataSource(Path.Combine(dir, "QuickBooks.db"))
    End Sub

    ' The data source, in the user DSN file that ODBCINI names. (unixODBC remembers for the whole
    ' process a DSN name it did not find, so no test leaves the DSN out.)
    Private Sub DataSource(database As String)
        ' A single-section ini with LF line ends: the DSN "QuickBooks Data" on the SQLite3 driver,
        ' with the given database path.
        File.WriteAllText(Path.Combine(dir, "odbc.ini"), "[QuickBooks Data]" & vbLf & "Driver=SQLite3" & vbLf & "Database=" & database & vbLf)
        ' Set on this process, which also runs the program, so the program's ODBC connection reads
        ' this file.
        Environment.SetEnvironmentVariable("ODBCINI", Path.Combine(dir, "odbc.ini"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TestSite.CloseMainWindow()
    End Sub

    ' A customer: unit, gate code (job description), name, active, total balance, grace days,
    ' monthly due day; customer type 24 Hours, job type Front, account AC-unit.
    Private Sub Customer(unit As String, code As String, name As String, active As Integer, balance As Double, Optional grace As Integer = 5, Optional dueday As Integer = 1)
        ' The values are formatted straight into the SQL, so no argument may contain a single
        ' quote. The unit fills EditSequence, CustomFieldUNIT and the account, e.g.
        ' Customer("101", "1111", "Jane Doe", 1, 0) gives account AC-101, grace '5' and due day
        ' '1', stored as text.
        TestSite.Execute(dir, "QuickBooks.db", String.Format("INSERT INTO Customer (EditSequence, Name, IsActive, CustomerTypeRefFullName, JobDesc, TotalBalance, AccountNumber, JobTypeRefFullName, CustomFieldGraceDays, CustomFieldMonthlyDueDay, CustomFieldUNIT) " &
            "VALUES ('{0}', '{1}', {2}, '24 Hours', '{3}', {4}, 'AC-{0}', 'Front', '{5}', '{6}', '{0}')", unit, name, active, code, balance, grace, dueday))
    End Sub

    Private Function StartMainWindow() As GarnoNor.Form1
        ' The customers' type "24 Hours" and job type "Front" are added to the site as a time zone
        ' and as access zone 1, so that the saved codes can carry them as TZ and AccessZone.
        TestSite.Execute(dir, "TZdb.mdb", "INSERT INTO timezones (tzname) VALUES ('24 Hours')")
        TestSite.Execute(dir, "KP_Boards.mdb", "INSERT INTO KPZones (ZoneNum, ZoneName) VALUES ('1', 'Front')")
        Dim form As GarnoNor.Form1 = GarnoNor.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' The codes and the keypad queue as keypad.mdb holds them: "unit code name status TZ AZ account".
    Private Function Saved(table As String) As String()
        Dim ds As New GarnoNor.keypadDataSet()
        ' Only "codes" and "changes" are filled; any other name returns an empty list.
        If table = "codes" Then Call New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter().Fill(ds.codes)
        If table = "changes" Then Call New GarnoNor.keypadDataSetTableAdapters.changesTableAdapter().Fill(ds.changes)
        ' A codes row reads "101 1111 Jane Doe Current 24 Hours Front AC-101". A changes row leads
        ' with its changecode and a colon and has no account. The time-zone column is TZ in codes
        ' and tz in changes. Trim removes the trailing blank left by the empty account, and
        ' sorting makes the result independent of the database's row order.
        Return ds.Tables(table).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", {If(table = "changes", r("changecode") & ":", ""), r("unit"), r("code"), r("name"), r("status"), r(If(table = "codes", "TZ", "tz")), r("AccessZone"), If(table = "codes", r("Account"), "")}).Trim()).OrderBy(Function(x) x).ToArray()
    End Function

    <Fact>
    Public Sub The_QuickBooks_button_brings_the_customers_into_the_codes_and_the_keypad_queue()
        Customer("101", "1111", "Jane Doe", 1, 0)
        Customer("102", "2222", "Bob Ray", 1, 0)
        Customer("103", "3333", "Ann Lee", 1, 0)
        Dim form As GarnoNor.Form1 = StartMainWindow()
        ' PerformClick runs the button's handler on this thread, so the sync has finished when it
        ' returns.
        form.quickbooks_btn.PerformClick()
        Application.DoEvents()
        Assert.Equal(3, form.codesDG.Rows.Count)
        Assert.Equal({"101 1111 Jane Doe Current 24 Hours Front AC-101", "102 2222 Bob Ray Current 24 Hours Front AC-102", "103 3333 Ann Lee Current 24 Hours Front AC-103"}, Saved("codes"))
        ' Each new customer is queued once, with changecode 1.
        Assert.Equal({"1: 101 1111 Jane Doe Current 24 Hours Front", "1: 102 2222 Bob Ray Current 24 Hours Front", "1: 103 3333 Ann Lee Current 24 Hours Front"}, Saved("changes"))
    End Sub

    <Fact>
    Public Sub A_customer_made_inactive_or_changed_is_changed_on_the_next_timer_tick()
        Customer("101", "1111", "Jane Doe", 1, 0)
        Customer("102", "2222", "Bob Ray", 1, 0)
        Dim form As GarnoNor.Form1 = StartMainWindow()
        form.quickbooks_btn.PerformClick()
        ' Two statements in one batch: unit 101 becomes inactive, and unit 102 gets a new code and
        ' name. The queue is then cleared, so only rows from the timer's sync remain.
        TestSite.Execute(dir, "QuickBooks.db", "UPDATE Customer SET IsActive = 0 WHERE CustomFieldUNIT = '101'; UPDATE Customer SET JobDesc = '2929', Name = 'Bob Ray Jr' WHERE CustomFieldUNIT = '102'")
        TestSite.Execute(dir, "keypad.mdb", "DELETE FROM changes")
        ' A short interval makes the sync timer tick soon. The loop pumps messages, which is how a
        ' WinForms timer fires, until at least three queue rows exist or ten seconds pass.
        form.QuickBooksTimer.Interval = 50
        Dim until As Date = Now.AddSeconds(10)
        Do While Saved("changes").Length < 3 And Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.Equal({"101 0 Vacant Unit Vacant 24 Hours Front AC-101", "102 2929 Bob Ray Jr Current 24 Hours Front AC-102"}, Saved("codes"))
        ' Each changed unit gives two queue rows: changecode 0 with the old values, and 1 with the
        ' new. An inactive customer is saved as code 0, name "Vacant Unit", status Vacant.
        Assert.Equal({"0: 101 1111 Jane Doe Current 24 Hours Front", "0: 102 2222 Bob Ray Current 24 Hours Front", "1: 101 0 Vacant Unit Vacant 24 Hours Front", "1: 102 2929 Bob Ray Jr Current 24 Hours Front"}, Saved("changes"))
    End Sub

    <Fact>
    Public Sub The_balance_gives_the_status_and_an_active_customer_keeps_the_unit_an_inactive_one_left()
        ' Balance 0 gives Current; 50 with 40 grace days gives Payment Due; 50 with no grace gives
        ' Locked Out. Unit 204 has an inactive and an active customer, and only the active one is
        ' kept.
        Customer("201", "1111", "Paid Up", 1, 0, 5, 1)
        Customer("202", "2222", "In Grace", 1, 50, 40, 1)
        Customer("203", "3333", "Past Grace", 1, 50, 0, 1)
        Customer("204", "4444", "Moved Out", 0, 0)
        Customer("204", "5555", "Moved In", 1, 0)
        Dim form As GarnoNor.Form1 = StartMainWindow()
        form.quickbooks_btn.PerformClick()
        Assert.Equal({"201 1111 Paid Up Current 24 Hours Front AC-201", "202 2222 In Grace Payment Due 24 Hours Front AC-202",
                      "203 3333 Past Grace Locked Out 24 Hours Front AC-203", "204 5555 Moved In Current 24 Hours Front AC-204"}, Saved("codes"))
        ' Start and Expire are the Due and Lock dates: the next due day when paid up, else the last.
        Dim first As Date = Today.AddDays(1 - Today.Day)
        ' Start and Expire for one unit, read from the form's dataset and joined by a space;
        ' Single fails if the unit has no row or several.
        Dim dates = Function(unit As String) form.KeypadDataSet.codes.Select("unit = '" & unit & "'").Select(Function(r) r("Start") & " " & r("Expire")).Single()
        ' Worked case: on the 15th of a month, first is the 1st. Unit 201 is paid up, so it gets
        ' the 1st of next month and that date plus 5 grace days.
        Assert.Equal(Format(first.AddMonths(1), "MM/dd/yy") & " " & Format(first.AddMonths(1).AddDays(5), "MM/dd/yy"), dates("201"))
        ' Unit 202 owes, so its dates are this month's 1st and 40 days after it.
        Assert.Equal(Format(first, "MM/dd/yy") & " " & Format(first.AddDays(40), "MM/dd/yy"), dates("202"))
    End Sub

    <Fact>
    Public Sub With_the_data_source_missing_the_program_shows_its_error_and_changes_nothing()
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, VIP) VALUES ('101', '1111', 'Pat', 'Current', 0)")
        ' A database in a folder that does not exist, so opening the data source fails.
        DataSource(Path.Combine(dir, "gone", "QuickBooks.db"))
        Dim form As GarnoNor.Form1 = StartMainWindow()
        form.quickbooks_btn.PerformClick()
        Application.DoEvents()
        ' The failure shows in the status label only: the existing code stays and nothing is
        ' queued.
        Assert.Equal("QuickBooks Data Error", form.StatusLabel2.Text)
        Assert.Equal({"101 1111 Pat Current"}, Saved("codes"))
        Assert.Empty(Saved("changes"))
    End Sub
End Class
