Imports System.Diagnostics
Imports System.Reflection
Imports System.Windows.Forms

' Several sites on one computer, as a user runs them: multi-site on, the Sites dialog opened from the
' main window's site label. The test's folder is laid out as the start script lays out the
' program's: it stands for C:\garnonor (C/garnonor links back to it) and holds the templates of a new
' site's databases in db_files. Shortcuts go to the test's own desktop and config folders.
Public Class SitesTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder. The program's databases and the Sites folders of the
    ''' new sites are made in it.
    ''' </summary>
    Private ReadOnly dir As String = TestSite.Create()
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' Ticks only while a message loop runs, which here is the modal loop of the Sites dialog.
    ''' </summary>
    Private WithEvents messageCloser As New Timer With {.Interval = 50}

    Public Sub New()
        ' Every .mdb except Sites.mdb is copied into db_files, so a new site's folder is expected
        ' to hold exactly these file names.
        Run("mkdir db_files && for f in *.mdb; do [ $f = Sites.mdb ] || cp $f db_files; done")
        TestSite.Execute(dir, "Sites.mdb", "UPDATE CurrentSite SET usemultisites = 1")
        ' Shortcuts land under desktop and config/autostart in the test folder, where the
        ' assertions read them.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Path.Combine(dir, "desktop"))
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(dir, "config"))
        messageCloser.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        messageCloser.Dispose()
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Nothing)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Nothing)
        ' Setting a My.Forms entry to Nothing disposes that form, so the next InSitesDialog gets a
        ' new Sites dialog and no Shown handler from an earlier call.
        GarnoNor.My.MyProject.Forms.Sites = Nothing
        TestSite.CloseMainWindow()
        ' The ?. skips the Close when no test set isrunning_ptr.
        GarnoNor.isrunning_ptr?.Close()
    End Sub

    <Fact>
    Public Sub Adding_two_sites_makes_their_folders_from_the_templates_and_their_shortcuts()
        InSitesDialog(Sub(sites)
                          AddSite(sites, "001", "North")
                          AddSite(sites, "002", "South")
                          ' Column 4 is clicked on row 1, the row of site 002, whose shortcuts are
                          ' checked below.
                          Click(sites.SitesDataGridView, 4, 1)
                      End Sub)
        For Each code As String In {"001", "002"}
            ' Both lists are sorted by name, so only the set of files is compared, not the order
            ' in which the folder lists them.
            Assert.Equal(Directory.GetFiles(Path.Combine(dir, "db_files")).Select(AddressOf Path.GetFileName).OrderBy(Function(f) f),
                         Directory.GetFiles(Path.Combine(dir, "Sites", code)).Select(AddressOf Path.GetFileName).OrderBy(Function(f) f))
            Assert.True(Directory.Exists(Path.Combine(dir, "Sites", code, "KPCgate")))
        Next
        Assert.Equal({"001", "002"}, SiteCodes())
        ' The Exec line runs mono on garnonor.exe through the C/garnonor link, with the site code
        ' as its argument: for South, "... garnonor.exe" 002.
        Dim exec As String = "Exec=mono """ & Path.Combine(dir, "C", "garnonor", "garnonor.exe") & """ 002"
        Assert.Contains(exec, File.ReadAllLines(Path.Combine(dir, "desktop", "South - 002.desktop")))
        Assert.Contains(exec, File.ReadAllLines(Path.Combine(dir, "config", "autostart", "South - 002.desktop")))
    End Sub

    <Fact>
    Public Sub A_sites_shortcut_starts_the_program_on_that_sites_databases()
        InSitesDialog(Sub(sites)
                          AddSite(sites, "001", "North")
                          AddSite(sites, "002", "South")
                          Click(sites.SitesDataGridView, 4, 1)
                      End Sub)
        ' The program in the test's folder, which stands for C:\garnonor, as the start script lays it out.
        Run("cd '" & TestSite.AppDir & "' && cp *.dll '" & dir & "' && cp GarnoNor.exe '" & dir & "/garnonor.exe' && cp GarnoNor.exe.config '" & dir & "/garnonor.exe.config'")
        ' Substring(5) removes "Exec=", which leaves the command line exactly as the shortcut
        ' holds it.
        Dim exec As String = File.ReadAllLines(Path.Combine(dir, "desktop", "South - 002.desktop")).Single(Function(l) l.StartsWith("Exec=")).Substring(5)
        Using program As Process = Process.Start(New ProcessStartInfo("sh") With {.UseShellExecute = False, .RedirectStandardInput = True})
            ' The command is fed to sh on standard input, so the quotes it holds reach the shell
            ' unchanged. Closing the input then lets the shell run the command and end.
            program.StandardInput.WriteLine("exec " & exec & " >/dev/null 2>&1")
            program.StandardInput.Close()
            Try
                Dim deadline As Date = Now.AddSeconds(60)
                ' The loop also stops if the program exits early, so a failed start does not wait
                ' out the full 60 s.
                Do Until Started("002") OrElse Now > deadline OrElse program.HasExited
                    Threading.Thread.Sleep(250)
                Loop
                Assert.True(Started("002"))
                ' Only site 002's event log has the start entry, which shows that the argument
                ' chose that site's databases.
                Assert.False(Started("001"))
            Finally
                If Not program.HasExited Then program.Kill()
                program.WaitForExit()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Renaming_a_site_moves_its_folder_with_its_data()
        InSitesDialog(Sub(sites)
                          AddSite(sites, "001", "North")
                          ' A saved code gives the rename some data that has to move along with
                          ' the folder.
                          SaveCode("001")
                          EditCell(sites.SitesDataGridView, "Site_code", 0, "005")
                          sites.SitesBindingNavigatorSaveItem.PerformClick()
                      End Sub)
        Assert.Equal({"005"}, SiteCodes())
        Assert.False(Directory.Exists(Path.Combine(dir, "Sites", "001")))
        Assert.Equal("Pat", Scalar("005", "keypad.mdb", "SELECT name FROM codes WHERE code = '1234'"))
        Assert.True(Directory.Exists(Path.Combine(dir, "Sites", "005", "KPCgate")))
        ' A folder left with the new code's name holds a database of its own, so the copy fails:
        ' the site stays on the folder that has its data.
        Run("mkdir Sites/006 && cp db_files/keypad.mdb Sites/006")
        InSitesDialog(Sub(sites)
                          EditCell(sites.SitesDataGridView, "Site_code", 0, "006")
                          sites.SitesBindingNavigatorSaveItem.PerformClick()
                      End Sub)
        ' The messages list must hold exactly this one text, so any other box shown in either
        ' dialog fails the test.
        Assert.Equal({"Renaming Site error."}, messages)
        Dim saved As New GarnoNor.SitesDataSet()
        Call New GarnoNor.SitesDataSetTableAdapters.SitesTableAdapter().Fill(saved.Sites)
        ' Site_path keeps the Windows form of the path, still pointing at 005 after the failed
        ' rename.
        Assert.Equal("C:\GarnoNor\Sites\005", saved.Sites.Rows(0)("Site_path"))
    End Sub

    <Fact>
    Public Sub Deleting_a_site_takes_it_off_the_list()
        InSitesDialog(Sub(sites)
                          AddSite(sites, "001", "North")
                          AddSite(sites, "002", "South")
                          ' Column 0 of row 0 makes the first site current, so Delete removes site
                          ' 001.
                          Click(sites.SitesDataGridView, 0, 0)
                          sites.BindingNavigatorDeleteItem.PerformClick()
                          sites.SitesBindingNavigatorSaveItem.PerformClick()
                      End Sub)
        Assert.Equal({"002"}, SiteCodes())
    End Sub

    <Fact>
    Public Sub Adding_a_site_whose_code_exists_says_so_and_keeps_the_existing_data()
        InSitesDialog(Sub(sites)
                          AddSite(sites, "001", "North")
                          SaveCode("001")
                          ' A second site with code 001 must not replace the folder's databases
                          ' with the templates. The code saved above is checked afterwards.
                          AddSite(sites, "001", "North again")
                      End Sub)
        Assert.Equal({"Duplicate Site was found, using existing data."}, messages)
        Assert.Equal("Pat", Scalar("001", "keypad.mdb", "SELECT name FROM codes WHERE code = '1234'"))
    End Sub

    ' Whether the program's start entry is in the site's event log.
    Private Function Started(code As String) As Boolean
        ' A SQLite COUNT comes back as a 64-bit integer, hence CLng.
        Return CLng(Scalar(code, "kplogdb.mdb", "SELECT COUNT(*) FROM log WHERE message = 'On-Site Mode Started'")) > 0
    End Function

    Private Function Scalar(code As String, database As String, sql As String) As Object
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(dir, "Sites", code, database))
            cn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' A gate code saved on the site, as the main window saves it on that site.
    Private Sub SaveCode(code As String)
        TestSite.Execute(Path.Combine(dir, "Sites", code), "keypad.mdb", "INSERT INTO codes (unit, code, name, status, VIP) VALUES ('  A101', '1234', 'Pat', 'Valid', 0)")
    End Sub

    Private Function SiteCodes() As String()
        Dim sites As New GarnoNor.SitesDataSet()
        Call New GarnoNor.SitesDataSetTableAdapters.SitesTableAdapter().Fill(sites.Sites)
        ' The codes come out in the order the table returns them.
        Return sites.Sites.Select(Function(r) r("Site_code").ToString()).ToArray()
    End Function

    ' Clicks the main window's site label and runs steps in the Sites dialog it opens, then closes it.
    Private Sub InSitesDialog(steps As Action(Of GarnoNor.Sites))
        Dim main As GarnoNor.Form1 = GarnoNor.My.MyProject.Forms.Form1
        main.Show()
        Application.DoEvents()
        ' The handler only runs if the label's click shows this default instance.
        Dim sites As GarnoNor.Sites = GarnoNor.My.MyProject.Forms.Sites
        Dim failure As Exception = Nothing
        ' The handler is set before the click because the dialog opens modally and the click does
        ' not return until it closes. An exception is held and rethrown after the click returns,
        ' and Close runs even after a failure so that the click can return.
        AddHandler sites.Shown, Sub()
                                    Try
                                        steps(sites)
                                    Catch ex As Exception
                                        failure = ex
                                    End Try
                                    sites.Close()
                                End Sub
        Raise(main.Controls.Find("Site_NameLabel", True).Single(), "OnClick", EventArgs.Empty)
        If failure IsNot Nothing Then Throw New Exception("In the Sites dialog", failure)
    End Sub

    ' Adds a site as a user does: Add, the site's code and name, its interface folder, Save.
    Private Sub AddSite(sites As GarnoNor.Sites, code As String, name As String)
        sites.BindingNavigatorAddNewItem.PerformClick()
        ' The added row is the last one: with one site already in the grid, Rows.Count is 2, so
        ' row 1 is clicked and becomes current.
        Click(sites.SitesDataGridView, 1, sites.SitesDataGridView.Rows.Count - 1)
        Dim row As DataRowView = sites.SitesBindingSource.Current
        row("Site_code") = code
        row("Site_name") = name
        row("site_interfacedir") = "C:\GarnoNor\Sites\" & code & "\KPCgate"
        sites.SitesBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Shared Sub Click(grid As DataGridView, column As Integer, row As Integer)
        ' CurrentCell is set first, so handlers that read the current cell see the clicked one.
        ' Both CellClick and CellContentClick are raised, as a click on a cell's content raises
        ' both.
        grid.CurrentCell = grid.Rows(row).Cells(column)
        Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(column, row))
        Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(column, row))
    End Sub

    Private Shared Sub EditCell(grid As DataGridView, column As String, row As Integer, value As String)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        ' BeginEdit(True) selects the cell's text, setting the editing control's text replaces it
        ' as typing would, and EndEdit commits it to the bound row.
        grid.BeginEdit(True)
        grid.EditingControl.Text = value
        grid.EndEdit()
    End Sub

    Private Shared Sub Raise(control As Object, method As String, e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    ' Notes and closes each message box the program shows.
    Private Sub CloseMessageBoxes() Handles messageCloser.Tick
        ' ToList takes a snapshot because Close changes OpenForms. A box is any form that has a
        ' private msgbox_text field; it is closed rather than answered with a button.
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                messages.Add(text.GetValue(box))
                box.Close()
            End If
        Next
    End Sub

    Private Sub Run(script As String)
        ' The script is wrapped in double quotes for sh -c, so the scripts here quote paths with
        ' single quotes.
        Dim psi As New ProcessStartInfo("sh", "-c """ & script & """") With {.UseShellExecute = False, .WorkingDirectory = dir}
        Using p As Process = Process.Start(psi)
            p.WaitForExit()
            ' A failed step throws with its script, so the test stops where the layout failed.
            If p.ExitCode <> 0 Then Throw New Exception("failed: " & script)
        End Using
    End Sub
End Class
