Partial Class setup_Dialog1

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ManagementSoftwareLabel As System.Windows.Forms.Label
        Dim MGR_suffixLabel As System.Windows.Forms.Label
        Dim SysTypeLabel As System.Windows.Forms.Label
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim UserpwLabel As System.Windows.Forms.Label
        Dim DefaultTimeZoneLabel As System.Windows.Forms.Label
        Dim DefaultAccessZoneLabel As System.Windows.Forms.Label
        Dim DefaultStatusLabel As System.Windows.Forms.Label
        Dim DefaultStartLabel As System.Windows.Forms.Label
        Dim DefaulrExpireLabel As System.Windows.Forms.Label
        Dim RandomDigitCountLabel As System.Windows.Forms.Label
        Dim Site_NameLabel As System.Windows.Forms.Label
        Dim Ping_siteLabel As System.Windows.Forms.Label
        Dim sysman_portLabel As System.Windows.Forms.Label
        Dim kp_baudLabel As System.Windows.Forms.Label
        Dim sysman_com_typeLabel As System.Windows.Forms.Label
        Dim DL_DelayLabel As System.Windows.Forms.Label
        Me.GarnoNorSettingsDataSet = New GarnoNor.GarnoNorSettingsDataSet()
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SettingsTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter()
        Me.SysManBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysManTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter()
        Me.TableAdapterManager = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager()
        Me.KeypadDataSet = New GarnoNor.keypadDataSet()
        Me.CodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodesTableAdapter = New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter()
        Me.ChangesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChangesTableAdapter = New GarnoNor.keypadDataSetTableAdapters.changesTableAdapter()
        Me.TableAdapterManager1 = New GarnoNor.keypadDataSetTableAdapters.TableAdapterManager()
        Me.TZ_DataSet = New GarnoNor.TZ_DataSet()
        Me.TimezonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TimezonesTableAdapter = New GarnoNor.TZ_DataSetTableAdapters.timezonesTableAdapter()
        Me.KP_BoardsDataSet = New GarnoNor.KP_BoardsDataSet()
        Me.KPZonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KPZonesTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.KPZonesTableAdapter()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SettingsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SettingsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Management_GB = New System.Windows.Forms.GroupBox()
        Me.ManagementSoftwareComboBox = New System.Windows.Forms.ComboBox()
        Me.API_BTN = New System.Windows.Forms.Button()
        Me.MGR_suffix = New System.Windows.Forms.TextBox()
        Me.Dont_delete_unitsCheckBox = New System.Windows.Forms.CheckBox()
        Me.SysTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.UserpwTextBox = New System.Windows.Forms.TextBox()
        Me.Show_codesCheckBox = New System.Windows.Forms.CheckBox()
        Me.DontUseTempCodesCheckBox = New System.Windows.Forms.CheckBox()
        Me.OS_UF_CB = New System.Windows.Forms.CheckBox()
        Me.Disable_error_messagesCheckBox = New System.Windows.Forms.CheckBox()
        Me.Beep_with_accessCheckBox = New System.Windows.Forms.CheckBox()
        Me.Windows_time_auto_updateCheckBox = New System.Windows.Forms.CheckBox()
        Me.defaultGroup = New System.Windows.Forms.GroupBox()
        Me.DefaultTimeZoneComboBox = New System.Windows.Forms.ComboBox()
        Me.DefaultAccessZoneComboBox = New System.Windows.Forms.ComboBox()
        Me.DefaultStatusComboBox = New System.Windows.Forms.ComboBox()
        Me.defaultDueDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.DefaultLockTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RandomDigitCountComboBox = New System.Windows.Forms.ComboBox()
        Me.onlinegroupbox = New System.Windows.Forms.GroupBox()
        Me.Site_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Ping_siteTextBox = New System.Windows.Forms.TextBox()
        Me.Codiceii_cb = New System.Windows.Forms.CheckBox()
        Me.Codice_enable_all_CB = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DL_DB_BTN = New System.Windows.Forms.Button()
        Me.DL_Config_btn = New System.Windows.Forms.Button()
        Me.DL_all_btn = New System.Windows.Forms.Button()
        Me.Reboot_keypads_btn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.sysman_tools = New System.Windows.Forms.GroupBox()
        Me.IP_config_btn = New System.Windows.Forms.Button()
        Me.sysman_config = New System.Windows.Forms.Button()
        Me.Update_Address_btn = New System.Windows.Forms.Button()
        Me.TB_Device_Explorer_btn = New System.Windows.Forms.Button()
        Me.RF_KP_btn = New System.Windows.Forms.Button()
        Me.sys_edit_btn = New System.Windows.Forms.Button()
        Me.SM_Reboot_box = New System.Windows.Forms.GroupBox()
        Me.reboot_bln = New System.Windows.Forms.Button()
        Me.UDP_Broadcast_reboot = New System.Windows.Forms.Button()
        Me.UDP_Direct_reboot = New System.Windows.Forms.Button()
        Me.update_btn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SM_Comm_settings = New System.Windows.Forms.GroupBox()
        Me.sysman_port = New System.Windows.Forms.ComboBox()
        Me.kp_baud = New System.Windows.Forms.ComboBox()
        Me.sysman_com_type_CB = New System.Windows.Forms.ComboBox()
        Me.Poll_delayComboBox = New System.Windows.Forms.ComboBox()
        Me.KP_Setup_BTN = New System.Windows.Forms.Button()
        Me.tz_btn = New System.Windows.Forms.Button()
        Me.config_counts_btn = New System.Windows.Forms.Button()
        Me.PB_btn = New System.Windows.Forms.Button()
        Me.Auctionbtn = New System.Windows.Forms.Button()
        Me.nonten_btn = New System.Windows.Forms.Button()
        Me.make_cards_btn = New System.Windows.Forms.Button()
        Me.Notification_btn = New System.Windows.Forms.Button()
        Me.resetDBbtn = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.SaveAddressFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.SaveTimeFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.Print_boards_doc = New System.Drawing.Printing.PrintDocument()
        Me.PrintP_boards = New System.Windows.Forms.PrintPreviewDialog()
        Me.Print_Time_doc = New System.Drawing.Printing.PrintDocument()
        Me.PrintP_time = New System.Windows.Forms.PrintPreviewDialog()
        Me.timedelay = New System.Windows.Forms.Timer(Me.components)
        ManagementSoftwareLabel = New System.Windows.Forms.Label()
        MGR_suffixLabel = New System.Windows.Forms.Label()
        SysTypeLabel = New System.Windows.Forms.Label()
        PasswordLabel = New System.Windows.Forms.Label()
        UserpwLabel = New System.Windows.Forms.Label()
        DefaultTimeZoneLabel = New System.Windows.Forms.Label()
        DefaultAccessZoneLabel = New System.Windows.Forms.Label()
        DefaultStatusLabel = New System.Windows.Forms.Label()
        DefaultStartLabel = New System.Windows.Forms.Label()
        DefaulrExpireLabel = New System.Windows.Forms.Label()
        RandomDigitCountLabel = New System.Windows.Forms.Label()
        Site_NameLabel = New System.Windows.Forms.Label()
        Ping_siteLabel = New System.Windows.Forms.Label()
        sysman_portLabel = New System.Windows.Forms.Label()
        kp_baudLabel = New System.Windows.Forms.Label()
        sysman_com_typeLabel = New System.Windows.Forms.Label()
        DL_DelayLabel = New System.Windows.Forms.Label()
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysManBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimezonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KPZonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SettingsBindingNavigator.SuspendLayout()
        Me.Management_GB.SuspendLayout()
        Me.defaultGroup.SuspendLayout()
        Me.onlinegroupbox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.sysman_tools.SuspendLayout()
        Me.SM_Reboot_box.SuspendLayout()
        Me.SM_Comm_settings.SuspendLayout()
        Me.SuspendLayout()
        '
        'GarnoNorSettingsDataSet
        '
        Me.GarnoNorSettingsDataSet.DataSetName = "GarnoNorSettingsDataSet"
        Me.GarnoNorSettingsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "Settings"
        Me.SettingsBindingSource.DataSource = Me.GarnoNorSettingsDataSet
        '
        'SettingsTableAdapter
        '
        Me.SettingsTableAdapter.ClearBeforeFill = True
        '
        'SysManBindingSource
        '
        Me.SysManBindingSource.DataMember = "SysMan"
        Me.SysManBindingSource.DataSource = Me.GarnoNorSettingsDataSet
        '
        'SysManTableAdapter
        '
        Me.SysManTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.controls_statusTableAdapter = Nothing
        Me.TableAdapterManager.SettingsTableAdapter = Me.SettingsTableAdapter
        Me.TableAdapterManager.SysManTableAdapter = Me.SysManTableAdapter
        Me.TableAdapterManager.UpdateOrder = GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'KeypadDataSet
        '
        Me.KeypadDataSet.DataSetName = "keypadDataSet"
        Me.KeypadDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodesBindingSource
        '
        Me.CodesBindingSource.DataMember = "codes"
        Me.CodesBindingSource.DataSource = Me.KeypadDataSet
        '
        'CodesTableAdapter
        '
        Me.CodesTableAdapter.ClearBeforeFill = True
        '
        'ChangesBindingSource
        '
        Me.ChangesBindingSource.DataMember = "changes"
        Me.ChangesBindingSource.DataSource = Me.KeypadDataSet
        '
        'ChangesTableAdapter
        '
        Me.ChangesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.AccountTableAdapter = Nothing
        Me.TableAdapterManager1.changesTableAdapter = Me.ChangesTableAdapter
        Me.TableAdapterManager1.codesTableAdapter = Me.CodesTableAdapter
        Me.TableAdapterManager1.delinquentsTableAdapter = Nothing
        Me.TableAdapterManager1.OnSiteTableAdapter = Nothing
        Me.TableAdapterManager1.TempTZTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = GarnoNor.keypadDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TZ_DataSet
        '
        Me.TZ_DataSet.DataSetName = "TZ_DataSet"
        Me.TZ_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TimezonesBindingSource
        '
        Me.TimezonesBindingSource.DataMember = "timezones"
        Me.TimezonesBindingSource.DataSource = Me.TZ_DataSet
        '
        'TimezonesTableAdapter
        '
        Me.TimezonesTableAdapter.ClearBeforeFill = True
        '
        'KP_BoardsDataSet
        '
        Me.KP_BoardsDataSet.DataSetName = "KP_BoardsDataSet"
        Me.KP_BoardsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KPZonesBindingSource
        '
        Me.KPZonesBindingSource.DataMember = "KPZones"
        Me.KPZonesBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'KPZonesTableAdapter
        '
        Me.KPZonesTableAdapter.ClearBeforeFill = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(61, 4)
        '
        'SettingsBindingNavigatorSaveItem
        '
        Me.SettingsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SettingsBindingNavigatorSaveItem.Name = "SettingsBindingNavigatorSaveItem"
        Me.SettingsBindingNavigatorSaveItem.Size = New System.Drawing.Size(35, 22)
        Me.SettingsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'SettingsBindingNavigator
        '
        Me.SettingsBindingNavigator.AddNewItem = Nothing
        Me.SettingsBindingNavigator.BindingSource = Me.SettingsBindingSource
        Me.SettingsBindingNavigator.CountItem = Nothing
        Me.SettingsBindingNavigator.DeleteItem = Nothing
        Me.SettingsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsBindingNavigatorSaveItem})
        Me.SettingsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SettingsBindingNavigator.MoveFirstItem = Nothing
        Me.SettingsBindingNavigator.MoveLastItem = Nothing
        Me.SettingsBindingNavigator.MoveNextItem = Nothing
        Me.SettingsBindingNavigator.MovePreviousItem = Nothing
        Me.SettingsBindingNavigator.Name = "SettingsBindingNavigator"
        Me.SettingsBindingNavigator.PositionItem = Nothing
        Me.SettingsBindingNavigator.Size = New System.Drawing.Size(756, 25)
        Me.SettingsBindingNavigator.TabIndex = 0
        Me.SettingsBindingNavigator.Text = "BindingNavigator1"
        Me.SettingsBindingNavigator.Visible = False
        '
        'Management_GB
        '
        Me.Management_GB.Controls.Add(ManagementSoftwareLabel)
        Me.Management_GB.Controls.Add(Me.ManagementSoftwareComboBox)
        Me.Management_GB.Controls.Add(Me.API_BTN)
        Me.Management_GB.Controls.Add(MGR_suffixLabel)
        Me.Management_GB.Controls.Add(Me.MGR_suffix)
        Me.Management_GB.Controls.Add(Me.Dont_delete_unitsCheckBox)
        Me.Management_GB.Location = New System.Drawing.Point(12, 12)
        Me.Management_GB.Name = "Management_GB"
        Me.Management_GB.Size = New System.Drawing.Size(360, 100)
        Me.Management_GB.TabIndex = 7
        Me.Management_GB.TabStop = False
        Me.Management_GB.Text = "Management Software"
        '
        'ManagementSoftwareLabel
        '
        ManagementSoftwareLabel.AutoSize = True
        ManagementSoftwareLabel.Location = New System.Drawing.Point(8, 22)
        ManagementSoftwareLabel.Name = "ManagementSoftwareLabel"
        ManagementSoftwareLabel.TabIndex = 1
        ManagementSoftwareLabel.Text = "Software:"
        '
        'ManagementSoftwareComboBox
        '
        Me.ManagementSoftwareComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "ManagementSoftware", True))
        Me.ManagementSoftwareComboBox.FormattingEnabled = True
        Me.ManagementSoftwareComboBox.Items.AddRange(New Object() {"None", "SiteLink", "Storage Commander", "Space Control", "LifeOS", "DOMICO", "QuickBooks", "Self Storage Manager", "Yardi Genesis2", "Yardi Store", "Yardi Breeze", "WinSen", "Easy Storage Solutions", "StorEDGE", "Stor Master", "TRACKUM", "SyraSoft", "SyraSoft Cloud", "RALRIRO", "WebSelfStorage", "Slave Site", "Easy Storage QS", "QuikStor Express", "Sitelink Desktop", "QuikStor Cloud", "SWAMP", "Hummingbird", "Storage360"})
        Me.ManagementSoftwareComboBox.Location = New System.Drawing.Point(80, 19)
        Me.ManagementSoftwareComboBox.Name = "ManagementSoftwareComboBox"
        Me.ManagementSoftwareComboBox.Size = New System.Drawing.Size(180, 21)
        Me.ManagementSoftwareComboBox.TabIndex = 2
        '
        'API_BTN
        '
        Me.API_BTN.Location = New System.Drawing.Point(268, 18)
        Me.API_BTN.Name = "API_BTN"
        Me.API_BTN.Size = New System.Drawing.Size(84, 23)
        Me.API_BTN.TabIndex = 3
        Me.API_BTN.Text = "SiteLink API"
        Me.API_BTN.Visible = False
        Me.API_BTN.UseVisualStyleBackColor = True
        '
        'MGR_suffixLabel
        '
        MGR_suffixLabel.AutoSize = True
        MGR_suffixLabel.Location = New System.Drawing.Point(8, 50)
        MGR_suffixLabel.Name = "MGR_suffixLabel"
        MGR_suffixLabel.TabIndex = 4
        MGR_suffixLabel.Text = "Manager Suffix:"
        '
        'MGR_suffix
        '
        Me.MGR_suffix.ContextMenuStrip = Me.ContextMenuStrip2
        Me.MGR_suffix.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysManBindingSource, "mgr_suffix", True))
        Me.MGR_suffix.Location = New System.Drawing.Point(100, 47)
        Me.MGR_suffix.Name = "MGR_suffix"
        Me.MGR_suffix.Size = New System.Drawing.Size(60, 20)
        Me.MGR_suffix.TabIndex = 5
        '
        'Dont_delete_unitsCheckBox
        '
        Me.Dont_delete_unitsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "dont_delete_units", True))
        Me.Dont_delete_unitsCheckBox.Location = New System.Drawing.Point(8, 74)
        Me.Dont_delete_unitsCheckBox.Name = "Dont_delete_unitsCheckBox"
        Me.Dont_delete_unitsCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.Dont_delete_unitsCheckBox.TabIndex = 6
        Me.Dont_delete_unitsCheckBox.Text = "Don't Delete Units"
        Me.Dont_delete_unitsCheckBox.UseVisualStyleBackColor = True
        '
        'SysTypeLabel
        '
        SysTypeLabel.AutoSize = True
        SysTypeLabel.Location = New System.Drawing.Point(12, 123)
        SysTypeLabel.Name = "SysTypeLabel"
        SysTypeLabel.TabIndex = 8
        SysTypeLabel.Text = "System Type:"
        '
        'SysTypeComboBox
        '
        Me.SysTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "SysType", True))
        Me.SysTypeComboBox.FormattingEnabled = True
        Me.SysTypeComboBox.Items.AddRange(New Object() {"On-Site", "UFLASH", "Remote"})
        Me.SysTypeComboBox.Location = New System.Drawing.Point(110, 120)
        Me.SysTypeComboBox.Name = "SysTypeComboBox"
        Me.SysTypeComboBox.Size = New System.Drawing.Size(120, 21)
        Me.SysTypeComboBox.TabIndex = 9
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Location = New System.Drawing.Point(12, 150)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.TabIndex = 10
        PasswordLabel.Text = "Admin Password:"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(110, 147)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(120, 20)
        Me.PasswordTextBox.TabIndex = 11
        '
        'UserpwLabel
        '
        UserpwLabel.AutoSize = True
        UserpwLabel.Location = New System.Drawing.Point(12, 176)
        UserpwLabel.Name = "UserpwLabel"
        UserpwLabel.TabIndex = 12
        UserpwLabel.Text = "User Password:"
        '
        'UserpwTextBox
        '
        Me.UserpwTextBox.ContextMenuStrip = Me.ContextMenuStrip2
        Me.UserpwTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UserpwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "userpw", True))
        Me.UserpwTextBox.Location = New System.Drawing.Point(110, 173)
        Me.UserpwTextBox.Name = "UserpwTextBox"
        Me.UserpwTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserpwTextBox.TabIndex = 13
        '
        'Show_codesCheckBox
        '
        Me.Show_codesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "show codes", True))
        Me.Show_codesCheckBox.Location = New System.Drawing.Point(12, 200)
        Me.Show_codesCheckBox.Name = "Show_codesCheckBox"
        Me.Show_codesCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.Show_codesCheckBox.TabIndex = 14
        Me.Show_codesCheckBox.Text = "Show Codes"
        Me.Show_codesCheckBox.UseVisualStyleBackColor = True
        '
        'DontUseTempCodesCheckBox
        '
        Me.DontUseTempCodesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "DontUseTempCodes", True))
        Me.DontUseTempCodesCheckBox.Location = New System.Drawing.Point(190, 200)
        Me.DontUseTempCodesCheckBox.Name = "DontUseTempCodesCheckBox"
        Me.DontUseTempCodesCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.DontUseTempCodesCheckBox.TabIndex = 15
        Me.DontUseTempCodesCheckBox.Text = "Don't Use Temp Codes"
        Me.DontUseTempCodesCheckBox.Enabled = False
        Me.DontUseTempCodesCheckBox.UseVisualStyleBackColor = True
        '
        'OS_UF_CB
        '
        Me.OS_UF_CB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "Use_DST", True))
        Me.OS_UF_CB.Location = New System.Drawing.Point(12, 224)
        Me.OS_UF_CB.Name = "OS_UF_CB"
        Me.OS_UF_CB.Size = New System.Drawing.Size(170, 20)
        Me.OS_UF_CB.TabIndex = 16
        Me.OS_UF_CB.Text = "On-Site with UFLASH (USB)"
        Me.OS_UF_CB.UseVisualStyleBackColor = True
        '
        'Disable_error_messagesCheckBox
        '
        Me.Disable_error_messagesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "disable_error_messages", True))
        Me.Disable_error_messagesCheckBox.Location = New System.Drawing.Point(190, 224)
        Me.Disable_error_messagesCheckBox.Name = "Disable_error_messagesCheckBox"
        Me.Disable_error_messagesCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.Disable_error_messagesCheckBox.TabIndex = 17
        Me.Disable_error_messagesCheckBox.Text = "Disable Error Messages"
        Me.Disable_error_messagesCheckBox.UseVisualStyleBackColor = True
        '
        'Beep_with_accessCheckBox
        '
        Me.Beep_with_accessCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "beep_with_access", True))
        Me.Beep_with_accessCheckBox.Location = New System.Drawing.Point(12, 248)
        Me.Beep_with_accessCheckBox.Name = "Beep_with_accessCheckBox"
        Me.Beep_with_accessCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.Beep_with_accessCheckBox.TabIndex = 18
        Me.Beep_with_accessCheckBox.Text = "Beep With Access"
        Me.Beep_with_accessCheckBox.UseVisualStyleBackColor = True
        '
        'Windows_time_auto_updateCheckBox
        '
        Me.Windows_time_auto_updateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "windows_time_auto_update", True))
        Me.Windows_time_auto_updateCheckBox.Location = New System.Drawing.Point(190, 248)
        Me.Windows_time_auto_updateCheckBox.Name = "Windows_time_auto_updateCheckBox"
        Me.Windows_time_auto_updateCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.Windows_time_auto_updateCheckBox.TabIndex = 19
        Me.Windows_time_auto_updateCheckBox.Text = "Windows Time Auto Update"
        Me.Windows_time_auto_updateCheckBox.UseVisualStyleBackColor = True
        '
        'defaultGroup
        '
        Me.defaultGroup.Controls.Add(DefaultTimeZoneLabel)
        Me.defaultGroup.Controls.Add(Me.DefaultTimeZoneComboBox)
        Me.defaultGroup.Controls.Add(DefaultAccessZoneLabel)
        Me.defaultGroup.Controls.Add(Me.DefaultAccessZoneComboBox)
        Me.defaultGroup.Controls.Add(DefaultStatusLabel)
        Me.defaultGroup.Controls.Add(Me.DefaultStatusComboBox)
        Me.defaultGroup.Controls.Add(DefaultStartLabel)
        Me.defaultGroup.Controls.Add(Me.defaultDueDatePicker)
        Me.defaultGroup.Controls.Add(DefaulrExpireLabel)
        Me.defaultGroup.Controls.Add(Me.DefaultLockTimePicker)
        Me.defaultGroup.Controls.Add(RandomDigitCountLabel)
        Me.defaultGroup.Controls.Add(Me.RandomDigitCountComboBox)
        Me.defaultGroup.Location = New System.Drawing.Point(12, 276)
        Me.defaultGroup.Name = "defaultGroup"
        Me.defaultGroup.Size = New System.Drawing.Size(360, 186)
        Me.defaultGroup.TabIndex = 32
        Me.defaultGroup.TabStop = False
        Me.defaultGroup.Text = "Code Defaults"
        '
        'DefaultTimeZoneLabel
        '
        DefaultTimeZoneLabel.AutoSize = True
        DefaultTimeZoneLabel.Location = New System.Drawing.Point(8, 22)
        DefaultTimeZoneLabel.Name = "DefaultTimeZoneLabel"
        DefaultTimeZoneLabel.TabIndex = 20
        DefaultTimeZoneLabel.Text = "Time Zone:"
        '
        'DefaultTimeZoneComboBox
        '
        Me.DefaultTimeZoneComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "DefaultTimeZone", True))
        Me.DefaultTimeZoneComboBox.DataSource = Me.TimezonesBindingSource
        Me.DefaultTimeZoneComboBox.DisplayMember = "tzname"
        Me.DefaultTimeZoneComboBox.ValueMember = "tzname"
        Me.DefaultTimeZoneComboBox.FormattingEnabled = True
        Me.DefaultTimeZoneComboBox.Location = New System.Drawing.Point(110, 19)
        Me.DefaultTimeZoneComboBox.Name = "DefaultTimeZoneComboBox"
        Me.DefaultTimeZoneComboBox.Size = New System.Drawing.Size(160, 21)
        Me.DefaultTimeZoneComboBox.TabIndex = 21
        '
        'DefaultAccessZoneLabel
        '
        DefaultAccessZoneLabel.AutoSize = True
        DefaultAccessZoneLabel.Location = New System.Drawing.Point(8, 49)
        DefaultAccessZoneLabel.Name = "DefaultAccessZoneLabel"
        DefaultAccessZoneLabel.TabIndex = 22
        DefaultAccessZoneLabel.Text = "Access Zone:"
        '
        'DefaultAccessZoneComboBox
        '
        Me.DefaultAccessZoneComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "DefaultAccessZone", True))
        Me.DefaultAccessZoneComboBox.DataSource = Me.KPZonesBindingSource
        Me.DefaultAccessZoneComboBox.DisplayMember = "ZoneName"
        Me.DefaultAccessZoneComboBox.ValueMember = "ZoneName"
        Me.DefaultAccessZoneComboBox.FormattingEnabled = True
        Me.DefaultAccessZoneComboBox.Location = New System.Drawing.Point(110, 46)
        Me.DefaultAccessZoneComboBox.Name = "DefaultAccessZoneComboBox"
        Me.DefaultAccessZoneComboBox.Size = New System.Drawing.Size(160, 21)
        Me.DefaultAccessZoneComboBox.TabIndex = 23
        '
        'DefaultStatusLabel
        '
        DefaultStatusLabel.AutoSize = True
        DefaultStatusLabel.Location = New System.Drawing.Point(8, 76)
        DefaultStatusLabel.Name = "DefaultStatusLabel"
        DefaultStatusLabel.TabIndex = 24
        DefaultStatusLabel.Text = "Status:"
        '
        'DefaultStatusComboBox
        '
        Me.DefaultStatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "DefaultStatus", True))
        Me.DefaultStatusComboBox.FormattingEnabled = True
        Me.DefaultStatusComboBox.Items.AddRange(New Object() {"Vacant", "Current", "Payment Due", "Locked Out", "Auto Expire", "Valid", "Latch Code"})
        Me.DefaultStatusComboBox.Location = New System.Drawing.Point(110, 73)
        Me.DefaultStatusComboBox.Name = "DefaultStatusComboBox"
        Me.DefaultStatusComboBox.Size = New System.Drawing.Size(160, 21)
        Me.DefaultStatusComboBox.TabIndex = 25
        '
        'DefaultStartLabel
        '
        DefaultStartLabel.AutoSize = True
        DefaultStartLabel.Location = New System.Drawing.Point(8, 103)
        DefaultStartLabel.Name = "DefaultStartLabel"
        DefaultStartLabel.TabIndex = 26
        DefaultStartLabel.Text = "Start/Due:"
        '
        'defaultDueDatePicker
        '
        Me.defaultDueDatePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "DefaultStart", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.defaultDueDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.defaultDueDatePicker.Location = New System.Drawing.Point(110, 100)
        Me.defaultDueDatePicker.Name = "defaultDueDatePicker"
        Me.defaultDueDatePicker.Size = New System.Drawing.Size(110, 20)
        Me.defaultDueDatePicker.TabIndex = 27
        '
        'DefaulrExpireLabel
        '
        DefaulrExpireLabel.AutoSize = True
        DefaulrExpireLabel.Location = New System.Drawing.Point(8, 130)
        DefaulrExpireLabel.Name = "DefaulrExpireLabel"
        DefaulrExpireLabel.TabIndex = 28
        DefaulrExpireLabel.Text = "Exp/Lock:"
        '
        'DefaultLockTimePicker
        '
        Me.DefaultLockTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "DefaulrExpire", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.DefaultLockTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DefaultLockTimePicker.Location = New System.Drawing.Point(110, 127)
        Me.DefaultLockTimePicker.Name = "DefaultLockTimePicker"
        Me.DefaultLockTimePicker.Size = New System.Drawing.Size(110, 20)
        Me.DefaultLockTimePicker.TabIndex = 29
        '
        'RandomDigitCountLabel
        '
        RandomDigitCountLabel.AutoSize = True
        RandomDigitCountLabel.Location = New System.Drawing.Point(8, 157)
        RandomDigitCountLabel.Name = "RandomDigitCountLabel"
        RandomDigitCountLabel.TabIndex = 30
        RandomDigitCountLabel.Text = "Random Digits:"
        '
        'RandomDigitCountComboBox
        '
        Me.RandomDigitCountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "RandomDigitCount", True))
        Me.RandomDigitCountComboBox.FormattingEnabled = True
        Me.RandomDigitCountComboBox.Items.AddRange(New Object() {"4", "5", "6", "7", "8", "9", "10"})
        Me.RandomDigitCountComboBox.Location = New System.Drawing.Point(110, 154)
        Me.RandomDigitCountComboBox.Name = "RandomDigitCountComboBox"
        Me.RandomDigitCountComboBox.Size = New System.Drawing.Size(60, 21)
        Me.RandomDigitCountComboBox.TabIndex = 31
        '
        'onlinegroupbox
        '
        Me.onlinegroupbox.Controls.Add(Site_NameLabel)
        Me.onlinegroupbox.Controls.Add(Me.Site_NameTextBox)
        Me.onlinegroupbox.Controls.Add(Ping_siteLabel)
        Me.onlinegroupbox.Controls.Add(Me.Ping_siteTextBox)
        Me.onlinegroupbox.Controls.Add(Me.Codiceii_cb)
        Me.onlinegroupbox.Controls.Add(Me.Codice_enable_all_CB)
        Me.onlinegroupbox.Location = New System.Drawing.Point(384, 12)
        Me.onlinegroupbox.Name = "onlinegroupbox"
        Me.onlinegroupbox.Size = New System.Drawing.Size(360, 100)
        Me.onlinegroupbox.TabIndex = 39
        Me.onlinegroupbox.TabStop = False
        Me.onlinegroupbox.Text = "Codice"
        '
        'Site_NameLabel
        '
        Site_NameLabel.AutoSize = True
        Site_NameLabel.Location = New System.Drawing.Point(8, 22)
        Site_NameLabel.Name = "Site_NameLabel"
        Site_NameLabel.TabIndex = 33
        Site_NameLabel.Text = "Site Name:"
        '
        'Site_NameTextBox
        '
        Me.Site_NameTextBox.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Site_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysManBindingSource, "Site_Name", True))
        Me.Site_NameTextBox.Location = New System.Drawing.Point(90, 19)
        Me.Site_NameTextBox.Name = "Site_NameTextBox"
        Me.Site_NameTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Site_NameTextBox.TabIndex = 34
        '
        'Ping_siteLabel
        '
        Ping_siteLabel.AutoSize = True
        Ping_siteLabel.Location = New System.Drawing.Point(8, 48)
        Ping_siteLabel.Name = "Ping_siteLabel"
        Ping_siteLabel.TabIndex = 35
        Ping_siteLabel.Text = "Ping Site:"
        '
        'Ping_siteTextBox
        '
        Me.Ping_siteTextBox.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Ping_siteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "ping_site", True))
        Me.Ping_siteTextBox.Location = New System.Drawing.Point(90, 45)
        Me.Ping_siteTextBox.Name = "Ping_siteTextBox"
        Me.Ping_siteTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Ping_siteTextBox.TabIndex = 36
        '
        'Codiceii_cb
        '
        Me.Codiceii_cb.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "codiceii", True))
        Me.Codiceii_cb.Location = New System.Drawing.Point(8, 72)
        Me.Codiceii_cb.Name = "Codiceii_cb"
        Me.Codiceii_cb.Size = New System.Drawing.Size(130, 20)
        Me.Codiceii_cb.TabIndex = 37
        Me.Codiceii_cb.Text = "Codice II"
        Me.Codiceii_cb.UseVisualStyleBackColor = True
        '
        'Codice_enable_all_CB
        '
        Me.Codice_enable_all_CB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "Codice_enable_all", True))
        Me.Codice_enable_all_CB.Location = New System.Drawing.Point(150, 72)
        Me.Codice_enable_all_CB.Name = "Codice_enable_all_CB"
        Me.Codice_enable_all_CB.Size = New System.Drawing.Size(170, 20)
        Me.Codice_enable_all_CB.TabIndex = 38
        Me.Codice_enable_all_CB.Text = "Codice Enable All"
        Me.Codice_enable_all_CB.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DL_DB_BTN)
        Me.GroupBox1.Controls.Add(Me.DL_Config_btn)
        Me.GroupBox1.Controls.Add(Me.DL_all_btn)
        Me.GroupBox1.Controls.Add(Me.Reboot_keypads_btn)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(384, 118)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 82)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Download"
        '
        'DL_DB_BTN
        '
        Me.DL_DB_BTN.Location = New System.Drawing.Point(8, 19)
        Me.DL_DB_BTN.Name = "DL_DB_BTN"
        Me.DL_DB_BTN.Size = New System.Drawing.Size(114, 25)
        Me.DL_DB_BTN.TabIndex = 40
        Me.DL_DB_BTN.Text = "DL Codes"
        Me.DL_DB_BTN.UseVisualStyleBackColor = True
        '
        'DL_Config_btn
        '
        Me.DL_Config_btn.Location = New System.Drawing.Point(124, 19)
        Me.DL_Config_btn.Name = "DL_Config_btn"
        Me.DL_Config_btn.Size = New System.Drawing.Size(114, 25)
        Me.DL_Config_btn.TabIndex = 41
        Me.DL_Config_btn.Text = "DL Config"
        Me.DL_Config_btn.UseVisualStyleBackColor = True
        '
        'DL_all_btn
        '
        Me.DL_all_btn.Location = New System.Drawing.Point(240, 19)
        Me.DL_all_btn.Name = "DL_all_btn"
        Me.DL_all_btn.Size = New System.Drawing.Size(114, 25)
        Me.DL_all_btn.TabIndex = 42
        Me.DL_all_btn.Text = "DL All"
        Me.DL_all_btn.UseVisualStyleBackColor = True
        '
        'Reboot_keypads_btn
        '
        Me.Reboot_keypads_btn.Location = New System.Drawing.Point(8, 48)
        Me.Reboot_keypads_btn.Name = "Reboot_keypads_btn"
        Me.Reboot_keypads_btn.Size = New System.Drawing.Size(114, 25)
        Me.Reboot_keypads_btn.TabIndex = 43
        Me.Reboot_keypads_btn.Text = "Reboot Keypads"
        Me.Reboot_keypads_btn.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(124, 48)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(114, 25)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "Re-Sync Codes"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'sysman_tools
        '
        Me.sysman_tools.Controls.Add(Me.IP_config_btn)
        Me.sysman_tools.Controls.Add(Me.sysman_config)
        Me.sysman_tools.Controls.Add(Me.Update_Address_btn)
        Me.sysman_tools.Controls.Add(Me.TB_Device_Explorer_btn)
        Me.sysman_tools.Controls.Add(Me.RF_KP_btn)
        Me.sysman_tools.Controls.Add(Me.sys_edit_btn)
        Me.sysman_tools.Controls.Add(Me.SM_Reboot_box)
        Me.sysman_tools.Controls.Add(Me.update_btn)
        Me.sysman_tools.Controls.Add(Me.Button1)
        Me.sysman_tools.Location = New System.Drawing.Point(384, 206)
        Me.sysman_tools.Name = "sysman_tools"
        Me.sysman_tools.Size = New System.Drawing.Size(360, 162)
        Me.sysman_tools.TabIndex = 58
        Me.sysman_tools.TabStop = False
        Me.sysman_tools.Text = "SYS-MAN Tools"
        '
        'IP_config_btn
        '
        Me.IP_config_btn.Location = New System.Drawing.Point(8, 19)
        Me.IP_config_btn.Name = "IP_config_btn"
        Me.IP_config_btn.Size = New System.Drawing.Size(114, 25)
        Me.IP_config_btn.TabIndex = 50
        Me.IP_config_btn.Text = "IP Config"
        Me.IP_config_btn.UseVisualStyleBackColor = True
        '
        'sysman_config
        '
        Me.sysman_config.Location = New System.Drawing.Point(124, 19)
        Me.sysman_config.Name = "sysman_config"
        Me.sysman_config.Size = New System.Drawing.Size(114, 25)
        Me.sysman_config.TabIndex = 51
        Me.sysman_config.Text = "SYS-MAN Config"
        Me.sysman_config.UseVisualStyleBackColor = True
        '
        'Update_Address_btn
        '
        Me.Update_Address_btn.Location = New System.Drawing.Point(240, 19)
        Me.Update_Address_btn.Name = "Update_Address_btn"
        Me.Update_Address_btn.Size = New System.Drawing.Size(114, 25)
        Me.Update_Address_btn.TabIndex = 52
        Me.Update_Address_btn.Text = "Update Address"
        Me.Update_Address_btn.UseVisualStyleBackColor = True
        '
        'TB_Device_Explorer_btn
        '
        Me.TB_Device_Explorer_btn.Location = New System.Drawing.Point(8, 48)
        Me.TB_Device_Explorer_btn.Name = "TB_Device_Explorer_btn"
        Me.TB_Device_Explorer_btn.Size = New System.Drawing.Size(114, 25)
        Me.TB_Device_Explorer_btn.TabIndex = 53
        Me.TB_Device_Explorer_btn.Text = "Device Explorer"
        Me.TB_Device_Explorer_btn.UseVisualStyleBackColor = True
        '
        'RF_KP_btn
        '
        Me.RF_KP_btn.Location = New System.Drawing.Point(124, 48)
        Me.RF_KP_btn.Name = "RF_KP_btn"
        Me.RF_KP_btn.Size = New System.Drawing.Size(114, 25)
        Me.RF_KP_btn.TabIndex = 54
        Me.RF_KP_btn.Text = "RF Keypads"
        Me.RF_KP_btn.UseVisualStyleBackColor = True
        '
        'sys_edit_btn
        '
        Me.sys_edit_btn.Location = New System.Drawing.Point(240, 48)
        Me.sys_edit_btn.Name = "sys_edit_btn"
        Me.sys_edit_btn.Size = New System.Drawing.Size(114, 25)
        Me.sys_edit_btn.TabIndex = 55
        Me.sys_edit_btn.Text = "System Edit"
        Me.sys_edit_btn.UseVisualStyleBackColor = True
        '
        'SM_Reboot_box
        '
        Me.SM_Reboot_box.Controls.Add(Me.reboot_bln)
        Me.SM_Reboot_box.Controls.Add(Me.UDP_Broadcast_reboot)
        Me.SM_Reboot_box.Controls.Add(Me.UDP_Direct_reboot)
        Me.SM_Reboot_box.Location = New System.Drawing.Point(8, 76)
        Me.SM_Reboot_box.Name = "SM_Reboot_box"
        Me.SM_Reboot_box.Size = New System.Drawing.Size(344, 50)
        Me.SM_Reboot_box.TabIndex = 49
        Me.SM_Reboot_box.TabStop = False
        Me.SM_Reboot_box.Text = "SYS-MAN Reboot"
        '
        'reboot_bln
        '
        Me.reboot_bln.Location = New System.Drawing.Point(8, 19)
        Me.reboot_bln.Name = "reboot_bln"
        Me.reboot_bln.Size = New System.Drawing.Size(104, 25)
        Me.reboot_bln.TabIndex = 46
        Me.reboot_bln.Text = "Reboot"
        Me.reboot_bln.UseVisualStyleBackColor = True
        '
        'UDP_Broadcast_reboot
        '
        Me.UDP_Broadcast_reboot.Location = New System.Drawing.Point(118, 19)
        Me.UDP_Broadcast_reboot.Name = "UDP_Broadcast_reboot"
        Me.UDP_Broadcast_reboot.Size = New System.Drawing.Size(104, 25)
        Me.UDP_Broadcast_reboot.TabIndex = 47
        Me.UDP_Broadcast_reboot.Text = "UDP Broadcast"
        Me.UDP_Broadcast_reboot.UseVisualStyleBackColor = True
        '
        'UDP_Direct_reboot
        '
        Me.UDP_Direct_reboot.Location = New System.Drawing.Point(228, 19)
        Me.UDP_Direct_reboot.Name = "UDP_Direct_reboot"
        Me.UDP_Direct_reboot.Size = New System.Drawing.Size(104, 25)
        Me.UDP_Direct_reboot.TabIndex = 48
        Me.UDP_Direct_reboot.Text = "UDP Direct"
        Me.UDP_Direct_reboot.UseVisualStyleBackColor = True
        '
        'update_btn
        '
        Me.update_btn.Location = New System.Drawing.Point(8, 130)
        Me.update_btn.Name = "update_btn"
        Me.update_btn.Size = New System.Drawing.Size(114, 25)
        Me.update_btn.TabIndex = 56
        Me.update_btn.Text = "SYS-MAN Update"
        Me.update_btn.Visible = False
        Me.update_btn.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(124, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 25)
        Me.Button1.TabIndex = 57
        Me.Button1.Text = "Find SYS-MAN"
        Me.Button1.Visible = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SM_Comm_settings
        '
        Me.SM_Comm_settings.Controls.Add(sysman_portLabel)
        Me.SM_Comm_settings.Controls.Add(Me.sysman_port)
        Me.SM_Comm_settings.Controls.Add(kp_baudLabel)
        Me.SM_Comm_settings.Controls.Add(Me.kp_baud)
        Me.SM_Comm_settings.Controls.Add(sysman_com_typeLabel)
        Me.SM_Comm_settings.Controls.Add(Me.sysman_com_type_CB)
        Me.SM_Comm_settings.Controls.Add(DL_DelayLabel)
        Me.SM_Comm_settings.Controls.Add(Me.Poll_delayComboBox)
        Me.SM_Comm_settings.Location = New System.Drawing.Point(384, 374)
        Me.SM_Comm_settings.Name = "SM_Comm_settings"
        Me.SM_Comm_settings.Size = New System.Drawing.Size(360, 80)
        Me.SM_Comm_settings.TabIndex = 67
        Me.SM_Comm_settings.TabStop = False
        Me.SM_Comm_settings.Text = "SYS-MAN Comm Settings"
        Me.SM_Comm_settings.Visible = False
        '
        'sysman_portLabel
        '
        sysman_portLabel.AutoSize = True
        sysman_portLabel.Location = New System.Drawing.Point(8, 22)
        sysman_portLabel.Name = "sysman_portLabel"
        sysman_portLabel.TabIndex = 59
        sysman_portLabel.Text = "SYS-MAN Port:"
        '
        'sysman_port
        '
        Me.sysman_port.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysManBindingSource, "sysman_port", True))
        Me.sysman_port.FormattingEnabled = True
        Me.sysman_port.Items.AddRange(New Object() {"IP Mode", "COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8"})
        Me.sysman_port.Location = New System.Drawing.Point(90, 19)
        Me.sysman_port.Name = "sysman_port"
        Me.sysman_port.Size = New System.Drawing.Size(90, 21)
        Me.sysman_port.TabIndex = 60
        '
        'kp_baudLabel
        '
        kp_baudLabel.AutoSize = True
        kp_baudLabel.Location = New System.Drawing.Point(190, 22)
        kp_baudLabel.Name = "kp_baudLabel"
        kp_baudLabel.TabIndex = 61
        kp_baudLabel.Text = "KP Baud:"
        '
        'kp_baud
        '
        Me.kp_baud.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysManBindingSource, "kp_baud_rate", True))
        Me.kp_baud.FormattingEnabled = True
        Me.kp_baud.Items.AddRange(New Object() {"2400", "4800", "9600", "19200", "38400"})
        Me.kp_baud.Location = New System.Drawing.Point(260, 19)
        Me.kp_baud.Name = "kp_baud"
        Me.kp_baud.Size = New System.Drawing.Size(90, 21)
        Me.kp_baud.TabIndex = 62
        '
        'sysman_com_typeLabel
        '
        sysman_com_typeLabel.AutoSize = True
        sysman_com_typeLabel.Location = New System.Drawing.Point(8, 49)
        sysman_com_typeLabel.Name = "sysman_com_typeLabel"
        sysman_com_typeLabel.TabIndex = 63
        sysman_com_typeLabel.Text = "Comm Type:"
        '
        'sysman_com_type_CB
        '
        Me.sysman_com_type_CB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysManBindingSource, "sysman_com_type", True))
        Me.sysman_com_type_CB.FormattingEnabled = True
        Me.sysman_com_type_CB.Items.AddRange(New Object() {"FAST", "2", "3", "Normal", "5", "6", "7", "8", "9", "SLOW"})
        Me.sysman_com_type_CB.Location = New System.Drawing.Point(90, 46)
        Me.sysman_com_type_CB.Name = "sysman_com_type_CB"
        Me.sysman_com_type_CB.Size = New System.Drawing.Size(90, 21)
        Me.sysman_com_type_CB.TabIndex = 64
        '
        'DL_DelayLabel
        '
        DL_DelayLabel.AutoSize = True
        DL_DelayLabel.Location = New System.Drawing.Point(190, 49)
        DL_DelayLabel.Name = "DL_DelayLabel"
        DL_DelayLabel.TabIndex = 65
        DL_DelayLabel.Text = "DL Delay:"
        '
        'Poll_delayComboBox
        '
        Me.Poll_delayComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysManBindingSource, "DL_Delay", True))
        Me.Poll_delayComboBox.FormattingEnabled = True
        Me.Poll_delayComboBox.Items.AddRange(New Object() {"Slow", "Medium", "Fast"})
        Me.Poll_delayComboBox.Location = New System.Drawing.Point(260, 46)
        Me.Poll_delayComboBox.Name = "Poll_delayComboBox"
        Me.Poll_delayComboBox.Size = New System.Drawing.Size(90, 21)
        Me.Poll_delayComboBox.TabIndex = 66
        '
        'KP_Setup_BTN
        '
        Me.KP_Setup_BTN.Location = New System.Drawing.Point(12, 470)
        Me.KP_Setup_BTN.Name = "KP_Setup_BTN"
        Me.KP_Setup_BTN.Size = New System.Drawing.Size(114, 25)
        Me.KP_Setup_BTN.TabIndex = 68
        Me.KP_Setup_BTN.Text = "Keypad Setup"
        Me.KP_Setup_BTN.UseVisualStyleBackColor = True
        '
        'tz_btn
        '
        Me.tz_btn.Location = New System.Drawing.Point(132, 470)
        Me.tz_btn.Name = "tz_btn"
        Me.tz_btn.Size = New System.Drawing.Size(114, 25)
        Me.tz_btn.TabIndex = 69
        Me.tz_btn.Text = "Time Zones"
        Me.tz_btn.UseVisualStyleBackColor = True
        '
        'config_counts_btn
        '
        Me.config_counts_btn.Location = New System.Drawing.Point(252, 470)
        Me.config_counts_btn.Name = "config_counts_btn"
        Me.config_counts_btn.Size = New System.Drawing.Size(114, 25)
        Me.config_counts_btn.TabIndex = 70
        Me.config_counts_btn.Text = "Counts"
        Me.config_counts_btn.UseVisualStyleBackColor = True
        '
        'PB_btn
        '
        Me.PB_btn.Location = New System.Drawing.Point(372, 470)
        Me.PB_btn.Name = "PB_btn"
        Me.PB_btn.Size = New System.Drawing.Size(114, 25)
        Me.PB_btn.TabIndex = 71
        Me.PB_btn.Text = "Anti-PassBack"
        Me.PB_btn.UseVisualStyleBackColor = True
        '
        'Auctionbtn
        '
        Me.Auctionbtn.Location = New System.Drawing.Point(492, 470)
        Me.Auctionbtn.Name = "Auctionbtn"
        Me.Auctionbtn.Size = New System.Drawing.Size(114, 25)
        Me.Auctionbtn.TabIndex = 72
        Me.Auctionbtn.Text = "Visitor Codes"
        Me.Auctionbtn.UseVisualStyleBackColor = True
        '
        'nonten_btn
        '
        Me.nonten_btn.Location = New System.Drawing.Point(612, 470)
        Me.nonten_btn.Name = "nonten_btn"
        Me.nonten_btn.Size = New System.Drawing.Size(132, 25)
        Me.nonten_btn.TabIndex = 73
        Me.nonten_btn.Text = "Non-Tenant Codes"
        Me.nonten_btn.UseVisualStyleBackColor = True
        '
        'make_cards_btn
        '
        Me.make_cards_btn.Location = New System.Drawing.Point(12, 501)
        Me.make_cards_btn.Name = "make_cards_btn"
        Me.make_cards_btn.Size = New System.Drawing.Size(114, 25)
        Me.make_cards_btn.TabIndex = 74
        Me.make_cards_btn.Text = "Make Cards"
        Me.make_cards_btn.UseVisualStyleBackColor = True
        '
        'Notification_btn
        '
        Me.Notification_btn.Location = New System.Drawing.Point(132, 501)
        Me.Notification_btn.Name = "Notification_btn"
        Me.Notification_btn.Size = New System.Drawing.Size(114, 25)
        Me.Notification_btn.TabIndex = 75
        Me.Notification_btn.Text = "Notifications"
        Me.Notification_btn.UseVisualStyleBackColor = True
        '
        'resetDBbtn
        '
        Me.resetDBbtn.Location = New System.Drawing.Point(252, 501)
        Me.resetDBbtn.Name = "resetDBbtn"
        Me.resetDBbtn.Size = New System.Drawing.Size(114, 25)
        Me.resetDBbtn.TabIndex = 76
        Me.resetDBbtn.Text = "Reset DB"
        Me.resetDBbtn.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(630, 501)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(114, 25)
        Me.OK_Button.TabIndex = 77
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'OpenFile
        '
        Me.OpenFile.FileName = ""
        '
        'PrintP_boards
        '
        Me.PrintP_boards.Document = Me.Print_boards_doc
        Me.PrintP_boards.Name = "PrintP_boards"
        Me.PrintP_boards.Visible = False
        '
        'PrintP_time
        '
        Me.PrintP_time.Document = Me.Print_Time_doc
        Me.PrintP_time.Name = "PrintP_time"
        Me.PrintP_time.Visible = False
        '
        'timedelay
        '
        Me.timedelay.Interval = 10000
        '
        'setup_Dialog1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SettingsBindingNavigator)
        Me.Controls.Add(Me.Management_GB)
        Me.Controls.Add(SysTypeLabel)
        Me.Controls.Add(Me.SysTypeComboBox)
        Me.Controls.Add(PasswordLabel)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(UserpwLabel)
        Me.Controls.Add(Me.UserpwTextBox)
        Me.Controls.Add(Me.Show_codesCheckBox)
        Me.Controls.Add(Me.DontUseTempCodesCheckBox)
        Me.Controls.Add(Me.OS_UF_CB)
        Me.Controls.Add(Me.Disable_error_messagesCheckBox)
        Me.Controls.Add(Me.Beep_with_accessCheckBox)
        Me.Controls.Add(Me.Windows_time_auto_updateCheckBox)
        Me.Controls.Add(Me.defaultGroup)
        Me.Controls.Add(Me.onlinegroupbox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.sysman_tools)
        Me.Controls.Add(Me.SM_Comm_settings)
        Me.Controls.Add(Me.KP_Setup_BTN)
        Me.Controls.Add(Me.tz_btn)
        Me.Controls.Add(Me.config_counts_btn)
        Me.Controls.Add(Me.PB_btn)
        Me.Controls.Add(Me.Auctionbtn)
        Me.Controls.Add(Me.nonten_btn)
        Me.Controls.Add(Me.make_cards_btn)
        Me.Controls.Add(Me.Notification_btn)
        Me.Controls.Add(Me.resetDBbtn)
        Me.Controls.Add(Me.OK_Button)
        Me.AcceptButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(756, 538)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "setup_Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Setup"
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysManBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimezonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KPZonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SettingsBindingNavigator.ResumeLayout(False)
        Me.SettingsBindingNavigator.PerformLayout()
        Me.Management_GB.ResumeLayout(False)
        Me.Management_GB.PerformLayout()
        Me.defaultGroup.ResumeLayout(False)
        Me.defaultGroup.PerformLayout()
        Me.onlinegroupbox.ResumeLayout(False)
        Me.onlinegroupbox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.sysman_tools.ResumeLayout(False)
        Me.sysman_tools.PerformLayout()
        Me.SM_Reboot_box.ResumeLayout(False)
        Me.SM_Reboot_box.PerformLayout()
        Me.SM_Comm_settings.ResumeLayout(False)
        Me.SM_Comm_settings.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
