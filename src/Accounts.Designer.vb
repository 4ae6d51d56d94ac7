<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Accounts
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Account_nameLabel As System.Windows.Forms.Label
        Dim Contact_nameLabel As System.Windows.Forms.Label
        Dim Phone1Label As System.Windows.Forms.Label
        Dim Phone2Label As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim StreetLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim Monthly_feeLabel As System.Windows.Forms.Label
        Dim BalanceLabel As System.Windows.Forms.Label
        Dim Start_dateLabel As System.Windows.Forms.Label
        Dim Billing_cycle_on_firstLabel As System.Windows.Forms.Label
        Dim Grace_daysLabel As System.Windows.Forms.Label
        Dim Late_feeLabel As System.Windows.Forms.Label
        Dim Master_unitLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Accounts))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.AccountBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KeypadDataSet = New GarnoNor.keypadDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.moveprevious = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.movenext = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.AccountBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.done = New System.Windows.Forms.Button()
        Me.Account_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Contact_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Phone1TextBox = New System.Windows.Forms.TextBox()
        Me.Phone2TextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.StreetTextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.ZipTextBox = New System.Windows.Forms.TextBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.Monthly_feeTextBox = New System.Windows.Forms.TextBox()
        Me.BalanceTextBox = New System.Windows.Forms.TextBox()
        Me.Start_dateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Billing_cycle_on_firstCheckBox = New System.Windows.Forms.CheckBox()
        Me.Grace_daysTextBox = New System.Windows.Forms.TextBox()
        Me.Late_feeTextBox = New System.Windows.Forms.TextBox()
        Me.CodesDataGridView = New System.Windows.Forms.DataGridView()
        Me.UnitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccessZone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIP = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.custom_msg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.track = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountcodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.accountBox = New System.Windows.Forms.GroupBox()
        Me.Master_unitTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AccountComboBox = New System.Windows.Forms.ComboBox()
        Me.AccountTableAdapter = New GarnoNor.keypadDataSetTableAdapters.AccountTableAdapter()
        Me.TableAdapterManager = New GarnoNor.keypadDataSetTableAdapters.TableAdapterManager()
        Me.CodesTableAdapter = New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter()
        Me.AccountBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Account_nameLabel = New System.Windows.Forms.Label()
        Contact_nameLabel = New System.Windows.Forms.Label()
        Phone1Label = New System.Windows.Forms.Label()
        Phone2Label = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        StreetLabel = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        StateLabel = New System.Windows.Forms.Label()
        ZipLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        Monthly_feeLabel = New System.Windows.Forms.Label()
        BalanceLabel = New System.Windows.Forms.Label()
        Start_dateLabel = New System.Windows.Forms.Label()
        Billing_cycle_on_firstLabel = New System.Windows.Forms.Label()
        Grace_daysLabel = New System.Windows.Forms.Label()
        Late_feeLabel = New System.Windows.Forms.Label()
        Master_unitLabel = New System.Windows.Forms.Label()
        CType(Me.AccountBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccountBindingNavigator.SuspendLayout()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountcodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.accountBox.SuspendLayout()
        CType(Me.AccountBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Account_nameLabel
        '
        Account_nameLabel.AutoSize = True
        Account_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Account_nameLabel.Location = New System.Drawing.Point(7, 22)
        Account_nameLabel.Name = "Account_nameLabel"
        Account_nameLabel.Size = New System.Drawing.Size(99, 16)
        Account_nameLabel.TabIndex = 3
        Account_nameLabel.Text = "Account Name:"
        '
        'Contact_nameLabel
        '
        Contact_nameLabel.AutoSize = True
        Contact_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Contact_nameLabel.Location = New System.Drawing.Point(11, 50)
        Contact_nameLabel.Name = "Contact_nameLabel"
        Contact_nameLabel.Size = New System.Drawing.Size(96, 16)
        Contact_nameLabel.TabIndex = 5
        Contact_nameLabel.Text = "Contact Name:"
        '
        'Phone1Label
        '
        Phone1Label.AutoSize = True
        Phone1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Phone1Label.Location = New System.Drawing.Point(48, 106)
        Phone1Label.Name = "Phone1Label"
        Phone1Label.Size = New System.Drawing.Size(57, 16)
        Phone1Label.TabIndex = 7
        Phone1Label.Text = "Phone1:"
        '
        'Phone2Label
        '
        Phone2Label.AutoSize = True
        Phone2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Phone2Label.Location = New System.Drawing.Point(48, 134)
        Phone2Label.Name = "Phone2Label"
        Phone2Label.Size = New System.Drawing.Size(57, 16)
        Phone2Label.TabIndex = 8
        Phone2Label.Text = "Phone2:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmailLabel.Location = New System.Drawing.Point(60, 162)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(45, 16)
        EmailLabel.TabIndex = 10
        EmailLabel.Text = "Email:"
        '
        'StreetLabel
        '
        StreetLabel.AutoSize = True
        StreetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StreetLabel.Location = New System.Drawing.Point(60, 190)
        StreetLabel.Name = "StreetLabel"
        StreetLabel.Size = New System.Drawing.Size(46, 16)
        StreetLabel.TabIndex = 12
        StreetLabel.Text = "Street:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CityLabel.Location = New System.Drawing.Point(73, 218)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(33, 16)
        CityLabel.TabIndex = 14
        CityLabel.Text = "City:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StateLabel.Location = New System.Drawing.Point(64, 246)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(42, 16)
        StateLabel.TabIndex = 16
        StateLabel.Text = "State:"
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZipLabel.Location = New System.Drawing.Point(183, 246)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.Size = New System.Drawing.Size(30, 16)
        ZipLabel.TabIndex = 18
        ZipLabel.Text = "Zip:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NotesLabel.Location = New System.Drawing.Point(301, 142)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(47, 16)
        NotesLabel.TabIndex = 20
        NotesLabel.Text = "Notes:"
        '
        'Monthly_feeLabel
        '
        Monthly_feeLabel.AutoSize = True
        Monthly_feeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Monthly_feeLabel.Location = New System.Drawing.Point(300, 78)
        Monthly_feeLabel.Name = "Monthly_feeLabel"
        Monthly_feeLabel.Size = New System.Drawing.Size(88, 16)
        Monthly_feeLabel.TabIndex = 22
        Monthly_feeLabel.Text = "Monthly Rent:"
        '
        'BalanceLabel
        '
        BalanceLabel.AutoSize = True
        BalanceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BalanceLabel.Location = New System.Drawing.Point(624, 51)
        BalanceLabel.Name = "BalanceLabel"
        BalanceLabel.Size = New System.Drawing.Size(91, 24)
        BalanceLabel.TabIndex = 24
        BalanceLabel.Text = "Balance:"
        BalanceLabel.Visible = False
        '
        'Start_dateLabel
        '
        Start_dateLabel.AutoSize = True
        Start_dateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Start_dateLabel.Location = New System.Drawing.Point(315, 25)
        Start_dateLabel.Name = "Start_dateLabel"
        Start_dateLabel.Size = New System.Drawing.Size(70, 16)
        Start_dateLabel.TabIndex = 26
        Start_dateLabel.Text = "Start Date:"
        '
        'Billing_cycle_on_firstLabel
        '
        Billing_cycle_on_firstLabel.AutoSize = True
        Billing_cycle_on_firstLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Billing_cycle_on_firstLabel.Location = New System.Drawing.Point(305, 50)
        Billing_cycle_on_firstLabel.Name = "Billing_cycle_on_firstLabel"
        Billing_cycle_on_firstLabel.Size = New System.Drawing.Size(165, 16)
        Billing_cycle_on_firstLabel.TabIndex = 28
        Billing_cycle_on_firstLabel.Text = "Billing Cycle First of Month:"
        '
        'Grace_daysLabel
        '
        Grace_daysLabel.AutoSize = True
        Grace_daysLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Grace_daysLabel.Location = New System.Drawing.Point(470, 106)
        Grace_daysLabel.Name = "Grace_daysLabel"
        Grace_daysLabel.Size = New System.Drawing.Size(83, 16)
        Grace_daysLabel.TabIndex = 30
        Grace_daysLabel.Text = "Grace Days:"
        '
        'Late_feeLabel
        '
        Late_feeLabel.AutoSize = True
        Late_feeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Late_feeLabel.Location = New System.Drawing.Point(324, 107)
        Late_feeLabel.Name = "Late_feeLabel"
        Late_feeLabel.Size = New System.Drawing.Size(64, 16)
        Late_feeLabel.TabIndex = 32
        Late_feeLabel.Text = "Late Fee:"
        '
        'Master_unitLabel
        '
        Master_unitLabel.AutoSize = True
        Master_unitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Master_unitLabel.Location = New System.Drawing.Point(27, 78)
        Master_unitLabel.Name = "Master_unitLabel"
        Master_unitLabel.Size = New System.Drawing.Size(78, 16)
        Master_unitLabel.TabIndex = 34
        Master_unitLabel.Text = "Master Unit:"
        '
        'AccountBindingNavigator
        '
        Me.AccountBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.AccountBindingNavigator.BindingSource = Me.AccountBindingSource
        Me.AccountBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.AccountBindingNavigator.DeleteItem = Nothing
        Me.AccountBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.moveprevious, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.movenext, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.AccountBindingNavigatorSaveItem})
        Me.AccountBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AccountBindingNavigator.MoveFirstItem = Nothing
        Me.AccountBindingNavigator.MoveLastItem = Nothing
        Me.AccountBindingNavigator.MoveNextItem = Nothing
        Me.AccountBindingNavigator.MovePreviousItem = Nothing
        Me.AccountBindingNavigator.Name = "AccountBindingNavigator"
        Me.AccountBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.AccountBindingNavigator.Size = New System.Drawing.Size(654, 25)
        Me.AccountBindingNavigator.TabIndex = 0
        Me.AccountBindingNavigator.Text = "BindingNavigator"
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
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.KeypadDataSet
        '
        'KeypadDataSet
        '
        Me.KeypadDataSet.DataSetName = "keypadDataSet"
        Me.KeypadDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'moveprevious
        '
        Me.moveprevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.moveprevious.Image = CType(resources.GetObject("moveprevious.Image"), System.Drawing.Image)
        Me.moveprevious.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.moveprevious.Name = "moveprevious"
        Me.moveprevious.Size = New System.Drawing.Size(23, 22)
        Me.moveprevious.Visible = False
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'movenext
        '
        Me.movenext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.movenext.Image = CType(resources.GetObject("movenext.Image"), System.Drawing.Image)
        Me.movenext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.movenext.Name = "movenext"
        Me.movenext.Size = New System.Drawing.Size(23, 22)
        Me.movenext.Visible = False
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'AccountBindingNavigatorSaveItem
        '
        Me.AccountBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AccountBindingNavigatorSaveItem.Image = CType(resources.GetObject("AccountBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.AccountBindingNavigatorSaveItem.Name = "AccountBindingNavigatorSaveItem"
        Me.AccountBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.AccountBindingNavigatorSaveItem.Text = "Save Data"
        '
        'done
        '
        Me.done.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.done.Location = New System.Drawing.Point(550, 4)
        Me.done.Name = "done"
        Me.done.Size = New System.Drawing.Size(91, 28)
        Me.done.TabIndex = 2
        Me.done.Text = "Done"
        Me.done.UseVisualStyleBackColor = True
        '
        'Account_nameTextBox
        '
        Me.Account_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "Account_name", True))
        Me.Account_nameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Account_nameTextBox.Location = New System.Drawing.Point(106, 18)
        Me.Account_nameTextBox.MaxLength = 20
        Me.Account_nameTextBox.Name = "Account_nameTextBox"
        Me.Account_nameTextBox.Size = New System.Drawing.Size(185, 22)
        Me.Account_nameTextBox.TabIndex = 4
        Me.Account_nameTextBox.Visible = False
        Me.Account_nameTextBox.WordWrap = False
        '
        'Contact_nameTextBox
        '
        Me.Contact_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "Contact_name", True))
        Me.Contact_nameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contact_nameTextBox.Location = New System.Drawing.Point(106, 47)
        Me.Contact_nameTextBox.MaxLength = 20
        Me.Contact_nameTextBox.Name = "Contact_nameTextBox"
        Me.Contact_nameTextBox.Size = New System.Drawing.Size(185, 22)
        Me.Contact_nameTextBox.TabIndex = 6
        '
        'Phone1TextBox
        '
        Me.Phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "phone1", True))
        Me.Phone1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phone1TextBox.Location = New System.Drawing.Point(106, 103)
        Me.Phone1TextBox.MaxLength = 10
        Me.Phone1TextBox.Name = "Phone1TextBox"
        Me.Phone1TextBox.Size = New System.Drawing.Size(100, 22)
        Me.Phone1TextBox.TabIndex = 8
        '
        'Phone2TextBox
        '
        Me.Phone2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "phone2", True))
        Me.Phone2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phone2TextBox.Location = New System.Drawing.Point(106, 131)
        Me.Phone2TextBox.MaxLength = 10
        Me.Phone2TextBox.Name = "Phone2TextBox"
        Me.Phone2TextBox.Size = New System.Drawing.Size(100, 22)
        Me.Phone2TextBox.TabIndex = 9
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "email", True))
        Me.EmailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTextBox.Location = New System.Drawing.Point(106, 159)
        Me.EmailTextBox.MaxLength = 20
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(185, 22)
        Me.EmailTextBox.TabIndex = 11
        '
        'StreetTextBox
        '
        Me.StreetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "street", True))
        Me.StreetTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreetTextBox.Location = New System.Drawing.Point(106, 187)
        Me.StreetTextBox.MaxLength = 20
        Me.StreetTextBox.Name = "StreetTextBox"
        Me.StreetTextBox.Size = New System.Drawing.Size(185, 22)
        Me.StreetTextBox.TabIndex = 13
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "city", True))
        Me.CityTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityTextBox.Location = New System.Drawing.Point(106, 215)
        Me.CityTextBox.MaxLength = 10
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(185, 22)
        Me.CityTextBox.TabIndex = 15
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "state", True))
        Me.StateTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTextBox.Location = New System.Drawing.Point(106, 243)
        Me.StateTextBox.MaxLength = 10
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(38, 22)
        Me.StateTextBox.TabIndex = 17
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "zip", True))
        Me.ZipTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipTextBox.Location = New System.Drawing.Point(213, 243)
        Me.ZipTextBox.MaxLength = 10
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(78, 22)
        Me.ZipTextBox.TabIndex = 19
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "notes", True))
        Me.NotesTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTextBox.Location = New System.Drawing.Point(345, 139)
        Me.NotesTextBox.MaxLength = 255
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox.Size = New System.Drawing.Size(298, 126)
        Me.NotesTextBox.TabIndex = 21
        '
        'Monthly_feeTextBox
        '
        Me.Monthly_feeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "monthly_fee", True))
        Me.Monthly_feeTextBox.Enabled = False
        Me.Monthly_feeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monthly_feeTextBox.Location = New System.Drawing.Point(388, 75)
        Me.Monthly_feeTextBox.MaxLength = 8
        Me.Monthly_feeTextBox.Name = "Monthly_feeTextBox"
        Me.Monthly_feeTextBox.Size = New System.Drawing.Size(60, 22)
        Me.Monthly_feeTextBox.TabIndex = 23
        '
        'BalanceTextBox
        '
        Me.BalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "balance", True))
        Me.BalanceTextBox.Enabled = False
        Me.BalanceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalanceTextBox.Location = New System.Drawing.Point(628, 75)
        Me.BalanceTextBox.MaxLength = 10
        Me.BalanceTextBox.Name = "BalanceTextBox"
        Me.BalanceTextBox.Size = New System.Drawing.Size(122, 29)
        Me.BalanceTextBox.TabIndex = 25
        Me.BalanceTextBox.Visible = False
        '
        'Start_dateDateTimePicker
        '
        Me.Start_dateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AccountBindingSource, "start_date", True))
        Me.Start_dateDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start_dateDateTimePicker.Location = New System.Drawing.Point(388, 22)
        Me.Start_dateDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.Start_dateDateTimePicker.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.Start_dateDateTimePicker.Name = "Start_dateDateTimePicker"
        Me.Start_dateDateTimePicker.Size = New System.Drawing.Size(254, 22)
        Me.Start_dateDateTimePicker.TabIndex = 27
        '
        'Billing_cycle_on_firstCheckBox
        '
        Me.Billing_cycle_on_firstCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AccountBindingSource, "billing_cycle_on_first", True))
        Me.Billing_cycle_on_firstCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Billing_cycle_on_firstCheckBox.Location = New System.Drawing.Point(473, 47)
        Me.Billing_cycle_on_firstCheckBox.Name = "Billing_cycle_on_firstCheckBox"
        Me.Billing_cycle_on_firstCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.Billing_cycle_on_firstCheckBox.TabIndex = 29
        Me.Billing_cycle_on_firstCheckBox.UseVisualStyleBackColor = True
        '
        'Grace_daysTextBox
        '
        Me.Grace_daysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "Grace_days", True))
        Me.Grace_daysTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grace_daysTextBox.Location = New System.Drawing.Point(556, 103)
        Me.Grace_daysTextBox.MaxLength = 2
        Me.Grace_daysTextBox.Name = "Grace_daysTextBox"
        Me.Grace_daysTextBox.Size = New System.Drawing.Size(60, 22)
        Me.Grace_daysTextBox.TabIndex = 31
        '
        'Late_feeTextBox
        '
        Me.Late_feeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "late_fee", True))
        Me.Late_feeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Late_feeTextBox.Location = New System.Drawing.Point(388, 103)
        Me.Late_feeTextBox.MaxLength = 6
        Me.Late_feeTextBox.Name = "Late_feeTextBox"
        Me.Late_feeTextBox.Size = New System.Drawing.Size(60, 22)
        Me.Late_feeTextBox.TabIndex = 33
        '
        'CodesDataGridView
        '
        Me.CodesDataGridView.AllowUserToAddRows = False
        Me.CodesDataGridView.AllowUserToDeleteRows = False
        Me.CodesDataGridView.AllowUserToResizeColumns = False
        Me.CodesDataGridView.AllowUserToResizeRows = False
        Me.CodesDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CodesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CodesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CodesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UnitDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.CodeDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.TZ, Me.AccessZone, Me.VIP, Me.custom_msg, Me.track})
        Me.CodesDataGridView.DataSource = Me.CodesBindingSource
        Me.CodesDataGridView.Location = New System.Drawing.Point(3, 306)
        Me.CodesDataGridView.Name = "CodesDataGridView"
        Me.CodesDataGridView.ReadOnly = True
        Me.CodesDataGridView.RowHeadersVisible = False
        Me.CodesDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.CodesDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CodesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CodesDataGridView.Size = New System.Drawing.Size(649, 213)
        Me.CodesDataGridView.TabIndex = 34
        '
        'UnitDataGridViewTextBoxColumn
        '
        Me.UnitDataGridViewTextBoxColumn.DataPropertyName = "unit"
        Me.UnitDataGridViewTextBoxColumn.HeaderText = "Unit"
        Me.UnitDataGridViewTextBoxColumn.Name = "UnitDataGridViewTextBoxColumn"
        Me.UnitDataGridViewTextBoxColumn.ReadOnly = True
        Me.UnitDataGridViewTextBoxColumn.Width = 60
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "code"
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeDataGridViewTextBoxColumn.Width = 75
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn.Width = 80
        '
        'TZ
        '
        Me.TZ.DataPropertyName = "TZ"
        Me.TZ.HeaderText = "Time Zone"
        Me.TZ.Name = "TZ"
        Me.TZ.ReadOnly = True
        '
        'AccessZone
        '
        Me.AccessZone.DataPropertyName = "AccessZone"
        Me.AccessZone.HeaderText = "Access Zone"
        Me.AccessZone.Name = "AccessZone"
        Me.AccessZone.ReadOnly = True
        '
        'VIP
        '
        Me.VIP.DataPropertyName = "VIP"
        Me.VIP.HeaderText = "VIP"
        Me.VIP.Name = "VIP"
        Me.VIP.ReadOnly = True
        Me.VIP.Width = 25
        '
        'custom_msg
        '
        Me.custom_msg.DataPropertyName = "custom_msg"
        Me.custom_msg.HeaderText = "!"
        Me.custom_msg.Name = "custom_msg"
        Me.custom_msg.ReadOnly = True
        Me.custom_msg.Width = 25
        '
        'track
        '
        Me.track.DataPropertyName = "track"
        Me.track.HeaderText = "T"
        Me.track.Name = "track"
        Me.track.ReadOnly = True
        Me.track.Width = 25
        '
        'CodesBindingSource
        '
        Me.CodesBindingSource.DataSource = Me.AccountcodesBindingSource
        Me.CodesBindingSource.Filter = ""
        '
        'AccountcodesBindingSource
        '
        Me.AccountcodesBindingSource.DataMember = "Account_codes"
        Me.AccountcodesBindingSource.DataSource = Me.AccountBindingSource
        '
        'accountBox
        '
        Me.accountBox.Controls.Add(Me.Account_nameTextBox)
        Me.accountBox.Controls.Add(Me.NotesTextBox)
        Me.accountBox.Controls.Add(Late_feeLabel)
        Me.accountBox.Controls.Add(Account_nameLabel)
        Me.accountBox.Controls.Add(Me.Late_feeTextBox)
        Me.accountBox.Controls.Add(Me.Contact_nameTextBox)
        Me.accountBox.Controls.Add(Grace_daysLabel)
        Me.accountBox.Controls.Add(Contact_nameLabel)
        Me.accountBox.Controls.Add(Me.Grace_daysTextBox)
        Me.accountBox.Controls.Add(Me.Phone1TextBox)
        Me.accountBox.Controls.Add(Billing_cycle_on_firstLabel)
        Me.accountBox.Controls.Add(Phone1Label)
        Me.accountBox.Controls.Add(Me.Billing_cycle_on_firstCheckBox)
        Me.accountBox.Controls.Add(Me.Phone2TextBox)
        Me.accountBox.Controls.Add(Start_dateLabel)
        Me.accountBox.Controls.Add(Phone2Label)
        Me.accountBox.Controls.Add(Me.Start_dateDateTimePicker)
        Me.accountBox.Controls.Add(Me.EmailTextBox)
        Me.accountBox.Controls.Add(BalanceLabel)
        Me.accountBox.Controls.Add(EmailLabel)
        Me.accountBox.Controls.Add(Me.BalanceTextBox)
        Me.accountBox.Controls.Add(Me.StreetTextBox)
        Me.accountBox.Controls.Add(Monthly_feeLabel)
        Me.accountBox.Controls.Add(StreetLabel)
        Me.accountBox.Controls.Add(Me.Monthly_feeTextBox)
        Me.accountBox.Controls.Add(Me.CityTextBox)
        Me.accountBox.Controls.Add(NotesLabel)
        Me.accountBox.Controls.Add(CityLabel)
        Me.accountBox.Controls.Add(Me.StateTextBox)
        Me.accountBox.Controls.Add(ZipLabel)
        Me.accountBox.Controls.Add(StateLabel)
        Me.accountBox.Controls.Add(Me.ZipTextBox)
        Me.accountBox.Controls.Add(Master_unitLabel)
        Me.accountBox.Controls.Add(Me.Master_unitTextBox)
        Me.accountBox.Controls.Add(Me.Button1)
        Me.accountBox.Controls.Add(Me.AccountComboBox)
        Me.accountBox.Location = New System.Drawing.Point(2, 35)
        Me.accountBox.Name = "accountBox"
        Me.accountBox.Size = New System.Drawing.Size(649, 268)
        Me.accountBox.TabIndex = 35
        Me.accountBox.TabStop = False
        '
        'Master_unitTextBox
        '
        Me.Master_unitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "master_unit", True))
        Me.Master_unitTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Master_unitTextBox.Location = New System.Drawing.Point(106, 75)
        Me.Master_unitTextBox.MaxLength = 6
        Me.Master_unitTextBox.Name = "Master_unitTextBox"
        Me.Master_unitTextBox.Size = New System.Drawing.Size(100, 22)
        Me.Master_unitTextBox.TabIndex = 35
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(624, 110)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 23)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Update Total"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DataSource = Me.AccountBindingSource
        Me.AccountComboBox.DisplayMember = "Account_name"
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(106, 19)
        Me.AccountComboBox.MaxDropDownItems = 25
        Me.AccountComboBox.MaxLength = 20
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(185, 21)
        Me.AccountComboBox.TabIndex = 64
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountTableAdapter = Me.AccountTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.changesTableAdapter = Nothing
        Me.TableAdapterManager.codesTableAdapter = Nothing
        Me.TableAdapterManager.delinquentsTableAdapter = Nothing
        Me.TableAdapterManager.OnSiteTableAdapter = Nothing
        Me.TableAdapterManager.TempTZTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GarnoNor.keypadDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CodesTableAdapter
        '
        Me.CodesTableAdapter.ClearBeforeFill = True
        '
        'AccountBindingSource1
        '
        Me.AccountBindingSource1.DataMember = "Account"
        Me.AccountBindingSource1.DataSource = Me.KeypadDataSet
        '
        'Accounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 519)
        Me.ControlBox = False
        Me.Controls.Add(Me.accountBox)
        Me.Controls.Add(Me.CodesDataGridView)
        Me.Controls.Add(Me.done)
        Me.Controls.Add(Me.AccountBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Accounts"
        Me.Text = "Accounts"
        CType(Me.AccountBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccountBindingNavigator.ResumeLayout(False)
        Me.AccountBindingNavigator.PerformLayout()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountcodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.accountBox.ResumeLayout(False)
        Me.accountBox.PerformLayout()
        CType(Me.AccountBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KeypadDataSet As GarnoNor.keypadDataSet
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountTableAdapter As GarnoNor.keypadDataSetTableAdapters.AccountTableAdapter
    Friend WithEvents TableAdapterManager As GarnoNor.keypadDataSetTableAdapters.TableAdapterManager
    Friend WithEvents AccountBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AccountBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents done As System.Windows.Forms.Button
    Friend WithEvents Account_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Contact_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StreetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Monthly_feeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Start_dateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Billing_cycle_on_firstCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Grace_daysTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Late_feeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodesTableAdapter As GarnoNor.keypadDataSetTableAdapters.codesTableAdapter
    Friend WithEvents CodesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents accountBox As System.Windows.Forms.GroupBox
    Friend WithEvents AccountcodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents moveprevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents movenext As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Master_unitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AccountBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents UnitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccessZone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIP As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents custom_msg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents track As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
