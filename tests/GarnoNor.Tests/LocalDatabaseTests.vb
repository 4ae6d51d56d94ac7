Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The typed DataSets on the site's database files, through their TableAdapters and
' TableAdapterManagers as the program's forms use them.
Public Class LocalDatabaseTests

    ' Each DataSet with a database file that its adapters open, and the tables it keeps there
    ' (Nothing: all of them).
    Public Shared ReadOnly Property Databases As IEnumerable(Of Object())
        Get
            ' ReportDataSet appears three times because its tables live in three files; each entry
            ' names only the tables kept in that file.
            Return {
                New Object() {GetType(GarnoNor.GarnoNorSettingsDataSet), "GarnoNorSettings.mdb", Nothing},
                New Object() {GetType(GarnoNor.KP_BoardsDataSet), "KP_Boards.mdb", Nothing},
                New Object() {GetType(GarnoNor.TZ_DataSet), "TZdb.mdb", Nothing},
                New Object() {GetType(GarnoNor.SitesDataSet), "Sites.mdb", Nothing},
                New Object() {GetType(GarnoNor.Relay_Times_DS), "Relay_Times_db.mdb", Nothing},
                New Object() {GetType(GarnoNor.keypadDataSet), "keypad.mdb", Nothing},
                New Object() {GetType(GarnoNor.kplogdbDataSet), "kplogdb.mdb", Nothing},
                New Object() {GetType(GarnoNor.SMS_SettingsDataSet), "SMS_Settings.mdb", Nothing},
                New Object() {GetType(GarnoNor.ReportDataSet), "report.mdb", New String() {"counts_history", "counts_history_report", "lane_counts", "total_counts"}},
                New Object() {GetType(GarnoNor.ReportDataSet), "keypad.mdb", New String() {"codes"}},
                New Object() {GetType(GarnoNor.ReportDataSet), "kplogdb.mdb", New String() {"log"}}}
        End Get
    End Property

    ''' <summary>
    ''' A tables of Nothing selects every table of the DataSet. ToList runs the query once, so
    ''' callers that walk it twice see the same list.
    ''' </summary>
    Private Shared Function TablesOf(ds As DataSet, tables As String()) As IEnumerable(Of DataTable)
        Return ds.Tables.Cast(Of DataTable).Where(Function(t) tables Is Nothing OrElse tables.Contains(t.TableName)).ToList()
    End Function

    Private Shared Function NewAdapter(ds As DataSet, table As DataTable) As Object
        ' The adapter type is found by the typed DataSet naming rule. For example,
        ' GarnoNor.keypadDataSet and table codes give
        ' GarnoNor.keypadDataSetTableAdapters.codesTableAdapter. True makes a missing type throw
        ' instead of returning Nothing.
        Dim t As Type = ds.GetType().Assembly.GetType(ds.GetType().FullName & "TableAdapters." & table.TableName & "TableAdapter", True)
        Return Activator.CreateInstance(t)
    End Function

    ' A value for every column, different from column to column and from round to round; Booleans
    ' follow bit `round` of the column's position, so that over the rounds no two columns agree.
    Private Shared Function Sample(col As DataColumn, round As Integer) As Object
        ' The column position plus 1000 per round: column 3 gives 3 in round 0 and 2003 in round
        ' 2.
        Dim n As Integer = col.Ordinal + 1000 * round
        If col.DataType Is GetType(String) Then
            Dim s As String = n.ToString()
            ' An over-long string keeps its last MaxLength digits, so "2003" in a column of
            ' MaxLength 2 becomes "03".
            If col.MaxLength > 0 AndAlso s.Length > col.MaxLength Then s = s.Substring(s.Length - col.MaxLength)
            Return s
        ElseIf col.DataType Is GetType(Boolean) Then
            ' Ordinal 5 (binary 101) gives True in round 0, False in round 1 and True in round 2,
            ' so a Boolean bound to the wrong parameter shows up in some round.
            Return ((col.Ordinal >> round) And 1) = 1
        ElseIf col.DataType Is GetType(Date) Then
            ' Days follow n and minutes follow the ordinal. Column 3 in round 1 is the base date
            ' plus 1003 days and 3 minutes, with whole seconds only.
            Return New Date(2020, 1, 1, 8, 30, 0).AddDays(n).AddMinutes(col.Ordinal)
        ElseIf col.DataType Is GetType(Byte) Then
            ' Mod 250 keeps the value inside the Byte range, 0 to 249.
            Return CByte(n Mod 250)
        End If
        ' Every other column type (integers, decimals and so on) takes n converted to that type.
        Return Convert.ChangeType(n, col.DataType)
    End Function

    Private Shared Sub SetAll(row As DataRow, round As Integer)
        For Each col As DataColumn In row.Table.Columns
            ' AutoIncrement columns are left for the database to number, and Mismatches skips them
            ' for the same reason.
            If Not col.AutoIncrement Then row(col) = Sample(col, round)
        Next
    End Sub

    Private Shared Function Mismatches(table As DataTable, round As Integer) As List(Of String)
        Dim bad As New List(Of String)
        For Each col As DataColumn In table.Columns
            ' Only Rows(0) is checked, because each test keeps exactly one row per table. Equals
            ' compares the boxed values, so a type that comes back different also counts as a
            ' mismatch.
            If Not col.AutoIncrement AndAlso Not Equals(table.Rows(0)(col), Sample(col, round)) Then
                bad.Add(table.TableName & "." & col.ColumnName & " = " & table.Rows(0)(col).ToString())
            End If
        Next
        Return bad
    End Function

    <Theory, MemberData(NameOf(Databases))>
    Public Sub Schema_has_the_columns_of_each_DataTable_in_its_order(dsType As Type, database As String, tables As String())
        Dim dir As String = TestSite.Create()
        Dim ds As DataSet = Activator.CreateInstance(dsType)
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(dir, database))
            cn.Open()
            For Each table As DataTable In TablesOf(ds, tables)
                ' The brackets quote the table name. The reader's field order is the file's column
                ' order, compared in sequence with the DataTable's columns.
                Using cmd As New SqliteCommand("SELECT * FROM [" & table.TableName & "]", cn), rd As SqliteDataReader = cmd.ExecuteReader()
                    Dim names As New List(Of String)
                    For i As Integer = 0 To rd.FieldCount - 1
                        names.Add(rd.GetName(i))
                    Next
                    Assert.Equal(table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName), names)
                End Using
            Next
        End Using
    End Sub

    ' Insert, change every column over several rounds, and delete, each saved with the adapter's
    ' Update and read back with Fill: a column bound to the wrong parameter comes back wrong, and a
    ' WHERE clause bound in the wrong order finds no row and throws.
    <Theory, MemberData(NameOf(Databases))>
    Public Sub Adapters_save_and_read_back_every_column(dsType As Type, database As String, tables As String())
        Dim dir As String = TestSite.Create()
        Dim ds As DataSet = Activator.CreateInstance(dsType)
        For Each table As DataTable In TablesOf(ds, tables)
            ' Emptying the table first makes Fill return 0 and leaves the test row as the only
            ' one.
            TestSite.Execute(dir, database, "DELETE FROM [" & table.TableName & "]")
            Dim ta As Object = NewAdapter(ds, table)
            ' ta is an Object, so Fill and Update are bound late, by name, on whatever adapter
            ' NewAdapter made.
            Assert.Equal(0, ta.Fill(table))
            Dim row As DataRow = table.NewRow()
            SetAll(row, 0)
            table.Rows.Add(row)
            Assert.Equal(1, ta.Update(table))
            Assert.Equal(1, ta.Fill(table))
            Assert.Empty(Mismatches(table, 0))
            ' Rounds 1 to 7 plus round 0 make eight rounds, one for each of bits 0–7 that the
            ' Boolean samples read.
            For round As Integer = 1 To 7
                SetAll(table.Rows(0), round)
                Assert.Equal(1, ta.Update(table))
                Assert.Equal(1, ta.Fill(table))
                Assert.Empty(Mismatches(table, round))
            Next
            ' Deleting and saving checks the DELETE command's WHERE clause: a wrong binding leaves
            ' the row, and the last Fill would then return 1.
            table.Rows(0).Delete()
            Assert.Equal(1, ta.Update(table))
            Assert.Equal(0, ta.Fill(table))
        Next
    End Sub

    Private Shared Function NewManager(ds As DataSet, Optional tables As String() = Nothing) As Object
        ' The manager type is found by the same naming rule as the adapters.
        Dim tam As Object = Activator.CreateInstance(ds.GetType().Assembly.GetType(ds.GetType().FullName & "TableAdapters.TableAdapterManager", True))
        tam.BackupDataSetBeforeUpdate = False
        tam.UpdateOrder = 0 ' UpdateOrderOption.InsertUpdateDelete
        For Each table As DataTable In TablesOf(ds, tables)
            ' CallByName with Let sets the manager's property named after the table, such as
            ' codesTableAdapter, to a new adapter. Tables outside the list get no adapter.
            CallByName(tam, table.TableName & "TableAdapter", CallType.Let, NewAdapter(ds, table))
        Next
        Return tam
    End Function

    <Theory, MemberData(NameOf(Databases))>
    Public Sub UpdateAll_saves_the_changes_of_every_table(dsType As Type, database As String, tables As String())
        Dim dir As String = TestSite.Create()
        Dim ds As DataSet = Activator.CreateInstance(dsType)
        Dim tam As Object = NewManager(ds, tables)
        For Each table As DataTable In TablesOf(ds, tables)
            TestSite.Execute(dir, database, "DELETE FROM [" & table.TableName & "]")
            Dim row As DataRow = table.NewRow()
            SetAll(row, 0)
            table.Rows.Add(row)
        Next
        ' UpdateAll returns the rows saved across all tables. With one new row per table, that
        ' equals the table count.
        Assert.Equal(TablesOf(ds, tables).Count, tam.UpdateAll(ds))
        ' No pending changes afterwards shows the manager accepted every row once saved.
        Assert.False(ds.HasChanges())
        ' A second DataSet reads the rows back and changes them to round 1, so the update path
        ' goes through a second manager of its own.
        Dim saved As DataSet = Activator.CreateInstance(dsType)
        For Each table As DataTable In TablesOf(saved, tables)
            NewAdapter(saved, table).Fill(table)
            Assert.Empty(Mismatches(table, 0))
            SetAll(table.Rows(0), 1)
        Next
        Assert.Equal(TablesOf(ds, tables).Count, NewManager(saved, tables).UpdateAll(saved))
        For Each table As DataTable In TablesOf(ds, tables)
            ' Refilling the first DataSet shows the round 1 values the other manager saved.
            NewAdapter(ds, table).Fill(table)
            Assert.Empty(Mismatches(table, 1))
            table.Rows(0).Delete()
        Next
        Assert.Equal(TablesOf(ds, tables).Count, tam.UpdateAll(ds))
        For Each table As DataTable In TablesOf(ds, tables)
            Assert.Equal(0, NewAdapter(ds, table).Fill(table))
        Next
        ' With nothing pending, UpdateAll saves no rows and returns 0.
        Assert.Equal(0, tam.UpdateAll(ds))
    End Sub

    ' A row changed by someone else since it was read stops UpdateAll, and the changes it had
    ' already saved to the other tables are rolled back with it.
    <Fact>
    Public Sub UpdateAll_rolls_back_every_table_when_one_row_conflicts()
        Dim dir As String = TestSite.Create()
        Dim ds As New GarnoNor.KP_BoardsDataSet()
        Dim tam As Object = NewManager(ds)
        ' counts is read before the file changes, so the row in memory keeps the old lotmax that
        ' the UPDATE's WHERE clause will look for.
        tam.countsTableAdapter.Fill(ds.counts)
        ' This changes the file behind the DataSet's back; the update of counts then finds no
        ' matching row.
        TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE counts SET lotmax = 150")
        Dim board As DataRow = ds.Boards.NewRow()
        SetAll(board, 0)
        ds.Boards.Rows.Add(board)
        ds.counts.Rows(0)("lotmax") = 120
        ' With InsertUpdateDelete, the new board is inserted before the counts update fails. The
        ' rolled-back insert is what the next lines check.
        Assert.Throws(Of DBConcurrencyException)(Sub() tam.UpdateAll(ds))
        Assert.Equal(1, tam.BoardsTableAdapter.Fill(ds.Boards)) ' the new site's board only
        ' The failed UpdateAll leaves the DataSet's changes pending, so they can be saved again.
        Assert.True(ds.HasChanges())
        tam.countsTableAdapter.Fill(ds.counts)
        ' The file keeps 150: the 120 from the DataSet was never written.
        Assert.Equal(150, ds.counts.Rows(0)("lotmax"))
    End Sub

    ' The Accounts form fills codes before Account and shows each account's codes through the
    ' relation Account_codes, which joins Account_name to codes.Account.
    <Fact>
    Public Sub Account_codes_relation_gives_each_account_its_codes()
        Dim dir As String = TestSite.Create()
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO Account (Account_name) VALUES ('Acme')")
        ' B1 belongs to the account Other, which has no Account row, so it must not appear among
        ' Acme's codes.
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, Account) VALUES ('A1', '1234', 'Acme'), ('A2', '5678', 'Acme'), ('B1', '9999', 'Other')")
        Dim ds As New GarnoNor.keypadDataSet()
        Call New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter().Fill(ds.codes)
        Call New GarnoNor.keypadDataSetTableAdapters.AccountTableAdapter().Fill(ds.Account)
        Dim units = ds.Account.Rows(0).GetChildRows("Account_codes").Select(Function(r) r("unit")).ToArray()
        Assert.Equal({"A1", "A2"}, units)
    End Sub

    ' The typed rows as the program writes them: a new code (Form1.7), a manager note in the
    ' event log (Form1.18, the property _date is the column date), and the changes queue, which
    ' the program works through from Rows(0) in the order the rows were added.
    <Fact>
    Public Sub Typed_rows_are_saved_into_their_columns()
        ' Only the site that Create makes is needed here; its returned folder is not used.
        TestSite.Create()
        Dim keypad As New GarnoNor.keypadDataSet()
        Dim codesTA As New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter()
        codesTA.Fill(keypad.codes)
        Dim code As GarnoNor.keypadDataSet.codesRow = keypad.codes.NewRow()
        ' The two leading spaces in the unit are part of the value, and the assert below checks
        ' that the save keeps them.
        code.unit = "  A101" : code.code = "4321" : code.name = "Pat" : code.status = "Valid"
        code.TZ = "24 Hours" : code.AccessZone = "All" : code.Expire = "12/31/27" : code.Start = "01/01/26"
        code.maxcnt = 999 : code.currentcnt = 1 : code.VIP = True : code.Nontenant = "Non Tenant"
        keypad.codes.Rows.Add(code)
        codesTA.Update(keypad.codes)
        codesTA.Fill(keypad.codes)
        ' Each value is compared as text, so 999 becomes "999" and VIP becomes "True".
        Assert.Equal({"  A101", "4321", "Pat", "Valid", "24 Hours", "All", "12/31/27", "01/01/26", "999", "1", "True", "Non Tenant"},
                     {"unit", "code", "name", "status", "TZ", "AccessZone", "Expire", "Start", "maxcnt", "currentcnt", "VIP", "Nontenant"}.Select(Function(c) keypad.codes(0)(c).ToString()))

        Dim changesTA As New GarnoNor.keypadDataSetTableAdapters.changesTableAdapter()
        For Each unit As String In {"A1", "A2", "A3"}
            Dim change As DataRow = keypad.changes.NewRow()
            change("changecode") = "1" : change("unit") = unit : change("maxcnt") = "999"
            keypad.changes.AddchangesRow(change)
        Next
        changesTA.Update(keypad.changes)
        changesTA.Fill(keypad.changes)
        ' Rows(0) is A1, the first row added; deleting and saving it must leave A2 and A3 in the
        ' order they were added.
        keypad.changes.Rows(0).Delete()
        changesTA.Update(keypad.changes)
        changesTA.Fill(keypad.changes)
        Assert.Equal({"A2", "A3"}, keypad.changes.Rows.Cast(Of DataRow).Select(Function(r) r("unit")).ToArray())

        Dim log As New GarnoNor.kplogdbDataSet()
        Dim logTA As New GarnoNor.kplogdbDataSetTableAdapters.logTableAdapter()
        ' NewRow returns a DataRow, so it is cast to the typed row to reach properties such as
        ' _date.
        Dim note As GarnoNor.kplogdbDataSet.logRow = CType(log.log.NewRow, GarnoNor.kplogdbDataSet.logRow)
        note.dow = "Monday" : note.time = "9:15:30 AM" : note._date = "2026-12-14" : note.unit = "A101"
        note.code = "4321" : note.name = "Pat" : note.BOARD_NUM = "Manager Note" : note.message = "Gate left open"
        log.log.Rows.Add(note)
        logTA.Update(log.log)
        logTA.Fill(log.log)
        ' Skip(1) drops the first column, which is not set here. The remaining values follow the
        ' table's column order (date, dow, time, unit, name, code, ...), not the order of the
        ' assignments above.
        Assert.Equal({"2026-12-14", "Monday", "9:15:30 AM", "A101", "Pat", "4321", "Manager Note", "Gate left open"},
                     log.log.Rows(0).ItemArray.Skip(1).Select(Function(v) v.ToString()))
    End Sub

    ' The reports of all units and of keypad activity read the site's own codes and event log.
    <Fact>
    Public Sub Report_codes_and_log_are_the_sites_codes_and_log()
        Dim dir As String = TestSite.Create()
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code) VALUES ('A1', '1234'), ('A2', '5678')")
        TestSite.Execute(dir, "kplogdb.mdb", "INSERT INTO log (message) VALUES ('Access Granted')")
        Dim report As New GarnoNor.ReportDataSet()
        Assert.Equal(2, New GarnoNor.ReportDataSetTableAdapters.codesTableAdapter().Fill(report.codes))
        Assert.Equal(1, New GarnoNor.ReportDataSetTableAdapters.logTableAdapter().Fill(report.log))
        ' Rows(1) is A2, the second row inserted into the site's keypad.mdb.
        Assert.Equal("5678", report.codes.Rows(1)("code"))
        Assert.Equal("Access Granted", report.log.Rows(0)("message"))
    End Sub
End Class
