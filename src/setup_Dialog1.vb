' Declares the setup dialog as a Windows form whose controls, typed dataset and table adapters are
' held in WithEvents fields, all created by the constructor's call to InitializeComponent.
' Alongside the controls, it keeps a public flag and a constant SQL query that reads customer
' records through a named data source. The query exists both whole and as ten ordered fragments
' whose concatenation gives the same text. Dispose releases the designer's component container
' before handing off to the base form.
Imports MySql.Data.MySqlClient
Imports System.Math
Imports EASendMail

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class setup_Dialog1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The typed dataset and its table adapters cover the changes and codes tables, and a manager
    ''' adapter is kept alongside them; WithEvents lets event handlers bind to these fields through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents KeypadDataSet As GarnoNor.keypadDataSet
    Friend WithEvents ChangesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChangesTableAdapter As GarnoNor.keypadDataSetTableAdapters.changesTableAdapter
    Friend WithEvents TableAdapterManager1 As GarnoNor.keypadDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CodesTableAdapter As GarnoNor.keypadDataSetTableAdapters.codesTableAdapter
    Friend WithEvents CodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents kp_baud As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OS_UF_CB As System.Windows.Forms.CheckBox
    Friend WithEvents Site_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sysman_port As System.Windows.Forms.ComboBox
    Friend WithEvents sysman_com_type_CB As System.Windows.Forms.ComboBox
    Friend WithEvents API_BTN As System.Windows.Forms.Button
    Friend WithEvents Auctionbtn As System.Windows.Forms.Button
    Friend WithEvents Dont_delete_unitsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Windows_time_auto_updateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Update_Address_btn As System.Windows.Forms.Button
    Friend WithEvents sysman_tools As System.Windows.Forms.GroupBox
    Friend WithEvents IP_config_btn As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sysman_config As System.Windows.Forms.Button
    Friend WithEvents reboot_bln As System.Windows.Forms.Button
    Friend WithEvents update_btn As System.Windows.Forms.Button
    Friend WithEvents RF_KP_btn As System.Windows.Forms.Button
    Friend WithEvents UDP_Broadcast_reboot As System.Windows.Forms.Button
    Friend WithEvents UDP_Direct_reboot As System.Windows.Forms.Button
    Friend WithEvents SM_Reboot_box As System.Windows.Forms.GroupBox
    Friend WithEvents Notification_btn As System.Windows.Forms.Button
    Friend WithEvents sys_edit_btn As System.Windows.Forms.Button
    Friend WithEvents TB_Device_Explorer_btn As System.Windows.Forms.Button

    Friend WithEvents Codiceii_cb As System.Windows.Forms.CheckBox
    Friend WithEvents MGR_suffix As System.Windows.Forms.TextBox
    Friend WithEvents Management_GB As System.Windows.Forms.GroupBox
    Friend WithEvents Codice_enable_all_CB As System.Windows.Forms.CheckBox
    Friend WithEvents Ping_siteTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Starts False on every new instance of the dialog; being Public, it can be set or read by
    ''' code outside the form.
    ''' </summary>
    Public config_DL_needed As Boolean = False


    ''' <summary>
    ''' Connection String
    ''' </summary>
    Const sConnectString As String = "Dsn=QuickBooks Data;OLE DB Services=-2"
    ''' <summary>
    ''' Concatenating query1 through query10 in order reproduces query character for character,
    ''' including the trailing spaces that separate the FROM, WHERE and AND clauses.
    ''' </summary>
    Const query1 As String = "SELECT Customer.TimeModified, Customer.EditSequence, Customer.Name, Customer.IsActive,"
    Const query2 As String = "Customer.CustomerTypeRefFullName, Customer.JobDesc, Customer.SalesRepRefFullName, Customer.Balance,"

    Const query3 As String = "Customer.TotalBalance, Customer.AccountNumber, Customer.CreditLimit, Customer.JobStatus,"
    Const query4 As String = "Customer.JobStartDate, Customer.JobEndDate, Customer.JobTypeRefFullName, Customer.CustomFieldGraceDays,"
    Const query5 As String = "Customer.CustomFieldMonthlyDueDay, Customer.CustomFieldUNIT FROM Customer Customer "
    Const query6 As String = "WHERE (Customer.IsActive Is Not Null) AND (Customer.CustomerTypeRefFullName Is Not Null) AND "
    Const query7 As String = "(Customer.CustomFieldGraceDays Is Not Null) AND (Customer.CustomFieldMonthlyDueDay Is Not Null) AND "
    Const query8 As String = "(Customer.JobTypeRefFullName Is Not Null) AND (Customer.CustomFieldUNIT Is Not Null) AND "
    Const query9 As String = "(Customer.TotalBalance Is Not Null) AND (Customer.JobStatus <> 'Pending') AND "
    Const query10 As String = "(Customer.JobDesc Is Not Null) ORDER BY Customer.EditSequence DESC"

    ''' <summary>
    ''' Only rows whose eight fields tested with Is Not Null all have values are returned. Because
    ''' JobStatus &lt;&gt; 'Pending' evaluates to unknown for a null JobStatus under SQL
    ''' three-valued logic, a customer with no job status is dropped just like one marked Pending.
    ''' Rows come back sorted by EditSequence in descending order.
    ''' </summary>
    Const query As String = "SELECT Customer.TimeModified, Customer.EditSequence, Customer.Name, Customer.IsActive," & _
                            "Customer.CustomerTypeRefFullName, Customer.JobDesc, Customer.SalesRepRefFullName, Customer.Balance," & _
                            "Customer.TotalBalance, Customer.AccountNumber, Customer.CreditLimit, Customer.JobStatus," & _
                            "Customer.JobStartDate, Customer.JobEndDate, Customer.JobTypeRefFullName, Customer.CustomFieldGraceDays," & _
                            "Customer.CustomFieldMonthlyDueDay, Customer.CustomFieldUNIT FROM Customer Customer " & _
                            "WHERE (Customer.IsActive Is Not Null) AND (Customer.CustomerTypeRefFullName Is Not Null) AND " & _
                            "(Customer.CustomFieldGraceDays Is Not Null) AND (Customer.CustomFieldMonthlyDueDay Is Not Null) AND " & _
                            "(Customer.JobTypeRefFullName Is Not Null) AND (Customer.CustomFieldUNIT Is Not Null) AND " & _
                            "(Customer.TotalBalance Is Not Null) AND (Customer.JobStatus <> 'Pending') AND " & _
                            "(Customer.JobDesc Is Not Null) ORDER BY Customer.EditSequence DESC"

    ''' <summary>
    ''' InitializeComponent creates the controls and data components declared above; until it runs,
    ''' those fields are Nothing, so it must come before any code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs even if disposing the
        ' container throws.
        Try
            ' When disposing is False, the call comes from finalization, so the managed container
            ' is left alone; the Nothing check covers a form whose designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
