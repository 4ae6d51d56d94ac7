<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Notifications
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EmailLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim CarrierLabel As System.Windows.Forms.Label
        Dim smtp_hostLabel As System.Windows.Forms.Label
        Dim smtp_portLabel As System.Windows.Forms.Label
        Dim smtp_userLabel As System.Windows.Forms.Label
        Dim smtp_pwLabel As System.Windows.Forms.Label
        Dim site_emailLabel As System.Windows.Forms.Label
        Dim Site_NameLabel As System.Windows.Forms.Label
        Dim overstay_delay_hrsLabel As System.Windows.Forms.Label
        Me.SMS_SettingsDataSet = New GarnoNor.SMS_SettingsDataSet()
        Me.SMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMSTableAdapter = New GarnoNor.SMS_SettingsDataSetTableAdapters.SMSTableAdapter()
        Me.Recipients_GB = New System.Windows.Forms.GroupBox()
        Me.Server_GB = New System.Windows.Forms.GroupBox()
        Me.Alerts_GB = New System.Windows.Forms.GroupBox()
        Me.email1TextBox = New System.Windows.Forms.TextBox()
        Me.sms_phone1TextBox = New System.Windows.Forms.TextBox()
        Me.text_carrier1TextBox = New System.Windows.Forms.TextBox()
        Me.email2TextBox = New System.Windows.Forms.TextBox()
        Me.sms_phone2TextBox = New System.Windows.Forms.TextBox()
        Me.text_carrier2TextBox = New System.Windows.Forms.TextBox()
        Me.email3TextBox = New System.Windows.Forms.TextBox()
        Me.sms_phone3TextBox = New System.Windows.Forms.TextBox()
        Me.text_carrier3TextBox = New System.Windows.Forms.TextBox()
        Me.email4TextBox = New System.Windows.Forms.TextBox()
        Me.sms_phone4TextBox = New System.Windows.Forms.TextBox()
        Me.text_carrier4TextBox = New System.Windows.Forms.TextBox()
        Me.email5TextBox = New System.Windows.Forms.TextBox()
        Me.sms_phone5TextBox = New System.Windows.Forms.TextBox()
        Me.text_carrier5TextBox = New System.Windows.Forms.TextBox()
        Me.smtp_hostTextBox = New System.Windows.Forms.TextBox()
        Me.smtp_portTextBox = New System.Windows.Forms.TextBox()
        Me.smtp_userTextBox = New System.Windows.Forms.TextBox()
        Me.smtp_pwTextBox = New System.Windows.Forms.TextBox()
        Me.site_emailTextBox = New System.Windows.Forms.TextBox()
        Me.Site_NameTextBox = New System.Windows.Forms.TextBox()
        Me.send_a1CheckBox = New System.Windows.Forms.CheckBox()
        Me.send_a2CheckBox = New System.Windows.Forms.CheckBox()
        Me.send_tamperCheckBox = New System.Windows.Forms.CheckBox()
        Me.Online_OfflineCheckBox = New System.Windows.Forms.CheckBox()
        Me.invalid_code_lockoutCheckBox = New System.Windows.Forms.CheckBox()
        Me.tailgate_sendCheckBox = New System.Windows.Forms.CheckBox()
        Me.send_tenant_trackingCheckBox = New System.Windows.Forms.CheckBox()
        Me.send_all_eventsCheckBox = New System.Windows.Forms.CheckBox()
        Me.send_tenant_overstayCheckBox = New System.Windows.Forms.CheckBox()
        Me.overstay_delay_hrsTextBox = New System.Windows.Forms.TextBox()
        Me.Save_btn = New System.Windows.Forms.Button()
        EmailLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        CarrierLabel = New System.Windows.Forms.Label()
        smtp_hostLabel = New System.Windows.Forms.Label()
        smtp_portLabel = New System.Windows.Forms.Label()
        smtp_userLabel = New System.Windows.Forms.Label()
        smtp_pwLabel = New System.Windows.Forms.Label()
        site_emailLabel = New System.Windows.Forms.Label()
        Site_NameLabel = New System.Windows.Forms.Label()
        overstay_delay_hrsLabel = New System.Windows.Forms.Label()
        CType(Me.SMS_SettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Recipients_GB.SuspendLayout()
        Me.Server_GB.SuspendLayout()
        Me.Alerts_GB.SuspendLayout()
        Me.SuspendLayout()
        '
        'SMS_SettingsDataSet
        '
        Me.SMS_SettingsDataSet.DataSetName = "SMS_SettingsDataSet"
        Me.SMS_SettingsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SMSBindingSource
        '
        Me.SMSBindingSource.DataMember = "SMS"
        Me.SMSBindingSource.DataSource = Me.SMS_SettingsDataSet
        '
        'SMSTableAdapter
        '
        Me.SMSTableAdapter.ClearBeforeFill = True
        '
        'Recipients_GB
        '
        Me.Recipients_GB.Controls.Add(EmailLabel)
        Me.Recipients_GB.Controls.Add(PhoneLabel)
        Me.Recipients_GB.Controls.Add(CarrierLabel)
        Me.Recipients_GB.Controls.Add(Me.email1TextBox)
        Me.Recipients_GB.Controls.Add(Me.sms_phone1TextBox)
        Me.Recipients_GB.Controls.Add(Me.text_carrier1TextBox)
        Me.Recipients_GB.Controls.Add(Me.email2TextBox)
        Me.Recipients_GB.Controls.Add(Me.sms_phone2TextBox)
        Me.Recipients_GB.Controls.Add(Me.text_carrier2TextBox)
        Me.Recipients_GB.Controls.Add(Me.email3TextBox)
        Me.Recipients_GB.Controls.Add(Me.sms_phone3TextBox)
        Me.Recipients_GB.Controls.Add(Me.text_carrier3TextBox)
        Me.Recipients_GB.Controls.Add(Me.email4TextBox)
        Me.Recipients_GB.Controls.Add(Me.sms_phone4TextBox)
        Me.Recipients_GB.Controls.Add(Me.text_carrier4TextBox)
        Me.Recipients_GB.Controls.Add(Me.email5TextBox)
        Me.Recipients_GB.Controls.Add(Me.sms_phone5TextBox)
        Me.Recipients_GB.Controls.Add(Me.text_carrier5TextBox)
        Me.Recipients_GB.Location = New System.Drawing.Point(12, 12)
        Me.Recipients_GB.Name = "Recipients_GB"
        Me.Recipients_GB.Size = New System.Drawing.Size(480, 170)
        Me.Recipients_GB.TabStop = False
        Me.Recipients_GB.Text = "Recipients"
        '
        'Server_GB
        '
        Me.Server_GB.Controls.Add(smtp_hostLabel)
        Me.Server_GB.Controls.Add(Me.smtp_hostTextBox)
        Me.Server_GB.Controls.Add(smtp_portLabel)
        Me.Server_GB.Controls.Add(Me.smtp_portTextBox)
        Me.Server_GB.Controls.Add(smtp_userLabel)
        Me.Server_GB.Controls.Add(Me.smtp_userTextBox)
        Me.Server_GB.Controls.Add(smtp_pwLabel)
        Me.Server_GB.Controls.Add(Me.smtp_pwTextBox)
        Me.Server_GB.Controls.Add(site_emailLabel)
        Me.Server_GB.Controls.Add(Me.site_emailTextBox)
        Me.Server_GB.Controls.Add(Site_NameLabel)
        Me.Server_GB.Controls.Add(Me.Site_NameTextBox)
        Me.Server_GB.Location = New System.Drawing.Point(12, 188)
        Me.Server_GB.Name = "Server_GB"
        Me.Server_GB.Size = New System.Drawing.Size(290, 184)
        Me.Server_GB.TabStop = False
        Me.Server_GB.Text = "Mail Server"
        '
        'Alerts_GB
        '
        Me.Alerts_GB.Controls.Add(Me.send_a1CheckBox)
        Me.Alerts_GB.Controls.Add(Me.send_a2CheckBox)
        Me.Alerts_GB.Controls.Add(Me.send_tamperCheckBox)
        Me.Alerts_GB.Controls.Add(Me.Online_OfflineCheckBox)
        Me.Alerts_GB.Controls.Add(Me.invalid_code_lockoutCheckBox)
        Me.Alerts_GB.Controls.Add(Me.tailgate_sendCheckBox)
        Me.Alerts_GB.Controls.Add(Me.send_tenant_trackingCheckBox)
        Me.Alerts_GB.Controls.Add(Me.send_all_eventsCheckBox)
        Me.Alerts_GB.Controls.Add(Me.send_tenant_overstayCheckBox)
        Me.Alerts_GB.Controls.Add(overstay_delay_hrsLabel)
        Me.Alerts_GB.Controls.Add(Me.overstay_delay_hrsTextBox)
        Me.Alerts_GB.Location = New System.Drawing.Point(308, 188)
        Me.Alerts_GB.Name = "Alerts_GB"
        Me.Alerts_GB.Size = New System.Drawing.Size(184, 250)
        Me.Alerts_GB.TabStop = False
        Me.Alerts_GB.Text = "Send"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(10, 18)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Text = "E-mail"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(220, 18)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Text = "Text Phone"
        '
        'CarrierLabel
        '
        CarrierLabel.AutoSize = True
        CarrierLabel.Location = New System.Drawing.Point(330, 18)
        CarrierLabel.Name = "CarrierLabel"
        CarrierLabel.Text = "Carrier Gateway"
        '
        'email1TextBox
        '
        Me.email1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "email1", True))
        Me.email1TextBox.Location = New System.Drawing.Point(10, 36)
        Me.email1TextBox.Name = "email1TextBox"
        Me.email1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.email1TextBox.TabIndex = 0
        '
        'sms_phone1TextBox
        '
        Me.sms_phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "sms_phone1", True))
        Me.sms_phone1TextBox.Location = New System.Drawing.Point(220, 36)
        Me.sms_phone1TextBox.Name = "sms_phone1TextBox"
        Me.sms_phone1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.sms_phone1TextBox.TabIndex = 1
        '
        'text_carrier1TextBox
        '
        Me.text_carrier1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "text_carrier1", True))
        Me.text_carrier1TextBox.Location = New System.Drawing.Point(330, 36)
        Me.text_carrier1TextBox.Name = "text_carrier1TextBox"
        Me.text_carrier1TextBox.Size = New System.Drawing.Size(140, 20)
        Me.text_carrier1TextBox.TabIndex = 2
        '
        'email2TextBox
        '
        Me.email2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "email2", True))
        Me.email2TextBox.Location = New System.Drawing.Point(10, 62)
        Me.email2TextBox.Name = "email2TextBox"
        Me.email2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.email2TextBox.TabIndex = 3
        '
        'sms_phone2TextBox
        '
        Me.sms_phone2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "sms_phone2", True))
        Me.sms_phone2TextBox.Location = New System.Drawing.Point(220, 62)
        Me.sms_phone2TextBox.Name = "sms_phone2TextBox"
        Me.sms_phone2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.sms_phone2TextBox.TabIndex = 4
        '
        'text_carrier2TextBox
        '
        Me.text_carrier2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "text_carrier2", True))
        Me.text_carrier2TextBox.Location = New System.Drawing.Point(330, 62)
        Me.text_carrier2TextBox.Name = "text_carrier2TextBox"
        Me.text_carrier2TextBox.Size = New System.Drawing.Size(140, 20)
        Me.text_carrier2TextBox.TabIndex = 5
        '
        'email3TextBox
        '
        Me.email3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "email3", True))
        Me.email3TextBox.Location = New System.Drawing.Point(10, 88)
        Me.email3TextBox.Name = "email3TextBox"
        Me.email3TextBox.Size = New System.Drawing.Size(200, 20)
        Me.email3TextBox.TabIndex = 6
        '
        'sms_phone3TextBox
        '
        Me.sms_phone3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "sms_phone3", True))
        Me.sms_phone3TextBox.Location = New System.Drawing.Point(220, 88)
        Me.sms_phone3TextBox.Name = "sms_phone3TextBox"
        Me.sms_phone3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.sms_phone3TextBox.TabIndex = 7
        '
        'text_carrier3TextBox
        '
        Me.text_carrier3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "text_carrier3", True))
        Me.text_carrier3TextBox.Location = New System.Drawing.Point(330, 88)
        Me.text_carrier3TextBox.Name = "text_carrier3TextBox"
        Me.text_carrier3TextBox.Size = New System.Drawing.Size(140, 20)
        Me.text_carrier3TextBox.TabIndex = 8
        '
        'email4TextBox
        '
        Me.email4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "email4", True))
        Me.email4TextBox.Location = New System.Drawing.Point(10, 114)
        Me.email4TextBox.Name = "email4TextBox"
        Me.email4TextBox.Size = New System.Drawing.Size(200, 20)
        Me.email4TextBox.TabIndex = 9
        '
        'sms_phone4TextBox
        '
        Me.sms_phone4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "sms_phone4", True))
        Me.sms_phone4TextBox.Location = New System.Drawing.Point(220, 114)
        Me.sms_phone4TextBox.Name = "sms_phone4TextBox"
        Me.sms_phone4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.sms_phone4TextBox.TabIndex = 10
        '
        'text_carrier4TextBox
        '
        Me.text_carrier4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "text_carrier4", True))
        Me.text_carrier4TextBox.Location = New System.Drawing.Point(330, 114)
        Me.text_carrier4TextBox.Name = "text_carrier4TextBox"
        Me.text_carrier4TextBox.Size = New System.Drawing.Size(140, 20)
        Me.text_carrier4TextBox.TabIndex = 11
        '
        'email5TextBox
        '
        Me.email5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "email5", True))
        Me.email5TextBox.Location = New System.Drawing.Point(10, 140)
        Me.email5TextBox.Name = "email5TextBox"
        Me.email5TextBox.Size = New System.Drawing.Size(200, 20)
        Me.email5TextBox.TabIndex = 12
        '
        'sms_phone5TextBox
        '
        Me.sms_phone5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "sms_phone5", True))
        Me.sms_phone5TextBox.Location = New System.Drawing.Point(220, 140)
        Me.sms_phone5TextBox.Name = "sms_phone5TextBox"
        Me.sms_phone5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.sms_phone5TextBox.TabIndex = 13
        '
        'text_carrier5TextBox
        '
        Me.text_carrier5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "text_carrier5", True))
        Me.text_carrier5TextBox.Location = New System.Drawing.Point(330, 140)
        Me.text_carrier5TextBox.Name = "text_carrier5TextBox"
        Me.text_carrier5TextBox.Size = New System.Drawing.Size(140, 20)
        Me.text_carrier5TextBox.TabIndex = 14
        '
        'smtp_hostLabel
        '
        smtp_hostLabel.AutoSize = True
        smtp_hostLabel.Location = New System.Drawing.Point(10, 23)
        smtp_hostLabel.Name = "smtp_hostLabel"
        smtp_hostLabel.Text = "SMTP Server:"
        '
        'smtp_hostTextBox
        '
        Me.smtp_hostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "smtp_host", True))
        Me.smtp_hostTextBox.Location = New System.Drawing.Point(100, 20)
        Me.smtp_hostTextBox.Name = "smtp_hostTextBox"
        Me.smtp_hostTextBox.Size = New System.Drawing.Size(180, 20)
        Me.smtp_hostTextBox.TabIndex = 15
        '
        'smtp_portLabel
        '
        smtp_portLabel.AutoSize = True
        smtp_portLabel.Location = New System.Drawing.Point(10, 49)
        smtp_portLabel.Name = "smtp_portLabel"
        smtp_portLabel.Text = "Port:"
        '
        'smtp_portTextBox
        '
        Me.smtp_portTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "smtp_port", True))
        Me.smtp_portTextBox.Location = New System.Drawing.Point(100, 46)
        Me.smtp_portTextBox.Name = "smtp_portTextBox"
        Me.smtp_portTextBox.Size = New System.Drawing.Size(180, 20)
        Me.smtp_portTextBox.TabIndex = 16
        '
        'smtp_userLabel
        '
        smtp_userLabel.AutoSize = True
        smtp_userLabel.Location = New System.Drawing.Point(10, 75)
        smtp_userLabel.Name = "smtp_userLabel"
        smtp_userLabel.Text = "User:"
        '
        'smtp_userTextBox
        '
        Me.smtp_userTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "smtp_user", True))
        Me.smtp_userTextBox.Location = New System.Drawing.Point(100, 72)
        Me.smtp_userTextBox.Name = "smtp_userTextBox"
        Me.smtp_userTextBox.Size = New System.Drawing.Size(180, 20)
        Me.smtp_userTextBox.TabIndex = 17
        '
        'smtp_pwLabel
        '
        smtp_pwLabel.AutoSize = True
        smtp_pwLabel.Location = New System.Drawing.Point(10, 101)
        smtp_pwLabel.Name = "smtp_pwLabel"
        smtp_pwLabel.Text = "Password:"
        '
        'smtp_pwTextBox
        '
        Me.smtp_pwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "smtp_pw", True))
        Me.smtp_pwTextBox.Location = New System.Drawing.Point(100, 98)
        Me.smtp_pwTextBox.Name = "smtp_pwTextBox"
        Me.smtp_pwTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.smtp_pwTextBox.Size = New System.Drawing.Size(180, 20)
        Me.smtp_pwTextBox.TabIndex = 18
        '
        'site_emailLabel
        '
        site_emailLabel.AutoSize = True
        site_emailLabel.Location = New System.Drawing.Point(10, 127)
        site_emailLabel.Name = "site_emailLabel"
        site_emailLabel.Text = "From Address:"
        '
        'site_emailTextBox
        '
        Me.site_emailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "site_email", True))
        Me.site_emailTextBox.Location = New System.Drawing.Point(100, 124)
        Me.site_emailTextBox.Name = "site_emailTextBox"
        Me.site_emailTextBox.Size = New System.Drawing.Size(180, 20)
        Me.site_emailTextBox.TabIndex = 19
        '
        'Site_NameLabel
        '
        Site_NameLabel.AutoSize = True
        Site_NameLabel.Location = New System.Drawing.Point(10, 153)
        Site_NameLabel.Name = "Site_NameLabel"
        Site_NameLabel.Text = "Site Name:"
        '
        'Site_NameTextBox
        '
        Me.Site_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "Site_Name", True))
        Me.Site_NameTextBox.Location = New System.Drawing.Point(100, 150)
        Me.Site_NameTextBox.Name = "Site_NameTextBox"
        Me.Site_NameTextBox.Size = New System.Drawing.Size(180, 20)
        Me.Site_NameTextBox.TabIndex = 20
        '
        'send_a1CheckBox
        '
        Me.send_a1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SMSBindingSource, "send_a1", True))
        Me.send_a1CheckBox.Location = New System.Drawing.Point(10, 20)
        Me.send_a1CheckBox.Name = "send_a1CheckBox"
        Me.send_a1CheckBox.Size = New System.Drawing.Size(170, 20)
        Me.send_a1CheckBox.TabIndex = 21
        Me.send_a1CheckBox.Text = "Alarm 1"
        Me.send_a1CheckBox.UseVisualStyleBackColor = True
        '
        'send_a2CheckBox
        '
        Me.send_a2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SMSBindingSource, "send_a2", True))
        Me.send_a2CheckBox.Location = New System.Drawing.Point(10, 42)
        Me.send_a2CheckBox.Name = "send_a2CheckBox"
        Me.send_a2CheckBox.Size = New System.Drawing.Size(170, 20)
        Me.send_a2CheckBox.TabIndex = 22
        Me.send_a2CheckBox.Text = "Alarm 2"
        Me.send_a2CheckBox.UseVisualStyleBackColor = True
        '
        'send_tamperCheckBox
        '
        Me.send_tamperCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SMSBindingSource, "send_tamper", True))
        Me.send_tamperCheckBox.Location = New System.Drawing.Point(10, 64)
        Me.send_tamperCheckBox.Name = "send_tamperCheckBox"
        Me.send_tamperCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.send_tamperCheckBox.TabIndex = 23
        Me.send_tamperCheckBox.Text = "Tamper"
        Me.send_tamperCheckBox.UseVisualStyleBackColor = True
        '
        'Online_OfflineCheckBox
        '
        Me.Online_OfflineCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SMSBindingSource, "Online_Offline", True))
        Me.Online_OfflineCheckBox.Location = New System.Drawing.Point(10, 86)
        Me.Online_OfflineCheckBox.Name = "Online_OfflineCheckBox"
        Me.Online_OfflineCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.Online_OfflineCheckBox.TabIndex = 24
        Me.Online_OfflineCheckBox.Text = "On-Line / Off-Line"
        Me.Online_OfflineCheckBox.UseVisualStyleBackColor = True
        '
        'invalid_code_lockoutCheckBox
        '
        Me.invalid_code_lockoutCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SMSBindingSource, "invalid_code_lockout", True))
        Me.invalid_code_lockoutCheckBox.Location = New System.Drawing.Point(10, 108)
        Me.invalid_code_lockoutCheckBox.Name = "invalid_code_lockoutCheckBox"
        Me.invalid_code_lockoutCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.invalid_code_lockoutCheckBox.TabIndex = 25
        Me.invalid_code_lockoutCheckBox.Text = "Invalid Code Lockout"
        Me.invalid_code_lockoutCheckBox.UseVisualStyleBackColor = True
        '
        'tailgate_sendCheckBox
        '
        Me.tailgate_sendCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SMSBindingSource, "tailgate_send", True))
        Me.tailgate_sendCheckBox.Location = New System.Drawing.Point(10, 130)
        Me.tailgate_sendCheckBox.Name = "tailgate_sendCheckBox"
        Me.tailgate_sendCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.tailgate_sendCheckBox.TabIndex = 26
        Me.tailgate_sendCheckBox.Text = "Tailgate"
        Me.tailgate_sendCheckBox.UseVisualStyleBackColor = True
        '
        'send_tenant_trackingCheckBox
        '
        Me.send_tenant_trackingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SMSBindingSource, "send_tenant_tracking", True))
        Me.send_tenant_trackingCheckBox.Location = New System.Drawing.Point(10, 152)
        Me.send_tenant_trackingCheckBox.Name = "send_tenant_trackingCheckBox"
        Me.send_tenant_trackingCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.send_tenant_trackingCheckBox.TabIndex = 27
        Me.send_tenant_trackingCheckBox.Text = "Tenant Tracking"
        Me.send_tenant_trackingCheckBox.UseVisualStyleBackColor = True
        '
        'send_all_eventsCheckBox
        '
        Me.send_all_eventsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SMSBindingSource, "send_all_events", True))
        Me.send_all_eventsCheckBox.Location = New System.Drawing.Point(10, 174)
        Me.send_all_eventsCheckBox.Name = "send_all_eventsCheckBox"
        Me.send_all_eventsCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.send_all_eventsCheckBox.TabIndex = 28
        Me.send_all_eventsCheckBox.Text = "All Events"
        Me.send_all_eventsCheckBox.UseVisualStyleBackColor = True
        '
        'send_tenant_overstayCheckBox
        '
        Me.send_tenant_overstayCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SMSBindingSource, "send_tenant_overstay", True))
        Me.send_tenant_overstayCheckBox.Location = New System.Drawing.Point(10, 196)
        Me.send_tenant_overstayCheckBox.Name = "send_tenant_overstayCheckBox"
        Me.send_tenant_overstayCheckBox.Size = New System.Drawing.Size(170, 20)
        Me.send_tenant_overstayCheckBox.TabIndex = 29
        Me.send_tenant_overstayCheckBox.Text = "Tenant Overstay"
        Me.send_tenant_overstayCheckBox.UseVisualStyleBackColor = True
        '
        'overstay_delay_hrsLabel
        '
        overstay_delay_hrsLabel.AutoSize = True
        overstay_delay_hrsLabel.Location = New System.Drawing.Point(10, 221)
        overstay_delay_hrsLabel.Name = "overstay_delay_hrsLabel"
        overstay_delay_hrsLabel.Text = "Overstay Hours:"
        '
        'overstay_delay_hrsTextBox
        '
        Me.overstay_delay_hrsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSBindingSource, "overstay_delay_hrs", True))
        Me.overstay_delay_hrsTextBox.Location = New System.Drawing.Point(110, 218)
        Me.overstay_delay_hrsTextBox.Name = "overstay_delay_hrsTextBox"
        Me.overstay_delay_hrsTextBox.Size = New System.Drawing.Size(60, 20)
        Me.overstay_delay_hrsTextBox.TabIndex = 30
        '
        'Save_btn
        '
        Me.Save_btn.Location = New System.Drawing.Point(417, 446)
        Me.Save_btn.Name = "Save_btn"
        Me.Save_btn.Size = New System.Drawing.Size(75, 25)
        Me.Save_btn.TabIndex = 31
        Me.Save_btn.Text = "Save"
        Me.Save_btn.UseVisualStyleBackColor = True
        '
        'Notifications
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 481)
        Me.Controls.Add(Me.Recipients_GB)
        Me.Controls.Add(Me.Server_GB)
        Me.Controls.Add(Me.Alerts_GB)
        Me.Controls.Add(Me.Save_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Notifications"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Notifications"
        CType(Me.SMS_SettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Recipients_GB.ResumeLayout(False)
        Me.Recipients_GB.PerformLayout()
        Me.Server_GB.ResumeLayout(False)
        Me.Server_GB.PerformLayout()
        Me.Alerts_GB.ResumeLayout(False)
        Me.Alerts_GB.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SMS_SettingsDataSet As GarnoNor.SMS_SettingsDataSet
    Friend WithEvents SMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SMSTableAdapter As GarnoNor.SMS_SettingsDataSetTableAdapters.SMSTableAdapter
    Friend WithEvents Recipients_GB As System.Windows.Forms.GroupBox
    Friend WithEvents Server_GB As System.Windows.Forms.GroupBox
    Friend WithEvents Alerts_GB As System.Windows.Forms.GroupBox
    Friend WithEvents email1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sms_phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents text_carrier1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents email2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sms_phone2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents text_carrier2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents email3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sms_phone3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents text_carrier3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents email4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sms_phone4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents text_carrier4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents email5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sms_phone5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents text_carrier5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents smtp_hostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents smtp_portTextBox As System.Windows.Forms.TextBox
    Friend WithEvents smtp_userTextBox As System.Windows.Forms.TextBox
    Friend WithEvents smtp_pwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents site_emailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Site_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents send_a1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents send_a2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents send_tamperCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Online_OfflineCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents invalid_code_lockoutCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents tailgate_sendCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents send_tenant_trackingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents send_all_eventsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents send_tenant_overstayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents overstay_delay_hrsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Save_btn As System.Windows.Forms.Button
End Class
