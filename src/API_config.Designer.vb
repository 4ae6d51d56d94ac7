<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class API_config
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
        Dim API_corp_codeLabel As System.Windows.Forms.Label
        Dim API_Loc_codeLabel As System.Windows.Forms.Label
        Dim API_UsernameLabel As System.Windows.Forms.Label
        Dim API_passwordLabel As System.Windows.Forms.Label
        Dim API_Last_UpdateLabel As System.Windows.Forms.Label
        Me.GarnoNorSettingsDataSet = New GarnoNor.GarnoNorSettingsDataSet()
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SettingsTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter()
        Me.API_modeCheckBox = New System.Windows.Forms.CheckBox()
        Me.API_corp_codeTextBox = New System.Windows.Forms.TextBox()
        Me.API_Loc_codeTextBox = New System.Windows.Forms.TextBox()
        Me.API_UsernameTextBox = New System.Windows.Forms.TextBox()
        Me.API_passwordTextBox = New System.Windows.Forms.TextBox()
        Me.last_update_lbl = New System.Windows.Forms.Label()
        Me.api_update = New System.Windows.Forms.Button()
        Me.Save_btn = New System.Windows.Forms.Button()
        API_corp_codeLabel = New System.Windows.Forms.Label()
        API_Loc_codeLabel = New System.Windows.Forms.Label()
        API_UsernameLabel = New System.Windows.Forms.Label()
        API_passwordLabel = New System.Windows.Forms.Label()
        API_Last_UpdateLabel = New System.Windows.Forms.Label()
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'API_corp_codeLabel
        '
        API_corp_codeLabel.AutoSize = True
        API_corp_codeLabel.Location = New System.Drawing.Point(20, 53)
        API_corp_codeLabel.Name = "API_corp_codeLabel"
        API_corp_codeLabel.Size = New System.Drawing.Size(100, 17)
        API_corp_codeLabel.TabIndex = 11
        API_corp_codeLabel.Text = "Corp Code:"
        '
        'API_Loc_codeLabel
        '
        API_Loc_codeLabel.AutoSize = True
        API_Loc_codeLabel.Location = New System.Drawing.Point(20, 85)
        API_Loc_codeLabel.Name = "API_Loc_codeLabel"
        API_Loc_codeLabel.Size = New System.Drawing.Size(100, 17)
        API_Loc_codeLabel.TabIndex = 12
        API_Loc_codeLabel.Text = "Location Code:"
        '
        'API_UsernameLabel
        '
        API_UsernameLabel.AutoSize = True
        API_UsernameLabel.Location = New System.Drawing.Point(20, 117)
        API_UsernameLabel.Name = "API_UsernameLabel"
        API_UsernameLabel.Size = New System.Drawing.Size(100, 17)
        API_UsernameLabel.TabIndex = 13
        API_UsernameLabel.Text = "User Name:"
        '
        'API_passwordLabel
        '
        API_passwordLabel.AutoSize = True
        API_passwordLabel.Location = New System.Drawing.Point(20, 149)
        API_passwordLabel.Name = "API_passwordLabel"
        API_passwordLabel.Size = New System.Drawing.Size(100, 17)
        API_passwordLabel.TabIndex = 14
        API_passwordLabel.Text = "Password:"
        '
        'API_Last_UpdateLabel
        '
        API_Last_UpdateLabel.AutoSize = True
        API_Last_UpdateLabel.Location = New System.Drawing.Point(20, 181)
        API_Last_UpdateLabel.Name = "API_Last_UpdateLabel"
        API_Last_UpdateLabel.Size = New System.Drawing.Size(88, 17)
        API_Last_UpdateLabel.TabIndex = 15
        API_Last_UpdateLabel.Text = "Last Update:"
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
        'API_modeCheckBox
        '
        Me.API_modeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SettingsBindingSource, "API_mode", True))
        Me.API_modeCheckBox.Location = New System.Drawing.Point(20, 14)
        Me.API_modeCheckBox.Name = "API_modeCheckBox"
        Me.API_modeCheckBox.Size = New System.Drawing.Size(250, 24)
        Me.API_modeCheckBox.TabIndex = 0
        Me.API_modeCheckBox.Text = "SiteLink API Mode"
        Me.API_modeCheckBox.UseVisualStyleBackColor = True
        '
        'API_corp_codeTextBox
        '
        Me.API_corp_codeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "API_corp_code", True))
        Me.API_corp_codeTextBox.Location = New System.Drawing.Point(130, 50)
        Me.API_corp_codeTextBox.Name = "API_corp_codeTextBox"
        Me.API_corp_codeTextBox.Size = New System.Drawing.Size(180, 22)
        Me.API_corp_codeTextBox.TabIndex = 1
        '
        'API_Loc_codeTextBox
        '
        Me.API_Loc_codeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "API_Loc_code", True))
        Me.API_Loc_codeTextBox.Location = New System.Drawing.Point(130, 82)
        Me.API_Loc_codeTextBox.Name = "API_Loc_codeTextBox"
        Me.API_Loc_codeTextBox.Size = New System.Drawing.Size(180, 22)
        Me.API_Loc_codeTextBox.TabIndex = 2
        '
        'API_UsernameTextBox
        '
        Me.API_UsernameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "API_Username", True))
        Me.API_UsernameTextBox.Location = New System.Drawing.Point(130, 114)
        Me.API_UsernameTextBox.Name = "API_UsernameTextBox"
        Me.API_UsernameTextBox.Size = New System.Drawing.Size(180, 22)
        Me.API_UsernameTextBox.TabIndex = 3
        '
        'API_passwordTextBox
        '
        Me.API_passwordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "API_password", True))
        Me.API_passwordTextBox.Location = New System.Drawing.Point(130, 146)
        Me.API_passwordTextBox.Name = "API_passwordTextBox"
        Me.API_passwordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.API_passwordTextBox.Size = New System.Drawing.Size(180, 22)
        Me.API_passwordTextBox.TabIndex = 4
        '
        'last_update_lbl
        '
        Me.last_update_lbl.Location = New System.Drawing.Point(127, 181)
        Me.last_update_lbl.Name = "last_update_lbl"
        Me.last_update_lbl.Size = New System.Drawing.Size(183, 17)
        Me.last_update_lbl.TabIndex = 16
        '
        'api_update
        '
        Me.api_update.Location = New System.Drawing.Point(20, 218)
        Me.api_update.Name = "api_update"
        Me.api_update.Size = New System.Drawing.Size(130, 28)
        Me.api_update.TabIndex = 5
        Me.api_update.Text = "Update Now"
        Me.api_update.UseVisualStyleBackColor = True
        '
        'Save_btn
        '
        Me.Save_btn.Location = New System.Drawing.Point(180, 218)
        Me.Save_btn.Name = "Save_btn"
        Me.Save_btn.Size = New System.Drawing.Size(130, 28)
        Me.Save_btn.TabIndex = 6
        Me.Save_btn.Text = "Save"
        Me.Save_btn.UseVisualStyleBackColor = True
        '
        'API_config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 263)
        Me.Controls.Add(Me.API_modeCheckBox)
        Me.Controls.Add(API_corp_codeLabel)
        Me.Controls.Add(Me.API_corp_codeTextBox)
        Me.Controls.Add(API_Loc_codeLabel)
        Me.Controls.Add(Me.API_Loc_codeTextBox)
        Me.Controls.Add(API_UsernameLabel)
        Me.Controls.Add(Me.API_UsernameTextBox)
        Me.Controls.Add(API_passwordLabel)
        Me.Controls.Add(Me.API_passwordTextBox)
        Me.Controls.Add(API_Last_UpdateLabel)
        Me.Controls.Add(Me.last_update_lbl)
        Me.Controls.Add(Me.api_update)
        Me.Controls.Add(Me.Save_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "API_config"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SiteLink API"
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GarnoNorSettingsDataSet As GarnoNor.GarnoNorSettingsDataSet
    Friend WithEvents SettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SettingsTableAdapter As GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter
    Friend WithEvents API_modeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents API_corp_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents API_Loc_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents API_UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents API_passwordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents last_update_lbl As System.Windows.Forms.Label
    Friend WithEvents api_update As System.Windows.Forms.Button
    Friend WithEvents Save_btn As System.Windows.Forms.Button
End Class
