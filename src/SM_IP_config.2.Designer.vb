Partial Class SM_IP_config
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label9 As System.Windows.Forms.Label
        Dim Sysman_PortLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Wifi_bandLabel As System.Windows.Forms.Label
        Dim Wifi_nameLabel As System.Windows.Forms.Label
        Dim Wifi_security_modeLabel As System.Windows.Forms.Label
        Dim Wifi_PWLabel As System.Windows.Forms.Label
        Dim Mac_addressLabel As System.Windows.Forms.Label
        Dim PC_IPLabel As System.Windows.Forms.Label
        Dim Sysman_dnsLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Cellular_data_saverLabel As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Tibbo_macLabel As System.Windows.Forms.Label
        Dim Use_p2pLabel As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Sysman_IPLabel As System.Windows.Forms.Label
        Dim Is_remote_sysmanLabel As System.Windows.Forms.Label
        Me.Sysman_mac = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SM_gateway_tb = New System.Windows.Forms.MaskedTextBox()
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarnoNorSettingsDataSet = New GarnoNor.GarnoNorSettingsDataSet()
        Me.SM_subnet_tb = New System.Windows.Forms.MaskedTextBox()
        Me.Wifi_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Wifi_PWTextBox = New System.Windows.Forms.TextBox()
        Me.Wifi_bandTextBox = New System.Windows.Forms.ComboBox()
        Me.Wifi_security_modeTextBox = New System.Windows.Forms.ComboBox()
        Me.IP_addr_test = New System.Windows.Forms.TextBox()
        Me.PC_IPTextBox = New System.Windows.Forms.TextBox()
        Me.Ping_btn = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Sysman_DDNS_TB = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SM_Polling_Adress_1 = New System.Windows.Forms.TextBox()
        Me.SM_Polling_Adress_2 = New System.Windows.Forms.TextBox()
        Me.SM_Polling_Adress_3 = New System.Windows.Forms.TextBox()
        Me.SM_Polling_Adress_4 = New System.Windows.Forms.TextBox()
        Me.Actual_SM_help_btn = New System.Windows.Forms.Button()
        Me.Actual_SM_Address_4 = New System.Windows.Forms.TextBox()
        Me.Actual_SM_Address_3 = New System.Windows.Forms.TextBox()
        Me.Actual_SM_Address_2 = New System.Windows.Forms.TextBox()
        Me.Actual_SM_Address_1 = New System.Windows.Forms.TextBox()
        Me.Set_ip_btn = New System.Windows.Forms.Button()
        Me.IP_TB = New System.Windows.Forms.TextBox()
        Me.Mac_TB = New System.Windows.Forms.TextBox()
        Me.Set_wifi_config_btn = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Sysman_PortComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SettingsTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter()
        Me.TableAdapterManager = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager()
        Me.DDNS_provider_CB = New System.Windows.Forms.TextBox()
        Me.SysManBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysManTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter()
        Me.Cellular_data_saverCheckBox = New System.Windows.Forms.CheckBox()
        Me.Tibbo_macTextBox = New System.Windows.Forms.TextBox()
        Me.Use_DDNS_CB = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.P2P_RB = New System.Windows.Forms.RadioButton()
        Me.UDP_RB = New System.Windows.Forms.RadioButton()
        Me.TCP_RB = New System.Windows.Forms.RadioButton()
        Me.P2P_GB = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Sysman_PortComboBox_P2P = New System.Windows.Forms.ComboBox()
        Me.Sysman_IPTextBox = New System.Windows.Forms.TextBox()
        Me.UDP_GB = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Sysman_PortComboBox_UDP = New System.Windows.Forms.ComboBox()
        Me.Actual_SM_Address_1_UDP = New System.Windows.Forms.TextBox()
        Me.Actual_SM_Address_2_UDP = New System.Windows.Forms.TextBox()
        Me.Actual_SM_Address_3_UDP = New System.Windows.Forms.TextBox()
        Me.Actual_SM_Address_4_UDP = New System.Windows.Forms.TextBox()
        Me.Set_ip_btn_UDP = New System.Windows.Forms.Button()
        Me.TCP_GB = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Is_remote_sysmanCheckBox = New System.Windows.Forms.CheckBox()
        Label9 = New System.Windows.Forms.Label()
        Sysman_PortLabel = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Wifi_bandLabel = New System.Windows.Forms.Label()
        Wifi_nameLabel = New System.Windows.Forms.Label()
        Wifi_security_modeLabel = New System.Windows.Forms.Label()
        Wifi_PWLabel = New System.Windows.Forms.Label()
        Mac_addressLabel = New System.Windows.Forms.Label()
        PC_IPLabel = New System.Windows.Forms.Label()
        Sysman_dnsLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Cellular_data_saverLabel = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Tibbo_macLabel = New System.Windows.Forms.Label()
        Use_p2pLabel = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Sysman_IPLabel = New System.Windows.Forms.Label()
        Is_remote_sysmanLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SysManBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.P2P_GB.SuspendLayout()
        Me.UDP_GB.SuspendLayout()
        Me.TCP_GB.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label9
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(981, 203)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(119, 15)
        Label9.TabIndex = 121
        Label9.Text = "Router Subnet Mask"
        Label9.Visible = False
        'Sysman_PortLabel
        Sysman_PortLabel.AutoSize = True
        Sysman_PortLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Sysman_PortLabel.Location = New System.Drawing.Point(8, 123)
        Sysman_PortLabel.Name = "Sysman_PortLabel"
        Sysman_PortLabel.Size = New System.Drawing.Size(126, 15)
        Sysman_PortLabel.TabIndex = 118
        Sysman_PortLabel.Text = "Router Port to Foward"
        Sysman_PortLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label10
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(964, 230)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(136, 15)
        Label10.TabIndex = 123
        Label10.Text = "Router Default Gateway"
        Label10.Visible = False
        'Label1
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(11, 28)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(123, 20)
        Label1.TabIndex = 127
        Label1.Text = "SYSMAN IP Address"
        Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Wifi_bandLabel
        Wifi_bandLabel.AutoSize = True
        Wifi_bandLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Wifi_bandLabel.Location = New System.Drawing.Point(15, 27)
        Wifi_bandLabel.Name = "Wifi_bandLabel"
        Wifi_bandLabel.Size = New System.Drawing.Size(67, 15)
        Wifi_bandLabel.TabIndex = 128
        Wifi_bandLabel.Text = "Wi-Fi Band"
        'Wifi_nameLabel
        Wifi_nameLabel.AutoSize = True
        Wifi_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Wifi_nameLabel.Location = New System.Drawing.Point(10, 55)
        Wifi_nameLabel.Name = "Wifi_nameLabel"
        Wifi_nameLabel.Size = New System.Drawing.Size(72, 15)
        Wifi_nameLabel.TabIndex = 129
        Wifi_nameLabel.Text = "Wi-Fi Name"
        'Wifi_security_modeLabel
        Wifi_security_modeLabel.AutoSize = True
        Wifi_security_modeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Wifi_security_modeLabel.Location = New System.Drawing.Point(9, 83)
        Wifi_security_modeLabel.Name = "Wifi_security_modeLabel"
        Wifi_security_modeLabel.Size = New System.Drawing.Size(73, 15)
        Wifi_security_modeLabel.TabIndex = 130
        Wifi_security_modeLabel.Text = "Wifi Security"
        'Wifi_PWLabel
        Wifi_PWLabel.AutoSize = True
        Wifi_PWLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Wifi_PWLabel.Location = New System.Drawing.Point(25, 111)
        Wifi_PWLabel.Name = "Wifi_PWLabel"
        Wifi_PWLabel.Size = New System.Drawing.Size(57, 15)
        Wifi_PWLabel.TabIndex = 131
        Wifi_PWLabel.Text = "Wi-Fi PW"
        'Mac_addressLabel
        Mac_addressLabel.AutoSize = True
        Mac_addressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Mac_addressLabel.Location = New System.Drawing.Point(18, 136)
        Mac_addressLabel.Name = "Mac_addressLabel"
        Mac_addressLabel.Size = New System.Drawing.Size(64, 15)
        Mac_addressLabel.TabIndex = 132
        Mac_addressLabel.Text = "Wi-Fi MAC"
        'PC_IPLabel
        PC_IPLabel.AutoSize = True
        PC_IPLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PC_IPLabel.Location = New System.Drawing.Point(448, 23)
        PC_IPLabel.Name = "PC_IPLabel"
        PC_IPLabel.Size = New System.Drawing.Size(87, 15)
        PC_IPLabel.TabIndex = 136
        PC_IPLabel.Text = "This Computer"
        PC_IPLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Sysman_dnsLabel
        Sysman_dnsLabel.AutoSize = True
        Sysman_dnsLabel.Enabled = False
        Sysman_dnsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Sysman_dnsLabel.Location = New System.Drawing.Point(1006, 149)
        Sysman_dnsLabel.Name = "Sysman_dnsLabel"
        Sysman_dnsLabel.Size = New System.Drawing.Size(73, 15)
        Sysman_dnsLabel.TabIndex = 141
        Sysman_dnsLabel.Text = "Router DNS"
        Sysman_dnsLabel.Visible = False
        'Label4
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(999, 51)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(16, 24)
        Label4.TabIndex = 151
        Label4.Text = "."
        Label4.Visible = False
        'Label5
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(1037, 51)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(16, 24)
        Label5.TabIndex = 152
        Label5.Text = "."
        Label5.Visible = False
        'Label6
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(1075, 51)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(16, 24)
        Label6.TabIndex = 153
        Label6.Text = "."
        Label6.Visible = False
        'Label7
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(169, 23)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(16, 24)
        Label7.TabIndex = 159
        Label7.Text = "."
        'Label8
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(207, 23)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(16, 24)
        Label8.TabIndex = 160
        Label8.Text = "."
        'Label11
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(245, 23)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(16, 24)
        Label11.TabIndex = 161
        Label11.Text = "."
        'Label13
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(288, 28)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(109, 18)
        Label13.TabIndex = 167
        Label13.Text = "Default 192.168.1.42"
        'Label15
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.Location = New System.Drawing.Point(51, 57)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(45, 20)
        Label15.TabIndex = 171
        Label15.Text = "- OR -"
        Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Cellular_data_saverLabel
        Cellular_data_saverLabel.AutoSize = True
        Cellular_data_saverLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cellular_data_saverLabel.Location = New System.Drawing.Point(22, 171)
        Cellular_data_saverLabel.Name = "Cellular_data_saverLabel"
        Cellular_data_saverLabel.Size = New System.Drawing.Size(112, 15)
        Cellular_data_saverLabel.TabIndex = 173
        Cellular_data_saverLabel.Text = "Cellular Data Saver"
        'Label16
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(155, 170)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(198, 15)
        Label16.TabIndex = 175
        Label16.Text = "Slows Polling/Updates, Saves Data"
        'Label17
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.Location = New System.Drawing.Point(266, 106)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(131, 18)
        Label17.TabIndex = 177
        Label17.Text = "Leave off the "".ddns.net"""
        'Tibbo_macLabel
        Tibbo_macLabel.AutoSize = True
        Tibbo_macLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tibbo_macLabel.Location = New System.Drawing.Point(45, 15)
        Tibbo_macLabel.Name = "Tibbo_macLabel"
        Tibbo_macLabel.Size = New System.Drawing.Size(90, 15)
        Tibbo_macLabel.TabIndex = 177
        Tibbo_macLabel.Text = "SYS-MAN MAC"
        'Use_p2pLabel
        Use_p2pLabel.AutoSize = True
        Use_p2pLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Use_p2pLabel.Location = New System.Drawing.Point(1038, 359)
        Use_p2pLabel.Name = "Use_p2pLabel"
        Use_p2pLabel.Size = New System.Drawing.Size(90, 15)
        Use_p2pLabel.TabIndex = 178
        Use_p2pLabel.Text = "Use UDP / P2P"
        'Label14
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(993, 373)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(139, 15)
        Label14.TabIndex = 180
        Label14.Text = "(No need to foward port)"
        'Label18
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New System.Drawing.Point(14, 18)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(120, 20)
        Label18.TabIndex = 168
        Label18.Text = "SYSMAN IP Address"
        Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label19
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.Location = New System.Drawing.Point(288, 18)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(109, 18)
        Label19.TabIndex = 177
        Label19.Text = "Default 192.168.1.42"
        'Label20
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(245, 13)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(16, 24)
        Label20.TabIndex = 175
        Label20.Text = "."
        'Label21
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(207, 13)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(16, 24)
        Label21.TabIndex = 174
        Label21.Text = "."
        'Label22
        Label22.AutoSize = True
        Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.Location = New System.Drawing.Point(169, 13)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(16, 24)
        Label22.TabIndex = 173
        Label22.Text = "."
        'Label24
        Label24.AutoSize = True
        Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.Location = New System.Drawing.Point(8, 75)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(126, 15)
        Label24.TabIndex = 178
        Label24.Text = "Router Port to Foward"
        Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label26
        Label26.AutoSize = True
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.Location = New System.Drawing.Point(70, 65)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(65, 15)
        Label26.TabIndex = 181
        Label26.Text = "Set Port ID"
        Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Sysman_IPLabel
        Sysman_IPLabel.AutoSize = True
        Sysman_IPLabel.Location = New System.Drawing.Point(95, 40)
        Sysman_IPLabel.Name = "Sysman_IPLabel"
        Sysman_IPLabel.Size = New System.Drawing.Size(40, 15)
        Sysman_IPLabel.TabIndex = 181
        Sysman_IPLabel.Text = "SM IP"
        'Is_remote_sysmanLabel
        Is_remote_sysmanLabel.AutoSize = True
        Is_remote_sysmanLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is_remote_sysmanLabel.Location = New System.Drawing.Point(448, 49)
        Is_remote_sysmanLabel.Name = "Is_remote_sysmanLabel"
        Is_remote_sysmanLabel.Size = New System.Drawing.Size(108, 15)
        Is_remote_sysmanLabel.TabIndex = 182
        Is_remote_sysmanLabel.Text = "Remote SYS-MAN"
        'Sysman_mac
        Me.Sysman_mac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sysman_mac.Location = New System.Drawing.Point(951, 260)
        Me.Sysman_mac.Name = "Sysman_mac"
        Me.Sysman_mac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Sysman_mac.Size = New System.Drawing.Size(140, 34)
        Me.Sysman_mac.TabIndex = 124
        Me.Sysman_mac.Text = "          SM MAC Address xxx.xxx.xxx.xxx.xxx.xxx"
        'TableLayoutPanel1
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(561, 475)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(197, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        'OK_Button
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(105, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(84, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Save Settings"
        'Cancel_Button
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(16, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(65, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        'SM_gateway_tb
        Me.SM_gateway_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "sysman_default_gateway", True))
        Me.SM_gateway_tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SM_gateway_tb.Location = New System.Drawing.Point(1103, 227)
        Me.SM_gateway_tb.Mask = "000.000.000.000"
        Me.SM_gateway_tb.Name = "SM_gateway_tb"
        Me.SM_gateway_tb.Size = New System.Drawing.Size(115, 21)
        Me.SM_gateway_tb.TabIndex = 122
        Me.SM_gateway_tb.Visible = False
        'SettingsBindingSource
        Me.SettingsBindingSource.DataMember = "Settings"
        Me.SettingsBindingSource.DataSource = Me.GarnoNorSettingsDataSet
        'GarnoNorSettingsDataSet
        Me.GarnoNorSettingsDataSet.DataSetName = "GarnoNorSettingsDataSet"
        Me.GarnoNorSettingsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'SM_subnet_tb
        Me.SM_subnet_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "sysman_subnet_mask", True))
        Me.SM_subnet_tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SM_subnet_tb.Location = New System.Drawing.Point(1103, 200)
        Me.SM_subnet_tb.Mask = "000.000.000.000"
        Me.SM_subnet_tb.Name = "SM_subnet_tb"
        Me.SM_subnet_tb.Size = New System.Drawing.Size(115, 21)
        Me.SM_subnet_tb.TabIndex = 120
        Me.SM_subnet_tb.Visible = False
        'Wifi_nameTextBox
        Me.Wifi_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Wifi_name", True))
        Me.Wifi_nameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wifi_nameTextBox.Location = New System.Drawing.Point(85, 52)
        Me.Wifi_nameTextBox.MaxLength = 30
        Me.Wifi_nameTextBox.Name = "Wifi_nameTextBox"
        Me.Wifi_nameTextBox.Size = New System.Drawing.Size(235, 21)
        Me.Wifi_nameTextBox.TabIndex = 130
        'Wifi_PWTextBox
        Me.Wifi_PWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Wifi_PW", True))
        Me.Wifi_PWTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wifi_PWTextBox.Location = New System.Drawing.Point(85, 108)
        Me.Wifi_PWTextBox.MaxLength = 30
        Me.Wifi_PWTextBox.Name = "Wifi_PWTextBox"
        Me.Wifi_PWTextBox.Size = New System.Drawing.Size(235, 21)
        Me.Wifi_PWTextBox.TabIndex = 132
        'Wifi_bandTextBox
        Me.Wifi_bandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Wifi_band", True))
        Me.Wifi_bandTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wifi_bandTextBox.FormattingEnabled = True
        Me.Wifi_bandTextBox.Items.AddRange(New Object() {"Disabled", "2.4 Ghz", "5 Ghz"})
        Me.Wifi_bandTextBox.Location = New System.Drawing.Point(85, 23)
        Me.Wifi_bandTextBox.Name = "Wifi_bandTextBox"
        Me.Wifi_bandTextBox.Size = New System.Drawing.Size(88, 23)
        Me.Wifi_bandTextBox.TabIndex = 134
        'Wifi_security_modeTextBox
        Me.Wifi_security_modeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Wifi_security_mode", True))
        Me.Wifi_security_modeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wifi_security_modeTextBox.FormattingEnabled = True
        Me.Wifi_security_modeTextBox.Items.AddRange(New Object() {"Open", "WEP 64", "WEP 128", "WPA/TKIP", "WPA/AES", "WPA2/TKIP", "WPA2/AES"})
        Me.Wifi_security_modeTextBox.Location = New System.Drawing.Point(85, 79)
        Me.Wifi_security_modeTextBox.Name = "Wifi_security_modeTextBox"
        Me.Wifi_security_modeTextBox.Size = New System.Drawing.Size(88, 23)
        Me.Wifi_security_modeTextBox.TabIndex = 135
        'IP_addr_test
        Me.IP_addr_test.AcceptsTab = True
        Me.IP_addr_test.Enabled = False
        Me.IP_addr_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_addr_test.Location = New System.Drawing.Point(1079, 88)
        Me.IP_addr_test.MaxLength = 15
        Me.IP_addr_test.Name = "IP_addr_test"
        Me.IP_addr_test.Size = New System.Drawing.Size(115, 21)
        Me.IP_addr_test.TabIndex = 139
        Me.IP_addr_test.Visible = False
        'PC_IPTextBox
        Me.PC_IPTextBox.CausesValidation = False
        Me.PC_IPTextBox.Enabled = False
        Me.PC_IPTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PC_IPTextBox.Location = New System.Drawing.Point(537, 20)
        Me.PC_IPTextBox.Name = "PC_IPTextBox"
        Me.PC_IPTextBox.Size = New System.Drawing.Size(114, 21)
        Me.PC_IPTextBox.TabIndex = 137
        'Ping_btn
        Me.Ping_btn.Location = New System.Drawing.Point(961, 87)
        Me.Ping_btn.Name = "Ping_btn"
        Me.Ping_btn.Size = New System.Drawing.Size(112, 22)
        Me.Ping_btn.TabIndex = 140
        Me.Ping_btn.Text = "Find SYSMAN"
        Me.Ping_btn.UseVisualStyleBackColor = True
        Me.Ping_btn.Visible = False
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 15)
        Me.Label2.TabIndex = 141
        Me.Label2.Text = "(TCP and UDP)"
        'Sysman_DDNS_TB
        Me.Sysman_DDNS_TB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "sysman_dns", True))
        Me.Sysman_DDNS_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sysman_DDNS_TB.Location = New System.Drawing.Point(159, 85)
        Me.Sysman_DDNS_TB.MaxLength = 100
        Me.Sysman_DDNS_TB.Name = "Sysman_DDNS_TB"
        Me.Sysman_DDNS_TB.Size = New System.Drawing.Size(232, 21)
        Me.Sysman_DDNS_TB.TabIndex = 142
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(85, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 15)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "2A:2A:2A:2A:2A:2A"
        'SM_Polling_Adress_1
        Me.SM_Polling_Adress_1.AcceptsTab = True
        Me.SM_Polling_Adress_1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "sm_polling_ad1", True))
        Me.SM_Polling_Adress_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SM_Polling_Adress_1.Location = New System.Drawing.Point(971, 52)
        Me.SM_Polling_Adress_1.MaxLength = 3
        Me.SM_Polling_Adress_1.Name = "SM_Polling_Adress_1"
        Me.SM_Polling_Adress_1.Size = New System.Drawing.Size(32, 21)
        Me.SM_Polling_Adress_1.TabIndex = 146
        Me.SM_Polling_Adress_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SM_Polling_Adress_1.Visible = False
        'SM_Polling_Adress_2
        Me.SM_Polling_Adress_2.AcceptsTab = True
        Me.SM_Polling_Adress_2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "sm_polling_ad2", True))
        Me.SM_Polling_Adress_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SM_Polling_Adress_2.Location = New System.Drawing.Point(1009, 52)
        Me.SM_Polling_Adress_2.MaxLength = 3
        Me.SM_Polling_Adress_2.Name = "SM_Polling_Adress_2"
        Me.SM_Polling_Adress_2.Size = New System.Drawing.Size(32, 21)
        Me.SM_Polling_Adress_2.TabIndex = 147
        Me.SM_Polling_Adress_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SM_Polling_Adress_2.Visible = False
        'SM_Polling_Adress_3
        Me.SM_Polling_Adress_3.AcceptsTab = True
        Me.SM_Polling_Adress_3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "sm_polling_ad3", True))
        Me.SM_Polling_Adress_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SM_Polling_Adress_3.Location = New System.Drawing.Point(1047, 52)
        Me.SM_Polling_Adress_3.MaxLength = 3
        Me.SM_Polling_Adress_3.Name = "SM_Polling_Adress_3"
        Me.SM_Polling_Adress_3.Size = New System.Drawing.Size(32, 21)
        Me.SM_Polling_Adress_3.TabIndex = 148
        Me.SM_Polling_Adress_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SM_Polling_Adress_3.Visible = False
        'SM_Polling_Adress_4
        Me.SM_Polling_Adress_4.AcceptsTab = True
        Me.SM_Polling_Adress_4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "sm_polling_ad4", True))
        Me.SM_Polling_Adress_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SM_Polling_Adress_4.Location = New System.Drawing.Point(1085, 52)
        Me.SM_Polling_Adress_4.MaxLength = 3
        Me.SM_Polling_Adress_4.Name = "SM_Polling_Adress_4"
        Me.SM_Polling_Adress_4.Size = New System.Drawing.Size(32, 21)
        Me.SM_Polling_Adress_4.TabIndex = 149
        Me.SM_Polling_Adress_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SM_Polling_Adress_4.Visible = False
        'Actual_SM_help_btn
        Me.Actual_SM_help_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_SM_help_btn.Location = New System.Drawing.Point(672, 54)
        Me.Actual_SM_help_btn.Name = "Actual_SM_help_btn"
        Me.Actual_SM_help_btn.Size = New System.Drawing.Size(99, 25)
        Me.Actual_SM_help_btn.TabIndex = 158
        Me.Actual_SM_help_btn.Text = "SETUP  HELP"
        Me.Actual_SM_help_btn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Actual_SM_help_btn.UseVisualStyleBackColor = True
        'Actual_SM_Address_4
        Me.Actual_SM_Address_4.AcceptsTab = True
        Me.Actual_SM_Address_4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Actual_sm_ad4", True))
        Me.Actual_SM_Address_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_SM_Address_4.Location = New System.Drawing.Point(255, 24)
        Me.Actual_SM_Address_4.MaxLength = 3
        Me.Actual_SM_Address_4.Name = "Actual_SM_Address_4"
        Me.Actual_SM_Address_4.Size = New System.Drawing.Size(32, 21)
        Me.Actual_SM_Address_4.TabIndex = 157
        Me.Actual_SM_Address_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Actual_SM_Address_3
        Me.Actual_SM_Address_3.AcceptsTab = True
        Me.Actual_SM_Address_3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Actual_sm_ad3", True))
        Me.Actual_SM_Address_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_SM_Address_3.Location = New System.Drawing.Point(217, 24)
        Me.Actual_SM_Address_3.MaxLength = 3
        Me.Actual_SM_Address_3.Name = "Actual_SM_Address_3"
        Me.Actual_SM_Address_3.Size = New System.Drawing.Size(32, 21)
        Me.Actual_SM_Address_3.TabIndex = 156
        Me.Actual_SM_Address_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Actual_SM_Address_2
        Me.Actual_SM_Address_2.AcceptsTab = True
        Me.Actual_SM_Address_2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Actual_sm_ad2", True))
        Me.Actual_SM_Address_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_SM_Address_2.Location = New System.Drawing.Point(179, 24)
        Me.Actual_SM_Address_2.MaxLength = 3
        Me.Actual_SM_Address_2.Name = "Actual_SM_Address_2"
        Me.Actual_SM_Address_2.Size = New System.Drawing.Size(32, 21)
        Me.Actual_SM_Address_2.TabIndex = 155
        Me.Actual_SM_Address_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Actual_SM_Address_1
        Me.Actual_SM_Address_1.AcceptsTab = True
        Me.Actual_SM_Address_1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Actual_sm_ad1", True))
        Me.Actual_SM_Address_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_SM_Address_1.Location = New System.Drawing.Point(139, 25)
        Me.Actual_SM_Address_1.MaxLength = 3
        Me.Actual_SM_Address_1.Name = "Actual_SM_Address_1"
        Me.Actual_SM_Address_1.Size = New System.Drawing.Size(32, 21)
        Me.Actual_SM_Address_1.TabIndex = 154
        Me.Actual_SM_Address_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Set_ip_btn
        Me.Set_ip_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_ip_btn.Location = New System.Drawing.Point(139, 52)
        Me.Set_ip_btn.Name = "Set_ip_btn"
        Me.Set_ip_btn.Size = New System.Drawing.Size(148, 23)
        Me.Set_ip_btn.TabIndex = 162
        Me.Set_ip_btn.Text = "Set SYSMAN IP"
        Me.Set_ip_btn.UseVisualStyleBackColor = True
        'IP_TB
        Me.IP_TB.Location = New System.Drawing.Point(970, 26)
        Me.IP_TB.Name = "IP_TB"
        Me.IP_TB.Size = New System.Drawing.Size(132, 20)
        Me.IP_TB.TabIndex = 163
        Me.IP_TB.Visible = False
        'Mac_TB
        Me.Mac_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mac_TB.Location = New System.Drawing.Point(1085, 267)
        Me.Mac_TB.Name = "Mac_TB"
        Me.Mac_TB.Size = New System.Drawing.Size(187, 21)
        Me.Mac_TB.TabIndex = 164
        'Set_wifi_config_btn
        Me.Set_wifi_config_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_wifi_config_btn.Location = New System.Drawing.Point(85, 164)
        Me.Set_wifi_config_btn.Name = "Set_wifi_config_btn"
        Me.Set_wifi_config_btn.Size = New System.Drawing.Size(235, 23)
        Me.Set_wifi_config_btn.TabIndex = 165
        Me.Set_wifi_config_btn.Text = "Set WiFi Configuration (TCP ONLY)"
        Me.Set_wifi_config_btn.UseVisualStyleBackColor = True
        'Label12
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(1076, 291)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(142, 25)
        Me.Label12.TabIndex = 166
        Me.Label12.Text = "(optional, not needed)"
        'Sysman_PortComboBox
        Me.Sysman_PortComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Sysman_Port", True))
        Me.Sysman_PortComboBox.FormattingEnabled = True
        Me.Sysman_PortComboBox.Items.AddRange(New Object() {"16670", "26670", "36670", "46670", "56670", "8897"})
        Me.Sysman_PortComboBox.Location = New System.Drawing.Point(139, 128)
        Me.Sysman_PortComboBox.Name = "Sysman_PortComboBox"
        Me.Sysman_PortComboBox.Size = New System.Drawing.Size(72, 23)
        Me.Sysman_PortComboBox.TabIndex = 168
        'GroupBox1
        Me.GroupBox1.Controls.Add(Wifi_bandLabel)
        Me.GroupBox1.Controls.Add(Me.Wifi_nameTextBox)
        Me.GroupBox1.Controls.Add(Wifi_nameLabel)
        Me.GroupBox1.Controls.Add(Wifi_security_modeLabel)
        Me.GroupBox1.Controls.Add(Me.Set_wifi_config_btn)
        Me.GroupBox1.Controls.Add(Me.Wifi_PWTextBox)
        Me.GroupBox1.Controls.Add(Wifi_PWLabel)
        Me.GroupBox1.Controls.Add(Mac_addressLabel)
        Me.GroupBox1.Controls.Add(Me.Wifi_bandTextBox)
        Me.GroupBox1.Controls.Add(Me.Wifi_security_modeTextBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(451, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(327, 196)
        Me.GroupBox1.TabIndex = 169
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SYSMAN wifi Connection Setup"
        'SettingsTableAdapter
        Me.SettingsTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.controls_statusTableAdapter = Nothing
        Me.TableAdapterManager.SettingsTableAdapter = Me.SettingsTableAdapter
        Me.TableAdapterManager.SysManTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'DDNS_provider_CB
        Me.DDNS_provider_CB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "DDNS_provider", True))
        Me.DDNS_provider_CB.Location = New System.Drawing.Point(1017, 330)
        Me.DDNS_provider_CB.MaxLength = 20
        Me.DDNS_provider_CB.Name = "DDNS_provider_CB"
        Me.DDNS_provider_CB.Size = New System.Drawing.Size(100, 20)
        Me.DDNS_provider_CB.TabIndex = 173
        Me.DDNS_provider_CB.Visible = False
        'SysManBindingSource
        Me.SysManBindingSource.DataMember = "SysMan"
        Me.SysManBindingSource.DataSource = Me.GarnoNorSettingsDataSet
        'SysManTableAdapter
        Me.SysManTableAdapter.ClearBeforeFill = True
        'Cellular_data_saverCheckBox
        Me.Cellular_data_saverCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "cellular_data_saver", True))
        Me.Cellular_data_saverCheckBox.Location = New System.Drawing.Point(139, 166)
        Me.Cellular_data_saverCheckBox.Name = "Cellular_data_saverCheckBox"
        Me.Cellular_data_saverCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.Cellular_data_saverCheckBox.TabIndex = 176
        Me.Cellular_data_saverCheckBox.UseVisualStyleBackColor = True
        'Tibbo_macTextBox
        Me.Tibbo_macTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Tibbo_mac", True))
        Me.Tibbo_macTextBox.Location = New System.Drawing.Point(139, 12)
        Me.Tibbo_macTextBox.MaxLength = 100
        Me.Tibbo_macTextBox.Name = "Tibbo_macTextBox"
        Me.Tibbo_macTextBox.Size = New System.Drawing.Size(155, 21)
        Me.Tibbo_macTextBox.TabIndex = 178
        'Use_DDNS_CB
        Me.Use_DDNS_CB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Use_DDNS_CB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "lan_wan", True))
        Me.Use_DDNS_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Use_DDNS_CB.Location = New System.Drawing.Point(12, 84)
        Me.Use_DDNS_CB.Name = "Use_DDNS_CB"
        Me.Use_DDNS_CB.Size = New System.Drawing.Size(141, 24)
        Me.Use_DDNS_CB.TabIndex = 143
        Me.Use_DDNS_CB.Text = "Use SYSMAN DDNS"
        Me.Use_DDNS_CB.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.P2P_RB)
        Me.GroupBox2.Controls.Add(Me.UDP_RB)
        Me.GroupBox2.Controls.Add(Me.TCP_RB)
        Me.GroupBox2.Controls.Add(Me.P2P_GB)
        Me.GroupBox2.Controls.Add(Me.UDP_GB)
        Me.GroupBox2.Controls.Add(Me.TCP_GB)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(429, 506)
        Me.GroupBox2.TabIndex = 181
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Connection Type"
        'Label27
        Me.Label27.Location = New System.Drawing.Point(78, 235)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(326, 36)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "For local and remote locations. Router setup and static IP are needed. "
        'Label28
        Me.Label28.Location = New System.Drawing.Point(77, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(327, 35)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "For local and remote locations. Remote locations require router setup and static " & _
    "IP or DDNS."
        'Label25
        Me.Label25.Location = New System.Drawing.Point(88, 380)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(316, 32)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "For remote locations only, No router setup or static IP are needed."
        'P2P_RB
        Me.P2P_RB.AutoSize = True
        Me.P2P_RB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2P_RB.Location = New System.Drawing.Point(4, 387)
        Me.P2P_RB.Name = "P2P_RB"
        Me.P2P_RB.Size = New System.Drawing.Size(91, 20)
        Me.P2P_RB.TabIndex = 2
        Me.P2P_RB.TabStop = True
        Me.P2P_RB.Text = "NetLink - "
        Me.P2P_RB.UseVisualStyleBackColor = True
        'UDP_RB
        Me.UDP_RB.AutoSize = True
        Me.UDP_RB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UDP_RB.Location = New System.Drawing.Point(4, 244)
        Me.UDP_RB.Name = "UDP_RB"
        Me.UDP_RB.Size = New System.Drawing.Size(71, 20)
        Me.UDP_RB.TabIndex = 1
        Me.UDP_RB.TabStop = True
        Me.UDP_RB.Text = "UDP - "
        Me.UDP_RB.UseVisualStyleBackColor = True
        'TCP_RB
        Me.TCP_RB.AutoSize = True
        Me.TCP_RB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCP_RB.Location = New System.Drawing.Point(4, 27)
        Me.TCP_RB.Name = "TCP_RB"
        Me.TCP_RB.Size = New System.Drawing.Size(65, 20)
        Me.TCP_RB.TabIndex = 0
        Me.TCP_RB.TabStop = True
        Me.TCP_RB.Text = "TCP -"
        Me.TCP_RB.UseVisualStyleBackColor = True
        'P2P_GB
        Me.P2P_GB.Controls.Add(Me.Label30)
        Me.P2P_GB.Controls.Add(Sysman_IPLabel)
        Me.P2P_GB.Controls.Add(Label26)
        Me.P2P_GB.Controls.Add(Me.Sysman_PortComboBox_P2P)
        Me.P2P_GB.Controls.Add(Tibbo_macLabel)
        Me.P2P_GB.Controls.Add(Me.Sysman_IPTextBox)
        Me.P2P_GB.Controls.Add(Me.Tibbo_macTextBox)
        Me.P2P_GB.Location = New System.Drawing.Point(13, 403)
        Me.P2P_GB.Name = "P2P_GB"
        Me.P2P_GB.Size = New System.Drawing.Size(410, 103)
        Me.P2P_GB.TabIndex = 5
        Me.P2P_GB.TabStop = False
        'Label30
        Me.Label30.Location = New System.Drawing.Point(245, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(159, 51)
        Me.Label30.TabIndex = 184
        Me.Label30.Text = "Set unique port for each site. If more then 5 sites use TCP for additional sites." & _
    ""
        'Sysman_PortComboBox_P2P
        Me.Sysman_PortComboBox_P2P.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Sysman_Port", True))
        Me.Sysman_PortComboBox_P2P.FormattingEnabled = True
        Me.Sysman_PortComboBox_P2P.Items.AddRange(New Object() {"16670", "26670", "36670", "46670", "56670", "8897"})
        Me.Sysman_PortComboBox_P2P.Location = New System.Drawing.Point(139, 61)
        Me.Sysman_PortComboBox_P2P.Name = "Sysman_PortComboBox_P2P"
        Me.Sysman_PortComboBox_P2P.Size = New System.Drawing.Size(72, 23)
        Me.Sysman_PortComboBox_P2P.TabIndex = 183
        'Sysman_IPTextBox
        Me.Sysman_IPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Sysman_IP", True))
        Me.Sysman_IPTextBox.Enabled = False
        Me.Sysman_IPTextBox.Location = New System.Drawing.Point(139, 37)
        Me.Sysman_IPTextBox.Name = "Sysman_IPTextBox"
        Me.Sysman_IPTextBox.Size = New System.Drawing.Size(100, 21)
        Me.Sysman_IPTextBox.TabIndex = 182
        'UDP_GB
        Me.UDP_GB.Controls.Add(Me.Label29)
        Me.UDP_GB.Controls.Add(Me.Label23)
        Me.UDP_GB.Controls.Add(Label24)
        Me.UDP_GB.Controls.Add(Me.Sysman_PortComboBox_UDP)
        Me.UDP_GB.Controls.Add(Label18)
        Me.UDP_GB.Controls.Add(Me.Actual_SM_Address_1_UDP)
        Me.UDP_GB.Controls.Add(Me.Actual_SM_Address_2_UDP)
        Me.UDP_GB.Controls.Add(Me.Actual_SM_Address_3_UDP)
        Me.UDP_GB.Controls.Add(Label19)
        Me.UDP_GB.Controls.Add(Me.Actual_SM_Address_4_UDP)
        Me.UDP_GB.Controls.Add(Me.Set_ip_btn_UDP)
        Me.UDP_GB.Controls.Add(Label20)
        Me.UDP_GB.Controls.Add(Label21)
        Me.UDP_GB.Controls.Add(Label22)
        Me.UDP_GB.Location = New System.Drawing.Point(13, 260)
        Me.UDP_GB.Name = "UDP_GB"
        Me.UDP_GB.Size = New System.Drawing.Size(410, 121)
        Me.UDP_GB.TabIndex = 4
        Me.UDP_GB.TabStop = False
        'Label29
        Me.Label29.Location = New System.Drawing.Point(220, 67)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(184, 51)
        Me.Label29.TabIndex = 181
        Me.Label29.Text = "Set unique port for each site. If more then 5 sites use TCP for additional sites." & _
    ""
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(23, 91)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 15)
        Me.Label23.TabIndex = 179
        Me.Label23.Text = "(UDP only)"
        'Sysman_PortComboBox_UDP
        Me.Sysman_PortComboBox_UDP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Sysman_Port", True))
        Me.Sysman_PortComboBox_UDP.FormattingEnabled = True
        Me.Sysman_PortComboBox_UDP.Items.AddRange(New Object() {"16670", "26670", "36670", "46670", "56670", "8897"})
        Me.Sysman_PortComboBox_UDP.Location = New System.Drawing.Point(139, 82)
        Me.Sysman_PortComboBox_UDP.Name = "Sysman_PortComboBox_UDP"
        Me.Sysman_PortComboBox_UDP.Size = New System.Drawing.Size(72, 23)
        Me.Sysman_PortComboBox_UDP.TabIndex = 180
        'Actual_SM_Address_1_UDP
        Me.Actual_SM_Address_1_UDP.AcceptsTab = True
        Me.Actual_SM_Address_1_UDP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Actual_sm_ad1", True))
        Me.Actual_SM_Address_1_UDP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_SM_Address_1_UDP.Location = New System.Drawing.Point(139, 15)
        Me.Actual_SM_Address_1_UDP.MaxLength = 3
        Me.Actual_SM_Address_1_UDP.Name = "Actual_SM_Address_1_UDP"
        Me.Actual_SM_Address_1_UDP.Size = New System.Drawing.Size(32, 21)
        Me.Actual_SM_Address_1_UDP.TabIndex = 169
        Me.Actual_SM_Address_1_UDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Actual_SM_Address_2_UDP
        Me.Actual_SM_Address_2_UDP.AcceptsTab = True
        Me.Actual_SM_Address_2_UDP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Actual_sm_ad2", True))
        Me.Actual_SM_Address_2_UDP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_SM_Address_2_UDP.Location = New System.Drawing.Point(179, 14)
        Me.Actual_SM_Address_2_UDP.MaxLength = 3
        Me.Actual_SM_Address_2_UDP.Name = "Actual_SM_Address_2_UDP"
        Me.Actual_SM_Address_2_UDP.Size = New System.Drawing.Size(32, 21)
        Me.Actual_SM_Address_2_UDP.TabIndex = 170
        Me.Actual_SM_Address_2_UDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Actual_SM_Address_3_UDP
        Me.Actual_SM_Address_3_UDP.AcceptsTab = True
        Me.Actual_SM_Address_3_UDP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Actual_sm_ad3", True))
        Me.Actual_SM_Address_3_UDP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_SM_Address_3_UDP.Location = New System.Drawing.Point(217, 14)
        Me.Actual_SM_Address_3_UDP.MaxLength = 3
        Me.Actual_SM_Address_3_UDP.Name = "Actual_SM_Address_3_UDP"
        Me.Actual_SM_Address_3_UDP.Size = New System.Drawing.Size(32, 21)
        Me.Actual_SM_Address_3_UDP.TabIndex = 171
        Me.Actual_SM_Address_3_UDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Actual_SM_Address_4_UDP
        Me.Actual_SM_Address_4_UDP.AcceptsTab = True
        Me.Actual_SM_Address_4_UDP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "Actual_sm_ad4", True))
        Me.Actual_SM_Address_4_UDP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_SM_Address_4_UDP.Location = New System.Drawing.Point(255, 14)
        Me.Actual_SM_Address_4_UDP.MaxLength = 3
        Me.Actual_SM_Address_4_UDP.Name = "Actual_SM_Address_4_UDP"
        Me.Actual_SM_Address_4_UDP.Size = New System.Drawing.Size(32, 21)
        Me.Actual_SM_Address_4_UDP.TabIndex = 172
        Me.Actual_SM_Address_4_UDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Set_ip_btn_UDP
        Me.Set_ip_btn_UDP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_ip_btn_UDP.Location = New System.Drawing.Point(139, 39)
        Me.Set_ip_btn_UDP.Name = "Set_ip_btn_UDP"
        Me.Set_ip_btn_UDP.Size = New System.Drawing.Size(148, 23)
        Me.Set_ip_btn_UDP.TabIndex = 176
        Me.Set_ip_btn_UDP.Text = "Set SYSMAN IP"
        Me.Set_ip_btn_UDP.UseVisualStyleBackColor = True
        'TCP_GB
        Me.TCP_GB.Controls.Add(Label1)
        Me.TCP_GB.Controls.Add(Label16)
        Me.TCP_GB.Controls.Add(Label17)
        Me.TCP_GB.Controls.Add(Me.Label2)
        Me.TCP_GB.Controls.Add(Sysman_PortLabel)
        Me.TCP_GB.Controls.Add(Me.Sysman_DDNS_TB)
        Me.TCP_GB.Controls.Add(Me.Use_DDNS_CB)
        Me.TCP_GB.Controls.Add(Me.Cellular_data_saverCheckBox)
        Me.TCP_GB.Controls.Add(Label15)
        Me.TCP_GB.Controls.Add(Cellular_data_saverLabel)
        Me.TCP_GB.Controls.Add(Me.Actual_SM_Address_1)
        Me.TCP_GB.Controls.Add(Me.Actual_SM_Address_2)
        Me.TCP_GB.Controls.Add(Me.Sysman_PortComboBox)
        Me.TCP_GB.Controls.Add(Me.Actual_SM_Address_3)
        Me.TCP_GB.Controls.Add(Label13)
        Me.TCP_GB.Controls.Add(Me.Actual_SM_Address_4)
        Me.TCP_GB.Controls.Add(Me.Set_ip_btn)
        Me.TCP_GB.Controls.Add(Label11)
        Me.TCP_GB.Controls.Add(Label8)
        Me.TCP_GB.Controls.Add(Label7)
        Me.TCP_GB.Location = New System.Drawing.Point(13, 42)
        Me.TCP_GB.Name = "TCP_GB"
        Me.TCP_GB.Size = New System.Drawing.Size(410, 194)
        Me.TCP_GB.TabIndex = 3
        Me.TCP_GB.TabStop = False
        'PictureBox1
        Me.PictureBox1.Image = My.Resources.Resources.Products
        Me.PictureBox1.Location = New System.Drawing.Point(478, 283)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(277, 181)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 182
        Me.PictureBox1.TabStop = False
        'Is_remote_sysmanCheckBox
        Me.Is_remote_sysmanCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is_remote_sysmanCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "Is_remote_sysman", True))
        Me.Is_remote_sysmanCheckBox.Location = New System.Drawing.Point(555, 44)
        Me.Is_remote_sysmanCheckBox.Name = "Is_remote_sysmanCheckBox"
        Me.Is_remote_sysmanCheckBox.Size = New System.Drawing.Size(26, 24)
        Me.Is_remote_sysmanCheckBox.TabIndex = 183
        Me.Is_remote_sysmanCheckBox.UseVisualStyleBackColor = True
        'SM_IP_config
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(784, 521)
        Me.ControlBox = False
        Me.Controls.Add(Is_remote_sysmanLabel)
        Me.Controls.Add(Me.Is_remote_sysmanCheckBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Use_p2pLabel)
        Me.Controls.Add(Me.DDNS_provider_CB)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Mac_TB)
        Me.Controls.Add(Me.Actual_SM_help_btn)
        Me.Controls.Add(Me.IP_TB)
        Me.Controls.Add(Me.SM_Polling_Adress_4)
        Me.Controls.Add(Me.SM_Polling_Adress_3)
        Me.Controls.Add(Me.SM_Polling_Adress_2)
        Me.Controls.Add(Me.SM_Polling_Adress_1)
        Me.Controls.Add(Sysman_dnsLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Ping_btn)
        Me.Controls.Add(Me.IP_addr_test)
        Me.Controls.Add(Me.PC_IPTextBox)
        Me.Controls.Add(PC_IPLabel)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Me.SM_gateway_tb)
        Me.Controls.Add(Me.SM_subnet_tb)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.Sysman_mac)
        Me.Controls.Add(Label14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SM_IP_config"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "System Manager IP Address Configuration"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SysManBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.P2P_GB.ResumeLayout(False)
        Me.P2P_GB.PerformLayout()
        Me.UDP_GB.ResumeLayout(False)
        Me.UDP_GB.PerformLayout()
        Me.TCP_GB.ResumeLayout(False)
        Me.TCP_GB.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
