<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TZ_temp_frm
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
        Dim TZLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim AuctionExpoLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TZ_temp_frm))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.KeypadDataSet = New GarnoNor.keypadDataSet()
        Me.TempTZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempTZTableAdapter = New GarnoNor.keypadDataSetTableAdapters.TempTZTableAdapter()
        Me.TableAdapterManager = New GarnoNor.keypadDataSetTableAdapters.TableAdapterManager()
        Me.TZComboBox = New System.Windows.Forms.ComboBox()
        Me.TimezonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TZ_DataSet = New GarnoNor.TZ_DataSet()
        Me.expireTZDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.newcode = New System.Windows.Forms.Button()
        Me.TempTZDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.unit_TB = New System.Windows.Forms.TextBox()
        Me.CodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TB_code = New System.Windows.Forms.TextBox()
        Me.TB_name = New System.Windows.Forms.TextBox()
        Me.TimezonesTableAdapter = New GarnoNor.TZ_DataSetTableAdapters.timezonesTableAdapter()
        Me.TempTZBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.del_btn = New System.Windows.Forms.Button()
        Me.CodesTableAdapter = New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter()
        TZLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        AuctionExpoLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempTZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimezonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempTZDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempTZBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TempTZBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'TZLabel
        '
        TZLabel.AutoSize = True
        TZLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TZLabel.Location = New System.Drawing.Point(3, 42)
        TZLabel.Name = "TZLabel"
        TZLabel.Size = New System.Drawing.Size(146, 16)
        TZLabel.TabIndex = 12
        TZLabel.Text = "Temporary Time Zone:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NameLabel.Location = New System.Drawing.Point(175, 11)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(48, 16)
        NameLabel.TabIndex = 13
        NameLabel.Text = "Name:"
        '
        'AuctionExpoLabel
        '
        AuctionExpoLabel.AutoSize = True
        AuctionExpoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AuctionExpoLabel.Location = New System.Drawing.Point(300, 43)
        AuctionExpoLabel.Name = "AuctionExpoLabel"
        AuctionExpoLabel.Size = New System.Drawing.Size(74, 16)
        AuctionExpoLabel.TabIndex = 15
        AuctionExpoLabel.Text = "Expires on:"
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(109, 80)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(413, 58)
        Label2.TabIndex = 62
        Label2.Text = "Notes: You are creating or deleting the Unit that you selected on the main screen" & _
    ". - The list below is for reference only. - You must delete the TempTZ first and " & _
    "then re-create it to make any changes."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(547, 83)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Done"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'KeypadDataSet
        '
        Me.KeypadDataSet.DataSetName = "keypadDataSet"
        Me.KeypadDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.changesTableAdapter = Nothing
        Me.TableAdapterManager.codesTableAdapter = Nothing
        Me.TableAdapterManager.delinquentsTableAdapter = Nothing
        Me.TableAdapterManager.OnSiteTableAdapter = Nothing
        Me.TableAdapterManager.TempTZTableAdapter = Me.TempTZTableAdapter
        Me.TableAdapterManager.UpdateOrder = GarnoNor.keypadDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TZComboBox
        '
        Me.TZComboBox.DataSource = Me.TimezonesBindingSource
        Me.TZComboBox.DisplayMember = "tzname"
        Me.TZComboBox.FormattingEnabled = True
        Me.TZComboBox.Location = New System.Drawing.Point(150, 42)
        Me.TZComboBox.Name = "TZComboBox"
        Me.TZComboBox.Size = New System.Drawing.Size(138, 21)
        Me.TZComboBox.TabIndex = 11
        Me.TZComboBox.ValueMember = "tzname"
        '
        'TimezonesBindingSource
        '
        Me.TimezonesBindingSource.DataMember = "timezones"
        Me.TimezonesBindingSource.DataSource = Me.TZ_DataSet
        '
        'TZ_DataSet
        '
        Me.TZ_DataSet.DataSetName = "TZ_DataSet"
        Me.TZ_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'expireTZDateTimePicker
        '
        Me.expireTZDateTimePicker.CustomFormat = "MM'/'dd'/'yy"
        Me.expireTZDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.expireTZDateTimePicker.Location = New System.Drawing.Point(377, 43)
        Me.expireTZDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.expireTZDateTimePicker.MinDate = New Date(2011, 6, 1, 0, 0, 0, 0)
        Me.expireTZDateTimePicker.Name = "expireTZDateTimePicker"
        Me.expireTZDateTimePicker.Size = New System.Drawing.Size(102, 20)
        Me.expireTZDateTimePicker.TabIndex = 16
        Me.expireTZDateTimePicker.Value = New Date(2025, 12, 31, 0, 0, 0, 0)
        '
        'newcode
        '
        Me.newcode.Location = New System.Drawing.Point(547, 44)
        Me.newcode.Name = "newcode"
        Me.newcode.Size = New System.Drawing.Size(75, 23)
        Me.newcode.TabIndex = 18
        Me.newcode.Text = "Create"
        Me.newcode.UseVisualStyleBackColor = True
        '
        'TempTZDataGridView
        '
        Me.TempTZDataGridView.AllowUserToAddRows = False
        Me.TempTZDataGridView.AllowUserToDeleteRows = False
        Me.TempTZDataGridView.AllowUserToResizeColumns = False
        Me.TempTZDataGridView.AllowUserToResizeRows = False
        Me.TempTZDataGridView.AutoGenerateColumns = False
        Me.TempTZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TempTZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.TempTZDataGridView.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TempTZDataGridView.DataSource = Me.TempTZBindingSource
        Me.TempTZDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.TempTZDataGridView.Location = New System.Drawing.Point(1, 144)
        Me.TempTZDataGridView.MultiSelect = False
        Me.TempTZDataGridView.Name = "TempTZDataGridView"
        Me.TempTZDataGridView.ReadOnly = True
        Me.TempTZDataGridView.RowHeadersVisible = False
        Me.TempTZDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TempTZDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TempTZDataGridView.ShowCellToolTips = False
        Me.TempTZDataGridView.Size = New System.Drawing.Size(657, 236)
        Me.TempTZDataGridView.TabIndex = 19
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "unit"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 75
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "name"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TZtemp"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Temp TZ"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "expireTZ"
        DataGridViewCellStyle1.Format = "MM'/'dd'/'yy"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Expire Temp TZ"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 18)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Acct/Unit :"
        '
        'unit_TB
        '
        Me.unit_TB.Enabled = False
        Me.unit_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unit_TB.Location = New System.Drawing.Point(80, 7)
        Me.unit_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.unit_TB.MaxLength = 6
        Me.unit_TB.Name = "unit_TB"
        Me.unit_TB.Size = New System.Drawing.Size(86, 24)
        Me.unit_TB.TabIndex = 55
        '
        'CodesBindingSource
        '
        Me.CodesBindingSource.DataMember = "codes"
        Me.CodesBindingSource.DataSource = Me.KeypadDataSet
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(492, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 18)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Code :"
        '
        'TB_code
        '
        Me.TB_code.Enabled = False
        Me.TB_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_code.Location = New System.Drawing.Point(548, 9)
        Me.TB_code.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_code.MaxLength = 10
        Me.TB_code.Name = "TB_code"
        Me.TB_code.Size = New System.Drawing.Size(100, 24)
        Me.TB_code.TabIndex = 58
        '
        'TB_name
        '
        Me.TB_name.Enabled = False
        Me.TB_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_name.Location = New System.Drawing.Point(226, 9)
        Me.TB_name.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_name.MaxLength = 20
        Me.TB_name.Name = "TB_name"
        Me.TB_name.Size = New System.Drawing.Size(254, 24)
        Me.TB_name.TabIndex = 59
        '
        'TimezonesTableAdapter
        '
        Me.TimezonesTableAdapter.ClearBeforeFill = True
        '
        'TempTZBindingNavigator
        '
        Me.TempTZBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TempTZBindingNavigator.BindingSource = Me.TempTZBindingSource
        Me.TempTZBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TempTZBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TempTZBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TempTZBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.TempTZBindingNavigator.Location = New System.Drawing.Point(327, 92)
        Me.TempTZBindingNavigator.MoveFirstItem = Nothing
        Me.TempTZBindingNavigator.MoveLastItem = Nothing
        Me.TempTZBindingNavigator.MoveNextItem = Nothing
        Me.TempTZBindingNavigator.MovePreviousItem = Nothing
        Me.TempTZBindingNavigator.Name = "TempTZBindingNavigator"
        Me.TempTZBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TempTZBindingNavigator.Size = New System.Drawing.Size(111, 25)
        Me.TempTZBindingNavigator.TabIndex = 60
        Me.TempTZBindingNavigator.Text = "BindingNavigator1"
        Me.TempTZBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        Me.BindingNavigatorCountItem.Visible = False
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Enabled = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        Me.BindingNavigatorPositionItem.Visible = False
        '
        'del_btn
        '
        Me.del_btn.Location = New System.Drawing.Point(17, 83)
        Me.del_btn.Name = "del_btn"
        Me.del_btn.Size = New System.Drawing.Size(75, 23)
        Me.del_btn.TabIndex = 61
        Me.del_btn.Text = "Delete"
        Me.del_btn.UseVisualStyleBackColor = True
        '
        'CodesTableAdapter
        '
        Me.CodesTableAdapter.ClearBeforeFill = True
        '
        'TZ_temp_frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 381)
        Me.ControlBox = False
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.del_btn)
        Me.Controls.Add(Me.TempTZBindingNavigator)
        Me.Controls.Add(Me.TB_name)
        Me.Controls.Add(Me.TB_code)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.unit_TB)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TempTZDataGridView)
        Me.Controls.Add(Me.newcode)
        Me.Controls.Add(AuctionExpoLabel)
        Me.Controls.Add(Me.expireTZDateTimePicker)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(TZLabel)
        Me.Controls.Add(Me.TZComboBox)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "TZ_temp_frm"
        Me.Text = "Temporary Time Zone"
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempTZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimezonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempTZDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempTZBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TempTZBindingNavigator.ResumeLayout(False)
        Me.TempTZBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents KeypadDataSet As GarnoNor.keypadDataSet
    Friend WithEvents TempTZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TempTZTableAdapter As GarnoNor.keypadDataSetTableAdapters.TempTZTableAdapter
    Friend WithEvents TableAdapterManager As GarnoNor.keypadDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TZComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents expireTZDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents newcode As System.Windows.Forms.Button
    Friend WithEvents TempTZDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents unit_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB_code As System.Windows.Forms.TextBox
    Friend WithEvents TB_name As System.Windows.Forms.TextBox
    Friend WithEvents TZ_DataSet As GarnoNor.TZ_DataSet
    Friend WithEvents TimezonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TimezonesTableAdapter As GarnoNor.TZ_DataSetTableAdapters.timezonesTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents TempTZBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents del_btn As System.Windows.Forms.Button
    Friend WithEvents CodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodesTableAdapter As GarnoNor.keypadDataSetTableAdapters.codesTableAdapter
End Class
