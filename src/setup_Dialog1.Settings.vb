Partial Public Class setup_Dialog1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The lists behind the default time zone and access zone boxes are filled before Settings,
    ''' so the bound names find their items and no other item is written back on OK.
    ''' </summary>
    Private Sub setup_Dialog1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Me.TimezonesTableAdapter.Fill(Me.TZ_DataSet.timezones)
            Me.KPZonesTableAdapter.Fill(Me.KP_BoardsDataSet.KPZones)
            Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)
            Me.SysManTableAdapter.Fill(Me.GarnoNorSettingsDataSet.SysMan)
        Catch ex As Exception
            MsgBox("data error while loading")
        End Try
    End Sub

    ''' <summary>
    ''' Takes the Settings and SysMan rows that a screen opened from here (IP Config, the SiteLink
    ''' API form, System Edit, Time Zones, Keypad Setup) has just stored, so that OK saves over them,
    ''' and keeps the settings changed here and not saved yet.
    ''' </summary>
    Public Sub RefillSettings()
        SettingsBindingSource.EndEdit()
        SysManBindingSource.EndEdit()
        Dim edits = {GarnoNorSettingsDataSet.Settings.Rows(0), GarnoNorSettingsDataSet.SysMan.Rows(0)}.SelectMany(Function(r) r.Table.Columns.Cast(Of DataColumn).Where(Function(c) r.RowState = DataRowState.Modified AndAlso Not r(c, DataRowVersion.Original).Equals(r(c))).Select(Function(c) New Object() {c, r(c)})).ToList()
        SettingsTableAdapter.Fill(GarnoNorSettingsDataSet.Settings)
        SysManTableAdapter.Fill(GarnoNorSettingsDataSet.SysMan)
        For Each edit In edits
            CType(edit(0), DataColumn).Table.Rows(0)(edit(0)) = edit(1)
        Next
    End Sub

    ''' <summary>
    ''' Saves without the restart that OK makes.
    ''' </summary>
    Private Sub SettingsBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SettingsBindingNavigatorSaveItem.Click
        ValidateActive(Me)
        Me.SettingsBindingSource.EndEdit()
        Me.SysManBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.GarnoNorSettingsDataSet)
    End Sub

    ''' <summary>
    ''' The two options take effect at once; OK stores them.
    ''' </summary>
    Private Sub Beep_with_accessCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Beep_with_accessCheckBox.CheckedChanged
        Form1.beep_with_access = Beep_with_accessCheckBox.Checked
    End Sub

    Private Sub Disable_error_messagesCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Disable_error_messagesCheckBox.CheckedChanged
        disable_error_msgs = Disable_error_messagesCheckBox.Checked
    End Sub

    ''' <summary>
    ''' The SiteLink API button belongs to SiteLink only.
    ''' </summary>
    Private Sub ManagementSoftwareComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ManagementSoftwareComboBox.SelectedIndexChanged
        API_BTN.Visible = ManagementSoftwareComboBox.Text = "SiteLink"
    End Sub

    ''' <summary>
    ''' Downloads and the SYS-MAN tools need the SYS-MAN link, which only an On-Site system has.
    ''' </summary>
    Private Sub SysTypeComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SysTypeComboBox.SelectedIndexChanged
        GroupBox1.Enabled = SysTypeComboBox.Text = "On-Site"
        sysman_tools.Enabled = SysTypeComboBox.Text = "On-Site"
    End Sub

    ''' <summary>
    ''' The SYS-MAN IP settings apply only to a link in IP mode.
    ''' </summary>
    Private Sub sysman_port_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sysman_port.SelectedIndexChanged
        IP_config_btn.Enabled = sysman_port.Text = "IP Mode"
    End Sub

    ''' <summary>
    ''' Both lists are picked with the mouse only.
    ''' </summary>
    Private Sub combo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ManagementSoftwareComboBox.KeyDown, SysTypeComboBox.KeyDown
        e.Handled = True
    End Sub

    Private Sub combo_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ManagementSoftwareComboBox.KeyPress, SysTypeComboBox.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The manager suffix is digits; backspace passes.
    ''' </summary>
    Private Sub MGR_suffix_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MGR_suffix.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The site name is the Codice activation code: letters and digits; backspace passes.
    ''' </summary>
    Private Sub Site_NameTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Site_NameTextBox.KeyPress
        If e.KeyChar <> ControlChars.Back And Not Char.IsLetterOrDigit(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The keypad baud rate and the download delay go to SYS-MAN with the configuration, so OK
    ''' starts a configuration download.
    ''' </summary>
    Private Sub kp_baud_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles kp_baud.DropDown, Poll_delayComboBox.DropDown
        config_DL_needed = True
    End Sub

    ''' <summary>
    ''' A typed value that is not in the list is refused, and the box shows the stored one again.
    ''' Leave comes before the binding writes the box into the row, so the row still holds it.
    ''' </summary>
    Private Sub combo_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles kp_baud.Leave, Poll_delayComboBox.Leave
        If sender.Items.IndexOf(sender.Text) < 0 Then
            MsgBox("Invalid value: " & sender.Text)
            sender.DataBindings("Text").ReadValue()
        End If
    End Sub

    ''' <summary>
    ''' Escape closes the setup without saving.
    ''' </summary>
    Private Sub setup_Dialog1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(27) Then Me.Close()
    End Sub

    ''' <summary>
    ''' T on the OK button shows the service settings (comm settings, SYS-MAN firmware update), X
    ''' hides them; OK hides them too.
    ''' </summary>
    Private Sub OK_Button_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles OK_Button.KeyPress
        Dim show As Boolean = e.KeyChar = "T" Or e.KeyChar = "t"
        If show Or e.KeyChar = "X" Or e.KeyChar = "x" Then
            SM_Comm_settings.Visible = show
            update_btn.Visible = show
            Button1.Visible = show
        End If
    End Sub

End Class
