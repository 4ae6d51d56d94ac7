''' <summary>
''' Edits the SysMan table of the settings dataset, which is filled when the form loads, and
''' disables the PB_GB group when the first Settings row's SysType is "UFLASH". The timed time box
''' accepts only digits and is capped at 1440. Saving writes the changes back and refills both this
''' form's and setup_Dialog1's SysMan tables, then closes the form and restarts comm_poll_Timer at
''' poll_speed, calling Form1.sm_dl only if there were changes. Resync instead sets command_byte to
''' 188 and restarts the timer at dl_speed.
''' </summary>
Public Class PB_Config

    Private Sub SysManBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        Me.SysManBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.GarnoNorSettingsDataSet)

    End Sub

    Private Sub SysManBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        Me.SysManBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.GarnoNorSettingsDataSet)
    End Sub

    Private Sub PB_Config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SysManTableAdapter.Fill(me.GarnoNorSettingsDataSet.SysMan)

        ' Only the first row of Form1's Settings table is read, so an empty table throws here.
        If Form1.GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then
            PB_GB.Enabled = False
        Else
            PB_GB.Enabled = True
        End If

    End Sub

    Private Sub Timed_PB_TimeTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Timed_PB_TimeTextBox.KeyPress
        ' Backspace (Chr(8)) passes; any other key outside '0' to '9' becomes Chr(0), which
        ' cancels it.
        If Not e.KeyChar = Chr(8) Then
            If e.KeyChar < Chr(48) Or e.KeyChar > Chr(57) Then
                e.KeyChar = Chr(0)
            End If
        End If
    End Sub

    Private Sub Save_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_btn.Click
        Try
            SysManBindingSource.EndEdit()
            ' HasChanges is checked after EndEdit and before Update, because Update accepts the
            ' changes and clears the flag.
            If GarnoNorSettingsDataSet.HasChanges = True Then
                changedsite = 2
            End If
            SysManTableAdapter.Update(GarnoNorSettingsDataSet.SysMan)
            SysManTableAdapter.Fill(GarnoNorSettingsDataSet.SysMan)
            setup_Dialog1.SysManTableAdapter.Fill(setup_Dialog1.GarnoNorSettingsDataSet.SysMan)
            Me.Close()
            comm_poll_Timer.Interval = poll_speed
            comm_poll_Timer.Enabled = True
            If changedsite = 2 Then
                changedsite = 0
                Form1.sm_dl()
            End If
        Catch ex As Exception
            MsgBox("Settings could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Resynk_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resynk_btn.Click
        command_byte = 188
        comm_poll_Timer.Interval = dl_speed
        comm_poll_Timer.Enabled = True
        Me.Close()
    End Sub


    Private Sub Timed_PB_TimeTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timed_PB_TimeTextBox.Leave
        ' Val reads the leading digits, so "2000" becomes "1440"; empty text gives 0 and is kept.
        If Val(Timed_PB_TimeTextBox.Text) > 1440 Then
            Timed_PB_TimeTextBox.Text = "1440"
        End If
    End Sub
End Class
