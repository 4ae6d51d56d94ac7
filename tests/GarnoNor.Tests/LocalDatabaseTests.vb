Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The typed DataSets on the site's database files, through their TableAdapters and
' TableAdapterManagers as the program's forms use them.
Public Class LocalDatabaseTests

    ' Each DataSet with the database file that its adapters open.
    Public Shared ReadOnly Property DataSets As IEnumerable(Of Object())
        Get
            Return {
                New Object() {GetType(GarnoNor.GarnoNorSettingsDataSet), "GarnoNorSettings.mdb"},
                New Object() {GetType(GarnoNor.KP_BoardsDataSet), "KP_Boards.mdb"},
                New Object() {GetType(GarnoNor.TZ_DataSet), "TZdb.mdb"},
                New Object() {GetType(GarnoNor.SitesDataSet), "Sites.mdb"},
                New Object() {GetType(GarnoNor.Relay_Times_DS), "Relay_Times_db.mdb"}}
        End Get
    End Property

    Private Shared Function NewAdapter(ds As DataSet, table As DataTable) As Object
        Dim t As Type = ds.GetType().Assembly.GetType(ds.GetType().FullName & "TableAdapters." & table.TableName & "TableAdapter", True)
        Return Activator.CreateInstance(t)
    End Function

    ' A value for every column, different from column to column and from round to round; Booleans
    ' follow bit `round` of the column's position, so that over the rounds no two columns agree.
    Private Shared Function Sample(col As DataColumn, round As Integer) As Object
        Dim n As Integer = col.Ordinal + 1000 * round
        If col.DataType Is GetType(String) Then
            Dim s As String = n.ToString()
            If col.MaxLength > 0 AndAlso s.Length > col.MaxLength Then s = s.Substring(s.Length - col.MaxLength)
            Return s
        ElseIf col.DataType Is GetType(Boolean) Then
            Return ((col.Ordinal >> round) And 1) = 1
        ElseIf col.DataType Is GetType(Date) Then
            Return New Date(2020, 1, 1, 8, 30, 0).AddDays(n).AddMinutes(col.Ordinal)
        ElseIf col.DataType Is GetType(Byte) Then
            Return CByte(n Mod 250)
        End If
        Return Convert.ChangeType(n, col.DataType)
    End Function

    Private Shared Sub SetAll(row As DataRow, round As Integer)
        For Each col As DataColumn In row.Table.Columns
            If Not col.AutoIncrement Then row(col) = Sample(col, round)
        Next
    End Sub

    Private Shared Function Mismatches(table As DataTable, round As Integer) As List(Of String)
        Dim bad As New List(Of String)
        For Each col As DataColumn In table.Columns
            If Not col.AutoIncrement AndAlso Not Equals(table.Rows(0)(col), Sample(col, round)) Then
                bad.Add(table.TableName & "." & col.ColumnName & " = " & table.Rows(0)(col).ToString())
            End If
        Next
        Return bad
    End Function

    <Theory, MemberData(NameOf(DataSets))>
    Public Sub Schema_has_the_columns_of_each_DataTable_in_its_order(dsType As Type, database As String)
        Dim dir As String = TestSite.Create()
        Dim ds As DataSet = Activator.CreateInstance(dsType)
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(dir, database))
            cn.Open()
            For Each table As DataTable In ds.Tables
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
    <Theory, MemberData(NameOf(DataSets))>
    Public Sub Adapters_save_and_read_back_every_column(dsType As Type, database As String)
        TestSite.Create()
        Dim ds As DataSet = Activator.CreateInstance(dsType)
        For Each table As DataTable In ds.Tables
            Dim ta As Object = NewAdapter(ds, table)
            Assert.Equal(0, ta.Fill(table))
            Dim row As DataRow = table.NewRow()
            SetAll(row, 0)
            table.Rows.Add(row)
            Assert.Equal(1, ta.Update(table))
            Assert.Equal(1, ta.Fill(table))
            Assert.Empty(Mismatches(table, 0))
            For round As Integer = 1 To 7
                SetAll(table.Rows(0), round)
                Assert.Equal(1, ta.Update(table))
                Assert.Equal(1, ta.Fill(table))
                Assert.Empty(Mismatches(table, round))
            Next
            table.Rows(0).Delete()
            Assert.Equal(1, ta.Update(table))
            Assert.Equal(0, ta.Fill(table))
        Next
    End Sub

    Private Shared Function NewManager(ds As DataSet) As Object
        Dim tam As Object = Activator.CreateInstance(ds.GetType().Assembly.GetType(ds.GetType().FullName & "TableAdapters.TableAdapterManager", True))
        tam.BackupDataSetBeforeUpdate = False
        tam.UpdateOrder = 0 ' UpdateOrderOption.InsertUpdateDelete
        For Each table As DataTable In ds.Tables
            CallByName(tam, table.TableName & "TableAdapter", CallType.Let, NewAdapter(ds, table))
        Next
        Return tam
    End Function

    <Theory, MemberData(NameOf(DataSets))>
    Public Sub UpdateAll_saves_the_changes_of_every_table(dsType As Type, database As String)
        TestSite.Create()
        Dim ds As DataSet = Activator.CreateInstance(dsType)
        Dim tam As Object = NewManager(ds)
        For Each table As DataTable In ds.Tables
            Dim row As DataRow = table.NewRow()
            SetAll(row, 0)
            table.Rows.Add(row)
        Next
        Assert.Equal(ds.Tables.Count, tam.UpdateAll(ds))
        Assert.False(ds.HasChanges())
        Dim saved As DataSet = Activator.CreateInstance(dsType)
        For Each table As DataTable In saved.Tables
            NewAdapter(saved, table).Fill(table)
            Assert.Empty(Mismatches(table, 0))
            SetAll(table.Rows(0), 1)
        Next
        Assert.Equal(ds.Tables.Count, NewManager(saved).UpdateAll(saved))
        For Each table As DataTable In ds.Tables
            NewAdapter(ds, table).Fill(table)
            Assert.Empty(Mismatches(table, 1))
            table.Rows(0).Delete()
        Next
        Assert.Equal(ds.Tables.Count, tam.UpdateAll(ds))
        For Each table As DataTable In ds.Tables
            Assert.Equal(0, NewAdapter(ds, table).Fill(table))
        Next
        Assert.Equal(0, tam.UpdateAll(ds))
    End Sub

    ' A row changed by someone else since it was read stops UpdateAll, and the changes it had
    ' already saved to the other tables are rolled back with it.
    <Fact>
    Public Sub UpdateAll_rolls_back_every_table_when_one_row_conflicts()
        Dim dir As String = TestSite.Create()
        TestSite.Execute(dir, "KP_Boards.mdb", "INSERT INTO counts (lotmax) VALUES (100)")
        Dim ds As New GarnoNor.KP_BoardsDataSet()
        Dim tam As Object = NewManager(ds)
        tam.countsTableAdapter.Fill(ds.counts)
        TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE counts SET lotmax = 150")
        Dim board As DataRow = ds.Boards.NewRow()
        SetAll(board, 0)
        ds.Boards.Rows.Add(board)
        ds.counts.Rows(0)("lotmax") = 120
        Assert.Throws(Of DBConcurrencyException)(Sub() tam.UpdateAll(ds))
        Assert.Equal(0, tam.BoardsTableAdapter.Fill(ds.Boards))
        Assert.True(ds.HasChanges())
        tam.countsTableAdapter.Fill(ds.counts)
        Assert.Equal(150, ds.counts.Rows(0)("lotmax"))
    End Sub
End Class
