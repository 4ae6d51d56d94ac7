Imports System.Windows.Forms

' The management software's export file, dropped into the folder the main window watches.
Public Class FileImportTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets a new site folder from TestSite.Create.
    ''' </summary>
    Private ReadOnly dir As String = TestSite.Create()

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the default instance makes the next My.Forms.Form1 a new form, so no watcher
        ' or data from one InlineData case carries into the next.
        GarnoNor.My.MyProject.Forms.Form1.Dispose()
    End Sub

    ' Waits, letting the main window handle its events, until the codes table holds count rows.
    Private Shared Sub WaitForCodes(form As GarnoNor.Form1, count As Integer)
        ' The loop gives up after 15 seconds without failing; the asserts that follow report a
        ' timeout. The loop uses And, not AndAlso, so both tests run each pass.
        Dim until As Date = Now.AddSeconds(15)
        Do While form.KeypadDataSet.codes.Count <> count And Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        ' The code count can reach its target before the rest of the import (changes queue, log)
        ' is done, so the window gets 300 ms and one more round of events before the caller
        ' asserts.
        Threading.Thread.Sleep(300)
        Application.DoEvents()
    End Sub

    Private Shared Sub WriteExport(path As String, records As String())
        ' For .xml each "unit,code,name,status" record becomes one tenant element. For example,
        ' "101,1111,Jane Doe,Current" gives <tenant><unit>101</unit><code>1111</code><name>Jane
        ' Doe</name><status>Current</status></tenant>. Other names get the records as plain lines.
        If path.EndsWith(".xml") Then
            Dim xml As New Text.StringBuilder("<export>")
            For Each r As String In records
                Dim f() As String = r.Split(","c)
                xml.AppendFormat("<tenant><unit>{0}</unit><code>{1}</code><name>{2}</name><status>{3}</status></tenant>", f(0), f(1), f(2), f(3))
            Next
            File.WriteAllText(path, xml.Append("</export>").ToString())
        Else
            File.WriteAllLines(path, records)
        End If
    End Sub

    ''' <summary>
    ''' One case per management product, with the export file name the window watches for that
    ''' product.
    ''' </summary>
    <Theory>
    <InlineData("SiteLink", "update.xml")>
    <InlineData("Storage Commander", "update.dta")>
    <InlineData("Space Control", "update.dta")>
    <InlineData("LifeOS", "update.dta")>
    <InlineData("DOMICO", "DMUCI")>
    <InlineData("Self Storage Manager", "update.dta")>
    <InlineData("Yardi Genesis2", "update.dta")>
    <InlineData("Yardi Store", "update.dta")>
    <InlineData("Yardi Breeze", "update.txt")>
    <InlineData("WinSen", "update.txt")>
    <InlineData("Easy Storage Solutions", "update.txt")>
    <InlineData("StorEDGE", "update.dta")>
    <InlineData("Stor Master", "PTI.DAT")>
    <InlineData("TRACKUM", "update.dta")>
    <InlineData("SyraSoft", "update.dta")>
    <InlineData("SyraSoft Cloud", "update.dta")>
    <InlineData("RALRIRO", "update.dta")>
    <InlineData("WebSelfStorage", "update.dta")>
    <InlineData("Slave Site", "update.ralriro")>
    <InlineData("Easy Storage QS", "QSLink.FIL")>
    <InlineData("QuikStor Express", "QSLink.FIL")>
    <InlineData("Sitelink Desktop", "QSLink.FIL")>
    <InlineData("QuikStor Cloud", "update.dta")>
    <InlineData("SWAMP", "update.dta")>
    <InlineData("Hummingbird", "update.dta")>
    <InlineData("Storage360", "update.dta")>
    Public Sub Export_file_adds_changes_locks_and_removes_tenants(product As String, fileName As String)
        TestSite.Execute(dir, "GarnoNorSettings.mdb", "UPDATE Settings SET ManagementSoftware = '" & product & "'")
        ' Stor Master's folder is C:\, a no-break space (ChrW(160)), then PTI; every other product
        ' uses C:\KPCgate. MachinePath turns the Windows path into this machine's path.
        Dim folder As String = GarnoNor.Module1.MachinePath(If(product = "Stor Master", "C:\" & ChrW(160) & "PTI", "C:\KPCgate"))
        Directory.CreateDirectory(folder)
        Dim form As GarnoNor.Form1 = GarnoNor.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()

        ' Unit 104's code "abc" is not numeric, so only three of the four records may become
        ' codes, and 104 must be logged as skipped.
        WriteExport(Path.Combine(folder, fileName), {"101,1111,Jane Doe,Current", "102,2222,Bob Roe,Current", "103,3333,Ann Poe,Current", "104,abc,Sam Loe,Current"})
        WaitForCodes(form, 3)
        Assert.Equal({"101 1111 Jane Doe Current", "102 2222 Bob Roe Current", "103 3333 Ann Poe Current"},
                     form.KeypadDataSet.codes.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r("unit"), r("code"), r("name"), r("status"))).OrderBy(Function(s) s))
        Assert.Equal(3, form.KeypadDataSet.changes.Select("changecode = '1'").Length)
        Assert.Contains(form.log_DataSet.log.Rows.Cast(Of DataRow), Function(r) r("message").Equals("Bad Code, Skipped Record") And r("unit").Equals("104"))

        ' The second export renames 101, locks 102 and leaves out 103, so the table must shrink to
        ' two rows.
        WriteExport(Path.Combine(folder, fileName), {"101,1111,Jane Smith,Current", "102,2222,Bob Roe,Locked Out"})
        WaitForCodes(form, 2)
        Assert.Equal({"101 1111 Jane Smith Current", "102 2222 Bob Roe Locked Out"},
                     form.KeypadDataSet.codes.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r("unit"), r("code"), r("name"), r("status"))).OrderBy(Function(s) s))
        Dim saved As New GarnoNor.keypadDataSet()
        Call New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter().Fill(saved.codes)
        Assert.Equal(2, saved.codes.Count)
        ' Dropping unit 103 from the export queues its removal as changecode '0'.
        Assert.Single(form.KeypadDataSet.changes.Select("changecode = '0' and unit = '103'"))
    End Sub
End Class
