''' <summary>
''' Site setup dialog. Saving a site creates or moves its folder under C:\GarnoNor\Sites, and any
''' site change ends with the whole application exiting so it starts again with the new setup.
''' </summary>
Public Class Sites

    ''' <summary>
    ''' Set by the add-new button and read by the next save. When True, the save builds a fresh site
    ''' folder from the templates in c:\garnonor\db_files. Save and undo both clear it.
    ''' </summary>
    Public add_new As Boolean = False
    ''' <summary>
    ''' Set by the delete button. While True, the save skips the rename branch and the done handler
    ''' writes no log entries. Undo and the end of the done handler clear it.
    ''' </summary>
    Public deleting As Boolean = False
    ''' <summary>
    ''' Holds the text of the grid's third cell (index 2) for the row that was current when delete
    ''' was clicked.
    ''' </summary>
    Public delete_path As String = ""
    ''' <summary>
    ''' Number of Sites rows right after Load. The done handler compares the count after editing
    ''' against it. For example, 3 sites at load and one added gives 4, which is not 3, so the
    ''' current site is reset to the first row.
    ''' </summary>
    Public sitecount As UInteger = 0

    ''' <summary>
    ''' DataDirectory as it stood before Load changed it. The done handler puts this value back near
    ''' its end.
    ''' </summary>
    Public datadir As String = ""

    Public record_pos As Integer = 0

    Private Sub Sites_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The old value is saved first because the next line points DataDirectory at the
            ' C:\garnonor location before both Fill calls run.
            datadir = AppDomain.CurrentDomain.GetData("DataDirectory")
            AppDomain.CurrentDomain.SetData("DataDirectory", MachinePath("C:\garnonor"))
            Me.SitesTableAdapter.Fill(Me.SitesDataSet.Sites)
            Me.CurrentSiteTableAdapter.Fill(Me.SitesDataSet.CurrentSite)

            ' Rows(0) requires CurrentSite to hold at least one row; an empty table throws and
            ' ends in the load error message. The grid is editable only in multi-site mode.
            If SitesDataSet.CurrentSite.Rows(0)("usemultisites") = True Then
                SitesDataGridView.Enabled = True
            Else
                SitesDataGridView.Enabled = False
            End If
            sitecount = SitesDataSet.Sites.Count

            SitesBindingNavigatorSaveItem.Enabled = False
            BindingNavigatorAddNewItem.Enabled = True
            ToolStripUNDO_btn.Enabled = False
            ' In multi-site mode this undoes the disabling of the save button a few lines above.
            If SitesDataSet.CurrentSite.Rows(0)("usemultisites") = True Then
                SitesBindingNavigator.Enabled = True
                SitesBindingNavigatorSaveItem.Enabled = True
            End If

        Catch ex As Exception
            MsgBox("Error loading window.")
        End Try
    End Sub

    Private Sub Done_btn_Click(sender As System.Object, e As System.EventArgs)

        ' Commits any pending edit on Sites_settingsBindingSource before the form closes.
        Sites_settingsBindingSource.EndEdit()
        Me.Close()

    End Sub

    Private Sub SitesBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles SitesBindingNavigatorSaveItem.Click

        Try
            ' The button stays off after a successful save; only the Catch at the end turns it
            ' back on.
            SitesBindingNavigatorSaveItem.Enabled = False
            ValidateActive(Me)

            ' Pushes the grid's in-progress edit into the dataset so HasChanges can see it.
            SitesBindingSource.EndEdit()

            If Me.SitesDataSet.HasChanges = True Then
                ' The done handler reads changedsite to decide whether the application must shut
                ' down.
                changedsite = 1
            End If

            ' Every step below works on the row at SitesBindingSource.Position, which is the row
            ' just added.
            If add_new = True Then

                ' The path always comes from the site code. For example, code "003" gives
                ' C:\GarnoNor\Sites\003.
                Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_path") = "C:\GarnoNor\Sites\" + Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("site_code").ToString
                Try

                    ' CreateDirectory also creates any missing parent folders, so this single call
                    ' creates both the site folder and its "garnonor Backup" subfolder.
                    System.IO.Directory.CreateDirectory(MachinePath(Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_path") & "\garnonor Backup"))
                    ' Copies each top-level .mdb template into the site folder. CopyFile without
                    ' the overwrite flag throws if the file already exists, so an existing folder
                    ' for this code jumps to the Catch and the remaining copies are skipped.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(MachinePath("c:\garnonor\db_files"), FileIO.SearchOption.SearchTopLevelOnly, "*.mdb")
                        My.Computer.FileSystem.CopyFile(foundFile, MachinePath(Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_path").ToString + "\") + System.IO.Path.GetFileName(foundFile))
                    Next
                    My.Computer.FileSystem.CreateDirectory(MachinePath("C:\GarnoNor\Sites\" + Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("site_code").ToString + "\KPCgate"))

                    ' The .bat files go into the KPCgate subfolder created just above.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(MachinePath("c:\garnonor\db_files"), FileIO.SearchOption.SearchTopLevelOnly, "*.bat")

                        My.Computer.FileSystem.CopyFile(foundFile, MachinePath(Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_path").ToString + "\KPCgate\") + System.IO.Path.GetFileName(foundFile))

                    Next

                Catch ex As Exception
                    ' Every failure in this block gets the same message. The row still keeps the
                    ' new Site_path and is saved below.
                    MsgBox("Duplicate Site was found, using existing data.")

                End Try
                add_new = False
            ElseIf deleting = False Then
                'renaming or copying
                If ("C:\GarnoNor\Sites\" & Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_code")) <> Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_path") Then
                    Dim oldpath As String = Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_path")
                    ' Becomes True only once every copy has finished, so the Catch can tell
                    ' whether the new folder is complete.
                    Dim copied As Boolean = False
                    ' The path is switched before copying so that every destination below resolves
                    ' to the new folder.
                    Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_path") = "C:\GarnoNor\Sites\" + Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("site_code").ToString
                    Try
                        ' Only top-level .mdb files from the old folder and .bat files from its
                        ' kpcgate subfolder are copied. Anything else, including the Backup
                        ' subfolder, is gone once the old folder is deleted.
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(MachinePath(oldpath), FileIO.SearchOption.SearchTopLevelOnly, "*.mdb")
                            My.Computer.FileSystem.CopyFile(foundFile, MachinePath(Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_path").ToString + "\") + System.IO.Path.GetFileName(foundFile))
                        Next
                        My.Computer.FileSystem.CreateDirectory(MachinePath("C:\GarnoNor\Sites\" + Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("site_code").ToString + "\KPCgate"))
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(MachinePath(oldpath + "\kpcgate"), FileIO.SearchOption.SearchTopLevelOnly, "*.bat")
                            My.Computer.FileSystem.CopyFile(foundFile, MachinePath(Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_path").ToString + "\KPCgate\") + System.IO.Path.GetFileName(foundFile))
                        Next

                        'additional files in dat_files folder are not copied: comm enabled file, log_print.dat file
                        copied = True
                        ' The old folder is removed only after all copies succeed. If the delete
                        ' fails, copied is already True, so the path stays on the new folder.
                        My.Computer.FileSystem.DeleteDirectory(MachinePath(oldpath), FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Catch ex As Exception
                        MsgBox("Renaming Site error.")
                        ' Until every file is copied the data is still in the old folder, and the
                        ' site keeps pointing there.
                        If Not copied Then Me.SitesDataSet.Sites.Rows(SitesBindingSource.Position)("Site_path") = oldpath
                    End Try
                    add_new = False
                End If
            End If
            ' Writes every pending change, including removed rows, to the database. The refill
            ' then reloads Sites from the saved data.
            Me.TableAdapterManager.UpdateAll(Me.SitesDataSet)
            Me.SitesTableAdapter.Fill(Me.SitesDataSet.Sites)
            BindingNavigatorAddNewItem.Enabled = True
            ToolStripUNDO_btn.Enabled = False
            done_btn.Enabled = True

        Catch ex As Exception
            ' Any failure in the save, including one from UpdateAll, shows the duplicate message
            ' and turns save back on so the user can correct and retry.
            MsgBox("Error saving record. Duplicate Sites are not allowed. Correct the infomation and try again.")
            SitesBindingNavigatorSaveItem.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Puts the form into add mode. Done, add and delete stay off until a save or undo.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Try
            ToolStripUNDO_btn.Enabled = True
            done_btn.Enabled = False
            SitesBindingNavigatorSaveItem.Enabled = True
            done_btn.Enabled = False
            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            add_new = True
        Catch ex As Exception
            MsgBox("Error adding record")
        End Try
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Try
            SitesBindingNavigatorSaveItem.Enabled = True
            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            done_btn.Enabled = False
            ToolStripUNDO_btn.Enabled = True

            ' Fails if no row is current, because CurrentRow is Nothing. The Catch then shows the
            ' delete error and deleting stays False.
            delete_path = SitesDataGridView.CurrentRow.Cells(2).Value.ToString
            deleting = True

        Catch ex As Exception
            MsgBox("Error deleting record")
        End Try
    End Sub

    ''' <summary>
    ''' Starting any cell edit locks done, add and delete until the row is saved.
    ''' </summary>
    Private Sub SitesDataGridView_CellBeginEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles SitesDataGridView.CellBeginEdit
        SitesBindingNavigatorSaveItem.Enabled = True
        done_btn.Enabled = False
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
    End Sub

    Private Sub SitesDataGridView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SitesDataGridView.CellClick
        BindingNavigatorDeleteItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears both mode flags, cancels the current edit and refills Sites from the database, which
    ''' drops any unsaved added row.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripUNDO_btn.Click
        add_new = False
        deleting = False
        done_btn.Enabled = True
        BindingNavigatorAddNewItem.Enabled = True
        ToolStripUNDO_btn.Enabled = False
        SitesBindingNavigatorSaveItem.Enabled = False
        SitesBindingSource.CancelEdit()
        Me.SitesTableAdapter.Fill(Me.SitesDataSet.Sites)


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles done_btn.Click

        ' Commits and writes CurrentSite separately from the Sites saves. Form1's copies are then
        ' refilled so the main form shows the saved data.
        CurrentSiteBindingSource.EndEdit()
        If Me.SitesDataSet.HasChanges = True Then
            changedsite = 1
        End If
        Me.CurrentSiteTableAdapter.Update(Me.SitesDataSet.CurrentSite)
        Form1.SitesTableAdapter.Fill(Form1.SitesDataSet.Sites)
        Form1.CurrentSiteTableAdapter.Fill(Form1.SitesDataSet.CurrentSite)

        ' Shutdown sequence: stop polling, tell the user, log two entries unless deleting, close
        ' and dispose comm and both timers, then set Form1.reboot.
        If changedsite = 1 Then
            comm_poll_Timer.Enabled = False
            MsgBox("GarnoNor is Shutting Down To Apply Site Setup Changes. Please re-start GarnoNor.")
            ' msg_flg2 is reset to 0 before each msglog call.
            msg_flg2 = 0
            If deleting = False Then
                Form1.msglog("", "", "", "", "", "", "GarnoNor", "Site Changed")
            End If
            msg_flg2 = 0
            If deleting = False Then
                Form1.msglog("", "", "", "", "", "", "GarnoNor", "Program Shut Down")
            End If
            comm.RtsEnable = False
            If comm.IsOpen Then comm.Close()
            comm.Dispose()
            commTimer.Dispose()
            comm_poll_Timer.Dispose()
            Form1.reboot = True
        End If


        Try
            ' With no sites left the user only gets a warning; the current site and the shutdown
            ' are not changed.
            If Me.SitesDataSet.Sites.Count() = 0 Then
                MsgBox("You need to have at least one site or your data will be lost! Go back into 'Site Setup' and add a Site!")
            Else
                ' A different count means the current site may no longer exist, so CurrentSite is
                ' copied from the first Sites row in table order.
                If sitecount <> Me.SitesDataSet.Sites.Count Then

                    Me.SitesDataSet.CurrentSite.Rows(0)("currentsitename") = Me.SitesDataSet.Sites.Rows(0)("site_name")
                    Me.SitesDataSet.CurrentSite.Rows(0)("currentsitepath") = Me.SitesDataSet.Sites.Rows(0)("site_path")
                    Me.SitesDataSet.CurrentSite.Rows(0)("currentsitecode") = Me.SitesDataSet.Sites.Rows(0)("site_code")
                    Me.SitesDataSet.CurrentSite.Rows(0)("currentport") = Me.SitesDataSet.Sites.Rows(0)("site_port")
                    Me.SitesDataSet.CurrentSite.Rows(0)("currentinterfacedir") = Me.SitesDataSet.Sites.Rows(0)("site_interfacedir")

                    CurrentSiteBindingSource.EndEdit()

                    ' This form's dataset and Form1's are each saved and then refilled, so both
                    ' hold the new current site.
                    Me.TableAdapterManager.UpdateAll(Me.SitesDataSet)
                    Me.CurrentSiteTableAdapter.Fill(Me.SitesDataSet.CurrentSite)

                    Form1.TableAdapterManager4.UpdateAll(Form1.SitesDataSet)
                    Form1.CurrentSiteTableAdapter.Fill(Form1.SitesDataSet.CurrentSite)
                    Form1.SitesTableAdapter.Fill(Form1.SitesDataSet.Sites)

                    ' Points DataDirectory at the new current site's folder while Form1's site
                    ' combo box is updated.
                    AppDomain.CurrentDomain.SetData("DataDirectory", MachinePath(Me.SitesDataSet.CurrentSite.Rows(0)("currentsitepath").ToString()))
                    Form1.CurrentSiteNameComboBox.Text = SitesDataSet.CurrentSite.Rows(0)("currentsitename")

                    comm_poll_Timer.Enabled = False
                    MsgBox("GarnoNor is Shutting Down To Apply Setup Changes. Please re-start GarnoNor.")
                    msg_flg2 = 0
                    If deleting = False Then
                        Form1.msglog("", "", "", "", "", "", "GarnoNor", "Site Changed")
                    End If
                    msg_flg2 = 0
                    If deleting = False Then
                        Form1.msglog("", "", "", "", "", "", "GarnoNor", "Program Shut Down")
                    End If
                    comm.RtsEnable = False
                    If comm.IsOpen Then comm.Close()
                    comm.Dispose()
                    commTimer.Dispose()
                    comm_poll_Timer.Dispose()
                    ' Marks the change even when the earlier changedsite check did not run the
                    ' shutdown.
                    changedsite = 1
                    Form1.reboot = True
                End If
            End If
            ' Restores the value saved at Load on both count branches. An exception before this
            ' line skips the restore and shows the full exception text instead.
            AppDomain.CurrentDomain.SetData("DataDirectory", datadir)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        ' Cleared whether or not a shutdown happened.
        deleting = False

        Me.Close()
    End Sub

    ''' <summary>
    ''' Grid data errors get the same duplicate message as a failed save and turn save back on.
    ''' </summary>
    Private Sub SitesDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles SitesDataGridView.DataError
        MsgBox("Error saving record. Duplicate Sites are not allowed. Correct the infomation and try again.")
        SitesBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub SitesDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SitesDataGridView.CellContentClick
        ' Clicks on the header row (RowIndex -1) are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Column 3 is the folder picker. It refuses to open while unsaved changes exist, but it
        ' still sets changedsite.
        If e.ColumnIndex = 3 Then

            ValidateActive(Me)
            SitesBindingSource.EndEdit()
            If Me.SitesDataSet.HasChanges = True Then
                changedsite = 1
                MsgBox("Save the Record First.")
                Exit Sub
            End If
            rec_pos = e.RowIndex.ToString

            FolderBrowserDialog.ShowDialog()

            ' The chosen path goes into the current cell only; the user must save the row
            ' afterwards.
            SitesDataGridView.CurrentCell.Value = FolderBrowserDialog.SelectedPath


        ElseIf e.ColumnIndex = 4 Then


            ' Column 4 creates shortcuts that start the program for this row's site.
            rec_pos = e.RowIndex.ToString

            Dim Dir1 As String = "C:\garnonor\garnonor.exe"
            Dim desktopfolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            Dim startupfolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Startup)
            ' The shortcut name is "site_name - site_code"; for example, name North and code 003
            ' give "North - 003.lnk".
            Dim bshortcutname As String = SitesDataGridView.Rows(rec_pos).Cells("site_name").Value.ToString + " - " + SitesDataGridView.Rows(rec_pos).Cells("site_code").Value.ToString
            ' Any failure while creating either shortcut is ignored silently. If the desktop
            ' shortcut fails, the startup one is not attempted.
            Try
                'make short cut
                Dim shortcut = CreateObject("WScript.Shell").CreateShortcut(desktopfolder & "\" & bshortcutname & ".lnk")

                ' The site code is passed to garnonor.exe on its command line.
                shortcut.Arguments = SitesDataGridView.Rows(rec_pos).Cells("Site_code").Value.ToString
                shortcut.TargetPath = Dir1
                ' WindowStyle 1 opens the program in a normal window.
                shortcut.WindowStyle = 1
                shortcut.Save()

                ' An identical shortcut in the Startup folder makes Windows launch the program
                ' with this site code at logon.
                shortcut = CreateObject("WScript.Shell").CreateShortcut(startupfolder & "\" & bshortcutname & ".lnk")

                shortcut.Arguments = SitesDataGridView.Rows(rec_pos).Cells("Site_code").Value.ToString
                shortcut.TargetPath = Dir1
                shortcut.WindowStyle = 1
                shortcut.Save()

            Catch ex As Exception

            End Try

        End If

    End Sub
End Class
