Partial Class kp_Boards_form

    <System.Diagnostics.DebuggerNonUserCode()> _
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.KP_BoardsDataSet = New GarnoNor.KP_BoardsDataSet()
        Me.BoardsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoardsTableAdapter1 = New GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter()
        Me.BoardsTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter()
        Me.KPZonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KPZonesTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.KPZonesTableAdapter()
        Me.TableAdapterManager1 = New GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BoardsBindingSource1BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.active = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.board = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.entryexit1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.passback = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Arming = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ShowNames = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.KP_Type = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.KP_COM_Source = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Relaytimers = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.AllowDue = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NameB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntryExitB = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SYSMAN_Relays = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.AUX_Relay_Board = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.relay = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.timer_enable = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BoardsBindingSource1BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BoardsDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.zone_rely_setup_btn = New System.Windows.Forms.Button()
        Me.Btn_Done = New System.Windows.Forms.Button()
        Me.USB_Btn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.KPZonesDataGridView = New System.Windows.Forms.DataGridView()
        Me.GroupBox = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.eleGroupBox = New System.Windows.Forms.GroupBox()
        Me.Fl1CheckBox = New System.Windows.Forms.CheckBox()
        Me.F1nameTextBox = New System.Windows.Forms.TextBox()
        Me.F1timeTextBox = New System.Windows.Forms.TextBox()
        Me.Fl2CheckBox = New System.Windows.Forms.CheckBox()
        Me.F2nameTextBox = New System.Windows.Forms.TextBox()
        Me.F2timeTextBox = New System.Windows.Forms.TextBox()
        Me.Fl3CheckBox = New System.Windows.Forms.CheckBox()
        Me.F3nameTextBox = New System.Windows.Forms.TextBox()
        Me.F3timeTextBox = New System.Windows.Forms.TextBox()
        Me.Fl4CheckBox = New System.Windows.Forms.CheckBox()
        Me.F4nameTextBox = New System.Windows.Forms.TextBox()
        Me.F4timeTextBox = New System.Windows.Forms.TextBox()
        Me.Fl5CheckBox = New System.Windows.Forms.CheckBox()
        Me.F5nameTextBox = New System.Windows.Forms.TextBox()
        Me.F5timeTextBox = New System.Windows.Forms.TextBox()
        Me.Fl6CheckBox = New System.Windows.Forms.CheckBox()
        Me.F6nameTextBox = New System.Windows.Forms.TextBox()
        Me.F6timeTextBox = New System.Windows.Forms.TextBox()
        Me.Fl7CheckBox = New System.Windows.Forms.CheckBox()
        Me.F7nameTextBox = New System.Windows.Forms.TextBox()
        Me.F7timeTextBox = New System.Windows.Forms.TextBox()
        Me.F8nameTextBox = New System.Windows.Forms.TextBox()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KPZonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardsBindingSource1BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardsDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KPZonesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoardsBindingSource1BindingNavigator.SuspendLayout()
        Me.BindingNavigator1.SuspendLayout()
        Me.GroupBox.SuspendLayout()
        Me.eleGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'KP_BoardsDataSet
        '
        Me.KP_BoardsDataSet.DataSetName = "KP_BoardsDataSet"
        Me.KP_BoardsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BoardsBindingSource1
        '
        Me.BoardsBindingSource1.DataMember = "Boards"
        Me.BoardsBindingSource1.DataSource = Me.KP_BoardsDataSet
        '
        'BoardsTableAdapter1
        '
        Me.BoardsTableAdapter1.ClearBeforeFill = True
        '
        'BoardsTableAdapter
        '
        Me.BoardsTableAdapter.ClearBeforeFill = True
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BoardsTableAdapter = Me.BoardsTableAdapter1
        Me.TableAdapterManager1.countsTableAdapter = Nothing
        Me.TableAdapterManager1.KPZonesTableAdapter = Me.KPZonesTableAdapter
        Me.TableAdapterManager1.RelaysTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Add"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Delete"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "|<"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "<"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = ">"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = ">|"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BoardsBindingSource1BindingNavigatorSaveItem
        '
        Me.BoardsBindingSource1BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BoardsBindingSource1BindingNavigatorSaveItem.Name = "BoardsBindingSource1BindingNavigatorSaveItem"
        Me.BoardsBindingSource1BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BoardsBindingSource1BindingNavigatorSaveItem.Text = "Save"
        '
        'active
        '
        Me.active.DataPropertyName = "Active"
        Me.active.HeaderText = "Active"
        Me.active.Name = "Active"
        Me.active.Width = 45
        '
        'board
        '
        Me.board.DataPropertyName = "Board"
        Me.board.HeaderText = "Board"
        Me.board.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.board.Name = "Board"
        Me.board.Width = 50
        '
        'name1
        '
        Me.name1.DataPropertyName = "Name"
        Me.name1.HeaderText = "Name"
        Me.name1.Name = "name1"
        Me.name1.Width = 120
        '
        'entryexit1
        '
        Me.entryexit1.DataPropertyName = "EntryExit"
        Me.entryexit1.HeaderText = "Entry/Exit"
        Me.entryexit1.Items.AddRange(New Object() {"Entry", "Exit", "Relays"})
        Me.entryexit1.Name = "entryexit1"
        Me.entryexit1.Width = 70
        '
        'passback
        '
        Me.passback.DataPropertyName = "PassBack"
        Me.passback.HeaderText = "Anti-PassBack"
        Me.passback.Items.AddRange(New Object() {"Off", "Soft", "Hard"})
        Me.passback.Name = "passback"
        Me.passback.Width = 80
        '
        'Arming
        '
        Me.Arming.DataPropertyName = "Arming"
        Me.Arming.HeaderText = "Arming"
        Me.Arming.Items.AddRange(New Object() {"None", "Alarm1", "Alarm2", "Alarm1, Alarm2"})
        Me.Arming.Name = "arming"
        Me.Arming.Width = 100
        '
        'ShowNames
        '
        Me.ShowNames.DataPropertyName = "ShowNames"
        Me.ShowNames.HeaderText = "Show Names"
        Me.ShowNames.Items.AddRange(New Object() {"RS485", "AirLink"})
        Me.ShowNames.Name = "shownames"
        Me.ShowNames.Width = 70
        '
        'KP_Type
        '
        Me.KP_Type.DataPropertyName = "KP_Type"
        Me.KP_Type.HeaderText = "KP Type"
        Me.KP_Type.Items.AddRange(New Object() {"Wired", "AirLink"})
        Me.KP_Type.Name = "KP_Type"
        Me.KP_Type.Width = 70
        '
        'KP_COM_Source
        '
        Me.KP_COM_Source.DataPropertyName = "KP_COM_Source"
        Me.KP_COM_Source.HeaderText = "COM Source"
        Me.KP_COM_Source.Items.AddRange(New Object() {"SM", "AUX"})
        Me.KP_COM_Source.Name = "KP_COM_Source"
        Me.KP_COM_Source.Width = 60
        '
        'Relaytimers
        '
        Me.Relaytimers.HeaderText = "Relay Timers"
        Me.Relaytimers.Text = "Timers"
        Me.Relaytimers.UseColumnTextForButtonValue = True
        Me.Relaytimers.Name = "relaytimers"
        Me.Relaytimers.Width = 60
        '
        'AllowDue
        '
        Me.AllowDue.DataPropertyName = "AllowDue"
        Me.AllowDue.HeaderText = "Allow Due"
        Me.AllowDue.Name = "allowdue"
        Me.AllowDue.Width = 45
        '
        'NameB
        '
        Me.NameB.DataPropertyName = "NameB"
        Me.NameB.HeaderText = "Name B"
        Me.NameB.Name = "nameb"
        Me.NameB.Width = 120
        '
        'EntryExitB
        '
        Me.EntryExitB.DataPropertyName = "EntryExitB"
        Me.EntryExitB.HeaderText = "Entry/Exit B"
        Me.EntryExitB.Items.AddRange(New Object() {"Entry (0)", "Exit (0)"})
        Me.EntryExitB.Name = "entryexitb"
        Me.EntryExitB.Width = 70
        '
        'SYSMAN_Relays
        '
        Me.SYSMAN_Relays.DataPropertyName = "SYSMAN_Relays"
        Me.SYSMAN_Relays.HeaderText = "SYS-MAN Relays"
        Me.SYSMAN_Relays.Items.AddRange(New Object() {"None", "Relay 1", "Relay 2", "Both"})
        Me.SYSMAN_Relays.Name = "sysman_relays"
        Me.SYSMAN_Relays.Width = 70
        '
        'AUX_Relay_Board
        '
        Me.AUX_Relay_Board.DataPropertyName = "AUX_Relay_Board"
        Me.AUX_Relay_Board.HeaderText = "AUX Relay Board"
        Me.AUX_Relay_Board.Items.AddRange(New Object() {"None", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.AUX_Relay_Board.Name = "aux_Relay_board"
        Me.AUX_Relay_Board.Width = 70
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "Add"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel2.Text = "of {0}"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "Delete"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "|<"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "<"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "Position"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox2.Text = "0"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = ">"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = ">|"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "Save"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ZoneNum"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Zone #"
        Me.DataGridViewTextBoxColumn13.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 55
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ZoneName"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Zone Name"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 180
        '
        'relay
        '
        Me.relay.DataPropertyName = "relay"
        Me.relay.HeaderText = "Relay"
        Me.relay.Items.AddRange(New Object() {"Primary", "Secondary", "Both"})
        Me.relay.Name = "relay"
        Me.relay.Width = 80
        '
        'timer_enable
        '
        Me.timer_enable.DataPropertyName = "timer_enable"
        Me.timer_enable.HeaderText = "Timer"
        Me.timer_enable.Name = "timer_enable"
        Me.timer_enable.Width = 50
        '
        'BoardsBindingSource1BindingNavigator
        '
        Me.BoardsBindingSource1BindingNavigator.AddNewItem = Me.ToolStripButton5
        Me.BoardsBindingSource1BindingNavigator.BindingSource = Me.BoardsBindingSource1
        Me.BoardsBindingSource1BindingNavigator.CountItem = Me.ToolStripLabel1
        Me.BoardsBindingSource1BindingNavigator.DeleteItem = Me.ToolStripButton6
        Me.BoardsBindingSource1BindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.BoardsBindingSource1BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripButton5, Me.ToolStripButton6, Me.BoardsBindingSource1BindingNavigatorSaveItem})
        Me.BoardsBindingSource1BindingNavigator.Location = New System.Drawing.Point(8, 4)
        Me.BoardsBindingSource1BindingNavigator.MoveFirstItem = Me.ToolStripButton1
        Me.BoardsBindingSource1BindingNavigator.MoveLastItem = Me.ToolStripButton4
        Me.BoardsBindingSource1BindingNavigator.MoveNextItem = Me.ToolStripButton3
        Me.BoardsBindingSource1BindingNavigator.MovePreviousItem = Me.ToolStripButton2
        Me.BoardsBindingSource1BindingNavigator.Name = "BoardsBindingSource1BindingNavigator"
        Me.BoardsBindingSource1BindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.BoardsBindingSource1BindingNavigator.Size = New System.Drawing.Size(330, 25)
        Me.BoardsBindingSource1BindingNavigator.TabIndex = 0
        Me.BoardsBindingSource1BindingNavigator.Text = "BindingNavigator"
        '
        'BoardsDataGridView1
        '
        Me.BoardsDataGridView1.AllowUserToAddRows = False
        Me.BoardsDataGridView1.AllowUserToDeleteRows = False
        Me.BoardsDataGridView1.AutoGenerateColumns = False
        Me.BoardsDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BoardsDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.active, Me.board, Me.name1, Me.entryexit1, Me.passback, Me.Arming, Me.ShowNames, Me.KP_Type, Me.KP_COM_Source, Me.Relaytimers, Me.AllowDue, Me.NameB, Me.EntryExitB, Me.SYSMAN_Relays, Me.AUX_Relay_Board})
        Me.BoardsDataGridView1.DataSource = Me.BoardsBindingSource1
        Me.BoardsDataGridView1.Location = New System.Drawing.Point(8, 32)
        Me.BoardsDataGridView1.Name = "BoardsDataGridView1"
        Me.BoardsDataGridView1.Size = New System.Drawing.Size(984, 250)
        Me.BoardsDataGridView1.TabIndex = 1
        '
        'zone_rely_setup_btn
        '
        Me.zone_rely_setup_btn.Location = New System.Drawing.Point(756, 4)
        Me.zone_rely_setup_btn.Name = "zone_rely_setup_btn"
        Me.zone_rely_setup_btn.Size = New System.Drawing.Size(114, 25)
        Me.zone_rely_setup_btn.TabIndex = 2
        Me.zone_rely_setup_btn.Text = "Relay Zones"
        Me.zone_rely_setup_btn.UseVisualStyleBackColor = True
        '
        'Btn_Done
        '
        Me.Btn_Done.Location = New System.Drawing.Point(876, 4)
        Me.Btn_Done.Name = "Btn_Done"
        Me.Btn_Done.Size = New System.Drawing.Size(114, 25)
        Me.Btn_Done.TabIndex = 3
        Me.Btn_Done.Text = "Done"
        Me.Btn_Done.UseVisualStyleBackColor = True
        '
        'USB_Btn
        '
        Me.USB_Btn.Location = New System.Drawing.Point(876, 4)
        Me.USB_Btn.Name = "USB_Btn"
        Me.USB_Btn.Size = New System.Drawing.Size(114, 25)
        Me.USB_Btn.TabIndex = 4
        Me.USB_Btn.Text = "Save to USB"
        Me.USB_Btn.Visible = False
        Me.USB_Btn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 294)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Access Zones"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.ToolStripButton7
        Me.BindingNavigator1.BindingSource = Me.KPZonesBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel2
        Me.BindingNavigator1.DeleteItem = Me.ToolStripButton8
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator4, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton13})
        Me.BindingNavigator1.Location = New System.Drawing.Point(98, 288)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton9
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton12
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton11
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton10
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox2
        Me.BindingNavigator1.Size = New System.Drawing.Size(330, 25)
        Me.BindingNavigator1.TabIndex = 6
        Me.BindingNavigator1.Text = "BindingNavigator"
        '
        'KPZonesDataGridView
        '
        Me.KPZonesDataGridView.AllowUserToAddRows = False
        Me.KPZonesDataGridView.AllowUserToDeleteRows = False
        Me.KPZonesDataGridView.AutoGenerateColumns = False
        Me.KPZonesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KPZonesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.relay, Me.timer_enable})
        Me.KPZonesDataGridView.DataSource = Me.KPZonesBindingSource
        Me.KPZonesDataGridView.Location = New System.Drawing.Point(8, 316)
        Me.KPZonesDataGridView.Name = "KPZonesDataGridView"
        Me.KPZonesDataGridView.Size = New System.Drawing.Size(420, 270)
        Me.KPZonesDataGridView.TabIndex = 7
        '
        'GroupBox
        '
        Me.GroupBox.Controls.Add(Me.CheckBox1)
        Me.GroupBox.Controls.Add(Me.CheckBox2)
        Me.GroupBox.Controls.Add(Me.CheckBox3)
        Me.GroupBox.Controls.Add(Me.CheckBox4)
        Me.GroupBox.Controls.Add(Me.CheckBox5)
        Me.GroupBox.Controls.Add(Me.CheckBox6)
        Me.GroupBox.Controls.Add(Me.CheckBox7)
        Me.GroupBox.Controls.Add(Me.CheckBox8)
        Me.GroupBox.Controls.Add(Me.CheckBox9)
        Me.GroupBox.Controls.Add(Me.CheckBox10)
        Me.GroupBox.Controls.Add(Me.CheckBox11)
        Me.GroupBox.Controls.Add(Me.CheckBox12)
        Me.GroupBox.Controls.Add(Me.CheckBox13)
        Me.GroupBox.Controls.Add(Me.CheckBox14)
        Me.GroupBox.Controls.Add(Me.CheckBox15)
        Me.GroupBox.Controls.Add(Me.CheckBox16)
        Me.GroupBox.Controls.Add(Me.CheckBox17)
        Me.GroupBox.Controls.Add(Me.CheckBox18)
        Me.GroupBox.Controls.Add(Me.CheckBox19)
        Me.GroupBox.Controls.Add(Me.CheckBox20)
        Me.GroupBox.Controls.Add(Me.CheckBox21)
        Me.GroupBox.Controls.Add(Me.CheckBox22)
        Me.GroupBox.Controls.Add(Me.CheckBox23)
        Me.GroupBox.Controls.Add(Me.CheckBox24)
        Me.GroupBox.Controls.Add(Me.CheckBox25)
        Me.GroupBox.Controls.Add(Me.CheckBox26)
        Me.GroupBox.Controls.Add(Me.CheckBox27)
        Me.GroupBox.Controls.Add(Me.CheckBox28)
        Me.GroupBox.Controls.Add(Me.CheckBox29)
        Me.GroupBox.Controls.Add(Me.CheckBox30)
        Me.GroupBox.Controls.Add(Me.CheckBox31)
        Me.GroupBox.Controls.Add(Me.CheckBox32)
        Me.GroupBox.Controls.Add(Me.CheckBox33)
        Me.GroupBox.Location = New System.Drawing.Point(436, 290)
        Me.GroupBox.Name = "GroupBox"
        Me.GroupBox.Size = New System.Drawing.Size(330, 296)
        Me.GroupBox.TabIndex = 41
        Me.GroupBox.TabStop = False
        Me.GroupBox.Text = "Keypads In Zone"
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP0", True))
        Me.CheckBox1.Location = New System.Drawing.Point(8, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "SYS-MAN"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP1", True))
        Me.CheckBox2.Location = New System.Drawing.Point(8, 42)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox2.TabIndex = 9
        Me.CheckBox2.Text = "1"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP2", True))
        Me.CheckBox3.Location = New System.Drawing.Point(8, 66)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox3.TabIndex = 10
        Me.CheckBox3.Text = "2"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP3", True))
        Me.CheckBox4.Location = New System.Drawing.Point(8, 90)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox4.TabIndex = 11
        Me.CheckBox4.Text = "3"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP4", True))
        Me.CheckBox5.Location = New System.Drawing.Point(8, 114)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox5.TabIndex = 12
        Me.CheckBox5.Text = "4"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP5", True))
        Me.CheckBox6.Location = New System.Drawing.Point(8, 138)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox6.TabIndex = 13
        Me.CheckBox6.Text = "5"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP6", True))
        Me.CheckBox7.Location = New System.Drawing.Point(8, 162)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox7.TabIndex = 14
        Me.CheckBox7.Text = "6"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP7", True))
        Me.CheckBox8.Location = New System.Drawing.Point(8, 186)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox8.TabIndex = 15
        Me.CheckBox8.Text = "7"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP8", True))
        Me.CheckBox9.Location = New System.Drawing.Point(8, 210)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox9.TabIndex = 16
        Me.CheckBox9.Text = "8"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP9", True))
        Me.CheckBox10.Location = New System.Drawing.Point(8, 234)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox10.TabIndex = 17
        Me.CheckBox10.Text = "9"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP10", True))
        Me.CheckBox11.Location = New System.Drawing.Point(8, 258)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox11.TabIndex = 18
        Me.CheckBox11.Text = "10"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP11", True))
        Me.CheckBox12.Location = New System.Drawing.Point(114, 18)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox12.TabIndex = 19
        Me.CheckBox12.Text = "11"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP12", True))
        Me.CheckBox13.Location = New System.Drawing.Point(114, 42)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox13.TabIndex = 20
        Me.CheckBox13.Text = "12"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP13", True))
        Me.CheckBox14.Location = New System.Drawing.Point(114, 66)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox14.TabIndex = 21
        Me.CheckBox14.Text = "13"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP14", True))
        Me.CheckBox15.Location = New System.Drawing.Point(114, 90)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox15.TabIndex = 22
        Me.CheckBox15.Text = "14"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP15", True))
        Me.CheckBox16.Location = New System.Drawing.Point(114, 114)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox16.TabIndex = 23
        Me.CheckBox16.Text = "15"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP16", True))
        Me.CheckBox17.Location = New System.Drawing.Point(114, 138)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox17.TabIndex = 24
        Me.CheckBox17.Text = "16"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP17", True))
        Me.CheckBox18.Location = New System.Drawing.Point(114, 162)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox18.TabIndex = 25
        Me.CheckBox18.Text = "17"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP18", True))
        Me.CheckBox19.Location = New System.Drawing.Point(114, 186)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox19.TabIndex = 26
        Me.CheckBox19.Text = "18"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP19", True))
        Me.CheckBox20.Location = New System.Drawing.Point(114, 210)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox20.TabIndex = 27
        Me.CheckBox20.Text = "19"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP20", True))
        Me.CheckBox21.Location = New System.Drawing.Point(114, 234)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox21.TabIndex = 28
        Me.CheckBox21.Text = "20"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP21", True))
        Me.CheckBox22.Location = New System.Drawing.Point(114, 258)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox22.TabIndex = 29
        Me.CheckBox22.Text = "21"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP22", True))
        Me.CheckBox23.Location = New System.Drawing.Point(220, 18)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox23.TabIndex = 30
        Me.CheckBox23.Text = "22"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP23", True))
        Me.CheckBox24.Location = New System.Drawing.Point(220, 42)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox24.TabIndex = 31
        Me.CheckBox24.Text = "23"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP24", True))
        Me.CheckBox25.Location = New System.Drawing.Point(220, 66)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox25.TabIndex = 32
        Me.CheckBox25.Text = "24"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP25", True))
        Me.CheckBox26.Location = New System.Drawing.Point(220, 90)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox26.TabIndex = 33
        Me.CheckBox26.Text = "25"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP26", True))
        Me.CheckBox27.Location = New System.Drawing.Point(220, 114)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox27.TabIndex = 34
        Me.CheckBox27.Text = "26"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP27", True))
        Me.CheckBox28.Location = New System.Drawing.Point(220, 138)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox28.TabIndex = 35
        Me.CheckBox28.Text = "27"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP28", True))
        Me.CheckBox29.Location = New System.Drawing.Point(220, 162)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox29.TabIndex = 36
        Me.CheckBox29.Text = "28"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP29", True))
        Me.CheckBox30.Location = New System.Drawing.Point(220, 186)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox30.TabIndex = 37
        Me.CheckBox30.Text = "29"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP30", True))
        Me.CheckBox31.Location = New System.Drawing.Point(220, 210)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox31.TabIndex = 38
        Me.CheckBox31.Text = "30"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP31", True))
        Me.CheckBox32.Location = New System.Drawing.Point(220, 234)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox32.TabIndex = 39
        Me.CheckBox32.Text = "31"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "KP32", True))
        Me.CheckBox33.Location = New System.Drawing.Point(220, 258)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox33.TabIndex = 40
        Me.CheckBox33.Text = "32"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'eleGroupBox
        '
        Me.eleGroupBox.Controls.Add(Me.Fl1CheckBox)
        Me.eleGroupBox.Controls.Add(Me.F1nameTextBox)
        Me.eleGroupBox.Controls.Add(Me.F1timeTextBox)
        Me.eleGroupBox.Controls.Add(Me.Fl2CheckBox)
        Me.eleGroupBox.Controls.Add(Me.F2nameTextBox)
        Me.eleGroupBox.Controls.Add(Me.F2timeTextBox)
        Me.eleGroupBox.Controls.Add(Me.Fl3CheckBox)
        Me.eleGroupBox.Controls.Add(Me.F3nameTextBox)
        Me.eleGroupBox.Controls.Add(Me.F3timeTextBox)
        Me.eleGroupBox.Controls.Add(Me.Fl4CheckBox)
        Me.eleGroupBox.Controls.Add(Me.F4nameTextBox)
        Me.eleGroupBox.Controls.Add(Me.F4timeTextBox)
        Me.eleGroupBox.Controls.Add(Me.Fl5CheckBox)
        Me.eleGroupBox.Controls.Add(Me.F5nameTextBox)
        Me.eleGroupBox.Controls.Add(Me.F5timeTextBox)
        Me.eleGroupBox.Controls.Add(Me.Fl6CheckBox)
        Me.eleGroupBox.Controls.Add(Me.F6nameTextBox)
        Me.eleGroupBox.Controls.Add(Me.F6timeTextBox)
        Me.eleGroupBox.Controls.Add(Me.Fl7CheckBox)
        Me.eleGroupBox.Controls.Add(Me.F7nameTextBox)
        Me.eleGroupBox.Controls.Add(Me.F7timeTextBox)
        Me.eleGroupBox.Controls.Add(Me.F8nameTextBox)
        Me.eleGroupBox.Location = New System.Drawing.Point(772, 290)
        Me.eleGroupBox.Name = "eleGroupBox"
        Me.eleGroupBox.Size = New System.Drawing.Size(220, 210)
        Me.eleGroupBox.TabIndex = 64
        Me.eleGroupBox.TabStop = False
        Me.eleGroupBox.Text = "Elevator Floors"
        '
        'Fl1CheckBox
        '
        Me.Fl1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "fl1", True))
        Me.Fl1CheckBox.Location = New System.Drawing.Point(8, 18)
        Me.Fl1CheckBox.Name = "Fl1CheckBox"
        Me.Fl1CheckBox.Size = New System.Drawing.Size(36, 20)
        Me.Fl1CheckBox.TabIndex = 42
        Me.Fl1CheckBox.Text = "1"
        Me.Fl1CheckBox.UseVisualStyleBackColor = True
        '
        'F1nameTextBox
        '
        Me.F1nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f1name", True))
        Me.F1nameTextBox.Location = New System.Drawing.Point(48, 18)
        Me.F1nameTextBox.Name = "F1nameTextBox"
        Me.F1nameTextBox.Size = New System.Drawing.Size(110, 20)
        Me.F1nameTextBox.TabIndex = 43
        '
        'F1timeTextBox
        '
        Me.F1timeTextBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.F1timeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f1time", True))
        Me.F1timeTextBox.Location = New System.Drawing.Point(164, 18)
        Me.F1timeTextBox.Name = "F1timeTextBox"
        Me.F1timeTextBox.Size = New System.Drawing.Size(40, 20)
        Me.F1timeTextBox.TabIndex = 44
        '
        'Fl2CheckBox
        '
        Me.Fl2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "fl2", True))
        Me.Fl2CheckBox.Location = New System.Drawing.Point(8, 44)
        Me.Fl2CheckBox.Name = "Fl2CheckBox"
        Me.Fl2CheckBox.Size = New System.Drawing.Size(36, 20)
        Me.Fl2CheckBox.TabIndex = 45
        Me.Fl2CheckBox.Text = "2"
        Me.Fl2CheckBox.UseVisualStyleBackColor = True
        '
        'F2nameTextBox
        '
        Me.F2nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f2name", True))
        Me.F2nameTextBox.Location = New System.Drawing.Point(48, 44)
        Me.F2nameTextBox.Name = "F2nameTextBox"
        Me.F2nameTextBox.Size = New System.Drawing.Size(110, 20)
        Me.F2nameTextBox.TabIndex = 46
        '
        'F2timeTextBox
        '
        Me.F2timeTextBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.F2timeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f2time", True))
        Me.F2timeTextBox.Location = New System.Drawing.Point(164, 44)
        Me.F2timeTextBox.Name = "F2timeTextBox"
        Me.F2timeTextBox.Size = New System.Drawing.Size(40, 20)
        Me.F2timeTextBox.TabIndex = 47
        '
        'Fl3CheckBox
        '
        Me.Fl3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "fl3", True))
        Me.Fl3CheckBox.Location = New System.Drawing.Point(8, 70)
        Me.Fl3CheckBox.Name = "Fl3CheckBox"
        Me.Fl3CheckBox.Size = New System.Drawing.Size(36, 20)
        Me.Fl3CheckBox.TabIndex = 48
        Me.Fl3CheckBox.Text = "3"
        Me.Fl3CheckBox.UseVisualStyleBackColor = True
        '
        'F3nameTextBox
        '
        Me.F3nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f3name", True))
        Me.F3nameTextBox.Location = New System.Drawing.Point(48, 70)
        Me.F3nameTextBox.Name = "F3nameTextBox"
        Me.F3nameTextBox.Size = New System.Drawing.Size(110, 20)
        Me.F3nameTextBox.TabIndex = 49
        '
        'F3timeTextBox
        '
        Me.F3timeTextBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.F3timeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f3time", True))
        Me.F3timeTextBox.Location = New System.Drawing.Point(164, 70)
        Me.F3timeTextBox.Name = "F3timeTextBox"
        Me.F3timeTextBox.Size = New System.Drawing.Size(40, 20)
        Me.F3timeTextBox.TabIndex = 50
        '
        'Fl4CheckBox
        '
        Me.Fl4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "fl4", True))
        Me.Fl4CheckBox.Location = New System.Drawing.Point(8, 96)
        Me.Fl4CheckBox.Name = "Fl4CheckBox"
        Me.Fl4CheckBox.Size = New System.Drawing.Size(36, 20)
        Me.Fl4CheckBox.TabIndex = 51
        Me.Fl4CheckBox.Text = "4"
        Me.Fl4CheckBox.UseVisualStyleBackColor = True
        '
        'F4nameTextBox
        '
        Me.F4nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f4name", True))
        Me.F4nameTextBox.Location = New System.Drawing.Point(48, 96)
        Me.F4nameTextBox.Name = "F4nameTextBox"
        Me.F4nameTextBox.Size = New System.Drawing.Size(110, 20)
        Me.F4nameTextBox.TabIndex = 52
        '
        'F4timeTextBox
        '
        Me.F4timeTextBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.F4timeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f4time", True))
        Me.F4timeTextBox.Location = New System.Drawing.Point(164, 96)
        Me.F4timeTextBox.Name = "F4timeTextBox"
        Me.F4timeTextBox.Size = New System.Drawing.Size(40, 20)
        Me.F4timeTextBox.TabIndex = 53
        '
        'Fl5CheckBox
        '
        Me.Fl5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "fl5", True))
        Me.Fl5CheckBox.Location = New System.Drawing.Point(8, 122)
        Me.Fl5CheckBox.Name = "Fl5CheckBox"
        Me.Fl5CheckBox.Size = New System.Drawing.Size(36, 20)
        Me.Fl5CheckBox.TabIndex = 54
        Me.Fl5CheckBox.Text = "5"
        Me.Fl5CheckBox.UseVisualStyleBackColor = True
        '
        'F5nameTextBox
        '
        Me.F5nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f5name", True))
        Me.F5nameTextBox.Location = New System.Drawing.Point(48, 122)
        Me.F5nameTextBox.Name = "F5nameTextBox"
        Me.F5nameTextBox.Size = New System.Drawing.Size(110, 20)
        Me.F5nameTextBox.TabIndex = 55
        '
        'F5timeTextBox
        '
        Me.F5timeTextBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.F5timeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f5time", True))
        Me.F5timeTextBox.Location = New System.Drawing.Point(164, 122)
        Me.F5timeTextBox.Name = "F5timeTextBox"
        Me.F5timeTextBox.Size = New System.Drawing.Size(40, 20)
        Me.F5timeTextBox.TabIndex = 56
        '
        'Fl6CheckBox
        '
        Me.Fl6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "fl6", True))
        Me.Fl6CheckBox.Location = New System.Drawing.Point(8, 148)
        Me.Fl6CheckBox.Name = "Fl6CheckBox"
        Me.Fl6CheckBox.Size = New System.Drawing.Size(36, 20)
        Me.Fl6CheckBox.TabIndex = 57
        Me.Fl6CheckBox.Text = "6"
        Me.Fl6CheckBox.UseVisualStyleBackColor = True
        '
        'F6nameTextBox
        '
        Me.F6nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f6name", True))
        Me.F6nameTextBox.Location = New System.Drawing.Point(48, 148)
        Me.F6nameTextBox.Name = "F6nameTextBox"
        Me.F6nameTextBox.Size = New System.Drawing.Size(110, 20)
        Me.F6nameTextBox.TabIndex = 58
        '
        'F6timeTextBox
        '
        Me.F6timeTextBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.F6timeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f6time", True))
        Me.F6timeTextBox.Location = New System.Drawing.Point(164, 148)
        Me.F6timeTextBox.Name = "F6timeTextBox"
        Me.F6timeTextBox.Size = New System.Drawing.Size(40, 20)
        Me.F6timeTextBox.TabIndex = 59
        '
        'Fl7CheckBox
        '
        Me.Fl7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KPZonesBindingSource, "fl7", True))
        Me.Fl7CheckBox.Location = New System.Drawing.Point(8, 174)
        Me.Fl7CheckBox.Name = "Fl7CheckBox"
        Me.Fl7CheckBox.Size = New System.Drawing.Size(36, 20)
        Me.Fl7CheckBox.TabIndex = 60
        Me.Fl7CheckBox.Text = "7"
        Me.Fl7CheckBox.UseVisualStyleBackColor = True
        '
        'F7nameTextBox
        '
        Me.F7nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f7name", True))
        Me.F7nameTextBox.Location = New System.Drawing.Point(48, 174)
        Me.F7nameTextBox.Name = "F7nameTextBox"
        Me.F7nameTextBox.Size = New System.Drawing.Size(110, 20)
        Me.F7nameTextBox.TabIndex = 61
        '
        'F7timeTextBox
        '
        Me.F7timeTextBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.F7timeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f7time", True))
        Me.F7timeTextBox.Location = New System.Drawing.Point(164, 174)
        Me.F7timeTextBox.Name = "F7timeTextBox"
        Me.F7timeTextBox.Size = New System.Drawing.Size(40, 20)
        Me.F7timeTextBox.TabIndex = 62
        '
        'F8nameTextBox
        '
        Me.F8nameTextBox.Visible = False
        Me.F8nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPZonesBindingSource, "f8name", True))
        Me.F8nameTextBox.Location = New System.Drawing.Point(48, 200)
        Me.F8nameTextBox.Name = "F8nameTextBox"
        Me.F8nameTextBox.Size = New System.Drawing.Size(110, 20)
        Me.F8nameTextBox.TabIndex = 63
        '
        'kp_Boards_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BoardsBindingSource1BindingNavigator)
        Me.Controls.Add(Me.BoardsDataGridView1)
        Me.Controls.Add(Me.zone_rely_setup_btn)
        Me.Controls.Add(Me.Btn_Done)
        Me.Controls.Add(Me.USB_Btn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.KPZonesDataGridView)
        Me.Controls.Add(Me.GroupBox)
        Me.Controls.Add(Me.eleGroupBox)
        Me.ClientSize = New System.Drawing.Size(1000, 596)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kp_Boards_form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Keypad Setup"
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KPZonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardsBindingSource1BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardsDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KPZonesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoardsBindingSource1BindingNavigator.ResumeLayout(False)
        Me.BoardsBindingSource1BindingNavigator.PerformLayout()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.GroupBox.ResumeLayout(False)
        Me.GroupBox.PerformLayout()
        Me.eleGroupBox.ResumeLayout(False)
        Me.eleGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
