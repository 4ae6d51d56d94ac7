<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class counts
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
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(counts))
        Me.KP_BoardsDataSet = New GarnoNor.KP_BoardsDataSet()
        Me.BoardsTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter()
        Me.BoardsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager()
        Me.CountsTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.countsTableAdapter()
        Me.Dg_entrys = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ea = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ei1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ei2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.et1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Input1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Input2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Input3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Input4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Input5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Input6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccessDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ei1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ei2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ei3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ei4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ei5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ei6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Et1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xi1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xi2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xi3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xi4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xi5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xi6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xt1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xt2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xt3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccessNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccessAddDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Input1nameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.In1AddDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Input2NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.In2AddDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LotmaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FullonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FullOffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FullsignstatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FullmanualstatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dg_exits = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xi1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xi2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xt1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Edit_cnts_btn = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lot_max_lb = New System.Windows.Forms.Label()
        Me.AV_sp_lb = New System.Windows.Forms.Label()
        Me.full_control_gp = New System.Windows.Forms.GroupBox()
        Me.full_on_rb = New System.Windows.Forms.RadioButton()
        Me.full_off_rb = New System.Windows.Forms.RadioButton()
        Me.full_auto_rb = New System.Windows.Forms.RadioButton()
        Me.sign_status_cb = New System.Windows.Forms.TextBox()
        Me.dg_totals = New System.Windows.Forms.DataGridView()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoardsDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntryExitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Input1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Input2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.print_cnts_btn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dg_entrys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dg_exits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.full_control_gp.SuspendLayout()
        CType(Me.dg_totals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KP_BoardsDataSet
        '
        Me.KP_BoardsDataSet.DataSetName = "KP_BoardsDataSet"
        Me.KP_BoardsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BoardsTableAdapter
        '
        Me.BoardsTableAdapter.ClearBeforeFill = True
        '
        'BoardsBindingSource
        '
        Me.BoardsBindingSource.DataMember = "Boards"
        Me.BoardsBindingSource.DataSource = Me.KP_BoardsDataSet
        Me.BoardsBindingSource.Filter = "counts =  true"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'CountsBindingSource
        '
        Me.CountsBindingSource.DataMember = "counts"
        Me.CountsBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BoardsTableAdapter = Me.BoardsTableAdapter
        Me.TableAdapterManager.countsTableAdapter = Me.CountsTableAdapter
        Me.TableAdapterManager.KPZonesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CountsTableAdapter
        '
        Me.CountsTableAdapter.ClearBeforeFill = True
        '
        'Dg_entrys
        '
        Me.Dg_entrys.AllowUserToAddRows = False
        Me.Dg_entrys.AllowUserToDeleteRows = False
        Me.Dg_entrys.AllowUserToResizeColumns = False
        Me.Dg_entrys.AllowUserToResizeRows = False
        Me.Dg_entrys.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Dg_entrys.AutoGenerateColumns = False
        Me.Dg_entrys.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg_entrys.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.Dg_entrys.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg_entrys.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.ea, Me.ei1, Me.ei2, Me.et1, Me.IdDataGridViewTextBoxColumn, Me.Input1DataGridViewTextBoxColumn1, Me.Input2DataGridViewTextBoxColumn1, Me.Input3DataGridViewTextBoxColumn, Me.Input4DataGridViewTextBoxColumn, Me.Input5DataGridViewTextBoxColumn, Me.Input6DataGridViewTextBoxColumn, Me.Total1DataGridViewTextBoxColumn, Me.Total2DataGridViewTextBoxColumn, Me.Total3DataGridViewTextBoxColumn, Me.Total4DataGridViewTextBoxColumn, Me.Total5DataGridViewTextBoxColumn, Me.Name10DataGridViewTextBoxColumn, Me.AccessDataGridViewTextBoxColumn, Me.EaDataGridViewTextBoxColumn, Me.Ei1DataGridViewTextBoxColumn, Me.Ei2DataGridViewTextBoxColumn, Me.Ei3DataGridViewTextBoxColumn, Me.Ei4DataGridViewTextBoxColumn, Me.Ei5DataGridViewTextBoxColumn, Me.Ei6DataGridViewTextBoxColumn, Me.Et1DataGridViewTextBoxColumn, Me.XaDataGridViewTextBoxColumn, Me.Xi1DataGridViewTextBoxColumn, Me.Xi2DataGridViewTextBoxColumn, Me.Xi3DataGridViewTextBoxColumn, Me.Xi4DataGridViewTextBoxColumn, Me.Xi5DataGridViewTextBoxColumn, Me.Xi6DataGridViewTextBoxColumn, Me.Xt1DataGridViewTextBoxColumn, Me.Xt2DataGridViewTextBoxColumn, Me.Xt3DataGridViewTextBoxColumn, Me.AccessNameDataGridViewTextBoxColumn, Me.AccessAddDataGridViewCheckBoxColumn, Me.Input1nameDataGridViewTextBoxColumn, Me.In1AddDataGridViewCheckBoxColumn, Me.Input2NameDataGridViewTextBoxColumn, Me.In2AddDataGridViewCheckBoxColumn, Me.LotmaxDataGridViewTextBoxColumn, Me.FullonDataGridViewTextBoxColumn, Me.FullOffDataGridViewTextBoxColumn, Me.FullsignstatDataGridViewTextBoxColumn, Me.FullmanualstatDataGridViewTextBoxColumn})
        Me.Dg_entrys.DataSource = Me.CountsBindingSource
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dg_entrys.DefaultCellStyle = DataGridViewCellStyle38
        Me.Dg_entrys.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.Dg_entrys.Location = New System.Drawing.Point(323, 8)
        Me.Dg_entrys.Name = "Dg_entrys"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg_entrys.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.Dg_entrys.RowHeadersVisible = False
        Me.Dg_entrys.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dg_entrys.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Dg_entrys.Size = New System.Drawing.Size(305, 50)
        Me.Dg_entrys.TabIndex = 4
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column2.HeaderText = "x"
        Me.Column2.MinimumWidth = 2
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 2
        '
        'ea
        '
        Me.ea.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ea.DataPropertyName = "ea"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ea.DefaultCellStyle = DataGridViewCellStyle40
        Me.ea.HeaderText = "ea"
        Me.ea.Name = "ea"
        Me.ea.Width = 75
        '
        'ei1
        '
        Me.ei1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ei1.DataPropertyName = "ei1"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ei1.DefaultCellStyle = DataGridViewCellStyle41
        Me.ei1.HeaderText = "ei1"
        Me.ei1.Name = "ei1"
        Me.ei1.Width = 75
        '
        'ei2
        '
        Me.ei2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ei2.DataPropertyName = "ei2"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ei2.DefaultCellStyle = DataGridViewCellStyle42
        Me.ei2.HeaderText = "ei2"
        Me.ei2.Name = "ei2"
        Me.ei2.Width = 75
        '
        'et1
        '
        Me.et1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.et1.DataPropertyName = "et1"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et1.DefaultCellStyle = DataGridViewCellStyle43
        Me.et1.HeaderText = "et1"
        Me.et1.Name = "et1"
        Me.et1.Width = 75
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        '
        'Input1DataGridViewTextBoxColumn1
        '
        Me.Input1DataGridViewTextBoxColumn1.DataPropertyName = "input1"
        Me.Input1DataGridViewTextBoxColumn1.HeaderText = "input1"
        Me.Input1DataGridViewTextBoxColumn1.Name = "Input1DataGridViewTextBoxColumn1"
        '
        'Input2DataGridViewTextBoxColumn1
        '
        Me.Input2DataGridViewTextBoxColumn1.DataPropertyName = "input2"
        Me.Input2DataGridViewTextBoxColumn1.HeaderText = "input2"
        Me.Input2DataGridViewTextBoxColumn1.Name = "Input2DataGridViewTextBoxColumn1"
        '
        'Input3DataGridViewTextBoxColumn
        '
        Me.Input3DataGridViewTextBoxColumn.DataPropertyName = "input3"
        Me.Input3DataGridViewTextBoxColumn.HeaderText = "input3"
        Me.Input3DataGridViewTextBoxColumn.Name = "Input3DataGridViewTextBoxColumn"
        '
        'Input4DataGridViewTextBoxColumn
        '
        Me.Input4DataGridViewTextBoxColumn.DataPropertyName = "input4"
        Me.Input4DataGridViewTextBoxColumn.HeaderText = "input4"
        Me.Input4DataGridViewTextBoxColumn.Name = "Input4DataGridViewTextBoxColumn"
        '
        'Input5DataGridViewTextBoxColumn
        '
        Me.Input5DataGridViewTextBoxColumn.DataPropertyName = "input5"
        Me.Input5DataGridViewTextBoxColumn.HeaderText = "input5"
        Me.Input5DataGridViewTextBoxColumn.Name = "Input5DataGridViewTextBoxColumn"
        '
        'Input6DataGridViewTextBoxColumn
        '
        Me.Input6DataGridViewTextBoxColumn.DataPropertyName = "input6"
        Me.Input6DataGridViewTextBoxColumn.HeaderText = "input6"
        Me.Input6DataGridViewTextBoxColumn.Name = "Input6DataGridViewTextBoxColumn"
        '
        'Total1DataGridViewTextBoxColumn
        '
        Me.Total1DataGridViewTextBoxColumn.DataPropertyName = "total1"
        Me.Total1DataGridViewTextBoxColumn.HeaderText = "total1"
        Me.Total1DataGridViewTextBoxColumn.Name = "Total1DataGridViewTextBoxColumn"
        '
        'Total2DataGridViewTextBoxColumn
        '
        Me.Total2DataGridViewTextBoxColumn.DataPropertyName = "total2"
        Me.Total2DataGridViewTextBoxColumn.HeaderText = "total2"
        Me.Total2DataGridViewTextBoxColumn.Name = "Total2DataGridViewTextBoxColumn"
        '
        'Total3DataGridViewTextBoxColumn
        '
        Me.Total3DataGridViewTextBoxColumn.DataPropertyName = "total3"
        Me.Total3DataGridViewTextBoxColumn.HeaderText = "total3"
        Me.Total3DataGridViewTextBoxColumn.Name = "Total3DataGridViewTextBoxColumn"
        '
        'Total4DataGridViewTextBoxColumn
        '
        Me.Total4DataGridViewTextBoxColumn.DataPropertyName = "total4"
        Me.Total4DataGridViewTextBoxColumn.HeaderText = "total4"
        Me.Total4DataGridViewTextBoxColumn.Name = "Total4DataGridViewTextBoxColumn"
        '
        'Total5DataGridViewTextBoxColumn
        '
        Me.Total5DataGridViewTextBoxColumn.DataPropertyName = "total5"
        Me.Total5DataGridViewTextBoxColumn.HeaderText = "total5"
        Me.Total5DataGridViewTextBoxColumn.Name = "Total5DataGridViewTextBoxColumn"
        '
        'Name10DataGridViewTextBoxColumn
        '
        Me.Name10DataGridViewTextBoxColumn.DataPropertyName = "name10"
        Me.Name10DataGridViewTextBoxColumn.HeaderText = "name10"
        Me.Name10DataGridViewTextBoxColumn.Name = "Name10DataGridViewTextBoxColumn"
        '
        'AccessDataGridViewTextBoxColumn
        '
        Me.AccessDataGridViewTextBoxColumn.DataPropertyName = "access"
        Me.AccessDataGridViewTextBoxColumn.HeaderText = "access"
        Me.AccessDataGridViewTextBoxColumn.Name = "AccessDataGridViewTextBoxColumn"
        '
        'EaDataGridViewTextBoxColumn
        '
        Me.EaDataGridViewTextBoxColumn.DataPropertyName = "ea"
        Me.EaDataGridViewTextBoxColumn.HeaderText = "ea"
        Me.EaDataGridViewTextBoxColumn.Name = "EaDataGridViewTextBoxColumn"
        '
        'Ei1DataGridViewTextBoxColumn
        '
        Me.Ei1DataGridViewTextBoxColumn.DataPropertyName = "ei1"
        Me.Ei1DataGridViewTextBoxColumn.HeaderText = "ei1"
        Me.Ei1DataGridViewTextBoxColumn.Name = "Ei1DataGridViewTextBoxColumn"
        '
        'Ei2DataGridViewTextBoxColumn
        '
        Me.Ei2DataGridViewTextBoxColumn.DataPropertyName = "ei2"
        Me.Ei2DataGridViewTextBoxColumn.HeaderText = "ei2"
        Me.Ei2DataGridViewTextBoxColumn.Name = "Ei2DataGridViewTextBoxColumn"
        '
        'Ei3DataGridViewTextBoxColumn
        '
        Me.Ei3DataGridViewTextBoxColumn.DataPropertyName = "ei3"
        Me.Ei3DataGridViewTextBoxColumn.HeaderText = "ei3"
        Me.Ei3DataGridViewTextBoxColumn.Name = "Ei3DataGridViewTextBoxColumn"
        '
        'Ei4DataGridViewTextBoxColumn
        '
        Me.Ei4DataGridViewTextBoxColumn.DataPropertyName = "ei4"
        Me.Ei4DataGridViewTextBoxColumn.HeaderText = "ei4"
        Me.Ei4DataGridViewTextBoxColumn.Name = "Ei4DataGridViewTextBoxColumn"
        '
        'Ei5DataGridViewTextBoxColumn
        '
        Me.Ei5DataGridViewTextBoxColumn.DataPropertyName = "ei5"
        Me.Ei5DataGridViewTextBoxColumn.HeaderText = "ei5"
        Me.Ei5DataGridViewTextBoxColumn.Name = "Ei5DataGridViewTextBoxColumn"
        '
        'Ei6DataGridViewTextBoxColumn
        '
        Me.Ei6DataGridViewTextBoxColumn.DataPropertyName = "ei6"
        Me.Ei6DataGridViewTextBoxColumn.HeaderText = "ei6"
        Me.Ei6DataGridViewTextBoxColumn.Name = "Ei6DataGridViewTextBoxColumn"
        '
        'Et1DataGridViewTextBoxColumn
        '
        Me.Et1DataGridViewTextBoxColumn.DataPropertyName = "et1"
        Me.Et1DataGridViewTextBoxColumn.HeaderText = "et1"
        Me.Et1DataGridViewTextBoxColumn.Name = "Et1DataGridViewTextBoxColumn"
        '
        'XaDataGridViewTextBoxColumn
        '
        Me.XaDataGridViewTextBoxColumn.DataPropertyName = "xa"
        Me.XaDataGridViewTextBoxColumn.HeaderText = "xa"
        Me.XaDataGridViewTextBoxColumn.Name = "XaDataGridViewTextBoxColumn"
        '
        'Xi1DataGridViewTextBoxColumn
        '
        Me.Xi1DataGridViewTextBoxColumn.DataPropertyName = "xi1"
        Me.Xi1DataGridViewTextBoxColumn.HeaderText = "xi1"
        Me.Xi1DataGridViewTextBoxColumn.Name = "Xi1DataGridViewTextBoxColumn"
        '
        'Xi2DataGridViewTextBoxColumn
        '
        Me.Xi2DataGridViewTextBoxColumn.DataPropertyName = "xi2"
        Me.Xi2DataGridViewTextBoxColumn.HeaderText = "xi2"
        Me.Xi2DataGridViewTextBoxColumn.Name = "Xi2DataGridViewTextBoxColumn"
        '
        'Xi3DataGridViewTextBoxColumn
        '
        Me.Xi3DataGridViewTextBoxColumn.DataPropertyName = "xi3"
        Me.Xi3DataGridViewTextBoxColumn.HeaderText = "xi3"
        Me.Xi3DataGridViewTextBoxColumn.Name = "Xi3DataGridViewTextBoxColumn"
        '
        'Xi4DataGridViewTextBoxColumn
        '
        Me.Xi4DataGridViewTextBoxColumn.DataPropertyName = "xi4"
        Me.Xi4DataGridViewTextBoxColumn.HeaderText = "xi4"
        Me.Xi4DataGridViewTextBoxColumn.Name = "Xi4DataGridViewTextBoxColumn"
        '
        'Xi5DataGridViewTextBoxColumn
        '
        Me.Xi5DataGridViewTextBoxColumn.DataPropertyName = "xi5"
        Me.Xi5DataGridViewTextBoxColumn.HeaderText = "xi5"
        Me.Xi5DataGridViewTextBoxColumn.Name = "Xi5DataGridViewTextBoxColumn"
        '
        'Xi6DataGridViewTextBoxColumn
        '
        Me.Xi6DataGridViewTextBoxColumn.DataPropertyName = "xi6"
        Me.Xi6DataGridViewTextBoxColumn.HeaderText = "xi6"
        Me.Xi6DataGridViewTextBoxColumn.Name = "Xi6DataGridViewTextBoxColumn"
        '
        'Xt1DataGridViewTextBoxColumn
        '
        Me.Xt1DataGridViewTextBoxColumn.DataPropertyName = "xt1"
        Me.Xt1DataGridViewTextBoxColumn.HeaderText = "xt1"
        Me.Xt1DataGridViewTextBoxColumn.Name = "Xt1DataGridViewTextBoxColumn"
        '
        'Xt2DataGridViewTextBoxColumn
        '
        Me.Xt2DataGridViewTextBoxColumn.DataPropertyName = "xt2"
        Me.Xt2DataGridViewTextBoxColumn.HeaderText = "xt2"
        Me.Xt2DataGridViewTextBoxColumn.Name = "Xt2DataGridViewTextBoxColumn"
        '
        'Xt3DataGridViewTextBoxColumn
        '
        Me.Xt3DataGridViewTextBoxColumn.DataPropertyName = "xt3"
        Me.Xt3DataGridViewTextBoxColumn.HeaderText = "xt3"
        Me.Xt3DataGridViewTextBoxColumn.Name = "Xt3DataGridViewTextBoxColumn"
        '
        'AccessNameDataGridViewTextBoxColumn
        '
        Me.AccessNameDataGridViewTextBoxColumn.DataPropertyName = "accessName"
        Me.AccessNameDataGridViewTextBoxColumn.HeaderText = "accessName"
        Me.AccessNameDataGridViewTextBoxColumn.Name = "AccessNameDataGridViewTextBoxColumn"
        '
        'AccessAddDataGridViewCheckBoxColumn
        '
        Me.AccessAddDataGridViewCheckBoxColumn.DataPropertyName = "accessAdd"
        Me.AccessAddDataGridViewCheckBoxColumn.HeaderText = "accessAdd"
        Me.AccessAddDataGridViewCheckBoxColumn.Name = "AccessAddDataGridViewCheckBoxColumn"
        '
        'Input1nameDataGridViewTextBoxColumn
        '
        Me.Input1nameDataGridViewTextBoxColumn.DataPropertyName = "input1name"
        Me.Input1nameDataGridViewTextBoxColumn.HeaderText = "input1name"
        Me.Input1nameDataGridViewTextBoxColumn.Name = "Input1nameDataGridViewTextBoxColumn"
        '
        'In1AddDataGridViewCheckBoxColumn
        '
        Me.In1AddDataGridViewCheckBoxColumn.DataPropertyName = "in1Add"
        Me.In1AddDataGridViewCheckBoxColumn.HeaderText = "in1Add"
        Me.In1AddDataGridViewCheckBoxColumn.Name = "In1AddDataGridViewCheckBoxColumn"
        '
        'Input2NameDataGridViewTextBoxColumn
        '
        Me.Input2NameDataGridViewTextBoxColumn.DataPropertyName = "input2Name"
        Me.Input2NameDataGridViewTextBoxColumn.HeaderText = "input2Name"
        Me.Input2NameDataGridViewTextBoxColumn.Name = "Input2NameDataGridViewTextBoxColumn"
        '
        'In2AddDataGridViewCheckBoxColumn
        '
        Me.In2AddDataGridViewCheckBoxColumn.DataPropertyName = "in2Add"
        Me.In2AddDataGridViewCheckBoxColumn.HeaderText = "in2Add"
        Me.In2AddDataGridViewCheckBoxColumn.Name = "In2AddDataGridViewCheckBoxColumn"
        '
        'LotmaxDataGridViewTextBoxColumn
        '
        Me.LotmaxDataGridViewTextBoxColumn.DataPropertyName = "lotmax"
        Me.LotmaxDataGridViewTextBoxColumn.HeaderText = "lotmax"
        Me.LotmaxDataGridViewTextBoxColumn.Name = "LotmaxDataGridViewTextBoxColumn"
        '
        'FullonDataGridViewTextBoxColumn
        '
        Me.FullonDataGridViewTextBoxColumn.DataPropertyName = "fullon"
        Me.FullonDataGridViewTextBoxColumn.HeaderText = "fullon"
        Me.FullonDataGridViewTextBoxColumn.Name = "FullonDataGridViewTextBoxColumn"
        '
        'FullOffDataGridViewTextBoxColumn
        '
        Me.FullOffDataGridViewTextBoxColumn.DataPropertyName = "FullOff"
        Me.FullOffDataGridViewTextBoxColumn.HeaderText = "FullOff"
        Me.FullOffDataGridViewTextBoxColumn.Name = "FullOffDataGridViewTextBoxColumn"
        '
        'FullsignstatDataGridViewTextBoxColumn
        '
        Me.FullsignstatDataGridViewTextBoxColumn.DataPropertyName = "full_sign_stat"
        Me.FullsignstatDataGridViewTextBoxColumn.HeaderText = "full_sign_stat"
        Me.FullsignstatDataGridViewTextBoxColumn.Name = "FullsignstatDataGridViewTextBoxColumn"
        '
        'FullmanualstatDataGridViewTextBoxColumn
        '
        Me.FullmanualstatDataGridViewTextBoxColumn.DataPropertyName = "full_manual_stat"
        Me.FullmanualstatDataGridViewTextBoxColumn.HeaderText = "full_manual_stat"
        Me.FullmanualstatDataGridViewTextBoxColumn.Name = "FullmanualstatDataGridViewTextBoxColumn"
        '
        'Dg_exits
        '
        Me.Dg_exits.AllowUserToAddRows = False
        Me.Dg_exits.AllowUserToDeleteRows = False
        Me.Dg_exits.AllowUserToResizeColumns = False
        Me.Dg_exits.AllowUserToResizeRows = False
        Me.Dg_exits.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Dg_exits.AutoGenerateColumns = False
        Me.Dg_exits.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg_exits.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.Dg_exits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg_exits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.XaDataGridViewTextBoxColumn1, Me.Xi1DataGridViewTextBoxColumn1, Me.Xi2DataGridViewTextBoxColumn1, Me.Xt1DataGridViewTextBoxColumn1})
        Me.Dg_exits.DataSource = Me.CountsBindingSource
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dg_exits.DefaultCellStyle = DataGridViewCellStyle45
        Me.Dg_exits.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.Dg_exits.Location = New System.Drawing.Point(323, 33)
        Me.Dg_exits.Name = "Dg_exits"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg_exits.RowHeadersDefaultCellStyle = DataGridViewCellStyle46
        Me.Dg_exits.RowHeadersVisible = False
        Me.Dg_exits.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dg_exits.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Dg_exits.Size = New System.Drawing.Size(305, 50)
        Me.Dg_exits.TabIndex = 5
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column3.HeaderText = "x"
        Me.Column3.MinimumWidth = 2
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 2
        '
        'XaDataGridViewTextBoxColumn1
        '
        Me.XaDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.XaDataGridViewTextBoxColumn1.DataPropertyName = "xa"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XaDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle47
        Me.XaDataGridViewTextBoxColumn1.HeaderText = "xa"
        Me.XaDataGridViewTextBoxColumn1.Name = "XaDataGridViewTextBoxColumn1"
        Me.XaDataGridViewTextBoxColumn1.Width = 75
        '
        'Xi1DataGridViewTextBoxColumn1
        '
        Me.Xi1DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Xi1DataGridViewTextBoxColumn1.DataPropertyName = "xi1"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xi1DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle48
        Me.Xi1DataGridViewTextBoxColumn1.HeaderText = "xi1"
        Me.Xi1DataGridViewTextBoxColumn1.Name = "Xi1DataGridViewTextBoxColumn1"
        Me.Xi1DataGridViewTextBoxColumn1.Width = 75
        '
        'Xi2DataGridViewTextBoxColumn1
        '
        Me.Xi2DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Xi2DataGridViewTextBoxColumn1.DataPropertyName = "xi2"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xi2DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle49
        Me.Xi2DataGridViewTextBoxColumn1.HeaderText = "xi2"
        Me.Xi2DataGridViewTextBoxColumn1.Name = "Xi2DataGridViewTextBoxColumn1"
        Me.Xi2DataGridViewTextBoxColumn1.Width = 75
        '
        'Xt1DataGridViewTextBoxColumn1
        '
        Me.Xt1DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Xt1DataGridViewTextBoxColumn1.DataPropertyName = "xt1"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xt1DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle50
        Me.Xt1DataGridViewTextBoxColumn1.HeaderText = "xt1"
        Me.Xt1DataGridViewTextBoxColumn1.Name = "Xt1DataGridViewTextBoxColumn1"
        Me.Xt1DataGridViewTextBoxColumn1.Width = 75
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(262, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Entries"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(278, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Exits"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(466, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 20)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Lot Count"
        '
        'Edit_cnts_btn
        '
        Me.Edit_cnts_btn.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Edit_cnts_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Edit_cnts_btn.Location = New System.Drawing.Point(323, 93)
        Me.Edit_cnts_btn.Name = "Edit_cnts_btn"
        Me.Edit_cnts_btn.Size = New System.Drawing.Size(95, 23)
        Me.Edit_cnts_btn.TabIndex = 9
        Me.Edit_cnts_btn.Text = "Edit Counts"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(473, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 20)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Available"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(480, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Lot Max"
        '
        'lot_max_lb
        '
        Me.lot_max_lb.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lot_max_lb.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lot_max_lb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lot_max_lb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lot_max_lb.Location = New System.Drawing.Point(551, 107)
        Me.lot_max_lb.Name = "lot_max_lb"
        Me.lot_max_lb.Size = New System.Drawing.Size(77, 20)
        Me.lot_max_lb.TabIndex = 12
        Me.lot_max_lb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AV_sp_lb
        '
        Me.AV_sp_lb.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.AV_sp_lb.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.AV_sp_lb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AV_sp_lb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AV_sp_lb.Location = New System.Drawing.Point(551, 129)
        Me.AV_sp_lb.Name = "AV_sp_lb"
        Me.AV_sp_lb.Size = New System.Drawing.Size(77, 20)
        Me.AV_sp_lb.TabIndex = 13
        Me.AV_sp_lb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'full_control_gp
        '
        Me.full_control_gp.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.full_control_gp.Controls.Add(Me.full_on_rb)
        Me.full_control_gp.Controls.Add(Me.full_off_rb)
        Me.full_control_gp.Controls.Add(Me.full_auto_rb)
        Me.full_control_gp.Controls.Add(Me.sign_status_cb)
        Me.full_control_gp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.full_control_gp.Location = New System.Drawing.Point(22, 42)
        Me.full_control_gp.Name = "full_control_gp"
        Me.full_control_gp.Size = New System.Drawing.Size(178, 103)
        Me.full_control_gp.TabIndex = 15
        Me.full_control_gp.TabStop = False
        Me.full_control_gp.Text = "Full Sign"
        '
        'full_on_rb
        '
        Me.full_on_rb.AutoSize = True
        Me.full_on_rb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.full_on_rb.Location = New System.Drawing.Point(15, 23)
        Me.full_on_rb.Name = "full_on_rb"
        Me.full_on_rb.Size = New System.Drawing.Size(49, 22)
        Me.full_on_rb.TabIndex = 16
        Me.full_on_rb.Text = "ON"
        Me.full_on_rb.UseVisualStyleBackColor = True
        '
        'full_off_rb
        '
        Me.full_off_rb.AutoSize = True
        Me.full_off_rb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.full_off_rb.Location = New System.Drawing.Point(15, 49)
        Me.full_off_rb.Name = "full_off_rb"
        Me.full_off_rb.Size = New System.Drawing.Size(56, 22)
        Me.full_off_rb.TabIndex = 1
        Me.full_off_rb.Text = "OFF"
        Me.full_off_rb.UseVisualStyleBackColor = True
        '
        'full_auto_rb
        '
        Me.full_auto_rb.AutoSize = True
        Me.full_auto_rb.Checked = True
        Me.full_auto_rb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.full_auto_rb.Location = New System.Drawing.Point(15, 75)
        Me.full_auto_rb.Name = "full_auto_rb"
        Me.full_auto_rb.Size = New System.Drawing.Size(67, 22)
        Me.full_auto_rb.TabIndex = 0
        Me.full_auto_rb.TabStop = True
        Me.full_auto_rb.Text = "AUTO"
        Me.full_auto_rb.UseVisualStyleBackColor = True
        '
        'sign_status_cb
        '
        Me.sign_status_cb.BackColor = System.Drawing.Color.Black
        Me.sign_status_cb.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sign_status_cb.ForeColor = System.Drawing.Color.Red
        Me.sign_status_cb.Location = New System.Drawing.Point(92, 25)
        Me.sign_status_cb.Multiline = True
        Me.sign_status_cb.Name = "sign_status_cb"
        Me.sign_status_cb.ReadOnly = True
        Me.sign_status_cb.Size = New System.Drawing.Size(73, 60)
        Me.sign_status_cb.TabIndex = 15
        Me.sign_status_cb.Text = " LOT FULL"
        Me.sign_status_cb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sign_status_cb.WordWrap = False
        '
        'dg_totals
        '
        Me.dg_totals.AllowUserToAddRows = False
        Me.dg_totals.AllowUserToDeleteRows = False
        Me.dg_totals.AllowUserToResizeColumns = False
        Me.dg_totals.AllowUserToResizeRows = False
        Me.dg_totals.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.dg_totals.AutoGenerateColumns = False
        Me.dg_totals.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dg_totals.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg_totals.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.dg_totals.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg_totals.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column5, Me.Total1DataGridViewTextBoxColumn1})
        Me.dg_totals.DataSource = Me.CountsBindingSource
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg_totals.DefaultCellStyle = DataGridViewCellStyle52
        Me.dg_totals.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dg_totals.Location = New System.Drawing.Point(550, 59)
        Me.dg_totals.Name = "dg_totals"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg_totals.RowHeadersDefaultCellStyle = DataGridViewCellStyle53
        Me.dg_totals.RowHeadersVisible = False
        Me.dg_totals.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dg_totals.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dg_totals.Size = New System.Drawing.Size(77, 50)
        Me.dg_totals.TabIndex = 16
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle54
        Me.Column5.HeaderText = "x"
        Me.Column5.MinimumWidth = 2
        Me.Column5.Name = "Column5"
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.Width = 2
        '
        'Total1DataGridViewTextBoxColumn1
        '
        Me.Total1DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Total1DataGridViewTextBoxColumn1.DataPropertyName = "total1"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total1DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle55
        Me.Total1DataGridViewTextBoxColumn1.HeaderText = "total1"
        Me.Total1DataGridViewTextBoxColumn1.Name = "Total1DataGridViewTextBoxColumn1"
        Me.Total1DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Total1DataGridViewTextBoxColumn1.Width = 75
        '
        'BoardsDataGridView
        '
        Me.BoardsDataGridView.AllowUserToAddRows = False
        Me.BoardsDataGridView.AllowUserToDeleteRows = False
        Me.BoardsDataGridView.AllowUserToResizeColumns = False
        Me.BoardsDataGridView.AllowUserToResizeRows = False
        Me.BoardsDataGridView.AutoGenerateColumns = False
        Me.BoardsDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BoardsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle56
        Me.BoardsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BoardsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.NameDataGridViewTextBoxColumn, Me.EntryExitDataGridViewTextBoxColumn, Me.F1DataGridViewTextBoxColumn, Me.Input1DataGridViewTextBoxColumn, Me.Input2DataGridViewTextBoxColumn, Me.F2DataGridViewTextBoxColumn})
        Me.BoardsDataGridView.DataSource = Me.BoardsBindingSource
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BoardsDataGridView.DefaultCellStyle = DataGridViewCellStyle57
        Me.BoardsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.BoardsDataGridView.Location = New System.Drawing.Point(-1, 2)
        Me.BoardsDataGridView.MultiSelect = False
        Me.BoardsDataGridView.Name = "BoardsDataGridView"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BoardsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle58
        Me.BoardsDataGridView.RowHeadersVisible = False
        Me.BoardsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoardsDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle59
        Me.BoardsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BoardsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.BoardsDataGridView.Size = New System.Drawing.Size(629, 30)
        Me.BoardsDataGridView.TabIndex = 17
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column4.HeaderText = "x"
        Me.Column4.MinimumWidth = 2
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.Width = 2
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle60
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'EntryExitDataGridViewTextBoxColumn
        '
        Me.EntryExitDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.EntryExitDataGridViewTextBoxColumn.DataPropertyName = "EntryExit"
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryExitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle61
        Me.EntryExitDataGridViewTextBoxColumn.HeaderText = "Entry/Exit"
        Me.EntryExitDataGridViewTextBoxColumn.Name = "EntryExitDataGridViewTextBoxColumn"
        Me.EntryExitDataGridViewTextBoxColumn.ReadOnly = True
        Me.EntryExitDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EntryExitDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.EntryExitDataGridViewTextBoxColumn.Width = 75
        '
        'F1DataGridViewTextBoxColumn
        '
        Me.F1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.F1DataGridViewTextBoxColumn.DataPropertyName = "f1"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle62
        Me.F1DataGridViewTextBoxColumn.HeaderText = "Access"
        Me.F1DataGridViewTextBoxColumn.Name = "F1DataGridViewTextBoxColumn"
        Me.F1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.F1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.F1DataGridViewTextBoxColumn.Width = 75
        '
        'Input1DataGridViewTextBoxColumn
        '
        Me.Input1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Input1DataGridViewTextBoxColumn.DataPropertyName = "Input1"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Input1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle63
        Me.Input1DataGridViewTextBoxColumn.HeaderText = "Input 1"
        Me.Input1DataGridViewTextBoxColumn.Name = "Input1DataGridViewTextBoxColumn"
        Me.Input1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Input1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Input1DataGridViewTextBoxColumn.Width = 75
        '
        'Input2DataGridViewTextBoxColumn
        '
        Me.Input2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Input2DataGridViewTextBoxColumn.DataPropertyName = "Input2"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Input2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle64
        Me.Input2DataGridViewTextBoxColumn.HeaderText = "Input 2"
        Me.Input2DataGridViewTextBoxColumn.Name = "Input2DataGridViewTextBoxColumn"
        Me.Input2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Input2DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Input2DataGridViewTextBoxColumn.Width = 75
        '
        'F2DataGridViewTextBoxColumn
        '
        Me.F2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.F2DataGridViewTextBoxColumn.DataPropertyName = "f2"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle65
        Me.F2DataGridViewTextBoxColumn.HeaderText = "Total"
        Me.F2DataGridViewTextBoxColumn.Name = "F2DataGridViewTextBoxColumn"
        Me.F2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.F2DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.F2DataGridViewTextBoxColumn.Width = 75
        '
        'print_cnts_btn
        '
        Me.print_cnts_btn.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.print_cnts_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.print_cnts_btn.Location = New System.Drawing.Point(222, 93)
        Me.print_cnts_btn.Name = "print_cnts_btn"
        Me.print_cnts_btn.Size = New System.Drawing.Size(95, 23)
        Me.print_cnts_btn.TabIndex = 18
        Me.print_cnts_btn.Text = "Print Counts"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(222, 122)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Count History"
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel1.Location = New System.Drawing.Point(323, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(305, 30)
        Me.Panel1.TabIndex = 20
        '
        'counts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(627, 157)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.print_cnts_btn)
        Me.Controls.Add(Me.BoardsDataGridView)
        Me.Controls.Add(Me.full_control_gp)
        Me.Controls.Add(Me.AV_sp_lb)
        Me.Controls.Add(Me.lot_max_lb)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Edit_cnts_btn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Dg_entrys)
        Me.Controls.Add(Me.Dg_exits)
        Me.Controls.Add(Me.dg_totals)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "counts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LANE COUNTS"
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dg_entrys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dg_exits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.full_control_gp.ResumeLayout(False)
        Me.full_control_gp.PerformLayout()
        CType(Me.dg_totals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KP_BoardsDataSet As GarnoNor.KP_BoardsDataSet
    Friend WithEvents BoardsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BoardsTableAdapter As GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter
    Friend WithEvents TableAdapterManager As GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountsTableAdapter As GarnoNor.KP_BoardsDataSetTableAdapters.countsTableAdapter
    Friend WithEvents Dg_entrys As System.Windows.Forms.DataGridView
    Friend WithEvents Dg_exits As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Edit_cnts_btn As System.Windows.Forms.Button
    Friend WithEvents Name1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nane1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XaDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xi1DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xi2DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xt1DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lot_max_lb As System.Windows.Forms.Label
    Friend WithEvents AV_sp_lb As System.Windows.Forms.Label
    Friend WithEvents full_control_gp As System.Windows.Forms.GroupBox
    Friend WithEvents dg_totals As System.Windows.Forms.DataGridView
    Public WithEvents BoardsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents full_on_rb As System.Windows.Forms.RadioButton
    Friend WithEvents full_off_rb As System.Windows.Forms.RadioButton
    Friend WithEvents full_auto_rb As System.Windows.Forms.RadioButton
    Friend WithEvents sign_status_cb As System.Windows.Forms.TextBox
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ea As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ei1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ei2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents et1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Input1DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Input2DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Input3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Input4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Input5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Input6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccessDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ei1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ei2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ei3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ei4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ei5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ei6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Et1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Et2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Et3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Et4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Et5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xi1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xi2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xi3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xi4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xi5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xi6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xt1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xt2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xt3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccessNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccessAddDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Input1nameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents In1AddDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Input2NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents In2AddDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LotmaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FullonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FullOffDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FullsignstatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FullmanualstatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total1DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents print_cnts_btn As System.Windows.Forms.Button
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryExitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Input1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Input2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
