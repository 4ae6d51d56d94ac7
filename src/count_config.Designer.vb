<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class count_config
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
        Dim Reset_timeLabel As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.KP_BoardsDataSet = New GarnoNor.KP_BoardsDataSet()
        Me.BoardsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoardsTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.input2_tb = New System.Windows.Forms.TextBox()
        Me.input1_tb = New System.Windows.Forms.TextBox()
        Me.access_TB = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lot_max = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BoardsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntryExit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Counts = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lotfulloutput = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.full_off_tb = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.full_on_tb = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lot_max_tb = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Count_hidtory_ck = New System.Windows.Forms.CheckBox()
        Me.auto_reset_ck = New System.Windows.Forms.CheckBox()
        Me.last_reser_lb = New System.Windows.Forms.Label()
        Me.Counts_reset_btn = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.counts_Reset_time = New System.Windows.Forms.DateTimePicker()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.CountsTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.countsTableAdapter()
        Me.TableAdapterManager = New GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager()
        Reset_timeLabel = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.BoardsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Reset_timeLabel
        '
        Reset_timeLabel.AutoSize = True
        Reset_timeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Reset_timeLabel.Location = New System.Drawing.Point(37, 27)
        Reset_timeLabel.Name = "Reset_timeLabel"
        Reset_timeLabel.Size = New System.Drawing.Size(80, 16)
        Reset_timeLabel.TabIndex = 13
        Reset_timeLabel.Text = "Automatic:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(18, 67)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(86, 16)
        Label11.TabIndex = 17
        Label11.Text = "Last Reset:"
        '
        'KP_BoardsDataSet
        '
        Me.KP_BoardsDataSet.DataSetName = "KP_BoardsDataSet"
        Me.KP_BoardsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BoardsBindingSource
        '
        Me.BoardsBindingSource.DataMember = "Boards"
        Me.BoardsBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'BoardsTableAdapter
        '
        Me.BoardsTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Access :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Input 1 :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Input 2 :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.input2_tb)
        Me.GroupBox1.Controls.Add(Me.input1_tb)
        Me.GroupBox1.Controls.Add(Me.access_TB)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(298, 139)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input Setup"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(188, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Add To Totals"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(74, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Colum Name"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CountsBindingSource, "in2Add", True))
        Me.CheckBox3.Location = New System.Drawing.Point(228, 106)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 12
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CountsBindingSource
        '
        Me.CountsBindingSource.DataMember = "counts"
        Me.CountsBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CountsBindingSource, "in1Add", True))
        Me.CheckBox2.Location = New System.Drawing.Point(228, 79)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 11
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CountsBindingSource, "accessAdd", True))
        Me.CheckBox1.Location = New System.Drawing.Point(228, 53)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'input2_tb
        '
        Me.input2_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountsBindingSource, "input2Name", True))
        Me.input2_tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input2_tb.Location = New System.Drawing.Point(77, 105)
        Me.input2_tb.MaxLength = 10
        Me.input2_tb.Name = "input2_tb"
        Me.input2_tb.Size = New System.Drawing.Size(100, 24)
        Me.input2_tb.TabIndex = 9
        '
        'input1_tb
        '
        Me.input1_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountsBindingSource, "input1name", True))
        Me.input1_tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input1_tb.Location = New System.Drawing.Point(77, 76)
        Me.input1_tb.MaxLength = 10
        Me.input1_tb.Name = "input1_tb"
        Me.input1_tb.Size = New System.Drawing.Size(100, 24)
        Me.input1_tb.TabIndex = 8
        '
        'access_TB
        '
        Me.access_TB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountsBindingSource, "accessName", True))
        Me.access_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.access_TB.Location = New System.Drawing.Point(77, 48)
        Me.access_TB.MaxLength = 10
        Me.access_TB.Name = "access_TB"
        Me.access_TB.Size = New System.Drawing.Size(100, 24)
        Me.access_TB.TabIndex = 7
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lot_max)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 177)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(316, 174)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Lot Full Setup"
        '
        'lot_max
        '
        Me.lot_max.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoardsBindingSource, "f1", True))
        Me.lot_max.Location = New System.Drawing.Point(77, 31)
        Me.lot_max.MaxLength = 10
        Me.lot_max.Name = "lot_max"
        Me.lot_max.Size = New System.Drawing.Size(100, 22)
        Me.lot_max.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Lot Max :"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BoardsDataGridView)
        Me.GroupBox3.Controls.Add(Me.full_off_tb)
        Me.GroupBox3.Controls.Add(Me.full_on_tb)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.lot_max_tb)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 157)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(439, 231)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Lot Full Setup"
        '
        'BoardsDataGridView
        '
        Me.BoardsDataGridView.AllowUserToAddRows = False
        Me.BoardsDataGridView.AllowUserToDeleteRows = False
        Me.BoardsDataGridView.AllowUserToResizeColumns = False
        Me.BoardsDataGridView.AllowUserToResizeRows = False
        Me.BoardsDataGridView.AutoGenerateColumns = False
        Me.BoardsDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BoardsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.BoardsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BoardsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.EntryExit, Me.Counts, Me.lotfulloutput})
        Me.BoardsDataGridView.DataSource = Me.BoardsBindingSource
        Me.BoardsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.BoardsDataGridView.Location = New System.Drawing.Point(15, 63)
        Me.BoardsDataGridView.MultiSelect = False
        Me.BoardsDataGridView.Name = "BoardsDataGridView"
        Me.BoardsDataGridView.RowHeadersVisible = False
        Me.BoardsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoardsDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.BoardsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BoardsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.BoardsDataGridView.Size = New System.Drawing.Size(409, 156)
        Me.BoardsDataGridView.TabIndex = 13
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Name"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.NullValue = "0"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'EntryExit
        '
        Me.EntryExit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.EntryExit.DataPropertyName = "EntryExit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryExit.DefaultCellStyle = DataGridViewCellStyle4
        Me.EntryExit.HeaderText = "Entry/Exit"
        Me.EntryExit.Name = "EntryExit"
        Me.EntryExit.Width = 75
        '
        'Counts
        '
        Me.Counts.DataPropertyName = "Counts"
        Me.Counts.HeaderText = "Counts"
        Me.Counts.Name = "Counts"
        Me.Counts.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Counts.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Counts.Width = 75
        '
        'lotfulloutput
        '
        Me.lotfulloutput.DataPropertyName = "lotfulloutput"
        Me.lotfulloutput.HeaderText = "Full Sign"
        Me.lotfulloutput.Name = "lotfulloutput"
        Me.lotfulloutput.Width = 75
        '
        'full_off_tb
        '
        Me.full_off_tb.ContextMenuStrip = Me.ContextMenuStrip1
        Me.full_off_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountsBindingSource, "FullOff", True))
        Me.full_off_tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.full_off_tb.Location = New System.Drawing.Point(361, 28)
        Me.full_off_tb.MaxLength = 4
        Me.full_off_tb.Name = "full_off_tb"
        Me.full_off_tb.Size = New System.Drawing.Size(56, 24)
        Me.full_off_tb.TabIndex = 12
        Me.full_off_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.full_off_tb.WordWrap = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'full_on_tb
        '
        Me.full_on_tb.ContextMenuStrip = Me.ContextMenuStrip1
        Me.full_on_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountsBindingSource, "fullon", True))
        Me.full_on_tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.full_on_tb.Location = New System.Drawing.Point(223, 28)
        Me.full_on_tb.MaxLength = 4
        Me.full_on_tb.Name = "full_on_tb"
        Me.full_on_tb.Size = New System.Drawing.Size(56, 24)
        Me.full_on_tb.TabIndex = 11
        Me.full_on_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.full_on_tb.WordWrap = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(297, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 16)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Full Off :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(156, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Full On :"
        '
        'lot_max_tb
        '
        Me.lot_max_tb.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lot_max_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountsBindingSource, "lotmax", True))
        Me.lot_max_tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lot_max_tb.Location = New System.Drawing.Point(83, 28)
        Me.lot_max_tb.MaxLength = 4
        Me.lot_max_tb.Name = "lot_max_tb"
        Me.lot_max_tb.Size = New System.Drawing.Size(56, 24)
        Me.lot_max_tb.TabIndex = 8
        Me.lot_max_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lot_max_tb.WordWrap = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Lot Max :"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Count_hidtory_ck)
        Me.GroupBox4.Controls.Add(Me.auto_reset_ck)
        Me.GroupBox4.Controls.Add(Me.last_reser_lb)
        Me.GroupBox4.Controls.Add(Label11)
        Me.GroupBox4.Controls.Add(Me.Counts_reset_btn)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Reset_timeLabel)
        Me.GroupBox4.Controls.Add(Me.counts_Reset_time)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(303, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(278, 139)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Counts Reset"
        '
        'Count_hidtory_ck
        '
        Me.Count_hidtory_ck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Count_hidtory_ck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CountsBindingSource, "count_history", True))
        Me.Count_hidtory_ck.Location = New System.Drawing.Point(15, 100)
        Me.Count_hidtory_ck.Name = "Count_hidtory_ck"
        Me.Count_hidtory_ck.Size = New System.Drawing.Size(121, 24)
        Me.Count_hidtory_ck.TabIndex = 20
        Me.Count_hidtory_ck.Text = "Save History"
        Me.Count_hidtory_ck.UseVisualStyleBackColor = True
        '
        'auto_reset_ck
        '
        Me.auto_reset_ck.AutoSize = True
        Me.auto_reset_ck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CountsBindingSource, "auto_reset", True))
        Me.auto_reset_ck.Location = New System.Drawing.Point(121, 28)
        Me.auto_reset_ck.Name = "auto_reset_ck"
        Me.auto_reset_ck.Size = New System.Drawing.Size(15, 14)
        Me.auto_reset_ck.TabIndex = 19
        Me.auto_reset_ck.UseVisualStyleBackColor = True
        '
        'last_reser_lb
        '
        Me.last_reser_lb.AutoSize = True
        Me.last_reser_lb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountsBindingSource, "last_reset", True))
        Me.last_reser_lb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.last_reser_lb.Location = New System.Drawing.Point(106, 67)
        Me.last_reser_lb.Name = "last_reser_lb"
        Me.last_reser_lb.Size = New System.Drawing.Size(63, 16)
        Me.last_reser_lb.TabIndex = 18
        Me.last_reser_lb.Text = "Label12"
        '
        'Counts_reset_btn
        '
        Me.Counts_reset_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Counts_reset_btn.Location = New System.Drawing.Point(166, 101)
        Me.Counts_reset_btn.Name = "Counts_reset_btn"
        Me.Counts_reset_btn.Size = New System.Drawing.Size(86, 23)
        Me.Counts_reset_btn.TabIndex = 15
        Me.Counts_reset_btn.Text = "Reset Now"
        Me.Counts_reset_btn.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Window
        Me.Label10.Enabled = False
        Me.Label10.Location = New System.Drawing.Point(184, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 19)
        Me.Label10.TabIndex = 16
        '
        'counts_Reset_time
        '
        Me.counts_Reset_time.Checked = False
        Me.counts_Reset_time.CustomFormat = "HH:mm AM"
        Me.counts_Reset_time.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CountsBindingSource, "reset_time", True))
        Me.counts_Reset_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.counts_Reset_time.Location = New System.Drawing.Point(145, 22)
        Me.counts_Reset_time.Name = "counts_Reset_time"
        Me.counts_Reset_time.ShowUpDown = True
        Me.counts_Reset_time.Size = New System.Drawing.Size(107, 22)
        Me.counts_Reset_time.TabIndex = 14
        Me.counts_Reset_time.Value = New Date(2012, 11, 11, 2, 0, 0, 0)
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(469, 328)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(86, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Done"
        '
        'CountsTableAdapter
        '
        Me.CountsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BoardsTableAdapter = Me.BoardsTableAdapter
        Me.TableAdapterManager.countsTableAdapter = Me.CountsTableAdapter
        Me.TableAdapterManager.KPZonesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'count_config
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(584, 395)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "count_config"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configure Counts"
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.BoardsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KP_BoardsDataSet As KP_BoardsDataSet
    Friend WithEvents BoardsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BoardsTableAdapter As KP_BoardsDataSetTableAdapters.BoardsTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents access_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents input2_tb As System.Windows.Forms.TextBox
    Friend WithEvents input1_tb As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lot_max As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lot_max_tb As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents full_off_tb As System.Windows.Forms.TextBox
    Friend WithEvents full_on_tb As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BoardsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents CountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountsTableAdapter As KP_BoardsDataSetTableAdapters.countsTableAdapter
    Friend WithEvents Counts_reset_btn As System.Windows.Forms.Button
    Friend WithEvents counts_Reset_time As System.Windows.Forms.DateTimePicker
    Friend WithEvents TableAdapterManager As KP_BoardsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryExit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Counts As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lotfulloutput As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents last_reser_lb As System.Windows.Forms.Label
    Friend WithEvents auto_reset_ck As System.Windows.Forms.CheckBox
    Friend WithEvents Count_hidtory_ck As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
End Class
