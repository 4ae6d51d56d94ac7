' Holds the state of the program's main window: designer-created controls and typed-dataset
' binding sources and table adapters for several databases, plus an ODBC connection and a fixed
' customer query, MySQL command objects and a MySQL connection-string template. A large set of
' flags, counters and saved text values, many of them Public or Shared, is also kept here. Other
' forms and threads can read and change these values, so they act as the form's shared state. The
' UDP client, its receiving thread and a no-argument event tie network input to the form.
Imports System.Data.Odbc
Imports System.Web.Services
Imports System.IO
Imports System.Threading
Imports MySql.Data.MySqlClient
Imports EASendMail
Imports System.Array
Imports System.Net.Sockets
Imports Microsoft.Reporting.WinForms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control and component below is declared WithEvents, so methods with a Handles clause
    ''' attach to whatever instance the field holds. Assigning a new instance to one of these fields
    ''' moves those handlers to the new object and detaches them from the old one.
    ''' </summary>
    Friend WithEvents unit_TB As System.Windows.Forms.TextBox
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Random_btn As System.Windows.Forms.Button
    Friend WithEvents Undo_Btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A BindingNavigator drives the Position of the BindingSource it is given. Its count label
    ''' shows that source's item count and updates as rows are added or filtered.
    ''' </summary>
    Friend WithEvents Codes_BN2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_expire As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Count_TB As System.Windows.Forms.TextBox
    Friend WithEvents Maxcnt_TB As System.Windows.Forms.TextBox
    Friend WithEvents TB_Start As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents L_start As System.Windows.Forms.Label
    Friend WithEvents setupBtn As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed table adapters fill and update their DataSet tables. A TableAdapterManager can send
    ''' changes for several tables of one DataSet in one ordered update, so inserts and deletes
    ''' respect table relations.
    ''' </summary>
    Friend WithEvents SettingsTableAdapter As GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter
    Friend WithEvents settingsTableAdapterManager As GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Codes_TableAdapterManager As GarnoNor.keypadDataSetTableAdapters.TableAdapterManager
    Friend WithEvents AZ_Box As System.Windows.Forms.ComboBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents KP_BoardsDataSet As GarnoNor.KP_BoardsDataSet
    ''' <summary>
    ''' A BindingSource sits between bound controls and a data table. Its Position and Current
    ''' decide which row the bound controls show and edit, and EndEdit must be called before an
    ''' update so pending control edits reach the row.
    ''' </summary>
    Friend WithEvents BoardsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Boards_TableAdapterManager As GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KPZonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KPZonesTableAdapter As GarnoNor.KP_BoardsDataSetTableAdapters.KPZonesTableAdapter
    Friend WithEvents Relay_Times_DS As GarnoNor.Relay_Times_DS
    Friend WithEvents Relay_Times_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Relay_Times_TableTableAdapter As GarnoNor.Relay_Times_DSTableAdapters.Relay_Times_TableTableAdapter
    Friend WithEvents TableAdapterManager1 As GarnoNor.TZ_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ChangesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChangesTableAdapter As GarnoNor.keypadDataSetTableAdapters.changesTableAdapter
    Friend WithEvents Controls_BTN As System.Windows.Forms.Button
    Friend WithEvents Reports_btn As System.Windows.Forms.Button
    Friend WithEvents kpzone_TableAdapterManager As GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents logon_btn As System.Windows.Forms.Button
    Friend WithEvents search_btn As System.Windows.Forms.Button
    Friend WithEvents CB_status_search As System.Windows.Forms.ComboBox
    Friend WithEvents Run_Search_btn As System.Windows.Forms.Button
    Friend WithEvents TZ_box_search As System.Windows.Forms.ComboBox
    Friend WithEvents AZ_Box_search As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tb_name_search As System.Windows.Forms.TextBox
    Friend WithEvents unit_tb_search As System.Windows.Forms.TextBox
    Friend WithEvents TB_code_search As System.Windows.Forms.TextBox
    Friend WithEvents search_cnt_label As System.Windows.Forms.Label
    Friend WithEvents Event_Run_Search_btn As System.Windows.Forms.Button
    Friend WithEvents event_search_btn As System.Windows.Forms.Button
    Friend WithEvents tr_start As System.Windows.Forms.DateTimePicker
    Friend WithEvents tr_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents tr_unit As System.Windows.Forms.TextBox
    Friend WithEvents tr_name As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tr_code As System.Windows.Forms.TextBox
    Friend WithEvents tr_loc1 As System.Windows.Forms.ListBox
    Friend WithEvents tr_loc2 As System.Windows.Forms.ListBox
    Friend WithEvents tr_message As System.Windows.Forms.ListBox
    Friend WithEvents tr_search_cnt_label As System.Windows.Forms.Label
    Friend WithEvents selected_cnt As System.Windows.Forms.Label
    Friend WithEvents end_search As System.Windows.Forms.DateTimePicker
    Friend WithEvents start_search As System.Windows.Forms.DateTimePicker
    Friend WithEvents tz_check As System.Windows.Forms.CheckBox
    Friend WithEvents az_check As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holds the tables read through Report_Codes_TA and Report_Log_TA. The DataRow arrays declared
    ''' further down are separate from this DataSet and must be filled on their own.
    ''' </summary>
    Friend WithEvents ReportDataSet As GarnoNor.ReportDataSet
    Friend WithEvents Report_Codes_BS As System.Windows.Forms.BindingSource
    Friend WithEvents Report_Codes_TA As GarnoNor.ReportDataSetTableAdapters.codesTableAdapter
    Friend WithEvents Report_TAM As GarnoNor.ReportDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Report_Log_TA As GarnoNor.ReportDataSetTableAdapters.logTableAdapter
    Friend WithEvents make_codes_report_btn As System.Windows.Forms.Button
    Friend WithEvents make_log_report_btn As System.Windows.Forms.Button
    Friend WithEvents CB_Vip As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Vip_search As System.Windows.Forms.CheckBox
    Friend WithEvents counts_btn As System.Windows.Forms.Button
    Friend WithEvents CountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountsTableAdapter As GarnoNor.KP_BoardsDataSetTableAdapters.countsTableAdapter
    Friend WithEvents Counts_historyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Counts_historyTableAdapter As GarnoNor.ReportDataSetTableAdapters.counts_historyTableAdapter
    Friend WithEvents SysManTableAdapter As GarnoNor.GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread and only while Enabled is True. A Tick
    ''' handler can therefore touch controls directly, but a slow handler freezes the window.
    ''' </summary>
    Friend WithEvents Comm_start_timer As System.Windows.Forms.Timer
    Friend WithEvents ImportBtn As System.Windows.Forms.Button
    ''' <summary>
    ''' The preview dialog renders this PrintDocument by raising its PrintPage event. Each page is
    ''' drawn in that handler, and HasMorePages controls whether another page follows.
    ''' </summary>
    Friend WithEvents Print_time_doc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintP_time As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents On_Site_btn As System.Windows.Forms.Button
    Friend WithEvents accounts_btn As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents tempTZ_btn As System.Windows.Forms.Button
    Friend WithEvents TempTZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TempTZTableAdapter As GarnoNor.keypadDataSetTableAdapters.TempTZTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents tr_loc3 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Like Comm_start_timer, this timer ticks on the UI thread. Any database work done in its Tick
    ''' handler runs there and blocks input until it returns.
    ''' </summary>
    Friend WithEvents sqlQueryTimer As System.Windows.Forms.Timer
    Friend WithEvents Sysman_responceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents quickbooks_btn As System.Windows.Forms.Button

    Friend WithEvents account_cb As System.Windows.Forms.ComboBox
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Stays Nothing until code assigns a connection. It must be opened before any OdbcCommand on
    ''' it runs, and closed or disposed afterwards so the driver connection is released.
    ''' </summary>
    Private _cn As OdbcConnection
    ''' <summary>
    ''' Connects through a system ODBC data source looked up by the DSN name, so that DSN must exist
    ''' on the machine running the program.
    ''' </summary>
    Const sConnectString As String = "Dsn=QuickBooks Data;OLE DB Services=-2"
    ''' <summary>
    ''' Joining query1 through query9 in order gives exactly the text of query. Adding query10 also
    ''' sorts the rows by EditSequence. Each piece ends with a comma or space, so they join without
    ''' edits.
    ''' </summary>
    Const query1 As String = "SELECT Customer.TimeModified, Customer.EditSequence, Customer.Name, Customer.IsActive,"
    Const query2 As String = "Customer.CustomerTypeRefFullName, Customer.JobDesc, Customer.SalesRepRefFullName, Customer.Balance,"
    Const query3 As String = "Customer.TotalBalance, Customer.AccountNumber, Customer.CreditLimit, Customer.JobStatus,"
    Const query4 As String = "Customer.JobStartDate, Customer.JobEndDate, Customer.JobTypeRefFullName, Customer.CustomFieldGraceDays,"
    Const query5 As String = "Customer.CustomFieldMonthlyDueDay, Customer.CustomFieldUNIT FROM Customer Customer "
    Const query6 As String = "WHERE (Customer.IsActive Is Not Null) AND (Customer.CustomerTypeRefFullName Is Not Null) AND "
    Const query7 As String = "(Customer.CustomFieldGraceDays Is Not Null) AND (Customer.CustomFieldMonthlyDueDay Is Not Null) AND "
    Const query8 As String = "(Customer.JobTypeRefFullName Is Not Null) AND (Customer.CustomFieldUNIT Is Not Null) AND "
    Const query9 As String = "(Customer.TotalBalance Is Not Null) AND (Customer.JobDesc Is Not Null) "
    Const query10 As String = "ORDER BY Customer.EditSequence"
    ''' <summary>
    ''' Returns only customers for whom all eight columns listed in the WHERE clause are non-null,
    ''' so a customer missing, for example, the unit custom field is left out. With no ORDER BY, the
    ''' row order is whatever the driver returns. The table is aliased to its own name.
    ''' </summary>
    Const query As String = "SELECT Customer.TimeModified, Customer.EditSequence, Customer.Name, Customer.IsActive,Customer.CustomerTypeRefFullName, Customer.JobDesc, Customer.SalesRepRefFullName, Customer.Balance,Customer.TotalBalance, Customer.AccountNumber, Customer.CreditLimit, Customer.JobStatus,Customer.JobStartDate, Customer.JobEndDate, Customer.JobTypeRefFullName, Customer.CustomFieldGraceDays,Customer.CustomFieldMonthlyDueDay, Customer.CustomFieldUNIT FROM Customer Customer WHERE (Customer.IsActive Is Not Null) AND (Customer.CustomerTypeRefFullName Is Not Null) AND (Customer.CustomFieldGraceDays Is Not Null) AND (Customer.CustomFieldMonthlyDueDay Is Not Null) AND (Customer.JobTypeRefFullName Is Not Null) AND (Customer.CustomFieldUNIT Is Not Null) AND (Customer.TotalBalance Is Not Null) AND (Customer.JobDesc Is Not Null) "
    ''' <summary>
    ''' These two commands are kept per form and reused. With MySQL Connector, a command cannot run
    ''' on a connection while another DataReader on that connection is still open.
    ''' </summary>
    Dim sqlCmd As MySqlCommand
    Dim sqlCmd2 As MySqlCommand
    ''' <summary>
    ''' A Boolean field starts False, and an Integer field starts at 0, until code sets it.
    ''' </summary>
    Dim delete_flg As Boolean
    ''' <summary>
    ''' Shared fields have one value for the whole program, read as Form1.sitelink without an
    ''' instance, and are not reset when a new Form1 is created.
    ''' </summary>
    Public Shared sitelink As Integer
    Public Shared mangment_interface_company As String
    Dim listitem As ListViewItem
    ''' <summary>
    ''' Public instance fields can be read and written by any code holding this form, and no event
    ''' or check runs when they change.
    ''' </summary>
    Public STAT_lab2 As String
    Public STAT_lab3 As String
    Public rowi_g As Integer
    Public num_of_records_g As Integer
    Public recordpos_g As Integer
    Public reportnum As Integer
    ''' <summary>
    ''' These Integer counters start at 0 and are kept per form instance.
    ''' </summary>
    Dim DBchange_add As Integer
    Dim DBchange_change As Integer
    Dim DBchange_delete As Integer
    Public sysman_poll_timeout As Boolean
    ''' <summary>
    ''' These saved-text fields start as Nothing. VB's = operator treats Nothing as equal to an
    ''' empty string, but calling a String method on them throws NullReferenceException.
    ''' </summary>
    Dim unit_TB_Text As String
    Dim TB_code_Text As String
    Dim TB_name_Text As String
    Dim CB_status_Text As String
    Dim ComboBox7_Text As String
    Dim AccessZoneComboBox_Text As String
    Dim TB_expire_Text As String
    Dim TB_Start_Text As String
    ''' <summary>
    ''' The prv_ values are plain strings and change only when code assigns them.
    ''' </summary>
    Dim prv_unit As String
    Dim prv_code As String
    Dim prv_Name As String
    ''' <summary>
    ''' These Byte fields hold 0 to 255. With VB's default overflow checking, adding 1 to 255 raises
    ''' OverflowException instead of wrapping to 0.
    ''' </summary>
    Dim time_sent As Byte
    Public message_comming As Byte
    Public DL_ALL As Byte
    Dim resend_data_ln As Byte
    Public tx_resend_count As Byte
    Public rx_resend_count As Byte
    ''' <summary>
    ''' Shared like sitelink, so every form and module sees the same path once it is set.
    ''' </summary>
    Public Shared mypath As String
    Dim serch_mode As Byte
    Dim event_search_mode As Byte
    ''' <summary>
    ''' These arrays are Nothing until assigned, so their Length or an index must not be read before
    ''' that. An empty result is a zero-length array, not Nothing.
    ''' </summary>
    Dim report_code_row() As DataRow
    Dim report_log_row() As DataRow
    Public mang_timer_runnung As Byte
    Dim newrec As Byte
    Public config_copy As Byte
    Public time_updte As Byte
    Public debug_me As Boolean
    Public beep_with_access As Boolean
    Dim CommandLine As String
    Public name_save As String
    Public code_save As String
    ''' <summary>
    ''' Unsigned 32-bit, ranging from 0 to 4,294,967,295. Subtracting below 0 raises
    ''' OverflowException under default checking.
    ''' </summary>
    Public myxc As UInt32
    Public downloading_Timer_ctr As Byte
    Public paymentdue_flag As Boolean
    Public report_mode_status As Byte
    ''' <summary>
    ''' A separate Thread must not touch this form's controls directly. Windows Forms requires such
    ''' calls to go through Invoke or BeginInvoke on the form. The UdpClient should be closed when
    ''' the form ends, because a blocking Receive only returns once data arrives or the socket is
    ''' closed.
    ''' </summary>
    Public myClient As UdpClient
    Public receivingThread As Thread
    ''' <summary>
    ''' The event carries no arguments, so handlers must read any received data from the form's
    ''' fields. Handlers run on whatever thread calls RaiseEvent.
    ''' </summary>
    Public Event udp_message_received()
    ''' <summary>
    ''' A String.Format template: {0} is the server, {1} the user, {2} the password and {3} the
    ''' database. For example, formatting with a host, a user, a password and a schema fills those
    ''' slots in order. SSL is required, pooling keeps up to 100 connections, and opening fails
    ''' after 30 seconds.
    ''' </summary>
    Const MySqlConnectionStringTemplate As String = "server={0};User ID={1};password={2};database={3};SslMode=Required;Pooling=True;Max Pool Size=100;Min Pool Size=0;Connection Timeout=30;"
End Class
