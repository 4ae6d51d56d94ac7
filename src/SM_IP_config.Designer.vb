<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SM_IP_config
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents SM_gateway_tb As System.Windows.Forms.MaskedTextBox

    Friend WithEvents SM_subnet_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GarnoNorSettingsDataSet As GarnoNor.GarnoNorSettingsDataSet
    Friend WithEvents SettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SettingsTableAdapter As GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter
    Friend WithEvents TableAdapterManager As GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Wifi_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Wifi_PWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Wifi_bandTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents Wifi_security_modeTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents IP_addr_test As System.Windows.Forms.TextBox
    Friend WithEvents PC_IPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ping_btn As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Sysman_DDNS_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SM_Polling_Adress_1 As System.Windows.Forms.TextBox
    Friend WithEvents SM_Polling_Adress_2 As System.Windows.Forms.TextBox
    Friend WithEvents SM_Polling_Adress_3 As System.Windows.Forms.TextBox
    Friend WithEvents SM_Polling_Adress_4 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_SM_help_btn As System.Windows.Forms.Button
    Friend WithEvents Actual_SM_Address_4 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_SM_Address_3 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_SM_Address_2 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_SM_Address_1 As System.Windows.Forms.TextBox
    Friend WithEvents Set_ip_btn As System.Windows.Forms.Button
    Friend WithEvents IP_TB As System.Windows.Forms.TextBox
    Friend WithEvents Mac_TB As System.Windows.Forms.TextBox
    Friend WithEvents Sysman_mac As System.Windows.Forms.Label
    Friend WithEvents Set_wifi_config_btn As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Sysman_PortComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DDNS_provider_CB As System.Windows.Forms.TextBox
    Friend WithEvents SysManBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysManTableAdapter As GarnoNor.GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter
    Friend WithEvents Cellular_data_saverCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Tibbo_macTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Use_DDNS_CB As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents P2P_GB As System.Windows.Forms.GroupBox
    Friend WithEvents P2P_RB As System.Windows.Forms.RadioButton
    Friend WithEvents UDP_GB As System.Windows.Forms.GroupBox
    Friend WithEvents UDP_RB As System.Windows.Forms.RadioButton
    Friend WithEvents TCP_GB As System.Windows.Forms.GroupBox
    Friend WithEvents TCP_RB As System.Windows.Forms.RadioButton
    Friend WithEvents Actual_SM_Address_1_UDP As System.Windows.Forms.TextBox
    Friend WithEvents Actual_SM_Address_2_UDP As System.Windows.Forms.TextBox
    Friend WithEvents Actual_SM_Address_3_UDP As System.Windows.Forms.TextBox
    Friend WithEvents Actual_SM_Address_4_UDP As System.Windows.Forms.TextBox
    Friend WithEvents Set_ip_btn_UDP As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Sysman_PortComboBox_UDP As System.Windows.Forms.ComboBox
    Friend WithEvents Sysman_PortComboBox_P2P As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Sysman_IPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Is_remote_sysmanCheckBox As CheckBox
End Class
