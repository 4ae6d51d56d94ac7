Partial Public Class Form1

    ''' <summary>
    ''' Field order of one tenant record in the management software's export: unit, gate code,
    ''' name, status, time zone name and access zone name. The last two may be left out.
    ''' </summary>
    Private ReadOnly import_fields() As String = {"unit", "code", "name", "status", "tz", "accesszone"}
    ''' <summary>
    ''' The changes rows of one import, put in the changes table when it ends.
    ''' </summary>
    Private ReadOnly import_queue As New List(Of DataRow)
    ''' <summary>
    ''' The last write time of the export when it was last read. Where reading a file is reported
    ''' as a change (the watcher's LastAccess filter on Linux), the import would otherwise set
    ''' itself off again and again.
    ''' </summary>
    Private import_written As Date

    ''' <summary>
    ''' Brings the management software's export (the file FileWatcher watches in interface_dir)
    ''' into the codes table. The file lists every tenant record it holds: a record whose unit and
    ''' code are already in codes updates that row, a new code for a unit changes that unit's code,
    ''' any other record adds a row, and the codes the file no longer lists are deleted (or, with
    ''' dont_delete_units, their unit is made Vacant). On an On-Site system each change is queued in
    ''' the changes table as the Save button does. Reading the same file again changes nothing, so
    ''' the several events one export raises do no harm.
    ''' </summary>
    Public Sub FileWatcher_Changed(ByVal sender As Object, ByVal e As System.IO.FileSystemEventArgs)

        ' A code download sends the codes table as it stands. When it ends, Form1.12 and Form1.19
        ' touch this file, which brings the import back, so nothing is read during a download.
        If downloading Then Exit Sub

        ' A direct call passes no event args. The file is then the one the Select Case in
        ' Form1_Load named in the filter.
        Dim file_name As String = MachinePath(interface_dir & "\" & FileWatcher.Filter)
        If e IsNot Nothing Then file_name = e.FullPath
        Dim written As Date = IO.File.GetLastWriteTime(file_name)
        If written = import_written Then Exit Sub

        Dim recs As New List(Of String())
        Try
            If LCase(file_name).EndsWith(".xml") Then
                ' SiteLink: one <tenant> element per record, its fields as child elements.
                Dim ds As New DataSet
                ds.ReadXml(file_name)
                If ds.Tables.Contains("tenant") Then
                    For Each t As DataRow In ds.Tables("tenant").Rows
                        Dim f(5) As String
                        For i As Integer = 0 To 5
                            If t.Table.Columns.Contains(import_fields(i)) Then f(i) = t(import_fields(i)).ToString
                        Next
                        recs.Add(f)
                    Next
                End If
            Else
                ' Every other export: one record per line, fields separated by commas. A field
                ' holding a comma is enclosed in double quotes.
                Using p As New FileIO.TextFieldParser(file_name)
                    p.SetDelimiters(",")
                    Do Until p.EndOfData
                        Dim f() As String = p.ReadFields()
                        ReDim Preserve f(5)
                        recs.Add(f)
                    Loop
                End Using
            End If
        Catch ex As Exception
            ' A file the management software is still writing is locked or cut short. The write
            ' that finishes it raises this event again.
            Exit Sub
        End Try
        ' An empty export is taken as one not yet written, not as every tenant moving out.
        If recs.Count = 0 Then Exit Sub
        import_written = written
        ImportRecords(recs)
    End Sub

    ''' <summary>
    ''' Brings the tenant records of one read of the management software (the export file, or
    ''' QuickBooks) into codes as FileWatcher_Changed tells, and saves codes and the changes queue.
    ''' </summary>
    Private Sub ImportRecords(ByVal recs As List(Of String()))
        Dim s As DataRow = GarnoNorSettingsDataSet.Settings.Rows(0)

        ' The import owns the tenant codes only. TEMP, DELQ and VISIT codes, the company unit's
        ' codes, the auction code and non-tenant codes are kept by hand and left as they are.
        Dim owned As New List(Of DataRow)
        For Each r As DataRow In KeypadDataSet.codes.Rows
            If Not ImportKeeps(r("unit").ToString, r("code").ToString) And r("Nontenant").ToString = "" Then owned.Add(r)
        Next

        Dim matched As New List(Of DataRow)
        Dim rest As New List(Of String())
        Dim units As New List(Of String)
        ' First pass: records whose unit and code are already in codes.
        For Each f As String() In recs
            For i As Integer = 0 To 5
                f(i) = Trim(f(i))
            Next
            If f(3) = "" Then f(3) = s("DefaultStatus").ToString
            ' As on Save, a vacant unit gets code 0 and the name "Vacant Unit".
            If f(3) = "Vacant" Then
                f(1) = "0"
                f(2) = "Vacant Unit"
            End If
            units.Add(f(0))
            ' The codes Save refuses: zero, and on UFLASH a leading zero. The unit's rows stay as
            ' they are.
            If f(3) <> "Vacant" And (Val(f(1)) = 0 Or (s("SysType") = "UFLASH" And f(1).StartsWith("0"))) Then
                ImportLog(f(0), f(2), f(1), "Bad Code, Skipped Record")
                matched.AddRange(owned.FindAll(Function(x) x("unit").ToString = f(0)))
                Continue For
            End If
            If ImportKeeps(f(0), f(1)) Then Continue For
            ' A time zone or access zone the site does not have is dropped, so the row keeps its
            ' own or takes the default.
            If f(4) <> "" And Not ImportKnown(TZ_DataSet.timezones, "tzname", f(4)) Then
                ImportLog(f(0), f(2), f(1), "Unknown TZ")
                f(4) = ""
            End If
            If f(5) <> "" And Not ImportKnown(KP_BoardsDataSet.KPZones, "ZoneName", f(5)) Then
                ImportLog(f(0), f(2), f(1), "Unknown AZ")
                f(5) = ""
            End If
            Dim row As DataRow = owned.Find(Function(x) Not matched.Contains(x) AndAlso x("unit").ToString = f(0) AndAlso x("code").ToString = f(1))
            If row Is Nothing Then
                rest.Add(f)
            Else
                matched.Add(row)
                ImportApply(row, f)
            End If
        Next

        ' Second pass: a new code for a unit replaces one of its codes the file no longer lists.
        ' Otherwise the record is a new row, unless units are fixed (dont_delete_units) and the
        ' unit is not in codes.
        For Each f As String() In rest
            Dim row As DataRow = owned.Find(Function(x) Not matched.Contains(x) AndAlso x("unit").ToString = f(0))
            If row IsNot Nothing Then
                matched.Add(row)
                ImportApply(row, f)
            ElseIf dont_del_units And Not owned.Exists(Function(x) x("unit").ToString = f(0)) Then
                ImportLog(f(0), f(2), f(1), "Skipped Record")
            Else
                row = KeypadDataSet.codes.NewRow
                row("TZ") = s("DefaultTimeZone")
                row("AccessZone") = s("DefaultAccessZone")
                If Not IsDBNull(s("DefaulrExpire")) Then row("Expire") = Format(s("DefaulrExpire"), "MM/dd/yy")
                If Not IsDBNull(s("DefaultStart")) Then row("Start") = Format(s("DefaultStart"), "MM/dd/yy")
                row("maxcnt") = 999
                row("currentcnt") = 1
                row("VIP") = False
                ImportApply(row, f)
            End If
        Next

        ' Last: the codes the file no longer lists. With dont_delete_units a unit missing from the
        ' file stays, made Vacant.
        For Each row As DataRow In owned
            If matched.Contains(row) Then Continue For
            If dont_del_units And Not units.Contains(row("unit").ToString) Then
                If row("status").ToString <> "Vacant" Then ImportApply(row, New String() {row("unit").ToString, "0", "Vacant Unit", "Vacant", "", ""})
            Else
                ImportLog(row("unit").ToString, row("name").ToString, row("code").ToString, "Deleted Record")
                ImportQueue(row, "0")
                ImportDropTempTZ(row("code").ToString)
                row.Delete()
            End If
        Next

        ' The codes leaving the keypads go first, so a code the export moved to another unit is on
        ' the keypads at the end.
        For Each c As DataRow In import_queue.FindAll(Function(x) x("changecode") = "0")
            KeypadDataSet.changes.AddchangesRow(c)
        Next
        For Each c As DataRow In import_queue.FindAll(Function(x) x("changecode") <> "0")
            KeypadDataSet.changes.AddchangesRow(c)
        Next
        import_queue.Clear()

        If KeypadDataSet.HasChanges Then
            ChangesBindingSource.EndEdit()
            ChangesTableAdapter.Update(KeypadDataSet.changes)
            ChangesTableAdapter.Fill(KeypadDataSet.changes)
            TempTZBindingSource.EndEdit()
            TempTZTableAdapter.Update(KeypadDataSet.TempTZ)
            TempTZTableAdapter.Fill(KeypadDataSet.TempTZ)
            Codes_BS.EndEdit()
            CodesTableAdapter.Update(KeypadDataSet.codes)
            CodesTableAdapter.Fill(KeypadDataSet.codes)
        End If

    End Sub

    ''' <summary>
    ''' True for the codes the import leaves to the site: units TEMP, DELQ and VISIT, the
    ''' Settings CompanyUnit, and the Settings AuctionCode.
    ''' </summary>
    Private Function ImportKeeps(ByVal unit As String, ByVal code As String) As Boolean
        Dim s As DataRow = GarnoNorSettingsDataSet.Settings.Rows(0)
        Return unit = "TEMP" Or unit = "DELQ" Or unit = "VISIT" Or unit = s("CompanyUnit").ToString Or code = s("AuctionCode").ToString
    End Function

    Private Function ImportKnown(ByVal table As DataTable, ByVal column As String, ByVal name As String) As Boolean
        For Each r As DataRow In table.Rows
            If r(column).ToString = name Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Writes record f into codes row r (a new row is added) and queues it as Save does: "1" for a
    ''' new row, "0" for the old code and "1" for the new one when the code changes, else "2". An
    ''' empty time zone or access zone keeps the row's own. A row the record leaves as it is gets
    ''' nothing.
    ''' </summary>
    Private Sub ImportApply(ByVal r As DataRow, ByVal f() As String)
        Dim added As Boolean = r.RowState = DataRowState.Detached
        Dim old_code As String = r("code").ToString
        ' A record of nine fields (QuickBooks) also gives the account, start and expire.
        Dim more As Boolean = f.Length > 6
        If Not added And old_code = f(1) And r("name").ToString = f(2) And r("status").ToString = f(3) _
            And (f(4) = "" Or r("TZ").ToString = f(4)) And (f(5) = "" Or r("AccessZone").ToString = f(5)) _
            And (Not more OrElse (r("Account").ToString = f(6) And r("Start").ToString = f(7) And r("Expire").ToString = f(8))) Then Exit Sub
        If Not added And old_code <> f(1) Then
            ImportQueue(r, "0")
            ImportDropTempTZ(old_code)
        End If
        r("unit") = f(0)
        r("code") = f(1)
        r("name") = f(2)
        r("status") = f(3)
        If f(4) <> "" Then r("TZ") = f(4)
        If f(5) <> "" Then r("AccessZone") = f(5)
        If more Then
            r("Account") = f(6)
            r("Start") = f(7)
            r("Expire") = f(8)
        End If
        If added Then
            KeypadDataSet.codes.Rows.Add(r)
            ImportLog(f(0), f(2), f(1), "Added Record")
            ImportQueue(r, "1")
        ElseIf old_code <> f(1) Then
            ImportLog(f(0), f(2), f(1), "Changed Code " & old_code)
            ImportQueue(r, "1")
        Else
            ImportLog(f(0), f(2), f(1), "Changed Record")
            ImportQueue(r, "2")
        End If
    End Sub

    ''' <summary>
    ''' Queues codes row r for the keypads. Only On-Site systems have the changes queue.
    ''' </summary>
    Private Sub ImportQueue(ByVal r As DataRow, ByVal changecode As String)
        If GarnoNorSettingsDataSet.Settings.Rows(0)("SysType") <> "On-Site" Then Exit Sub
        Dim c As DataRow = KeypadDataSet.changes.NewRow
        c("changecode") = changecode
        c("unit") = r("unit")
        ' The code is padded with zeros back to its own length, as Codice and the visitor codes
        ' queue it.
        c("code") = Val(r("code")).ToString.PadLeft(Len(r("code").ToString), "0"c)
        If r("custom_msg").Equals(True) Then
            c("name") = " Please See Manager "
        Else
            c("name") = r("name")
        End If
        c("status") = r("status")
        c("tz") = r("TZ")
        c("AccessZone") = r("AccessZone")
        c("expire") = r("Expire")
        c("start") = r("Start")
        c("maxcnt") = "999"
        c("VIP") = r("VIP")
        c("currentcnt") = "1"
        import_queue.Add(c)
    End Sub

    ''' <summary>
    ''' A code that leaves the keypads loses its temporary time zone, as on Save.
    ''' </summary>
    Private Sub ImportDropTempTZ(ByVal code As String)
        For Each t As DataRow In KeypadDataSet.TempTZ.Rows
            If t.RowState <> DataRowState.Deleted AndAlso t("code").ToString = code Then
                msg_flg2 = 0
                msglog("", "", "", t("unit").ToString, t("name").ToString, code, "GarnoNor", "  Temp TZ Deleted  ")
                t.Delete()
                Exit For
            End If
        Next
    End Sub

    Private Sub ImportLog(ByVal unit As String, ByVal name As String, ByVal code As String, ByVal message As String)
        msg_flg2 = 0
        msglog("", "", "", unit, name, code, "Management Software", message)
    End Sub

End Class
