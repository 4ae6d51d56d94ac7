Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Site_NameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.AccessZoneLabel = New System.Windows.Forms.Label()
        Me.TB_code = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Codes_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.KeypadDataSet = New GarnoNor.keypadDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TB_name = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CB_status = New System.Windows.Forms.ComboBox()
        Me.L_expo = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.tzbtn = New System.Windows.Forms.Button()
        Me.usb_update_btn = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TZ_box = New System.Windows.Forms.ComboBox()
        Me.TZDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TZ_DataSet = New GarnoNor.TZ_DataSet()
        Me.wait = New System.Windows.Forms.Label()
        Me.temp_LB = New System.Windows.Forms.ListBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Codes_BN = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Undo_Btn = New System.Windows.Forms.ToolStripButton()
        Me.MultiEdit = New System.Windows.Forms.ToolStripButton()
        Me.unit_TB = New System.Windows.Forms.TextBox()
        Me.Random_btn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.On_Site_btn = New System.Windows.Forms.Button()
        Me.ImportBtn = New System.Windows.Forms.Button()
        Me.support_btn = New System.Windows.Forms.Button()
        Me.counts_btn = New System.Windows.Forms.Button()
        Me.logon_btn = New System.Windows.Forms.Button()
        Me.Reports_btn = New System.Windows.Forms.Button()
        Me.Controls_BTN = New System.Windows.Forms.Button()
        Me.setupBtn = New System.Windows.Forms.Button()
        Me.accounts_btn = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.account_cb = New System.Windows.Forms.ComboBox()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TB_Start = New System.Windows.Forms.TextBox()
        Me.TB_expire = New System.Windows.Forms.TextBox()
        Me.AZ_Box = New System.Windows.Forms.ComboBox()
        Me.KPZonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KP_BoardsDataSet = New GarnoNor.KP_BoardsDataSet()
        Me.AZ_Box_search = New System.Windows.Forms.ComboBox()
        Me.TZ_box_search = New System.Windows.Forms.ComboBox()
        Me.tb_name_search = New System.Windows.Forms.TextBox()
        Me.TB_code_search = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.account_cb_search = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.acct_ck = New System.Windows.Forms.CheckBox()
        Me.tz_check = New System.Windows.Forms.CheckBox()
        Me.az_check = New System.Windows.Forms.CheckBox()
        Me.L_start = New System.Windows.Forms.Label()
        Me.unit_tb_search = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.start_search = New System.Windows.Forms.DateTimePicker()
        Me.end_search = New System.Windows.Forms.DateTimePicker()
        Me.CB_status_search = New System.Windows.Forms.ComboBox()
        Me.CB_Vip_search = New System.Windows.Forms.CheckBox()
        Me.CB_Vip = New System.Windows.Forms.CheckBox()
        Me.Custom_msg_serch = New System.Windows.Forms.CheckBox()
        Me.Custom_msg_chkbox = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tempTZ_btn = New System.Windows.Forms.Button()
        Me.Maxcnt_TB = New System.Windows.Forms.TextBox()
        Me.Count_TB = New System.Windows.Forms.TextBox()
        Me.Codes_BN2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.hour_timer = New System.Windows.Forms.Timer(Me.components)
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.StatusLabel3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.poll_timeout_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.logDG = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BOARD_NUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KPLog_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.log_DataSet = New GarnoNor.kplogdbDataSet()
        Me.search_btn = New System.Windows.Forms.Button()
        Me.Run_Search_btn = New System.Windows.Forms.Button()
        Me.search_cnt_label = New System.Windows.Forms.Label()
        Me.Event_Run_Search_btn = New System.Windows.Forms.Button()
        Me.event_search_btn = New System.Windows.Forms.Button()
        Me.tr_start = New System.Windows.Forms.DateTimePicker()
        Me.tr_end = New System.Windows.Forms.DateTimePicker()
        Me.tr_unit = New System.Windows.Forms.TextBox()
        Me.tr_name = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tr_code = New System.Windows.Forms.TextBox()
        Me.tr_loc1 = New System.Windows.Forms.ListBox()
        Me.BoardsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tr_loc2 = New System.Windows.Forms.ListBox()
        Me.tr_message = New System.Windows.Forms.ListBox()
        Me.tr_search_cnt_label = New System.Windows.Forms.Label()
        Me.selected_cnt = New System.Windows.Forms.Label()
        Me.make_codes_report_btn = New System.Windows.Forms.Button()
        Me.make_log_report_btn = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.minut_timer = New System.Windows.Forms.Timer(Me.components)
        Me.Comm_start_timer = New System.Windows.Forms.Timer(Me.components)
        Me.Print_time_doc = New System.Drawing.Printing.PrintDocument()
        Me.PrintP_time = New System.Windows.Forms.PrintPreviewDialog()
        Me.FileWatcher = New System.IO.FileSystemWatcher()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Codice_enabled_CB = New System.Windows.Forms.CheckBox()
        Me.Codice_E_Search = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.tr_loc3 = New System.Windows.Forms.ListBox()
        Me.sqlQueryTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Sysman_responceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QuickBooksTimer = New System.Windows.Forms.Timer(Me.components)
        Me.quickbooks_btn = New System.Windows.Forms.Button()
        Me.codesDG = New System.Windows.Forms.DataGridView()
        Me.Unit_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Code_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccessZone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Start = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIP = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Codice_enabled = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Account = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.custom_msg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.track = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Uses_lable = New System.Windows.Forms.Label()
        Me.AccountcodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStripNotifyIcon = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentSiteNameComboBox = New System.Windows.Forms.ComboBox()
        Me.CurrentSiteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SitesDataSet = New GarnoNor.SitesDataSet()
        Me.SitesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.API_timer = New System.Windows.Forms.Timer(Me.components)
        Me.ME_Lable = New System.Windows.Forms.Label()
        Me.Edit_Mode = New System.Windows.Forms.Label()
        Me.AC_stat = New System.Windows.Forms.Label()
        Me.Gate_stat = New System.Windows.Forms.Label()
        Me.Board_stat = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TrackCB = New System.Windows.Forms.CheckBox()
        Me.trackcb_search = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.rpt_time_btn = New System.Windows.Forms.Button()
        Me.rpt_count_btn = New System.Windows.Forms.Button()
        Me.Rpt_count_text = New System.Windows.Forms.TextBox()
        Me.Test_Code = New System.Windows.Forms.Button()
        Me.test_code_grp = New System.Windows.Forms.GroupBox()
        Me.open_btn = New System.Windows.Forms.Button()
        Me.kp_sim_btn = New System.Windows.Forms.Button()
        Me.test_coad_brd = New System.Windows.Forms.ComboBox()
        Me.codice_code_LB = New System.Windows.Forms.Label()
        Me.SysManBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarnoNorSettingsDataSet = New GarnoNor.GarnoNorSettingsDataSet()
        Me.Bat_stat = New System.Windows.Forms.Label()
        Me.codice_stat_label = New System.Windows.Forms.Label()
        Me.Holiday = New System.Windows.Forms.Label()
        Me.TZ_TA = New GarnoNor.TZ_DataSetTableAdapters.timezonesTableAdapter()
        Me.Relay_Times_DS = New GarnoNor.Relay_Times_DS()
        Me.Relay_Times_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Relay_Times_TableTableAdapter = New GarnoNor.Relay_Times_DSTableAdapters.Relay_Times_TableTableAdapter()
        Me.TableAdapterManager = New GarnoNor.Relay_Times_DSTableAdapters.TableAdapterManager()
        Me.ReportDataSet = New GarnoNor.ReportDataSet()
        Me.Report_Codes_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.Report_Codes_TA = New GarnoNor.ReportDataSetTableAdapters.codesTableAdapter()
        Me.Report_TAM = New GarnoNor.ReportDataSetTableAdapters.TableAdapterManager()
        Me.Report_Log_TA = New GarnoNor.ReportDataSetTableAdapters.logTableAdapter()
        Me.Report_Log_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.Counts_historyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Counts_historyTableAdapter = New GarnoNor.ReportDataSetTableAdapters.counts_historyTableAdapter()
        Me.HolidaysTableAdapter = New GarnoNor.TZ_DataSetTableAdapters.HolidaysTableAdapter()
        Me.CurrentSiteTableAdapter = New GarnoNor.SitesDataSetTableAdapters.CurrentSiteTableAdapter()
        Me.TableAdapterManager4 = New GarnoNor.SitesDataSetTableAdapters.TableAdapterManager()
        Me.SitesTableAdapter = New GarnoNor.SitesDataSetTableAdapters.SitesTableAdapter()
        Me.KPZonesTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.KPZonesTableAdapter()
        Me.CountsTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.countsTableAdapter()
        Me.BoardsTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter()
        Me.Boards_TableAdapterManager = New GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager()
        Me.kpzone_TableAdapterManager = New GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager()
        Me.CountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodesTableAdapter = New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter()
        Me.ChangesTableAdapter = New GarnoNor.keypadDataSetTableAdapters.changesTableAdapter()
        Me.ChangesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Codes_TableAdapterManager = New GarnoNor.keypadDataSetTableAdapters.TableAdapterManager()
        Me.TempTZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempTZTableAdapter = New GarnoNor.keypadDataSetTableAdapters.TempTZTableAdapter()
        Me.AccountTableAdapter = New GarnoNor.keypadDataSetTableAdapters.AccountTableAdapter()
        Me.SettingsTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter()
        Me.SysManTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter()
        Me.Controls_statusTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.controls_statusTableAdapter()
        Me.settingsTableAdapterManager = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager()
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Controls_statusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMS_SettingsDataSet = New GarnoNor.SMS_SettingsDataSet()
        Me.SMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMSTableAdapter = New GarnoNor.SMS_SettingsDataSetTableAdapters.SMSTableAdapter()
        Me.TableAdapterManager3 = New GarnoNor.SMS_SettingsDataSetTableAdapters.TableAdapterManager()
        Me.TableAdapterManager1 = New GarnoNor.TZ_DataSetTableAdapters.TableAdapterManager()
        Me.HolidaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Delay_updatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Delay_updatesTableAdapter = New GarnoNor.TZ_DataSetTableAdapters.delay_updatesTableAdapter()
        Me.DelinquentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DelinquentsTableAdapter = New GarnoNor.keypadDataSetTableAdapters.delinquentsTableAdapter()
        Me.LogTA = New GarnoNor.kplogdbDataSetTableAdapters.logTableAdapter()
        Me.StatusTableAdapter = New GarnoNor.kplogdbDataSetTableAdapters.statusTableAdapter()
        Me.TableAdapterManager2 = New GarnoNor.kplogdbDataSetTableAdapters.TableAdapterManager()
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Quit = New System.Windows.Forms.Button()
        Me.alarm2_lb = New System.Windows.Forms.Label()
        Me.alarm1_lb = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.sys_info_grp = New System.Windows.Forms.GroupBox()
        Me.QR_btn = New System.Windows.Forms.Button()
        Me.Add_mode = New System.Windows.Forms.Label()
        Me.del_mode = New System.Windows.Forms.Label()
        Me.ME_mode = New System.Windows.Forms.Label()
        Me.dup_mode = New System.Windows.Forms.Label()
        Me.Report_Timer = New System.Windows.Forms.Timer(Me.components)
        Site_NameLabel = New System.Windows.Forms.Label()
        CType(Me.Codes_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TZDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codes_BN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Codes_BN.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KPZonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codes_BN2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Codes_BN2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.logDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KPLog_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.log_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileWatcher, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Sysman_responceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.codesDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountcodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripNotifyIcon.SuspendLayout()
        CType(Me.CurrentSiteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.test_code_grp.SuspendLayout()
        CType(Me.SysManBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay_Times_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay_Times_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Codes_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Log_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Counts_historyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempTZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Controls_statusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMS_SettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HolidaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Delay_updatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelinquentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sys_info_grp.SuspendLayout()
        Me.SuspendLayout()
        '
        'Site_NameLabel
        '
        Site_NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Site_NameLabel.Location = New System.Drawing.Point(-2, 3)
        Site_NameLabel.Name = "Site_NameLabel"
        Site_NameLabel.Size = New System.Drawing.Size(157, 16)
        Site_NameLabel.TabIndex = 129
        Site_NameLabel.Text = "'Codice Gate Access'"
        AddHandler Site_NameLabel.Click, AddressOf Me.Site_NameLabel_Click
        '
        'AccessZoneLabel
        '
        Me.AccessZoneLabel.AutoSize = True
        Me.AccessZoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessZoneLabel.Location = New System.Drawing.Point(513, 35)
        Me.AccessZoneLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AccessZoneLabel.Name = "AccessZoneLabel"
        Me.AccessZoneLabel.Size = New System.Drawing.Size(102, 18)
        Me.AccessZoneLabel.TabIndex = 63
        Me.AccessZoneLabel.Text = "Access Area"
        '
        'TB_code
        '
        Me.TB_code.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TB_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "code", True))
        Me.TB_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_code.Location = New System.Drawing.Point(354, 32)
        Me.TB_code.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_code.MaxLength = 10
        Me.TB_code.Name = "TB_code"
        Me.TB_code.Size = New System.Drawing.Size(90, 24)
        Me.TB_code.TabIndex = 2
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(61, 4)
        '
        'Codes_BS
        '
        Me.Codes_BS.DataMember = "codes"
        Me.Codes_BS.DataSource = Me.KeypadDataSet
        '
        'KeypadDataSet
        '
        Me.KeypadDataSet.DataSetName = "keypadDataSet"
        Me.KeypadDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-1, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 18)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Unit"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(268, 35)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Code/Card"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(188, 6)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Name"
        '
        'TB_name
        '
        Me.TB_name.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TB_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "name", True))
        Me.TB_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_name.Location = New System.Drawing.Point(238, 3)
        Me.TB_name.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_name.MaxLength = 20
        Me.TB_name.Name = "TB_name"
        Me.TB_name.Size = New System.Drawing.Size(206, 24)
        Me.TB_name.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(104, 36)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Status"
        '
        'CB_status
        '
        Me.CB_status.ContextMenuStrip = Me.ContextMenuStrip2
        Me.CB_status.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "status", True))
        Me.CB_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_status.FormattingEnabled = True
        Me.CB_status.Items.AddRange(New Object() {"Vacant", "Current", "Payment Due", "Locked Out", "Auto Expire", "Valid", "Latch Code"})
        Me.CB_status.Location = New System.Drawing.Point(156, 32)
        Me.CB_status.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_status.MaxLength = 20
        Me.CB_status.Name = "CB_status"
        Me.CB_status.Size = New System.Drawing.Size(113, 26)
        Me.CB_status.TabIndex = 10
        Me.CB_status.Text = "Vacant"
        '
        'L_expo
        '
        Me.L_expo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_expo.Location = New System.Drawing.Point(851, 38)
        Me.L_expo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_expo.Name = "L_expo"
        Me.L_expo.Size = New System.Drawing.Size(40, 16)
        Me.L_expo.TabIndex = 11
        Me.L_expo.Text = "Exp."
        Me.L_expo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "MM'/'dd'/'yy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(999, 34)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(21, 24)
        Me.DateTimePicker1.TabIndex = 20
        Me.DateTimePicker1.Value = New Date(2015, 6, 23, 0, 0, 0, 0)
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem1.Enabled = False
        Me.BindingNavigatorAddNewItem1.Image = CType(resources.GetObject("BindingNavigatorAddNewItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem1.Text = "Add new"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem1.Enabled = False
        Me.BindingNavigatorDeleteItem1.Image = CType(resources.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 24)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Move last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'SaveToolStripButton1
        '
        Me.SaveToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton1.Image = CType(resources.GetObject("SaveToolStripButton1.Image"), System.Drawing.Image)
        Me.SaveToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton1.Name = "SaveToolStripButton1"
        Me.SaveToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton1.Text = "&Save"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "C&ut"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "&Open"
        '
        'SaveFile
        '
        Me.SaveFile.DefaultExt = "RALRIRO"
        Me.SaveFile.FileName = "Codes.RALRIRO"
        Me.SaveFile.Filter = "RALRIRO Files|Codes.ralriro"
        Me.SaveFile.OverwritePrompt = False
        Me.SaveFile.RestoreDirectory = True
        Me.SaveFile.SupportMultiDottedExtensions = True
        '
        'OpenFile
        '
        Me.OpenFile.DefaultExt = "RALRIRO"
        Me.OpenFile.FileName = "Log.RALRIRO"
        Me.OpenFile.Filter = "RALRIRO Files|Log.RALRIRO"
        Me.OpenFile.RestoreDirectory = True
        '
        'tzbtn
        '
        Me.tzbtn.Enabled = False
        Me.tzbtn.Location = New System.Drawing.Point(561, 531)
        Me.tzbtn.Name = "tzbtn"
        Me.tzbtn.Size = New System.Drawing.Size(75, 23)
        Me.tzbtn.TabIndex = 44
        Me.tzbtn.Text = "Time Zones"
        Me.tzbtn.UseVisualStyleBackColor = True
        '
        'usb_update_btn
        '
        Me.usb_update_btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.usb_update_btn.BackColor = System.Drawing.Color.LightGray
        Me.usb_update_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.usb_update_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usb_update_btn.Location = New System.Drawing.Point(5, 272)
        Me.usb_update_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.usb_update_btn.Name = "usb_update_btn"
        Me.usb_update_btn.Size = New System.Drawing.Size(108, 53)
        Me.usb_update_btn.TabIndex = 45
        Me.usb_update_btn.Text = "Update USB Drive"
        Me.usb_update_btn.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(511, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 18)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Access Time"
        '
        'TZ_box
        '
        Me.TZ_box.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TZ_box.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "TZ", True))
        Me.TZ_box.DataSource = Me.TZDataSetBindingSource
        Me.TZ_box.DisplayMember = "tzname"
        Me.TZ_box.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TZ_box.FormattingEnabled = True
        Me.TZ_box.Location = New System.Drawing.Point(614, 3)
        Me.TZ_box.Margin = New System.Windows.Forms.Padding(4)
        Me.TZ_box.Name = "TZ_box"
        Me.TZ_box.Size = New System.Drawing.Size(157, 26)
        Me.TZ_box.TabIndex = 47
        '
        'TZDataSetBindingSource
        '
        Me.TZDataSetBindingSource.AllowNew = True
        Me.TZDataSetBindingSource.DataMember = "timezones"
        Me.TZDataSetBindingSource.DataSource = Me.TZ_DataSet
        '
        'TZ_DataSet
        '
        Me.TZ_DataSet.DataSetName = "TZ_DataSet"
        Me.TZ_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'wait
        '
        Me.wait.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wait.ForeColor = System.Drawing.Color.Red
        Me.wait.Location = New System.Drawing.Point(905, 68)
        Me.wait.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.wait.Name = "wait"
        Me.wait.Size = New System.Drawing.Size(118, 25)
        Me.wait.TabIndex = 50
        Me.wait.Text = "Updating"
        Me.wait.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'temp_LB
        '
        Me.temp_LB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.temp_LB.BackColor = System.Drawing.SystemColors.Control
        Me.temp_LB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.temp_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.temp_LB.FormattingEnabled = True
        Me.temp_LB.ItemHeight = 20
        Me.temp_LB.Location = New System.Drawing.Point(3, 23)
        Me.temp_LB.Margin = New System.Windows.Forms.Padding(4)
        Me.temp_LB.Name = "temp_LB"
        Me.temp_LB.Size = New System.Drawing.Size(111, 242)
        Me.temp_LB.TabIndex = 51
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 1)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 18)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "Temp Codes"
        '
        'Codes_BN
        '
        Me.Codes_BN.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Codes_BN.BindingSource = Me.Codes_BS
        Me.Codes_BN.CountItem = Nothing
        Me.Codes_BN.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Codes_BN.Dock = System.Windows.Forms.DockStyle.None
        Me.Codes_BN.Enabled = False
        Me.Codes_BN.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SaveToolStripButton, Me.Undo_Btn, Me.MultiEdit})
        Me.Codes_BN.Location = New System.Drawing.Point(-6, 68)
        Me.Codes_BN.MoveFirstItem = Nothing
        Me.Codes_BN.MoveLastItem = Nothing
        Me.Codes_BN.MoveNextItem = Nothing
        Me.Codes_BN.MovePreviousItem = Nothing
        Me.Codes_BN.Name = "Codes_BN"
        Me.Codes_BN.PositionItem = Nothing
        Me.Codes_BN.Size = New System.Drawing.Size(140, 25)
        Me.Codes_BN.TabIndex = 53
        Me.Codes_BN.Text = "BindingNavigator2"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Enabled = False
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'Undo_Btn
        '
        Me.Undo_Btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Undo_Btn.Enabled = False
        Me.Undo_Btn.Image = CType(resources.GetObject("Undo_Btn.Image"), System.Drawing.Image)
        Me.Undo_Btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Undo_Btn.Name = "Undo_Btn"
        Me.Undo_Btn.Size = New System.Drawing.Size(23, 22)
        Me.Undo_Btn.Text = "ToolStripButton1"
        '
        'MultiEdit
        '
        Me.MultiEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MultiEdit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiEdit.ForeColor = System.Drawing.Color.DarkGreen
        Me.MultiEdit.Image = CType(resources.GetObject("MultiEdit.Image"), System.Drawing.Image)
        Me.MultiEdit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.MultiEdit.Name = "MultiEdit"
        Me.MultiEdit.Size = New System.Drawing.Size(36, 22)
        Me.MultiEdit.Text = "M-E"
        Me.MultiEdit.ToolTipText = "Multi-Edit"
        '
        'unit_TB
        '
        Me.unit_TB.ContextMenuStrip = Me.ContextMenuStrip2
        Me.unit_TB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "unit", True))
        Me.unit_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unit_TB.Location = New System.Drawing.Point(35, 33)
        Me.unit_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.unit_TB.MaxLength = 6
        Me.unit_TB.Name = "unit_TB"
        Me.unit_TB.Size = New System.Drawing.Size(70, 24)
        Me.unit_TB.TabIndex = 54
        '
        'Random_btn
        '
        Me.Random_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Random_btn.Location = New System.Drawing.Point(446, 33)
        Me.Random_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Random_btn.Name = "Random_btn"
        Me.Random_btn.Size = New System.Drawing.Size(65, 23)
        Me.Random_btn.TabIndex = 55
        Me.Random_btn.Text = "Random"
        Me.Random_btn.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.On_Site_btn)
        Me.Panel1.Controls.Add(Me.ImportBtn)
        Me.Panel1.Controls.Add(Me.support_btn)
        Me.Panel1.Controls.Add(Me.counts_btn)
        Me.Panel1.Controls.Add(Me.logon_btn)
        Me.Panel1.Controls.Add(Me.Reports_btn)
        Me.Panel1.Controls.Add(Me.Controls_BTN)
        Me.Panel1.Controls.Add(Me.setupBtn)
        Me.Panel1.Location = New System.Drawing.Point(907, 340)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(117, 325)
        Me.Panel1.TabIndex = 56
        '
        'On_Site_btn
        '
        Me.On_Site_btn.BackColor = System.Drawing.Color.LightGray
        Me.On_Site_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.On_Site_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.On_Site_btn.Location = New System.Drawing.Point(3, 58)
        Me.On_Site_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.On_Site_btn.Name = "On_Site_btn"
        Me.On_Site_btn.Size = New System.Drawing.Size(110, 25)
        Me.On_Site_btn.TabIndex = 105
        Me.On_Site_btn.Text = "On site"
        Me.On_Site_btn.UseVisualStyleBackColor = False
        '
        'ImportBtn
        '
        Me.ImportBtn.BackColor = System.Drawing.Color.LightGray
        Me.ImportBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ImportBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportBtn.Location = New System.Drawing.Point(3, 154)
        Me.ImportBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.ImportBtn.Name = "ImportBtn"
        Me.ImportBtn.Size = New System.Drawing.Size(110, 25)
        Me.ImportBtn.TabIndex = 104
        Me.ImportBtn.Text = "Import Log"
        Me.ImportBtn.UseVisualStyleBackColor = False
        '
        'support_btn
        '
        Me.support_btn.BackColor = System.Drawing.Color.LightGreen
        Me.support_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.support_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.support_btn.Location = New System.Drawing.Point(3, 282)
        Me.support_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.support_btn.Name = "support_btn"
        Me.support_btn.Size = New System.Drawing.Size(110, 40)
        Me.support_btn.TabIndex = 125
        Me.support_btn.Text = "Support Help 555-555-0100"
        Me.support_btn.UseVisualStyleBackColor = False
        '
        'counts_btn
        '
        Me.counts_btn.BackColor = System.Drawing.Color.LightGray
        Me.counts_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.counts_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.counts_btn.Location = New System.Drawing.Point(3, 122)
        Me.counts_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.counts_btn.Name = "counts_btn"
        Me.counts_btn.Size = New System.Drawing.Size(110, 25)
        Me.counts_btn.TabIndex = 76
        Me.counts_btn.Text = "Counts"
        Me.counts_btn.UseVisualStyleBackColor = False
        Me.counts_btn.Visible = False
        '
        'logon_btn
        '
        Me.logon_btn.BackColor = System.Drawing.Color.LightGray
        Me.logon_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.logon_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.logon_btn.Location = New System.Drawing.Point(3, 218)
        Me.logon_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.logon_btn.Name = "logon_btn"
        Me.logon_btn.Size = New System.Drawing.Size(110, 25)
        Me.logon_btn.TabIndex = 75
        Me.logon_btn.Text = "Sign On"
        Me.logon_btn.UseVisualStyleBackColor = False
        Me.logon_btn.Visible = False
        '
        'Reports_btn
        '
        Me.Reports_btn.BackColor = System.Drawing.Color.LightGray
        Me.Reports_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Reports_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reports_btn.Location = New System.Drawing.Point(3, 250)
        Me.Reports_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Reports_btn.Name = "Reports_btn"
        Me.Reports_btn.Size = New System.Drawing.Size(110, 25)
        Me.Reports_btn.TabIndex = 74
        Me.Reports_btn.Text = "User Manual"
        Me.Reports_btn.UseVisualStyleBackColor = False
        '
        'Controls_BTN
        '
        Me.Controls_BTN.BackColor = System.Drawing.Color.LightGray
        Me.Controls_BTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Controls_BTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Controls_BTN.Location = New System.Drawing.Point(3, 90)
        Me.Controls_BTN.Margin = New System.Windows.Forms.Padding(4)
        Me.Controls_BTN.Name = "Controls_BTN"
        Me.Controls_BTN.Size = New System.Drawing.Size(110, 25)
        Me.Controls_BTN.TabIndex = 73
        Me.Controls_BTN.Text = "Controls"
        Me.Controls_BTN.UseVisualStyleBackColor = False
        '
        'setupBtn
        '
        Me.setupBtn.BackColor = System.Drawing.Color.LightGray
        Me.setupBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.setupBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.setupBtn.Location = New System.Drawing.Point(3, 186)
        Me.setupBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.setupBtn.Name = "setupBtn"
        Me.setupBtn.Size = New System.Drawing.Size(110, 25)
        Me.setupBtn.TabIndex = 50
        Me.setupBtn.Text = "Setup"
        Me.setupBtn.UseVisualStyleBackColor = False
        '
        'accounts_btn
        '
        Me.accounts_btn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.accounts_btn.BackColor = System.Drawing.Color.LightGray
        Me.accounts_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.accounts_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accounts_btn.Location = New System.Drawing.Point(2, 4)
        Me.accounts_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.accounts_btn.Name = "accounts_btn"
        Me.accounts_btn.Size = New System.Drawing.Size(72, 23)
        Me.accounts_btn.TabIndex = 86
        Me.accounts_btn.Text = "Accounts"
        Me.accounts_btn.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.unit_TB)
        Me.Panel3.Controls.Add(Me.accounts_btn)
        Me.Panel3.Controls.Add(Me.TZ_box)
        Me.Panel3.Controls.Add(Me.account_cb)
        Me.Panel3.Controls.Add(Me.TB_Start)
        Me.Panel3.Controls.Add(Me.TB_expire)
        Me.Panel3.Controls.Add(Me.TB_code)
        Me.Panel3.Controls.Add(Me.AZ_Box)
        Me.Panel3.Controls.Add(Me.AZ_Box_search)
        Me.Panel3.Controls.Add(Me.TZ_box_search)
        Me.Panel3.Controls.Add(Me.TB_name)
        Me.Panel3.Controls.Add(Me.tb_name_search)
        Me.Panel3.Controls.Add(Me.TB_code_search)
        Me.Panel3.Controls.Add(Me.Random_btn)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.account_cb_search)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.acct_ck)
        Me.Panel3.Controls.Add(Me.tz_check)
        Me.Panel3.Controls.Add(Me.az_check)
        Me.Panel3.Controls.Add(Me.AccessZoneLabel)
        Me.Panel3.Controls.Add(Me.L_start)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.unit_tb_search)
        Me.Panel3.Controls.Add(Me.L_expo)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.DateTimePicker2)
        Me.Panel3.Controls.Add(Me.start_search)
        Me.Panel3.Controls.Add(Me.DateTimePicker1)
        Me.Panel3.Controls.Add(Me.end_search)
        Me.Panel3.Controls.Add(Me.CB_status)
        Me.Panel3.Controls.Add(Me.CB_status_search)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Enabled = False
        Me.Panel3.Location = New System.Drawing.Point(0, 2)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1024, 62)
        Me.Panel3.TabIndex = 58
        '
        'account_cb
        '
        Me.account_cb.ContextMenuStrip = Me.ContextMenuStrip2
        Me.account_cb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "Account", True))
        Me.account_cb.DataSource = Me.AccountBindingSource
        Me.account_cb.DisplayMember = "Account_name"
        Me.account_cb.DropDownWidth = 157
        Me.account_cb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.account_cb.FormattingEnabled = True
        Me.account_cb.Location = New System.Drawing.Point(75, 3)
        Me.account_cb.MaxDropDownItems = 40
        Me.account_cb.MaxLength = 20
        Me.account_cb.Name = "account_cb"
        Me.account_cb.Size = New System.Drawing.Size(110, 26)
        Me.account_cb.TabIndex = 86
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.KeypadDataSet
        '
        'TB_Start
        '
        Me.TB_Start.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TB_Start.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "Start", True))
        Me.TB_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Start.Location = New System.Drawing.Point(889, 5)
        Me.TB_Start.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_Start.Name = "TB_Start"
        Me.TB_Start.ReadOnly = True
        Me.TB_Start.Size = New System.Drawing.Size(111, 24)
        Me.TB_Start.TabIndex = 59
        Me.TB_Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_expire
        '
        Me.TB_expire.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TB_expire.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "Expire", True))
        Me.TB_expire.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_expire.Location = New System.Drawing.Point(889, 34)
        Me.TB_expire.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_expire.Name = "TB_expire"
        Me.TB_expire.ReadOnly = True
        Me.TB_expire.Size = New System.Drawing.Size(111, 24)
        Me.TB_expire.TabIndex = 56
        Me.TB_expire.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AZ_Box
        '
        Me.AZ_Box.ContextMenuStrip = Me.ContextMenuStrip2
        Me.AZ_Box.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "AccessZone", True))
        Me.AZ_Box.DataSource = Me.KPZonesBindingSource
        Me.AZ_Box.DisplayMember = "ZoneName"
        Me.AZ_Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AZ_Box.FormattingEnabled = True
        Me.AZ_Box.Location = New System.Drawing.Point(614, 32)
        Me.AZ_Box.Margin = New System.Windows.Forms.Padding(4)
        Me.AZ_Box.Name = "AZ_Box"
        Me.AZ_Box.Size = New System.Drawing.Size(157, 26)
        Me.AZ_Box.TabIndex = 64
        '
        'KPZonesBindingSource
        '
        Me.KPZonesBindingSource.DataMember = "KPZones"
        Me.KPZonesBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'KP_BoardsDataSet
        '
        Me.KP_BoardsDataSet.DataSetName = "KP_BoardsDataSet"
        Me.KP_BoardsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AZ_Box_search
        '
        Me.AZ_Box_search.DataSource = Me.KPZonesBindingSource
        Me.AZ_Box_search.DisplayMember = "ZoneName"
        Me.AZ_Box_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AZ_Box_search.FormattingEnabled = True
        Me.AZ_Box_search.Location = New System.Drawing.Point(628, 32)
        Me.AZ_Box_search.Margin = New System.Windows.Forms.Padding(4)
        Me.AZ_Box_search.Name = "AZ_Box_search"
        Me.AZ_Box_search.Size = New System.Drawing.Size(143, 26)
        Me.AZ_Box_search.TabIndex = 67
        Me.AZ_Box_search.Visible = False
        '
        'TZ_box_search
        '
        Me.TZ_box_search.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TZ_box_search.DataSource = Me.TZDataSetBindingSource
        Me.TZ_box_search.DisplayMember = "tzname"
        Me.TZ_box_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TZ_box_search.FormattingEnabled = True
        Me.TZ_box_search.Location = New System.Drawing.Point(628, 3)
        Me.TZ_box_search.Margin = New System.Windows.Forms.Padding(4)
        Me.TZ_box_search.Name = "TZ_box_search"
        Me.TZ_box_search.Size = New System.Drawing.Size(143, 26)
        Me.TZ_box_search.TabIndex = 66
        Me.TZ_box_search.Visible = False
        '
        'tb_name_search
        '
        Me.tb_name_search.ContextMenuStrip = Me.ContextMenuStrip2
        Me.tb_name_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_name_search.Location = New System.Drawing.Point(238, 3)
        Me.tb_name_search.Margin = New System.Windows.Forms.Padding(4)
        Me.tb_name_search.MaxLength = 20
        Me.tb_name_search.Name = "tb_name_search"
        Me.tb_name_search.Size = New System.Drawing.Size(206, 24)
        Me.tb_name_search.TabIndex = 69
        Me.tb_name_search.Visible = False
        '
        'TB_code_search
        '
        Me.TB_code_search.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TB_code_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_code_search.Location = New System.Drawing.Point(354, 32)
        Me.TB_code_search.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_code_search.MaxLength = 10
        Me.TB_code_search.Name = "TB_code_search"
        Me.TB_code_search.Size = New System.Drawing.Size(90, 24)
        Me.TB_code_search.TabIndex = 71
        Me.TB_code_search.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(446, 34)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 18)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "Search"
        Me.Label9.Visible = False
        '
        'account_cb_search
        '
        Me.account_cb_search.ContextMenuStrip = Me.ContextMenuStrip2
        Me.account_cb_search.DataSource = Me.AccountBindingSource
        Me.account_cb_search.DisplayMember = "Account_name"
        Me.account_cb_search.DropDownWidth = 150
        Me.account_cb_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.account_cb_search.FormattingEnabled = True
        Me.account_cb_search.Location = New System.Drawing.Point(75, 3)
        Me.account_cb_search.MaxDropDownItems = 40
        Me.account_cb_search.MaxLength = 20
        Me.account_cb_search.Name = "account_cb_search"
        Me.account_cb_search.Size = New System.Drawing.Size(110, 26)
        Me.account_cb_search.TabIndex = 88
        Me.account_cb_search.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(-1, 8)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 18)
        Me.Label19.TabIndex = 87
        Me.Label19.Text = "Account"
        '
        'acct_ck
        '
        Me.acct_ck.AutoSize = True
        Me.acct_ck.Location = New System.Drawing.Point(61, 9)
        Me.acct_ck.Margin = New System.Windows.Forms.Padding(4)
        Me.acct_ck.Name = "acct_ck"
        Me.acct_ck.Size = New System.Drawing.Size(15, 14)
        Me.acct_ck.TabIndex = 92
        Me.acct_ck.UseVisualStyleBackColor = True
        Me.acct_ck.Visible = False
        '
        'tz_check
        '
        Me.tz_check.AutoSize = True
        Me.tz_check.Location = New System.Drawing.Point(614, 9)
        Me.tz_check.Margin = New System.Windows.Forms.Padding(4)
        Me.tz_check.Name = "tz_check"
        Me.tz_check.Size = New System.Drawing.Size(15, 14)
        Me.tz_check.TabIndex = 81
        Me.tz_check.UseVisualStyleBackColor = True
        Me.tz_check.Visible = False
        '
        'az_check
        '
        Me.az_check.AutoSize = True
        Me.az_check.Location = New System.Drawing.Point(614, 37)
        Me.az_check.Margin = New System.Windows.Forms.Padding(4)
        Me.az_check.Name = "az_check"
        Me.az_check.Size = New System.Drawing.Size(15, 14)
        Me.az_check.TabIndex = 82
        Me.az_check.UseVisualStyleBackColor = True
        Me.az_check.Visible = False
        '
        'L_start
        '
        Me.L_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_start.Location = New System.Drawing.Point(851, 9)
        Me.L_start.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_start.Name = "L_start"
        Me.L_start.Size = New System.Drawing.Size(40, 16)
        Me.L_start.TabIndex = 57
        Me.L_start.Text = "Start"
        Me.L_start.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'unit_tb_search
        '
        Me.unit_tb_search.ContextMenuStrip = Me.ContextMenuStrip2
        Me.unit_tb_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unit_tb_search.Location = New System.Drawing.Point(35, 33)
        Me.unit_tb_search.Margin = New System.Windows.Forms.Padding(4)
        Me.unit_tb_search.MaxLength = 6
        Me.unit_tb_search.Name = "unit_tb_search"
        Me.unit_tb_search.Size = New System.Drawing.Size(70, 24)
        Me.unit_tb_search.TabIndex = 70
        Me.unit_tb_search.Visible = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "MM'/'dd'/'yy"
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(999, 5)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker2.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker2.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(21, 24)
        Me.DateTimePicker2.TabIndex = 58
        Me.DateTimePicker2.Value = New Date(2015, 6, 23, 0, 0, 0, 0)
        '
        'start_search
        '
        Me.start_search.Checked = False
        Me.start_search.CustomFormat = "MM/dd/yy"
        Me.start_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start_search.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.start_search.Location = New System.Drawing.Point(889, 5)
        Me.start_search.Margin = New System.Windows.Forms.Padding(4)
        Me.start_search.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.start_search.MinDate = New Date(2012, 1, 1, 0, 0, 0, 0)
        Me.start_search.Name = "start_search"
        Me.start_search.ShowCheckBox = True
        Me.start_search.Size = New System.Drawing.Size(131, 24)
        Me.start_search.TabIndex = 79
        Me.start_search.Value = New Date(2012, 8, 27, 0, 0, 0, 0)
        Me.start_search.Visible = False
        '
        'end_search
        '
        Me.end_search.Checked = False
        Me.end_search.CustomFormat = "MM/dd/yy"
        Me.end_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.end_search.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.end_search.Location = New System.Drawing.Point(889, 34)
        Me.end_search.Margin = New System.Windows.Forms.Padding(4)
        Me.end_search.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.end_search.Name = "end_search"
        Me.end_search.ShowCheckBox = True
        Me.end_search.Size = New System.Drawing.Size(131, 24)
        Me.end_search.TabIndex = 80
        Me.end_search.Visible = False
        '
        'CB_status_search
        '
        Me.CB_status_search.ContextMenuStrip = Me.ContextMenuStrip2
        Me.CB_status_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_status_search.FormattingEnabled = True
        Me.CB_status_search.Items.AddRange(New Object() {"", "Vacant", "Current", "Payment Due", "Non Tenant", "Locked Out", "Auto Expire", "Valid", "Latch Code"})
        Me.CB_status_search.Location = New System.Drawing.Point(156, 32)
        Me.CB_status_search.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_status_search.MaxLength = 20
        Me.CB_status_search.Name = "CB_status_search"
        Me.CB_status_search.Size = New System.Drawing.Size(113, 26)
        Me.CB_status_search.TabIndex = 65
        Me.CB_status_search.Visible = False
        '
        'CB_Vip_search
        '
        Me.CB_Vip_search.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_Vip_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Vip_search.Location = New System.Drawing.Point(19, 26)
        Me.CB_Vip_search.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Vip_search.Name = "CB_Vip_search"
        Me.CB_Vip_search.Size = New System.Drawing.Size(55, 19)
        Me.CB_Vip_search.TabIndex = 84
        Me.CB_Vip_search.Text = "VIP :"
        Me.CB_Vip_search.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_Vip_search.UseVisualStyleBackColor = True
        Me.CB_Vip_search.Visible = False
        '
        'CB_Vip
        '
        Me.CB_Vip.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_Vip.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Codes_BS, "VIP", True))
        Me.CB_Vip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Vip.Location = New System.Drawing.Point(19, 26)
        Me.CB_Vip.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Vip.Name = "CB_Vip"
        Me.CB_Vip.Size = New System.Drawing.Size(55, 19)
        Me.CB_Vip.TabIndex = 83
        Me.CB_Vip.Text = "VIP :"
        Me.CB_Vip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_Vip.UseVisualStyleBackColor = True
        '
        'Custom_msg_serch
        '
        Me.Custom_msg_serch.BackColor = System.Drawing.Color.LightGray
        Me.Custom_msg_serch.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Custom_msg_serch.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom_msg_serch.Location = New System.Drawing.Point(17, 19)
        Me.Custom_msg_serch.Margin = New System.Windows.Forms.Padding(4)
        Me.Custom_msg_serch.Name = "Custom_msg_serch"
        Me.Custom_msg_serch.Size = New System.Drawing.Size(16, 24)
        Me.Custom_msg_serch.TabIndex = 95
        Me.Custom_msg_serch.UseVisualStyleBackColor = False
        Me.Custom_msg_serch.Visible = False
        '
        'Custom_msg_chkbox
        '
        Me.Custom_msg_chkbox.BackColor = System.Drawing.Color.LightGray
        Me.Custom_msg_chkbox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Codes_BS, "custom_msg", True))
        Me.Custom_msg_chkbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom_msg_chkbox.Location = New System.Drawing.Point(19, 19)
        Me.Custom_msg_chkbox.Margin = New System.Windows.Forms.Padding(4)
        Me.Custom_msg_chkbox.Name = "Custom_msg_chkbox"
        Me.Custom_msg_chkbox.Size = New System.Drawing.Size(16, 24)
        Me.Custom_msg_chkbox.TabIndex = 93
        Me.Custom_msg_chkbox.UseVisualStyleBackColor = False
        Me.Custom_msg_chkbox.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.LightGray
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(-2, 18)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 25)
        Me.Label20.TabIndex = 94
        Me.Label20.Text = "A"
        Me.Label20.Visible = False
        '
        'tempTZ_btn
        '
        Me.tempTZ_btn.BackColor = System.Drawing.Color.LightGray
        Me.tempTZ_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.tempTZ_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempTZ_btn.Location = New System.Drawing.Point(2, 2)
        Me.tempTZ_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.tempTZ_btn.Name = "tempTZ_btn"
        Me.tempTZ_btn.Size = New System.Drawing.Size(72, 23)
        Me.tempTZ_btn.TabIndex = 86
        Me.tempTZ_btn.Text = "Temp TZ"
        Me.tempTZ_btn.UseVisualStyleBackColor = False
        '
        'Maxcnt_TB
        '
        Me.Maxcnt_TB.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Maxcnt_TB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "Maxcnt", True))
        Me.Maxcnt_TB.Enabled = False
        Me.Maxcnt_TB.Location = New System.Drawing.Point(136, 367)
        Me.Maxcnt_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Maxcnt_TB.MaxLength = 4
        Me.Maxcnt_TB.Name = "Maxcnt_TB"
        Me.Maxcnt_TB.Size = New System.Drawing.Size(15, 20)
        Me.Maxcnt_TB.TabIndex = 62
        Me.Maxcnt_TB.Visible = False
        '
        'Count_TB
        '
        Me.Count_TB.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Count_TB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "Currentcnt", True))
        Me.Count_TB.Enabled = False
        Me.Count_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Count_TB.Location = New System.Drawing.Point(186, 369)
        Me.Count_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Count_TB.MaxLength = 4
        Me.Count_TB.Name = "Count_TB"
        Me.Count_TB.Size = New System.Drawing.Size(49, 24)
        Me.Count_TB.TabIndex = 63
        Me.Count_TB.Visible = False
        '
        'Codes_BN2
        '
        Me.Codes_BN2.AddNewItem = Nothing
        Me.Codes_BN2.BindingSource = Me.Codes_BS
        Me.Codes_BN2.CountItem = Me.BindingNavigatorCountItem
        Me.Codes_BN2.CountItemFormat = "{0} Records"
        Me.Codes_BN2.DeleteItem = Nothing
        Me.Codes_BN2.Dock = System.Windows.Forms.DockStyle.None
        Me.Codes_BN2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1})
        Me.Codes_BN2.Location = New System.Drawing.Point(124, 69)
        Me.Codes_BN2.MoveFirstItem = Nothing
        Me.Codes_BN2.MoveLastItem = Nothing
        Me.Codes_BN2.MoveNextItem = Nothing
        Me.Codes_BN2.MovePreviousItem = Nothing
        Me.Codes_BN2.Name = "Codes_BN2"
        Me.Codes_BN2.PositionItem = Nothing
        Me.Codes_BN2.Size = New System.Drawing.Size(106, 25)
        Me.Codes_BN2.TabIndex = 59
        Me.Codes_BN2.Text = "codes_bn2"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.AutoSize = False
        Me.BindingNavigatorCountItem.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(88, 22)
        Me.BindingNavigatorCountItem.Text = "{0} Records"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(30, 372)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 20)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "Activity Log"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 336)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 16)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "Delinquent Code"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 359)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 21)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "      "
        '
        'hour_timer
        '
        Me.hour_timer.Enabled = True
        Me.hour_timer.Interval = 3600000
        '
        'StatusLabel2
        '
        Me.StatusLabel2.BackColor = System.Drawing.Color.Salmon
        Me.StatusLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.Location = New System.Drawing.Point(4, 671)
        Me.StatusLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Size = New System.Drawing.Size(284, 16)
        Me.StatusLabel2.TabIndex = 69
        Me.StatusLabel2.Text = "SYS-MAN Off-Line"
        '
        'StatusLabel3
        '
        Me.StatusLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel3.Location = New System.Drawing.Point(291, 672)
        Me.StatusLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel3.Name = "StatusLabel3"
        Me.StatusLabel3.Size = New System.Drawing.Size(174, 18)
        Me.StatusLabel3.TabIndex = 70
        Me.StatusLabel3.Text = "Port : None"
        Me.StatusLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.usb_update_btn)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.temp_LB)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(907, 96)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(117, 391)
        Me.Panel4.TabIndex = 72
        '
        'poll_timeout_Timer
        '
        Me.poll_timeout_Timer.Interval = 5000
        '
        'logDG
        '
        Me.logDG.AllowUserToAddRows = False
        Me.logDG.AllowUserToDeleteRows = False
        Me.logDG.AllowUserToResizeColumns = False
        Me.logDG.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PeachPuff
        Me.logDG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.logDG.AutoGenerateColumns = False
        Me.logDG.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.logDG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.logDG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.logDG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn88, Me.BOARD_NUM, Me.DataGridViewTextBoxColumn100, Me.Column1})
        Me.logDG.DataSource = Me.KPLog_BS
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.logDG.DefaultCellStyle = DataGridViewCellStyle3
        Me.logDG.Location = New System.Drawing.Point(3, 396)
        Me.logDG.Margin = New System.Windows.Forms.Padding(4)
        Me.logDG.MultiSelect = False
        Me.logDG.Name = "logDG"
        Me.logDG.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.logDG.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.logDG.RowHeadersVisible = False
        Me.logDG.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.logDG.RowTemplate.Height = 24
        Me.logDG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.logDG.Size = New System.Drawing.Size(900, 270)
        Me.logDG.TabIndex = 39
        '
        'DataGridViewTextBoxColumn
        '
        Me.DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn.DataPropertyName = "date"
        Me.DataGridViewTextBoxColumn.HeaderText = "Yr-Mo-Date"
        Me.DataGridViewTextBoxColumn.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn.Name = "DataGridViewTextBoxColumn"
        Me.DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataGridViewTextBoxColumn.Width = 90
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "dow"
        Me.DataGridViewTextBoxColumn44.HeaderText = "DAY"
        Me.DataGridViewTextBoxColumn44.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 75
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "time"
        Me.DataGridViewTextBoxColumn55.HeaderText = "TIME"
        Me.DataGridViewTextBoxColumn55.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Width = 80
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "unit"
        Me.DataGridViewTextBoxColumn77.HeaderText = "UNIT"
        Me.DataGridViewTextBoxColumn77.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        Me.DataGridViewTextBoxColumn77.Width = 75
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "name"
        Me.DataGridViewTextBoxColumn99.HeaderText = "NAME"
        Me.DataGridViewTextBoxColumn99.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        Me.DataGridViewTextBoxColumn99.Width = 150
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn88.HeaderText = "CODE"
        Me.DataGridViewTextBoxColumn88.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        Me.DataGridViewTextBoxColumn88.Width = 85
        '
        'BOARD_NUM
        '
        Me.BOARD_NUM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.BOARD_NUM.DataPropertyName = "BOARD_NUM"
        Me.BOARD_NUM.HeaderText = "LOCATION"
        Me.BOARD_NUM.MaxInputLength = 50
        Me.BOARD_NUM.Name = "BOARD_NUM"
        Me.BOARD_NUM.ReadOnly = True
        Me.BOARD_NUM.Width = 170
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "message"
        Me.DataGridViewTextBoxColumn100.HeaderText = "MESSAGE"
        Me.DataGridViewTextBoxColumn100.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn100.MinimumWidth = 4
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.DataPropertyName = "id"
        Me.Column1.HeaderText = "^"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        Me.Column1.Width = 25
        '
        'KPLog_BS
        '
        Me.KPLog_BS.DataMember = "log"
        Me.KPLog_BS.DataSource = Me.log_DataSet
        '
        'log_DataSet
        '
        Me.log_DataSet.DataSetName = "Log_DataSet"
        Me.log_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'search_btn
        '
        Me.search_btn.BackColor = System.Drawing.Color.PowderBlue
        Me.search_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.search_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.search_btn.Location = New System.Drawing.Point(777, 69)
        Me.search_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.search_btn.Name = "search_btn"
        Me.search_btn.Size = New System.Drawing.Size(126, 23)
        Me.search_btn.TabIndex = 73
        Me.search_btn.Text = "Search \ Report"
        Me.search_btn.UseVisualStyleBackColor = False
        '
        'Run_Search_btn
        '
        Me.Run_Search_btn.BackColor = System.Drawing.Color.PowderBlue
        Me.Run_Search_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Run_Search_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Run_Search_btn.Location = New System.Drawing.Point(659, 69)
        Me.Run_Search_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Run_Search_btn.Name = "Run_Search_btn"
        Me.Run_Search_btn.Size = New System.Drawing.Size(110, 23)
        Me.Run_Search_btn.TabIndex = 74
        Me.Run_Search_btn.Text = "Run Search"
        Me.Run_Search_btn.UseVisualStyleBackColor = False
        Me.Run_Search_btn.Visible = False
        '
        'search_cnt_label
        '
        Me.search_cnt_label.AutoSize = True
        Me.search_cnt_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.search_cnt_label.Location = New System.Drawing.Point(352, 74)
        Me.search_cnt_label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.search_cnt_label.Name = "search_cnt_label"
        Me.search_cnt_label.Size = New System.Drawing.Size(126, 16)
        Me.search_cnt_label.TabIndex = 75
        Me.search_cnt_label.Text = "search_cnt_label"
        Me.search_cnt_label.Visible = False
        '
        'Event_Run_Search_btn
        '
        Me.Event_Run_Search_btn.BackColor = System.Drawing.Color.PeachPuff
        Me.Event_Run_Search_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Event_Run_Search_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event_Run_Search_btn.Location = New System.Drawing.Point(659, 370)
        Me.Event_Run_Search_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Event_Run_Search_btn.Name = "Event_Run_Search_btn"
        Me.Event_Run_Search_btn.Size = New System.Drawing.Size(110, 23)
        Me.Event_Run_Search_btn.TabIndex = 77
        Me.Event_Run_Search_btn.Text = "Run Search"
        Me.Event_Run_Search_btn.UseVisualStyleBackColor = False
        Me.Event_Run_Search_btn.Visible = False
        '
        'event_search_btn
        '
        Me.event_search_btn.BackColor = System.Drawing.Color.PeachPuff
        Me.event_search_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.event_search_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.event_search_btn.Location = New System.Drawing.Point(777, 370)
        Me.event_search_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.event_search_btn.Name = "event_search_btn"
        Me.event_search_btn.Size = New System.Drawing.Size(126, 23)
        Me.event_search_btn.TabIndex = 76
        Me.event_search_btn.Text = "Search \ Report"
        Me.event_search_btn.UseVisualStyleBackColor = False
        '
        'tr_start
        '
        Me.tr_start.Checked = False
        Me.tr_start.CustomFormat = "yyyy-MM-dd"
        Me.tr_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr_start.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.tr_start.Location = New System.Drawing.Point(17, 215)
        Me.tr_start.Margin = New System.Windows.Forms.Padding(4)
        Me.tr_start.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.tr_start.MinDate = New Date(2012, 1, 1, 0, 0, 0, 0)
        Me.tr_start.Name = "tr_start"
        Me.tr_start.ShowCheckBox = True
        Me.tr_start.Size = New System.Drawing.Size(127, 24)
        Me.tr_start.TabIndex = 78
        Me.tr_start.Value = New Date(2012, 8, 27, 0, 0, 0, 0)
        '
        'tr_end
        '
        Me.tr_end.Checked = False
        Me.tr_end.CustomFormat = "yyyy-MM-dd"
        Me.tr_end.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr_end.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.tr_end.Location = New System.Drawing.Point(17, 263)
        Me.tr_end.Margin = New System.Windows.Forms.Padding(4)
        Me.tr_end.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.tr_end.Name = "tr_end"
        Me.tr_end.ShowCheckBox = True
        Me.tr_end.Size = New System.Drawing.Size(127, 24)
        Me.tr_end.TabIndex = 79
        '
        'tr_unit
        '
        Me.tr_unit.ContextMenuStrip = Me.ContextMenuStrip2
        Me.tr_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr_unit.Location = New System.Drawing.Point(168, 263)
        Me.tr_unit.Margin = New System.Windows.Forms.Padding(4)
        Me.tr_unit.MaxLength = 6
        Me.tr_unit.Name = "tr_unit"
        Me.tr_unit.Size = New System.Drawing.Size(95, 24)
        Me.tr_unit.TabIndex = 80
        '
        'tr_name
        '
        Me.tr_name.ContextMenuStrip = Me.ContextMenuStrip2
        Me.tr_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr_name.Location = New System.Drawing.Point(168, 215)
        Me.tr_name.Margin = New System.Windows.Forms.Padding(4)
        Me.tr_name.MaxLength = 20
        Me.tr_name.Name = "tr_name"
        Me.tr_name.Size = New System.Drawing.Size(204, 24)
        Me.tr_name.TabIndex = 81
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 198)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 18)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = "Start date"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 243)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 18)
        Me.Label11.TabIndex = 85
        Me.Label11.Text = "End date"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(165, 243)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 18)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "Account / Unit"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(165, 198)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 18)
        Me.Label14.TabIndex = 87
        Me.Label14.Text = "Name"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(413, 198)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 18)
        Me.Label15.TabIndex = 88
        Me.Label15.Text = "Sources"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(648, 198)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 18)
        Me.Label16.TabIndex = 89
        Me.Label16.Text = "Messages"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(165, 290)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 18)
        Me.Label17.TabIndex = 90
        Me.Label17.Text = "Code"
        '
        'tr_code
        '
        Me.tr_code.ContextMenuStrip = Me.ContextMenuStrip2
        Me.tr_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr_code.Location = New System.Drawing.Point(168, 309)
        Me.tr_code.Margin = New System.Windows.Forms.Padding(4)
        Me.tr_code.MaxLength = 10
        Me.tr_code.Name = "tr_code"
        Me.tr_code.Size = New System.Drawing.Size(95, 24)
        Me.tr_code.TabIndex = 91
        '
        'tr_loc1
        '
        Me.tr_loc1.DataSource = Me.BoardsBindingSource
        Me.tr_loc1.DisplayMember = "Name"
        Me.tr_loc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr_loc1.FormattingEnabled = True
        Me.tr_loc1.ItemHeight = 18
        Me.tr_loc1.Location = New System.Drawing.Point(407, 215)
        Me.tr_loc1.Margin = New System.Windows.Forms.Padding(4)
        Me.tr_loc1.Name = "tr_loc1"
        Me.tr_loc1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.tr_loc1.Size = New System.Drawing.Size(221, 58)
        Me.tr_loc1.TabIndex = 95
        '
        'BoardsBindingSource
        '
        Me.BoardsBindingSource.DataMember = "Boards"
        Me.BoardsBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'tr_loc2
        '
        Me.tr_loc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr_loc2.FormattingEnabled = True
        Me.tr_loc2.ItemHeight = 18
        Me.tr_loc2.Items.AddRange(New Object() {"Codice", "GarnoNor", "Management Software", "User", "SYS-MAN"})
        Me.tr_loc2.Location = New System.Drawing.Point(407, 271)
        Me.tr_loc2.Margin = New System.Windows.Forms.Padding(4)
        Me.tr_loc2.Name = "tr_loc2"
        Me.tr_loc2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.tr_loc2.Size = New System.Drawing.Size(221, 94)
        Me.tr_loc2.TabIndex = 96
        '
        'tr_message
        '
        Me.tr_message.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr_message.FormattingEnabled = True
        Me.tr_message.ItemHeight = 18
        Me.tr_message.Items.AddRange(New Object() {"**** ACCESS CONTROL ****", "Access Granted", "Area Closed", "Area Violation", "Auto Expired", "Codice Denied", "Egress", "Invalid Code", "Invalid Attempt 4", "Latch Code", "Locked Out", "No Previous Exit Recorded", "No Previous Exit Recorded", "Not Active", "PassBack", "Payment Due", "Soft-Pb Violation", "Tailgated on Entry", "Testing", "Time Violation", "Vacant Unit", "", "**** TENANT RECORD ****", "Added Record", "Auto Status Change", "Bulk Cards Added", "Changed Code", "Changed Record", "Codes Data Cleared", "Deleted all Temp TZ", "Deleted Record", "Entered ??", "Non-Tenant Code Added", "Non-Tenant Code Deleted", "Non-Tenant Code Updated", "Skipped Record", "Temp TZ Added", "Temp TZ Deleted", "Unknown AZ", "Unknown TZ", "Update Acknowledged", "Updated Record", "Validation Created", "Visitor Code Added", "Visitor Code Deleted", "Visitor code Expired", "Visitor Code Updated", "Visitor Date Changed", "Visitor Expo Changed", "", "**** GARNONOR ****", "Abnormal Shutdown", "Admin", "Codice Activated", "Codes DL Started", "Codes Downloaded", "Comm Port In Use", "Comm Ports Changed", "Computer Time Changed", "Configuration DL Started", "Configuration Downloaded", "Delq code Updated", "DL All Started", "Download Re-started", "Download Started", "Edit Counts", "Event Log Updated", "Full Sign 'Auto Mode'", "Full Sign 'Off'", "Full Sign 'Off' - Manual", "Full Sign 'On'", "Full Sign 'On' - Manual", "Holiday Mode Active", "Holiday Mode Inactive", "IP Mode Connected", "IP Mode Enabled", "IP Mode Retry", "Message Not Sent", "Message Sent", "On-Site Mode Started", "Overstay/Tailgate Sent", "Port Detected", "Program Shut Down", "Reboot PC", "Reboot SYSMAN 'B'", "Reboot SYSMAN 'T'", "Request Download", "Request Time", "Reset Counts", "Reset Counts - Manual", "Re-Sync Codes", "Sending Codes", "Sending Configuration", "Set SYSMAN IP", "Setting Changed", "Site Changed", "SM Firmware Update", "SYS-MAN Not Found", "SYS-MAN Off-Line", "SYS-MAN On-Line", "SYSMAN Reset Sent 'D'", "Testing Code", "Testing Port", "Time Sent", "UFLASH Mode Started", "Updated USB", "User Battery Test", "User", "", "**** RLY COMMANDS ****", "Codice Cmd - Hold", "Codice Cmd - Normal", "Codice Cmd - Open", "Relay Cmd - Area Closed", "Relay Cmd - Hold", "Relay Cmd - Holiday", "Relay Cmd - Lock-Out", "Relay Cmd - Normal", "Relay Cmd - Off", "Relay Cmd - On", "Relay Cmd - Open", "Relay Cmd - Timer Mode", "Relay Cmd - Timer Off", "Relay Cmd - Timers Off", "", "**** KEYPAD ****", "Alarm 1", "Alarm 2", "Keypad Off-Line", "Keypad On-Line", "Keypad Reset", "Relay Cmd", "Reset 1", "Reset 2", "", "**** CODICE ****", "Codice Activated", "Codice Cmd - Hold", "Codice Cmd - Normal", "Codice Cmd - Open", "Codice Denied", "Codice Disabled", "Codice Network Retrying", "Codice Started", "", "**** AIR-LINK ****", "AirLimk Cmd Error", "AirLink Test Sent", "RF Bandwidth", "RF Bandwidth Error", "RF Channel", "RF Channel Error", "RF Frequency", "RF Frequency Error", "RF Power Error", "RF Power Level", "RF Reset", "RF Reset Error", "RF Retries", "RF Retries Error", "", "**** MANAGEMENT ****", "DOMICO Interface", "Hummingbird Interface", "LifeOS Interface", "No Management Interface", "QuickBooks Interface", "QuickStor Interface", "RALRIRO Interface", "SiteLink API Mode", "SiteLink Interface", "Slave Site Interface", "Space Control Interface", "SS Manager Interface", "Stor Master Interface", "Storage Commander Interface", "StorEdge Interface", "SWAMP Interface", "SyraSoft Interface", "TRACKUM Interface", "WebSS Interface", "WinSen Interface", "Yardi G2 Interface", "Yardi Store Interface", "Reload all Codes", "Bad Code, Skipped Record", "", "**** ERRORS ****", "AZ DL Error", "Boards DL Error", "Codes DL Error", "EPROM Error", "KPC Receive Error", "Relay Cmd Error", "Re-sent Data Packet", "SM DL Error", "SYSMAN Bad Check-Sum", "SYSMAN Data Error", "SYSMAN Format Error", "SYS-MAN Polling Error", "SYS-MAN RX-Comm Problem", "SYS-MAN TX-Comm Problem", "Time Error", "TZ DL Error", "Unknown Command"})
        Me.tr_message.Location = New System.Drawing.Point(650, 217)
        Me.tr_message.Margin = New System.Windows.Forms.Padding(4)
        Me.tr_message.Name = "tr_message"
        Me.tr_message.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.tr_message.Size = New System.Drawing.Size(243, 148)
        Me.tr_message.TabIndex = 97
        '
        'tr_search_cnt_label
        '
        Me.tr_search_cnt_label.AutoSize = True
        Me.tr_search_cnt_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr_search_cnt_label.Location = New System.Drawing.Point(101, 337)
        Me.tr_search_cnt_label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.tr_search_cnt_label.Name = "tr_search_cnt_label"
        Me.tr_search_cnt_label.Size = New System.Drawing.Size(191, 24)
        Me.tr_search_cnt_label.TabIndex = 98
        Me.tr_search_cnt_label.Text = "tr_search_cnt_label"
        '
        'selected_cnt
        '
        Me.selected_cnt.AutoSize = True
        Me.selected_cnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selected_cnt.Location = New System.Drawing.Point(745, 198)
        Me.selected_cnt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.selected_cnt.Name = "selected_cnt"
        Me.selected_cnt.Size = New System.Drawing.Size(77, 18)
        Me.selected_cnt.TabIndex = 99
        Me.selected_cnt.Text = "Selected 0"
        '
        'make_codes_report_btn
        '
        Me.make_codes_report_btn.BackColor = System.Drawing.Color.PowderBlue
        Me.make_codes_report_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.make_codes_report_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.make_codes_report_btn.Location = New System.Drawing.Point(542, 69)
        Me.make_codes_report_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.make_codes_report_btn.Name = "make_codes_report_btn"
        Me.make_codes_report_btn.Size = New System.Drawing.Size(110, 23)
        Me.make_codes_report_btn.TabIndex = 101
        Me.make_codes_report_btn.Text = "Make Report"
        Me.make_codes_report_btn.UseVisualStyleBackColor = False
        Me.make_codes_report_btn.Visible = False
        '
        'make_log_report_btn
        '
        Me.make_log_report_btn.BackColor = System.Drawing.Color.PeachPuff
        Me.make_log_report_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.make_log_report_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.make_log_report_btn.Location = New System.Drawing.Point(542, 370)
        Me.make_log_report_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.make_log_report_btn.Name = "make_log_report_btn"
        Me.make_log_report_btn.Size = New System.Drawing.Size(110, 23)
        Me.make_log_report_btn.TabIndex = 102
        Me.make_log_report_btn.Text = "Make Report"
        Me.make_log_report_btn.UseVisualStyleBackColor = False
        Me.make_log_report_btn.Visible = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Gold
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(191, 372)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 18)
        Me.Label18.TabIndex = 103
        Me.Label18.Text = "Signed Off"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Visible = False
        '
        'minut_timer
        '
        Me.minut_timer.Enabled = True
        Me.minut_timer.Interval = 58000
        '
        'Comm_start_timer
        '
        Me.Comm_start_timer.Interval = 10000
        '
        'Print_time_doc
        '
        Me.Print_time_doc.DocumentName = "\layout2.ralriro "
        '
        'PrintP_time
        '
        Me.PrintP_time.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintP_time.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintP_time.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintP_time.Document = Me.Print_time_doc
        Me.PrintP_time.Enabled = True
        Me.PrintP_time.Icon = CType(resources.GetObject("PrintP_time.Icon"), System.Drawing.Icon)
        Me.PrintP_time.Name = "PrintP_time"
        Me.PrintP_time.Visible = False
        '
        'FileWatcher
        '
        Me.FileWatcher.EnableRaisingEvents = True
        Me.FileWatcher.Filter = "update.xml"
        Me.FileWatcher.NotifyFilter = System.IO.NotifyFilters.LastWrite
        Me.FileWatcher.Path = MachinePath("C:\KPCgate")
        Me.FileWatcher.SynchronizingObject = Me
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(139, 367)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 23)
        Me.Button1.TabIndex = 105
        Me.Button1.Text = "Validations"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(3, 366)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 30)
        Me.Button2.TabIndex = 106
        Me.Button2.Text = "^"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.CB_Vip)
        Me.Panel2.Controls.Add(Me.tempTZ_btn)
        Me.Panel2.Controls.Add(Me.CB_Vip_search)
        Me.Panel2.Controls.Add(Me.Codice_enabled_CB)
        Me.Panel2.Controls.Add(Me.Codice_E_Search)
        Me.Panel2.Location = New System.Drawing.Point(774, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(75, 59)
        Me.Panel2.TabIndex = 107
        '
        'Codice_enabled_CB
        '
        Me.Codice_enabled_CB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Codice_enabled_CB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Codes_BS, "Codice_enabled", True))
        Me.Codice_enabled_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codice_enabled_CB.Location = New System.Drawing.Point(-2, 43)
        Me.Codice_enabled_CB.Name = "Codice_enabled_CB"
        Me.Codice_enabled_CB.Size = New System.Drawing.Size(76, 19)
        Me.Codice_enabled_CB.TabIndex = 87
        Me.Codice_enabled_CB.Text = "Codice"
        Me.Codice_enabled_CB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Codice_enabled_CB.UseVisualStyleBackColor = True
        '
        'Codice_E_Search
        '
        Me.Codice_E_Search.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Codice_E_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codice_E_Search.Location = New System.Drawing.Point(-2, 43)
        Me.Codice_E_Search.Name = "Codice_E_Search"
        Me.Codice_E_Search.Size = New System.Drawing.Size(76, 19)
        Me.Codice_E_Search.TabIndex = 88
        Me.Codice_E_Search.Text = "Codice"
        Me.Codice_E_Search.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Codice_E_Search.UseVisualStyleBackColor = True
        Me.Codice_E_Search.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(774, -7)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(75, 10)
        Me.Panel5.TabIndex = 108
        '
        'tr_loc3
        '
        Me.tr_loc3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tr_loc3.DataSource = Me.BoardsBindingSource
        Me.tr_loc3.DisplayMember = "NameB"
        Me.tr_loc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr_loc3.FormattingEnabled = True
        Me.tr_loc3.ItemHeight = 18
        Me.tr_loc3.Location = New System.Drawing.Point(410, 346)
        Me.tr_loc3.Margin = New System.Windows.Forms.Padding(4)
        Me.tr_loc3.Name = "tr_loc3"
        Me.tr_loc3.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.tr_loc3.Size = New System.Drawing.Size(216, 18)
        Me.tr_loc3.TabIndex = 104
        '
        'sqlQueryTimer
        '
        Me.sqlQueryTimer.Interval = 5000
        '
        'QuickBooksTimer
        '
        Me.QuickBooksTimer.Interval = 30000
        '
        'quickbooks_btn
        '
        Me.quickbooks_btn.BackColor = System.Drawing.Color.Wheat
        Me.quickbooks_btn.Location = New System.Drawing.Point(37, 370)
        Me.quickbooks_btn.Name = "quickbooks_btn"
        Me.quickbooks_btn.Size = New System.Drawing.Size(114, 22)
        Me.quickbooks_btn.TabIndex = 109
        Me.quickbooks_btn.Text = "QuickBooks Update"
        Me.quickbooks_btn.UseVisualStyleBackColor = False
        Me.quickbooks_btn.Visible = False
        '
        'codesDG
        '
        Me.codesDG.AllowUserToAddRows = False
        Me.codesDG.AllowUserToDeleteRows = False
        Me.codesDG.AllowUserToResizeColumns = False
        Me.codesDG.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.PowderBlue
        Me.codesDG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.codesDG.AutoGenerateColumns = False
        Me.codesDG.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.codesDG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.codesDG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.codesDG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Unit_Column, Me.name_Column, Me.Code_Column, Me.status, Me.tz, Me.AccessZone, Me.Start, Me.Expire, Me.VIP, Me.Codice_enabled, Me.Account, Me.custom_msg, Me.track})
        Me.codesDG.DataSource = Me.Codes_BS
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.codesDG.DefaultCellStyle = DataGridViewCellStyle7
        Me.codesDG.Location = New System.Drawing.Point(3, 96)
        Me.codesDG.Margin = New System.Windows.Forms.Padding(4)
        Me.codesDG.MultiSelect = False
        Me.codesDG.Name = "codesDG"
        Me.codesDG.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.codesDG.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.codesDG.RowHeadersVisible = False
        Me.codesDG.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.codesDG.RowTemplate.Height = 24
        Me.codesDG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.codesDG.Size = New System.Drawing.Size(900, 270)
        Me.codesDG.TabIndex = 14
        '
        'Unit_Column
        '
        Me.Unit_Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Unit_Column.DataPropertyName = "unit"
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unit_Column.DefaultCellStyle = DataGridViewCellStyle9
        Me.Unit_Column.HeaderText = "UNIT"
        Me.Unit_Column.MinimumWidth = 60
        Me.Unit_Column.Name = "Unit_Column"
        Me.Unit_Column.ReadOnly = True
        Me.Unit_Column.Width = 80
        '
        'name_Column
        '
        Me.name_Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.name_Column.DataPropertyName = "name"
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name_Column.DefaultCellStyle = DataGridViewCellStyle10
        Me.name_Column.HeaderText = "NAME"
        Me.name_Column.MinimumWidth = 125
        Me.name_Column.Name = "name_Column"
        Me.name_Column.ReadOnly = True
        '
        'Code_Column
        '
        Me.Code_Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Code_Column.DataPropertyName = "code"
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code_Column.DefaultCellStyle = DataGridViewCellStyle11
        Me.Code_Column.HeaderText = "CODE"
        Me.Code_Column.MinimumWidth = 80
        Me.Code_Column.Name = "Code_Column"
        Me.Code_Column.ReadOnly = True
        Me.Code_Column.Width = 85
        '
        'status
        '
        Me.status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.status.DataPropertyName = "Status"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.status.DefaultCellStyle = DataGridViewCellStyle12
        Me.status.HeaderText = "STATUS"
        Me.status.MinimumWidth = 73
        Me.status.Name = "status"
        Me.status.ReadOnly = True
        Me.status.Width = 75
        '
        'tz
        '
        Me.tz.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.tz.DataPropertyName = "TZ"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tz.DefaultCellStyle = DataGridViewCellStyle13
        Me.tz.HeaderText = "ACCESS TIME"
        Me.tz.MinimumWidth = 100
        Me.tz.Name = "tz"
        Me.tz.ReadOnly = True
        Me.tz.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tz.Width = 115
        '
        'AccessZone
        '
        Me.AccessZone.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.AccessZone.DataPropertyName = "AccessZone"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AccessZone.DefaultCellStyle = DataGridViewCellStyle14
        Me.AccessZone.HeaderText = "ACCESS AREA"
        Me.AccessZone.MinimumWidth = 100
        Me.AccessZone.Name = "AccessZone"
        Me.AccessZone.ReadOnly = True
        Me.AccessZone.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AccessZone.Width = 115
        '
        'Start
        '
        Me.Start.DataPropertyName = "Start"
        Me.Start.HeaderText = "Start/Due"
        Me.Start.MinimumWidth = 70
        Me.Start.Name = "Start"
        Me.Start.ReadOnly = True
        Me.Start.Width = 70
        '
        'Expire
        '
        Me.Expire.DataPropertyName = "Expire"
        Me.Expire.HeaderText = "Exp/Lock"
        Me.Expire.MinimumWidth = 70
        Me.Expire.Name = "Expire"
        Me.Expire.ReadOnly = True
        Me.Expire.Width = 70
        '
        'VIP
        '
        Me.VIP.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.VIP.DataPropertyName = "VIP"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.NullValue = False
        Me.VIP.DefaultCellStyle = DataGridViewCellStyle15
        Me.VIP.HeaderText = "VIP"
        Me.VIP.MinimumWidth = 20
        Me.VIP.Name = "VIP"
        Me.VIP.ReadOnly = True
        Me.VIP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.VIP.Width = 25
        '
        'Codice_enabled
        '
        Me.Codice_enabled.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Codice_enabled.DataPropertyName = "Codice_enabled"
        Me.Codice_enabled.HeaderText = "C"
        Me.Codice_enabled.Name = "Codice_enabled"
        Me.Codice_enabled.ReadOnly = True
        Me.Codice_enabled.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Codice_enabled.Width = 25
        '
        'Account
        '
        Me.Account.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Account.DataPropertyName = "Account"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Account.DefaultCellStyle = DataGridViewCellStyle16
        Me.Account.HeaderText = "ACCOUNT"
        Me.Account.MaxInputLength = 20
        Me.Account.MinimumWidth = 75
        Me.Account.Name = "Account"
        Me.Account.ReadOnly = True
        Me.Account.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Account.Width = 75
        '
        'custom_msg
        '
        Me.custom_msg.DataPropertyName = "custom_msg"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.NullValue = False
        Me.custom_msg.DefaultCellStyle = DataGridViewCellStyle17
        Me.custom_msg.HeaderText = "A"
        Me.custom_msg.Name = "custom_msg"
        Me.custom_msg.ReadOnly = True
        Me.custom_msg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.custom_msg.Width = 25
        '
        'track
        '
        Me.track.DataPropertyName = "track"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.NullValue = False
        Me.track.DefaultCellStyle = DataGridViewCellStyle18
        Me.track.HeaderText = "T"
        Me.track.Name = "track"
        Me.track.ReadOnly = True
        Me.track.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.track.Width = 25
        '
        'Uses_lable
        '
        Me.Uses_lable.AutoSize = True
        Me.Uses_lable.Enabled = False
        Me.Uses_lable.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uses_lable.Location = New System.Drawing.Point(117, 373)
        Me.Uses_lable.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Uses_lable.Name = "Uses_lable"
        Me.Uses_lable.Size = New System.Drawing.Size(99, 18)
        Me.Uses_lable.TabIndex = 85
        Me.Uses_lable.Text = "Usage Value :"
        Me.Uses_lable.Visible = False
        '
        'AccountcodesBindingSource
        '
        Me.AccountcodesBindingSource.DataMember = "Account_name"
        Me.AccountcodesBindingSource.DataSource = Me.AccountBindingSource
        '
        'NotifyIcon
        '
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Tag = "hi"
        Me.NotifyIcon.Text = "KP-Control"
        Me.NotifyIcon.Visible = True
        '
        'ContextMenuStripNotifyIcon
        '
        Me.ContextMenuStripNotifyIcon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.ToolStripSeparator1, Me.OpenToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ContextMenuStripNotifyIcon.Name = "ContextMenuStripNotifyIcon"
        Me.ContextMenuStripNotifyIcon.Size = New System.Drawing.Size(161, 74)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.ReadOnly = True
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 18)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'CurrentSiteNameComboBox
        '
        Me.CurrentSiteNameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CurrentSiteBindingSource, "CurrentSiteName", True))
        Me.CurrentSiteNameComboBox.DataSource = Me.SitesBindingSource
        Me.CurrentSiteNameComboBox.DisplayMember = "Site_name"
        Me.CurrentSiteNameComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentSiteNameComboBox.FormattingEnabled = True
        Me.CurrentSiteNameComboBox.Location = New System.Drawing.Point(36, 369)
        Me.CurrentSiteNameComboBox.Name = "CurrentSiteNameComboBox"
        Me.CurrentSiteNameComboBox.Size = New System.Drawing.Size(148, 24)
        Me.CurrentSiteNameComboBox.TabIndex = 110
        Me.CurrentSiteNameComboBox.Visible = False
        '
        'CurrentSiteBindingSource
        '
        Me.CurrentSiteBindingSource.DataMember = "CurrentSite"
        Me.CurrentSiteBindingSource.DataSource = Me.SitesDataSet
        '
        'SitesDataSet
        '
        Me.SitesDataSet.DataSetName = "SitesDataSet"
        Me.SitesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SitesBindingSource
        '
        Me.SitesBindingSource.DataMember = "Sites"
        Me.SitesBindingSource.DataSource = Me.SitesDataSet
        '
        'API_timer
        '
        Me.API_timer.Interval = 60000
        '
        'ME_Lable
        '
        Me.ME_Lable.AutoSize = True
        Me.ME_Lable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ME_Lable.ForeColor = System.Drawing.Color.Green
        Me.ME_Lable.Location = New System.Drawing.Point(359, 74)
        Me.ME_Lable.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ME_Lable.Name = "ME_Lable"
        Me.ME_Lable.Size = New System.Drawing.Size(399, 16)
        Me.ME_Lable.TabIndex = 93
        Me.ME_Lable.Text = "Multi Edit - Select records first with [CTRL]-Click then edit"
        Me.ME_Lable.Visible = False
        '
        'Edit_Mode
        '
        Me.Edit_Mode.AutoSize = True
        Me.Edit_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Edit_Mode.ForeColor = System.Drawing.Color.Red
        Me.Edit_Mode.Location = New System.Drawing.Point(905, 68)
        Me.Edit_Mode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Edit_Mode.Name = "Edit_Mode"
        Me.Edit_Mode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Edit_Mode.Size = New System.Drawing.Size(118, 25)
        Me.Edit_Mode.TabIndex = 93
        Me.Edit_Mode.Text = "Edit Mode"
        Me.Edit_Mode.Visible = False
        '
        'AC_stat
        '
        Me.AC_stat.BackColor = System.Drawing.Color.Salmon
        Me.AC_stat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AC_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AC_stat.Location = New System.Drawing.Point(649, 671)
        Me.AC_stat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AC_stat.Name = "AC_stat"
        Me.AC_stat.Size = New System.Drawing.Size(60, 18)
        Me.AC_stat.TabIndex = 112
        Me.AC_stat.Text = "AC Fail"
        Me.AC_stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AC_stat.Visible = False
        '
        'Gate_stat
        '
        Me.Gate_stat.BackColor = System.Drawing.Color.Gold
        Me.Gate_stat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gate_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gate_stat.Location = New System.Drawing.Point(278, 372)
        Me.Gate_stat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Gate_stat.Name = "Gate_stat"
        Me.Gate_stat.Size = New System.Drawing.Size(84, 18)
        Me.Gate_stat.TabIndex = 113
        Me.Gate_stat.Text = "Held Open"
        Me.Gate_stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Gate_stat.Visible = False
        '
        'Board_stat
        '
        Me.Board_stat.BackColor = System.Drawing.Color.Salmon
        Me.Board_stat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Board_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Board_stat.Location = New System.Drawing.Point(470, 671)
        Me.Board_stat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Board_stat.Name = "Board_stat"
        Me.Board_stat.Size = New System.Drawing.Size(86, 18)
        Me.Board_stat.TabIndex = 114
        Me.Board_stat.Text = "KP Off-Line"
        Me.Board_stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Board_stat.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Control
        Me.Panel6.Controls.Add(Me.TrackCB)
        Me.Panel6.Controls.Add(Me.trackcb_search)
        Me.Panel6.Controls.Add(Me.Custom_msg_chkbox)
        Me.Panel6.Controls.Add(Me.Custom_msg_serch)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Location = New System.Drawing.Point(449, -15)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(65, 46)
        Me.Panel6.TabIndex = 108
        Me.Panel6.Visible = False
        '
        'TrackCB
        '
        Me.TrackCB.BackColor = System.Drawing.Color.LightGray
        Me.TrackCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Codes_BS, "track", True))
        Me.TrackCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrackCB.Location = New System.Drawing.Point(48, 19)
        Me.TrackCB.Name = "TrackCB"
        Me.TrackCB.Size = New System.Drawing.Size(16, 24)
        Me.TrackCB.TabIndex = 96
        Me.TrackCB.UseVisualStyleBackColor = False
        Me.TrackCB.Visible = False
        '
        'trackcb_search
        '
        Me.trackcb_search.BackColor = System.Drawing.Color.LightGray
        Me.trackcb_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackcb_search.Location = New System.Drawing.Point(48, 19)
        Me.trackcb_search.Name = "trackcb_search"
        Me.trackcb_search.Size = New System.Drawing.Size(16, 24)
        Me.trackcb_search.TabIndex = 97
        Me.trackcb_search.UseVisualStyleBackColor = False
        Me.trackcb_search.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.LightGray
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(29, 18)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 25)
        Me.Label22.TabIndex = 97
        Me.Label22.Text = "T"
        Me.Label22.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(447, -7)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(66, 10)
        Me.Panel7.TabIndex = 115
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.rpt_time_btn)
        Me.GroupBox1.Controls.Add(Me.rpt_count_btn)
        Me.GroupBox1.Controls.Add(Me.Rpt_count_text)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(265, 241)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 98)
        Me.GroupBox1.TabIndex = 116
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Analytics "
        Me.GroupBox1.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(13, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Visit / Hours :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rpt_time_btn
        '
        Me.rpt_time_btn.Location = New System.Drawing.Point(12, 69)
        Me.rpt_time_btn.Name = "rpt_time_btn"
        Me.rpt_time_btn.Size = New System.Drawing.Size(127, 23)
        Me.rpt_time_btn.TabIndex = 2
        Me.rpt_time_btn.Text = "On Site by Hours"
        Me.rpt_time_btn.UseVisualStyleBackColor = True
        '
        'rpt_count_btn
        '
        Me.rpt_count_btn.Location = New System.Drawing.Point(12, 42)
        Me.rpt_count_btn.Name = "rpt_count_btn"
        Me.rpt_count_btn.Size = New System.Drawing.Size(127, 23)
        Me.rpt_count_btn.TabIndex = 1
        Me.rpt_count_btn.Text = "On Site by Vist"
        Me.rpt_count_btn.UseVisualStyleBackColor = True
        '
        'Rpt_count_text
        '
        Me.Rpt_count_text.Location = New System.Drawing.Point(100, 16)
        Me.Rpt_count_text.MaxLength = 4
        Me.Rpt_count_text.Name = "Rpt_count_text"
        Me.Rpt_count_text.Size = New System.Drawing.Size(39, 22)
        Me.Rpt_count_text.TabIndex = 0
        Me.Rpt_count_text.Text = "10"
        '
        'Test_Code
        '
        Me.Test_Code.BackColor = System.Drawing.Color.LightGreen
        Me.Test_Code.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Test_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Test_Code.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Test_Code.Location = New System.Drawing.Point(95, 2)
        Me.Test_Code.Margin = New System.Windows.Forms.Padding(4)
        Me.Test_Code.Name = "Test_Code"
        Me.Test_Code.Size = New System.Drawing.Size(93, 23)
        Me.Test_Code.TabIndex = 117
        Me.Test_Code.Text = "Test Code"
        Me.Test_Code.UseVisualStyleBackColor = False
        '
        'test_code_grp
        '
        Me.test_code_grp.Controls.Add(Me.open_btn)
        Me.test_code_grp.Controls.Add(Me.Test_Code)
        Me.test_code_grp.Controls.Add(Me.kp_sim_btn)
        Me.test_code_grp.Controls.Add(Me.test_coad_brd)
        Me.test_code_grp.Location = New System.Drawing.Point(255, 67)
        Me.test_code_grp.Name = "test_code_grp"
        Me.test_code_grp.Size = New System.Drawing.Size(460, 29)
        Me.test_code_grp.TabIndex = 120
        Me.test_code_grp.TabStop = False
        '
        'open_btn
        '
        Me.open_btn.BackColor = System.Drawing.Color.LightGreen
        Me.open_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.open_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.open_btn.Location = New System.Drawing.Point(365, 2)
        Me.open_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.open_btn.Name = "open_btn"
        Me.open_btn.Size = New System.Drawing.Size(93, 23)
        Me.open_btn.TabIndex = 124
        Me.open_btn.Text = "Open Once"
        Me.open_btn.UseVisualStyleBackColor = False
        '
        'kp_sim_btn
        '
        Me.kp_sim_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kp_sim_btn.Location = New System.Drawing.Point(-1, 2)
        Me.kp_sim_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.kp_sim_btn.Name = "kp_sim_btn"
        Me.kp_sim_btn.Size = New System.Drawing.Size(90, 23)
        Me.kp_sim_btn.TabIndex = 123
        Me.kp_sim_btn.Text = "Show KP"
        Me.kp_sim_btn.UseVisualStyleBackColor = True
        '
        'test_coad_brd
        '
        Me.test_coad_brd.DataSource = Me.BoardsBindingSource
        Me.test_coad_brd.DisplayMember = "Name"
        Me.test_coad_brd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.test_coad_brd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.test_coad_brd.FormattingEnabled = True
        Me.test_coad_brd.Location = New System.Drawing.Point(194, 0)
        Me.test_coad_brd.Name = "test_coad_brd"
        Me.test_coad_brd.Size = New System.Drawing.Size(165, 26)
        Me.test_coad_brd.TabIndex = 121
        Me.test_coad_brd.ValueMember = "Board"
        '
        'codice_code_LB
        '
        Me.codice_code_LB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysManBindingSource, "Site_Name", True))
        Me.codice_code_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codice_code_LB.ForeColor = System.Drawing.Color.Green
        Me.codice_code_LB.Location = New System.Drawing.Point(199, 0)
        Me.codice_code_LB.Name = "codice_code_LB"
        Me.codice_code_LB.Size = New System.Drawing.Size(135, 23)
        Me.codice_code_LB.TabIndex = 128
        Me.codice_code_LB.Text = "Codice"
        Me.codice_code_LB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SysManBindingSource
        '
        Me.SysManBindingSource.DataMember = "SysMan"
        Me.SysManBindingSource.DataSource = Me.GarnoNorSettingsDataSet
        '
        'GarnoNorSettingsDataSet
        '
        Me.GarnoNorSettingsDataSet.DataSetName = "GarnoNorSettingsDataSet"
        Me.GarnoNorSettingsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Bat_stat
        '
        Me.Bat_stat.BackColor = System.Drawing.Color.Salmon
        Me.Bat_stat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bat_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bat_stat.Location = New System.Drawing.Point(714, 671)
        Me.Bat_stat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Bat_stat.Name = "Bat_stat"
        Me.Bat_stat.Size = New System.Drawing.Size(80, 18)
        Me.Bat_stat.TabIndex = 121
        Me.Bat_stat.Text = "BATT Fail"
        Me.Bat_stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Bat_stat.Visible = False
        '
        'codice_stat_label
        '
        Me.codice_stat_label.BackColor = System.Drawing.Color.Salmon
        Me.codice_stat_label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.codice_stat_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codice_stat_label.Location = New System.Drawing.Point(561, 671)
        Me.codice_stat_label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.codice_stat_label.Name = "codice_stat_label"
        Me.codice_stat_label.Size = New System.Drawing.Size(83, 18)
        Me.codice_stat_label.TabIndex = 122
        Me.codice_stat_label.Text = "Codice Off"
        Me.codice_stat_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.codice_stat_label.Visible = False
        '
        'Holiday
        '
        Me.Holiday.BackColor = System.Drawing.Color.Gold
        Me.Holiday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Holiday.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Holiday.Location = New System.Drawing.Point(367, 372)
        Me.Holiday.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Holiday.Name = "Holiday"
        Me.Holiday.Size = New System.Drawing.Size(64, 18)
        Me.Holiday.TabIndex = 123
        Me.Holiday.Text = "Holiday"
        Me.Holiday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Holiday.Visible = False
        '
        'TZ_TA
        '
        Me.TZ_TA.ClearBeforeFill = True
        '
        'Relay_Times_DS
        '
        Me.Relay_Times_DS.DataSetName = "Relay_Times_DS"
        Me.Relay_Times_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Relay_Times_TableBindingSource
        '
        Me.Relay_Times_TableBindingSource.DataMember = "Relay_Times_Table"
        Me.Relay_Times_TableBindingSource.DataSource = Me.Relay_Times_DS
        '
        'Relay_Times_TableTableAdapter
        '
        Me.Relay_Times_TableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Relay_Times_TableTableAdapter = Me.Relay_Times_TableTableAdapter
        Me.TableAdapterManager.UpdateOrder = GarnoNor.Relay_Times_DSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "ReportDataSet"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Report_Codes_BS
        '
        Me.Report_Codes_BS.DataMember = "codes"
        Me.Report_Codes_BS.DataSource = Me.ReportDataSet
        '
        'Report_Codes_TA
        '
        Me.Report_Codes_TA.ClearBeforeFill = True
        '
        'Report_TAM
        '
        Me.Report_TAM.BackupDataSetBeforeUpdate = False
        Me.Report_TAM.codesTableAdapter = Me.Report_Codes_TA
        Me.Report_TAM.counts_history_reportTableAdapter = Nothing
        Me.Report_TAM.counts_historyTableAdapter = Nothing
        Me.Report_TAM.lane_countsTableAdapter = Nothing
        Me.Report_TAM.logTableAdapter = Nothing
        Me.Report_TAM.total_countsTableAdapter = Nothing
        Me.Report_TAM.UpdateOrder = GarnoNor.ReportDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Report_Log_TA
        '
        Me.Report_Log_TA.ClearBeforeFill = True
        '
        'Report_Log_BS
        '
        Me.Report_Log_BS.DataMember = "log"
        Me.Report_Log_BS.DataSource = Me.ReportDataSet
        '
        'Counts_historyBindingSource
        '
        Me.Counts_historyBindingSource.DataMember = "counts_history"
        Me.Counts_historyBindingSource.DataSource = Me.ReportDataSet
        '
        'Counts_historyTableAdapter
        '
        Me.Counts_historyTableAdapter.ClearBeforeFill = True
        '
        'HolidaysTableAdapter
        '
        Me.HolidaysTableAdapter.ClearBeforeFill = True
        '
        'CurrentSiteTableAdapter
        '
        Me.CurrentSiteTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager4
        '
        Me.TableAdapterManager4.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager4.CurrentSiteTableAdapter = Me.CurrentSiteTableAdapter
        Me.TableAdapterManager4.SitesTableAdapter = Me.SitesTableAdapter
        Me.TableAdapterManager4.UpdateOrder = GarnoNor.SitesDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SitesTableAdapter
        '
        Me.SitesTableAdapter.ClearBeforeFill = True
        '
        'KPZonesTableAdapter
        '
        Me.KPZonesTableAdapter.ClearBeforeFill = True
        '
        'CountsTableAdapter
        '
        Me.CountsTableAdapter.ClearBeforeFill = True
        '
        'BoardsTableAdapter
        '
        Me.BoardsTableAdapter.ClearBeforeFill = True
        '
        'Boards_TableAdapterManager
        '
        Me.Boards_TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.Boards_TableAdapterManager.BoardsTableAdapter = Nothing
        Me.Boards_TableAdapterManager.Connection = Nothing
        Me.Boards_TableAdapterManager.countsTableAdapter = Nothing
        Me.Boards_TableAdapterManager.KPZonesTableAdapter = Nothing
        Me.Boards_TableAdapterManager.RelaysTableAdapter = Nothing
        Me.Boards_TableAdapterManager.UpdateOrder = GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'kpzone_TableAdapterManager
        '
        Me.kpzone_TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.kpzone_TableAdapterManager.BoardsTableAdapter = Nothing
        Me.kpzone_TableAdapterManager.Connection = Nothing
        Me.kpzone_TableAdapterManager.countsTableAdapter = Nothing
        Me.kpzone_TableAdapterManager.KPZonesTableAdapter = Nothing
        Me.kpzone_TableAdapterManager.RelaysTableAdapter = Nothing
        Me.kpzone_TableAdapterManager.UpdateOrder = GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CountsBindingSource
        '
        Me.CountsBindingSource.DataMember = "counts"
        Me.CountsBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'CodesTableAdapter
        '
        Me.CodesTableAdapter.ClearBeforeFill = True
        '
        'ChangesTableAdapter
        '
        Me.ChangesTableAdapter.ClearBeforeFill = True
        '
        'ChangesBindingSource
        '
        Me.ChangesBindingSource.DataMember = "changes"
        Me.ChangesBindingSource.DataSource = Me.KeypadDataSet
        '
        'Codes_TableAdapterManager
        '
        Me.Codes_TableAdapterManager.AccountTableAdapter = Nothing
        Me.Codes_TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.Codes_TableAdapterManager.changesTableAdapter = Nothing
        Me.Codes_TableAdapterManager.codesTableAdapter = Nothing
        Me.Codes_TableAdapterManager.Connection = Nothing
        Me.Codes_TableAdapterManager.delinquentsTableAdapter = Nothing
        Me.Codes_TableAdapterManager.OnSiteTableAdapter = Nothing
        Me.Codes_TableAdapterManager.TempTZTableAdapter = Nothing
        Me.Codes_TableAdapterManager.UpdateOrder = GarnoNor.keypadDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TempTZBindingSource
        '
        Me.TempTZBindingSource.DataMember = "TempTZ"
        Me.TempTZBindingSource.DataSource = Me.KeypadDataSet
        '
        'TempTZTableAdapter
        '
        Me.TempTZTableAdapter.ClearBeforeFill = True
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'SettingsTableAdapter
        '
        Me.SettingsTableAdapter.ClearBeforeFill = True
        '
        'SysManTableAdapter
        '
        Me.SysManTableAdapter.ClearBeforeFill = True
        '
        'Controls_statusTableAdapter
        '
        Me.Controls_statusTableAdapter.ClearBeforeFill = True
        '
        'settingsTableAdapterManager
        '
        Me.settingsTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.settingsTableAdapterManager.Connection = Nothing
        Me.settingsTableAdapterManager.controls_statusTableAdapter = Nothing
        Me.settingsTableAdapterManager.SettingsTableAdapter = Nothing
        Me.settingsTableAdapterManager.SysManTableAdapter = Nothing
        Me.settingsTableAdapterManager.UpdateOrder = GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "Settings"
        Me.SettingsBindingSource.DataSource = Me.GarnoNorSettingsDataSet
        '
        'Controls_statusBindingSource
        '
        Me.Controls_statusBindingSource.DataMember = "controls_status"
        Me.Controls_statusBindingSource.DataSource = Me.GarnoNorSettingsDataSet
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
        'TableAdapterManager3
        '
        Me.TableAdapterManager3.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager3.SMSTableAdapter = Me.SMSTableAdapter
        Me.TableAdapterManager3.UpdateOrder = GarnoNor.SMS_SettingsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.delay_updatesTableAdapter = Nothing
        Me.TableAdapterManager1.HolidaysTableAdapter = Nothing
        Me.TableAdapterManager1.timezonesTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = GarnoNor.TZ_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'HolidaysBindingSource
        '
        Me.HolidaysBindingSource.DataMember = "Holidays"
        Me.HolidaysBindingSource.DataSource = Me.TZ_DataSet
        '
        'Delay_updatesBindingSource
        '
        Me.Delay_updatesBindingSource.DataMember = "delay_updates"
        Me.Delay_updatesBindingSource.DataSource = Me.TZ_DataSet
        '
        'Delay_updatesTableAdapter
        '
        Me.Delay_updatesTableAdapter.ClearBeforeFill = True
        '
        'DelinquentsBindingSource
        '
        Me.DelinquentsBindingSource.DataMember = "delinquents"
        Me.DelinquentsBindingSource.DataSource = Me.KeypadDataSet
        '
        'DelinquentsTableAdapter
        '
        Me.DelinquentsTableAdapter.ClearBeforeFill = True
        '
        'LogTA
        '
        Me.LogTA.ClearBeforeFill = True
        '
        'StatusTableAdapter
        '
        Me.StatusTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.logTableAdapter = Nothing
        Me.TableAdapterManager2.statusTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = GarnoNor.kplogdbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "status"
        Me.StatusBindingSource.DataSource = Me.log_DataSet
        '
        'StatusBindingSource1
        '
        Me.StatusBindingSource1.DataMember = "status"
        Me.StatusBindingSource1.DataSource = Me.log_DataSet
        '
        'Quit
        '
        Me.Quit.BackColor = System.Drawing.Color.LightGray
        Me.Quit.Enabled = False
        Me.Quit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Quit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quit.Location = New System.Drawing.Point(136, 369)
        Me.Quit.Margin = New System.Windows.Forms.Padding(4)
        Me.Quit.Name = "Quit"
        Me.Quit.Size = New System.Drawing.Size(110, 25)
        Me.Quit.TabIndex = 124
        Me.Quit.Text = "Exit"
        Me.Quit.UseVisualStyleBackColor = False
        Me.Quit.Visible = False
        '
        'alarm2_lb
        '
        Me.alarm2_lb.BackColor = System.Drawing.Color.Salmon
        Me.alarm2_lb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.alarm2_lb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alarm2_lb.Location = New System.Drawing.Point(866, 671)
        Me.alarm2_lb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.alarm2_lb.Name = "alarm2_lb"
        Me.alarm2_lb.Size = New System.Drawing.Size(62, 18)
        Me.alarm2_lb.TabIndex = 125
        Me.alarm2_lb.Text = "Alarm 2"
        Me.alarm2_lb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.alarm2_lb.Visible = False
        '
        'alarm1_lb
        '
        Me.alarm1_lb.BackColor = System.Drawing.Color.Salmon
        Me.alarm1_lb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.alarm1_lb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alarm1_lb.Location = New System.Drawing.Point(799, 671)
        Me.alarm1_lb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.alarm1_lb.Name = "alarm1_lb"
        Me.alarm1_lb.Size = New System.Drawing.Size(62, 18)
        Me.alarm1_lb.TabIndex = 126
        Me.alarm1_lb.Text = "Alarm 1"
        Me.alarm1_lb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.alarm1_lb.Visible = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Salmon
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(933, 671)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(87, 18)
        Me.Label23.TabIndex = 127
        Me.Label23.Text = "KP Tamper"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.Visible = False
        '
        'sys_info_grp
        '
        Me.sys_info_grp.Controls.Add(Me.QR_btn)
        Me.sys_info_grp.Controls.Add(Me.codice_code_LB)
        Me.sys_info_grp.Controls.Add(Site_NameLabel)
        Me.sys_info_grp.Location = New System.Drawing.Point(438, 370)
        Me.sys_info_grp.Name = "sys_info_grp"
        Me.sys_info_grp.Size = New System.Drawing.Size(331, 23)
        Me.sys_info_grp.TabIndex = 128
        Me.sys_info_grp.TabStop = False
        Me.sys_info_grp.Visible = False
        '
        'QR_btn
        '
        Me.QR_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QR_btn.Location = New System.Drawing.Point(157, -1)
        Me.QR_btn.Name = "QR_btn"
        Me.QR_btn.Size = New System.Drawing.Size(38, 23)
        Me.QR_btn.TabIndex = 131
        Me.QR_btn.Text = "QR"
        Me.QR_btn.UseVisualStyleBackColor = True
        '
        'Add_mode
        '
        Me.Add_mode.AutoSize = True
        Me.Add_mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add_mode.ForeColor = System.Drawing.Color.Red
        Me.Add_mode.Location = New System.Drawing.Point(905, 68)
        Me.Add_mode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Add_mode.Name = "Add_mode"
        Me.Add_mode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Add_mode.Size = New System.Drawing.Size(118, 25)
        Me.Add_mode.TabIndex = 129
        Me.Add_mode.Text = "Add Mode"
        Me.Add_mode.Visible = False
        '
        'del_mode
        '
        Me.del_mode.AutoSize = True
        Me.del_mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.del_mode.ForeColor = System.Drawing.Color.Red
        Me.del_mode.Location = New System.Drawing.Point(905, 68)
        Me.del_mode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.del_mode.Name = "del_mode"
        Me.del_mode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.del_mode.Size = New System.Drawing.Size(112, 25)
        Me.del_mode.TabIndex = 130
        Me.del_mode.Text = "Del Mode"
        Me.del_mode.Visible = False
        '
        'ME_mode
        '
        Me.ME_mode.AutoSize = True
        Me.ME_mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ME_mode.ForeColor = System.Drawing.Color.Red
        Me.ME_mode.Location = New System.Drawing.Point(905, 68)
        Me.ME_mode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ME_mode.Name = "ME_mode"
        Me.ME_mode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ME_mode.Size = New System.Drawing.Size(119, 25)
        Me.ME_mode.TabIndex = 131
        Me.ME_mode.Text = "M-E Mode"
        Me.ME_mode.Visible = False
        '
        'dup_mode
        '
        Me.dup_mode.AutoSize = True
        Me.dup_mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dup_mode.ForeColor = System.Drawing.Color.Red
        Me.dup_mode.Location = New System.Drawing.Point(905, 68)
        Me.dup_mode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.dup_mode.Name = "dup_mode"
        Me.dup_mode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.dup_mode.Size = New System.Drawing.Size(119, 25)
        Me.dup_mode.TabIndex = 132
        Me.dup_mode.Text = "Dup Mode"
        Me.dup_mode.Visible = False
        '
        'Report_Timer
        '
        Me.Report_Timer.Interval = 300000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1024, 693)
        Me.Controls.Add(Me.sys_info_grp)
        Me.Controls.Add(Me.Gate_stat)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Holiday)
        Me.Controls.Add(Me.StatusLabel2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.alarm1_lb)
        Me.Controls.Add(Me.quickbooks_btn)
        Me.Controls.Add(Me.alarm2_lb)
        Me.Controls.Add(Me.CurrentSiteNameComboBox)
        Me.Controls.Add(Me.codesDG)
        Me.Controls.Add(Me.tr_loc3)
        Me.Controls.Add(Me.search_btn)
        Me.Controls.Add(Me.test_code_grp)
        Me.Controls.Add(Me.ME_Lable)
        Me.Controls.Add(Me.codice_stat_label)
        Me.Controls.Add(Me.Bat_stat)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Board_stat)
        Me.Controls.Add(Me.AC_stat)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.logDG)
        Me.Controls.Add(Me.make_log_report_btn)
        Me.Controls.Add(Me.make_codes_report_btn)
        Me.Controls.Add(Me.event_search_btn)
        Me.Controls.Add(Me.Event_Run_Search_btn)
        Me.Controls.Add(Me.Run_Search_btn)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Codes_BN)
        Me.Controls.Add(Me.Codes_BN2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tr_name)
        Me.Controls.Add(Me.tr_unit)
        Me.Controls.Add(Me.tr_end)
        Me.Controls.Add(Me.tr_start)
        Me.Controls.Add(Me.tr_message)
        Me.Controls.Add(Me.tr_loc1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tr_code)
        Me.Controls.Add(Me.selected_cnt)
        Me.Controls.Add(Me.tr_search_cnt_label)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tr_loc2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.search_cnt_label)
        Me.Controls.Add(Me.Maxcnt_TB)
        Me.Controls.Add(Me.Count_TB)
        Me.Controls.Add(Me.Uses_lable)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Quit)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.StatusLabel3)
        Me.Controls.Add(Me.wait)
        Me.Controls.Add(Me.dup_mode)
        Me.Controls.Add(Me.ME_mode)
        Me.Controls.Add(Me.del_mode)
        Me.Controls.Add(Me.Add_mode)
        Me.Controls.Add(Me.Edit_Mode)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KEYPAD CONTROL by ZalvoNex    ver 7.14.2026A               "
        CType(Me.Codes_BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TZDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codes_BN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Codes_BN.ResumeLayout(False)
        Me.Codes_BN.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KPZonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codes_BN2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Codes_BN2.ResumeLayout(False)
        Me.Codes_BN2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.logDG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KPLog_BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.log_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileWatcher, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Sysman_responceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.codesDG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountcodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripNotifyIcon.ResumeLayout(False)
        Me.ContextMenuStripNotifyIcon.PerformLayout()
        CType(Me.CurrentSiteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.test_code_grp.ResumeLayout(False)
        CType(Me.SysManBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay_Times_DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay_Times_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Codes_BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Log_BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Counts_historyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempTZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Controls_statusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMS_SettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HolidaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Delay_updatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelinquentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sys_info_grp.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
