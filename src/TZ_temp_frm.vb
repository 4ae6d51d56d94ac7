''' <summary>
''' Lets the user give the access code currently shown on Form1 a temporary time zone, and remove it
''' again. The form reads Form1's fields and writes into Form1's datasets, so Form1 must already
''' hold the selected code. Creating a temporary time zone saves a TempTZ row. On On-Site systems it
''' also queues a change record carrying the temporary zone. Deleting one queues a change record
''' built from the code's regular codes row, then removes the TempTZ row. Both the Create and Delete
''' buttons write to the database at once, while Button1 saves any remaining grid edits and
''' refreshes Form1's TempTZ copy.
''' </summary>
Public Class TZ_temp_frm

    Private Sub TempTZBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        ' EndEdit commits the pending row edit so that UpdateAll sees it when it writes the
        ' changed tables of KeypadDataSet.
        Me.TempTZBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.KeypadDataSet)

    End Sub

    Private Sub TZ_temp_frm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
        Me.TimezonesTableAdapter.Fill(Me.TZ_DataSet.timezones)
        Me.TempTZTableAdapter.Fill(Me.KeypadDataSet.TempTZ)
        ' Adding one day to Today sets the minimum to tomorrow at midnight, so the picker cannot
        ' choose today or any earlier date.
        expireTZDateTimePicker.MinDate = DateAdd(DateInterval.Day, 1, Today()) ' limits to next day up no previous days
        TB_name.Text = Form1.TB_name.Text
        unit_TB.Text = Form1.unit_TB.Text
        TB_code.Text = Form1.TB_code.Text
        Me.TempTZDataGridView.ClearSelection()

        ' Create and Delete are enabled in turn: Create stays on only when no TempTZ row matches
        ' Form1's code, and Delete only when one does.
        For Var As Integer = 0 To Me.KeypadDataSet.TempTZ.Count - 1  ' check if temp TZ exists disable code create button
            If Form1.TB_code.Text = Me.KeypadDataSet.TempTZ.Rows(Var).Item("code") Then   ' temp TZ already created so disable create button
                newcode.Enabled = False
                del_btn.Enabled = True
                Exit Sub
            End If
        Next
        newcode.Enabled = True
        del_btn.Enabled = False

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' done button update database

        Try

            Me.TempTZBindingSource.EndEdit()
            Me.TempTZTableAdapter.Update(Me.KeypadDataSet.TempTZ)
            ' Reloads Form1's own TempTZ table so the main form shows what was just saved.
            Form1.TempTZTableAdapter.Fill(Form1.KeypadDataSet.TempTZ)

        Catch ex As Exception

            ' Any save error is only reported, and the form still closes with OK.
            MsgBox(" Temp TZ save Error.")

        End Try

        Me.DialogResult = DialogResult.OK
        Me.Dispose()

    End Sub

    Private Sub newcode_Click(sender As System.Object, e As System.EventArgs) Handles newcode.Click
        newcode.Enabled = False

        Dim DRTempTZ As KeypadDataset.TempTZRow

        ' NewRow only makes a detached row, which joins the table at Rows.Add and reaches the
        ' database at Update.
        DRTempTZ = Me.KeypadDataSet.TempTZ.NewRow
        DRTempTZ.unit = Form1.unit_TB.Text
        DRTempTZ.code = Form1.TB_code.Text
        DRTempTZ.name = Form1.TB_name.Text
        DRTempTZ.status = Form1.CB_status.Text
        DRTempTZ.TZ = Form1.TZ_box.Text
        DRTempTZ.AccessZone = Form1.AZ_Box.Text
        DRTempTZ.Expire = Form1.TB_expire.Text
        DRTempTZ.Start = Form1.TB_Start.Text
        DRTempTZ.maxcnt = 999
        DRTempTZ.currentcnt = 0
        DRTempTZ.VIP = Form1.CB_Vip.Checked
        DRTempTZ.TZtemp = TZComboBox.Text
        ' Formatting to month/day/year and parsing back drops the time part, leaving the expiry
        ' date at midnight.
        DRTempTZ.expireTZ = CDate(Format(expireTZDateTimePicker.Value, "MM'/'dd'/'yy"))

        Me.KeypadDataSet.TempTZ.Rows.Add(DRTempTZ)
        Me.TempTZBindingSource.EndEdit()
        Me.TempTZTableAdapter.Update(Me.KeypadDataSet.TempTZ)
        del_btn.Enabled = False
        ' Reads the first Settings row, so the Settings table must hold at least one row. Only
        ' On-Site systems queue a change record.
        If Form1.GarnoNorSettingsDataSet.Settings.Rows(0)("SysType") = "On-Site" Then
            Dim DRchanges As DataRow

            DRchanges = Form1.KeypadDataSet.changes.NewRow

            DRchanges("changecode") = "2" ' update
            DRchanges("unit") = Form1.unit_TB.Text
            DRchanges("code") = Form1.TB_code.Text
            ' Names are cut to 19 characters and prefixed with an asterisk. For example, a
            ' 25-character name becomes 20 characters: "*" plus its first 19.
            DRchanges("name") = "*" & Microsoft.VisualBasic.Left(Form1.TB_name.Text, 19)
            DRchanges("status") = Form1.CB_status.Text
            ' The change record carries the temporary zone chosen in the combo box, not Form1's
            ' regular TZ.
            DRchanges("tz") = TZComboBox.Text
            DRchanges("AccessZone") = Form1.AZ_Box.Text
            DRchanges("expire") = Form1.TB_expire.Text
            DRchanges("start") = Form1.TB_Start.Text
            DRchanges("maxcnt") = "999"  ' changed for update problem in KP
            DRchanges("VIP") = Form1.CB_Vip.Checked
            DRchanges("currentcnt") = "1" ' changed for update problem in KP
            Form1.KeypadDataSet.changes.AddchangesRow(DRchanges)

            Form1.ChangesBindingSource.EndEdit()
            Form1.ChangesTableAdapter.Update(Form1.KeypadDataSet.changes)
            ' Refilling after Update makes Form1's changes table match the stored rows.
            Form1.ChangesTableAdapter.Fill(Form1.KeypadDataSet.changes)
        End If
        ' msg_flg2 is set to 0 before each msglog call in this form.
        Module1.msg_flg2 = 0
        Form1.msglog("", "", "", Form1.unit_TB.Text, "*" & Microsoft.VisualBasic.Left(Form1.TB_name.Text, 19), Form1.TB_code.Text, "User", " Temp TZ Added     ")
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        Module1.msg_flg2 = 0
        ' The binding source's current row is the one shown at the navigator position.
        Dim drvCurrent As DataRowView = CType(Me.TempTZBindingSource.Current, DataRowView)
        ' This handler only writes the log entry, with the expiry date prefixed by "Exp ". Nothing
        ' here saves TempTZ; Button1 does that.
        Form1.msglog("", "", "", drvCurrent("unit"), "Exp " + drvCurrent("expiretz"), drvCurrent("code"), "User", " Temp TZ Deleted   ")

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles del_btn.Click ' delete temp TZ

        ' With no TempTZ rows, nothing is queued or logged.
        If Me.KeypadDataSet.TempTZ.Count = 0 Then Exit Sub
        del_btn.Enabled = False
        For Var As Integer = 0 To Form1.KeypadDataSet.codes.Count - 1
            If Form1.KeypadDataSet.codes.Rows(Var).Item("code") = TB_code.Text Then
                Dim DRchanges As DataRow

                DRchanges = Form1.KeypadDataSet.changes.NewRow

                DRchanges("changecode") = "2"
                DRchanges("unit") = Form1.KeypadDataSet.codes.Rows(Var).Item("unit")
                DRchanges("code") = Form1.KeypadDataSet.codes.Rows(Var).Item("code")
                DRchanges("name") = Form1.KeypadDataSet.codes.Rows(Var).Item("name")
                DRchanges("status") = Form1.KeypadDataSet.codes.Rows(Var).Item("status")
                ' Copying the regular TZ and the unprefixed name from codes makes the queued
                ' update restore the code's normal settings.
                DRchanges("tz") = Form1.KeypadDataSet.codes.Rows(Var).Item("TZ")
                DRchanges("AccessZone") = Form1.KeypadDataSet.codes.Rows(Var).Item("AccessZone")
                DRchanges("expire") = Form1.KeypadDataSet.codes.Rows(Var).Item("expire")
                DRchanges("start") = Form1.KeypadDataSet.codes.Rows(Var).Item("start")
                DRchanges("maxcnt") = "999" ' for update
                DRchanges("VIP") = Form1.KeypadDataSet.codes.Rows(Var).Item("vip")
                DRchanges("currentcnt") = "1" ' changed for update problem in KP
                Form1.KeypadDataSet.changes.AddchangesRow(DRchanges)

                Form1.ChangesBindingSource.EndEdit()
                Form1.ChangesTableAdapter.Update(Form1.KeypadDataSet.changes)
                Form1.ChangesTableAdapter.Fill(Form1.KeypadDataSet.changes)

                Exit For
            End If
        Next

        ' Var indexes this form's TempTZ, which is searched and deleted from.
        For Var As Integer = 0 To Me.KeypadDataSet.TempTZ.Count - 1
            If Me.KeypadDataSet.TempTZ.Rows(Var).Item("code") = TB_code.Text Then

                Module1.msg_flg2 = 0
                Form1.msglog("", "", "", Me.KeypadDataSet.TempTZ.Rows(Var).Item("unit"), "*" & Microsoft.VisualBasic.Left(Me.KeypadDataSet.TempTZ.Rows(Var).Item("name"), 19), Me.KeypadDataSet.TempTZ.Rows(Var).Item("code"), "User", " Temp TZ Deleted   ")

                ' Delete only marks the row, and the Update below removes it from the database.
                Me.KeypadDataSet.TempTZ(Var).Delete()
                Exit For
            End If
        Next

        Me.TempTZBindingSource.EndEdit()
        Me.TempTZTableAdapter.Update(Me.KeypadDataSet.TempTZ)
        ' Reloading drops the deleted row from the grid.
        Me.TempTZTableAdapter.Fill(Me.KeypadDataSet.TempTZ)

    End Sub

    Private Sub TempTZDataGridView_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TempTZDataGridView.CellClick
        ' Clearing the selection after every click keeps the grid with no highlighted row.
        Me.TempTZDataGridView.ClearSelection()
    End Sub
End Class
