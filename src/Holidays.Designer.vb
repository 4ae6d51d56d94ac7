<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Holidays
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.TZ_DataSet = New GarnoNor.TZ_DataSet()
        Me.HolidaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HolidaysTableAdapter = New GarnoNor.TZ_DataSetTableAdapters.HolidaysTableAdapter()
        Me.H1CheckBox = New System.Windows.Forms.CheckBox()
        Me.H1TextBox = New System.Windows.Forms.TextBox()
        Me.H2CheckBox = New System.Windows.Forms.CheckBox()
        Me.H2TextBox = New System.Windows.Forms.TextBox()
        Me.H3CheckBox = New System.Windows.Forms.CheckBox()
        Me.H3TextBox = New System.Windows.Forms.TextBox()
        Me.H4CheckBox = New System.Windows.Forms.CheckBox()
        Me.H4TextBox = New System.Windows.Forms.TextBox()
        Me.H5CheckBox = New System.Windows.Forms.CheckBox()
        Me.H5TextBox = New System.Windows.Forms.TextBox()
        Me.H6CheckBox = New System.Windows.Forms.CheckBox()
        Me.H6TextBox = New System.Windows.Forms.TextBox()
        Me.H7CheckBox = New System.Windows.Forms.CheckBox()
        Me.H7TextBox = New System.Windows.Forms.TextBox()
        Me.H8CheckBox = New System.Windows.Forms.CheckBox()
        Me.H8TextBox = New System.Windows.Forms.TextBox()
        Me.H9CheckBox = New System.Windows.Forms.CheckBox()
        Me.H9TextBox = New System.Windows.Forms.TextBox()
        Me.H10CheckBox = New System.Windows.Forms.CheckBox()
        Me.H10TextBox = New System.Windows.Forms.TextBox()
        Me.H11CheckBox = New System.Windows.Forms.CheckBox()
        Me.H11TextBox = New System.Windows.Forms.TextBox()
        Me.H12CheckBox = New System.Windows.Forms.CheckBox()
        Me.H12TextBox = New System.Windows.Forms.TextBox()
        Me.H13CheckBox = New System.Windows.Forms.CheckBox()
        Me.H13TextBox = New System.Windows.Forms.TextBox()
        Me.H14CheckBox = New System.Windows.Forms.CheckBox()
        Me.H14TextBox = New System.Windows.Forms.TextBox()
        Me.H15CheckBox = New System.Windows.Forms.CheckBox()
        Me.H15TextBox = New System.Windows.Forms.TextBox()
        Me.H16CheckBox = New System.Windows.Forms.CheckBox()
        Me.H16TextBox = New System.Windows.Forms.TextBox()
        Me.H17CheckBox = New System.Windows.Forms.CheckBox()
        Me.H17TextBox = New System.Windows.Forms.TextBox()
        Me.H18CheckBox = New System.Windows.Forms.CheckBox()
        Me.H18TextBox = New System.Windows.Forms.TextBox()
        Me.H19CheckBox = New System.Windows.Forms.CheckBox()
        Me.H19TextBox = New System.Windows.Forms.TextBox()
        Me.H20CheckBox = New System.Windows.Forms.CheckBox()
        Me.H20TextBox = New System.Windows.Forms.TextBox()
        Me.H21CheckBox = New System.Windows.Forms.CheckBox()
        Me.H21TextBox = New System.Windows.Forms.TextBox()
        Me.H22CheckBox = New System.Windows.Forms.CheckBox()
        Me.H22TextBox = New System.Windows.Forms.TextBox()
        Me.H23CheckBox = New System.Windows.Forms.CheckBox()
        Me.H23TextBox = New System.Windows.Forms.TextBox()
        Me.H24CheckBox = New System.Windows.Forms.CheckBox()
        Me.H24TextBox = New System.Windows.Forms.TextBox()
        Me.H25CheckBox = New System.Windows.Forms.CheckBox()
        Me.H25TextBox = New System.Windows.Forms.TextBox()
        Me.H26CheckBox = New System.Windows.Forms.CheckBox()
        Me.H26TextBox = New System.Windows.Forms.TextBox()
        Me.H27CheckBox = New System.Windows.Forms.CheckBox()
        Me.H27TextBox = New System.Windows.Forms.TextBox()
        Me.H28CheckBox = New System.Windows.Forms.CheckBox()
        Me.H28TextBox = New System.Windows.Forms.TextBox()
        Me.H29CheckBox = New System.Windows.Forms.CheckBox()
        Me.H29TextBox = New System.Windows.Forms.TextBox()
        Me.H30CheckBox = New System.Windows.Forms.CheckBox()
        Me.H30TextBox = New System.Windows.Forms.TextBox()
        Me.Alow_accessCheckBox = New System.Windows.Forms.CheckBox()
        Me.Save_btn = New System.Windows.Forms.Button()
        Me.Cancel_btn = New System.Windows.Forms.Button()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HolidaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TZ_DataSet
        '
        Me.TZ_DataSet.DataSetName = "TZ_DataSet"
        Me.TZ_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HolidaysBindingSource
        '
        Me.HolidaysBindingSource.DataMember = "Holidays"
        Me.HolidaysBindingSource.DataSource = Me.TZ_DataSet
        '
        'HolidaysTableAdapter
        '
        Me.HolidaysTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 9)
        Label1.Name = "Label1"
        Label1.TabIndex = 0
        Label1.Text = "On   Date"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(212, 9)
        Label2.Name = "Label2"
        Label2.TabIndex = 1
        Label2.Text = "On   Date"
        '
        'H1CheckBox
        '
        Me.H1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "1/", True))
        Me.H1CheckBox.Location = New System.Drawing.Point(12, 28)
        Me.H1CheckBox.Name = "H1CheckBox"
        Me.H1CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H1CheckBox.TabIndex = 2
        Me.H1CheckBox.Text = "1"
        Me.H1CheckBox.UseVisualStyleBackColor = True
        '
        'H1TextBox
        '
        Me.H1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H1TextBox.Location = New System.Drawing.Point(62, 28)
        Me.H1TextBox.Name = "H1TextBox"
        Me.H1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H1TextBox.TabIndex = 3
        '
        'H2CheckBox
        '
        Me.H2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "2/", True))
        Me.H2CheckBox.Location = New System.Drawing.Point(12, 54)
        Me.H2CheckBox.Name = "H2CheckBox"
        Me.H2CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H2CheckBox.TabIndex = 4
        Me.H2CheckBox.Text = "2"
        Me.H2CheckBox.UseVisualStyleBackColor = True
        '
        'H2TextBox
        '
        Me.H2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H2TextBox.Location = New System.Drawing.Point(62, 54)
        Me.H2TextBox.Name = "H2TextBox"
        Me.H2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H2TextBox.TabIndex = 5
        '
        'H3CheckBox
        '
        Me.H3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "3/", True))
        Me.H3CheckBox.Location = New System.Drawing.Point(12, 80)
        Me.H3CheckBox.Name = "H3CheckBox"
        Me.H3CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H3CheckBox.TabIndex = 6
        Me.H3CheckBox.Text = "3"
        Me.H3CheckBox.UseVisualStyleBackColor = True
        '
        'H3TextBox
        '
        Me.H3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H3TextBox.Location = New System.Drawing.Point(62, 80)
        Me.H3TextBox.Name = "H3TextBox"
        Me.H3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H3TextBox.TabIndex = 7
        '
        'H4CheckBox
        '
        Me.H4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "4/", True))
        Me.H4CheckBox.Location = New System.Drawing.Point(12, 106)
        Me.H4CheckBox.Name = "H4CheckBox"
        Me.H4CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H4CheckBox.TabIndex = 8
        Me.H4CheckBox.Text = "4"
        Me.H4CheckBox.UseVisualStyleBackColor = True
        '
        'H4TextBox
        '
        Me.H4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H4TextBox.Location = New System.Drawing.Point(62, 106)
        Me.H4TextBox.Name = "H4TextBox"
        Me.H4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H4TextBox.TabIndex = 9
        '
        'H5CheckBox
        '
        Me.H5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "5/", True))
        Me.H5CheckBox.Location = New System.Drawing.Point(12, 132)
        Me.H5CheckBox.Name = "H5CheckBox"
        Me.H5CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H5CheckBox.TabIndex = 10
        Me.H5CheckBox.Text = "5"
        Me.H5CheckBox.UseVisualStyleBackColor = True
        '
        'H5TextBox
        '
        Me.H5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H5TextBox.Location = New System.Drawing.Point(62, 132)
        Me.H5TextBox.Name = "H5TextBox"
        Me.H5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H5TextBox.TabIndex = 11
        '
        'H6CheckBox
        '
        Me.H6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "6/", True))
        Me.H6CheckBox.Location = New System.Drawing.Point(12, 158)
        Me.H6CheckBox.Name = "H6CheckBox"
        Me.H6CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H6CheckBox.TabIndex = 12
        Me.H6CheckBox.Text = "6"
        Me.H6CheckBox.UseVisualStyleBackColor = True
        '
        'H6TextBox
        '
        Me.H6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h6", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H6TextBox.Location = New System.Drawing.Point(62, 158)
        Me.H6TextBox.Name = "H6TextBox"
        Me.H6TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H6TextBox.TabIndex = 13
        '
        'H7CheckBox
        '
        Me.H7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "7/", True))
        Me.H7CheckBox.Location = New System.Drawing.Point(12, 184)
        Me.H7CheckBox.Name = "H7CheckBox"
        Me.H7CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H7CheckBox.TabIndex = 14
        Me.H7CheckBox.Text = "7"
        Me.H7CheckBox.UseVisualStyleBackColor = True
        '
        'H7TextBox
        '
        Me.H7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h7", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H7TextBox.Location = New System.Drawing.Point(62, 184)
        Me.H7TextBox.Name = "H7TextBox"
        Me.H7TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H7TextBox.TabIndex = 15
        '
        'H8CheckBox
        '
        Me.H8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "8/", True))
        Me.H8CheckBox.Location = New System.Drawing.Point(12, 210)
        Me.H8CheckBox.Name = "H8CheckBox"
        Me.H8CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H8CheckBox.TabIndex = 16
        Me.H8CheckBox.Text = "8"
        Me.H8CheckBox.UseVisualStyleBackColor = True
        '
        'H8TextBox
        '
        Me.H8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h8", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H8TextBox.Location = New System.Drawing.Point(62, 210)
        Me.H8TextBox.Name = "H8TextBox"
        Me.H8TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H8TextBox.TabIndex = 17
        '
        'H9CheckBox
        '
        Me.H9CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "9/", True))
        Me.H9CheckBox.Location = New System.Drawing.Point(12, 236)
        Me.H9CheckBox.Name = "H9CheckBox"
        Me.H9CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H9CheckBox.TabIndex = 18
        Me.H9CheckBox.Text = "9"
        Me.H9CheckBox.UseVisualStyleBackColor = True
        '
        'H9TextBox
        '
        Me.H9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h9", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H9TextBox.Location = New System.Drawing.Point(62, 236)
        Me.H9TextBox.Name = "H9TextBox"
        Me.H9TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H9TextBox.TabIndex = 19
        '
        'H10CheckBox
        '
        Me.H10CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "10/", True))
        Me.H10CheckBox.Location = New System.Drawing.Point(12, 262)
        Me.H10CheckBox.Name = "H10CheckBox"
        Me.H10CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H10CheckBox.TabIndex = 20
        Me.H10CheckBox.Text = "10"
        Me.H10CheckBox.UseVisualStyleBackColor = True
        '
        'H10TextBox
        '
        Me.H10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h10", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H10TextBox.Location = New System.Drawing.Point(62, 262)
        Me.H10TextBox.Name = "H10TextBox"
        Me.H10TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H10TextBox.TabIndex = 21
        '
        'H11CheckBox
        '
        Me.H11CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "11/", True))
        Me.H11CheckBox.Location = New System.Drawing.Point(12, 288)
        Me.H11CheckBox.Name = "H11CheckBox"
        Me.H11CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H11CheckBox.TabIndex = 22
        Me.H11CheckBox.Text = "11"
        Me.H11CheckBox.UseVisualStyleBackColor = True
        '
        'H11TextBox
        '
        Me.H11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h11", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H11TextBox.Location = New System.Drawing.Point(62, 288)
        Me.H11TextBox.Name = "H11TextBox"
        Me.H11TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H11TextBox.TabIndex = 23
        '
        'H12CheckBox
        '
        Me.H12CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "12/", True))
        Me.H12CheckBox.Location = New System.Drawing.Point(12, 314)
        Me.H12CheckBox.Name = "H12CheckBox"
        Me.H12CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H12CheckBox.TabIndex = 24
        Me.H12CheckBox.Text = "12"
        Me.H12CheckBox.UseVisualStyleBackColor = True
        '
        'H12TextBox
        '
        Me.H12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h12", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H12TextBox.Location = New System.Drawing.Point(62, 314)
        Me.H12TextBox.Name = "H12TextBox"
        Me.H12TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H12TextBox.TabIndex = 25
        '
        'H13CheckBox
        '
        Me.H13CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "13/", True))
        Me.H13CheckBox.Location = New System.Drawing.Point(12, 340)
        Me.H13CheckBox.Name = "H13CheckBox"
        Me.H13CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H13CheckBox.TabIndex = 26
        Me.H13CheckBox.Text = "13"
        Me.H13CheckBox.UseVisualStyleBackColor = True
        '
        'H13TextBox
        '
        Me.H13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h13", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H13TextBox.Location = New System.Drawing.Point(62, 340)
        Me.H13TextBox.Name = "H13TextBox"
        Me.H13TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H13TextBox.TabIndex = 27
        '
        'H14CheckBox
        '
        Me.H14CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "14/", True))
        Me.H14CheckBox.Location = New System.Drawing.Point(12, 366)
        Me.H14CheckBox.Name = "H14CheckBox"
        Me.H14CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H14CheckBox.TabIndex = 28
        Me.H14CheckBox.Text = "14"
        Me.H14CheckBox.UseVisualStyleBackColor = True
        '
        'H14TextBox
        '
        Me.H14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h14", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H14TextBox.Location = New System.Drawing.Point(62, 366)
        Me.H14TextBox.Name = "H14TextBox"
        Me.H14TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H14TextBox.TabIndex = 29
        '
        'H15CheckBox
        '
        Me.H15CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "15/", True))
        Me.H15CheckBox.Location = New System.Drawing.Point(12, 392)
        Me.H15CheckBox.Name = "H15CheckBox"
        Me.H15CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H15CheckBox.TabIndex = 30
        Me.H15CheckBox.Text = "15"
        Me.H15CheckBox.UseVisualStyleBackColor = True
        '
        'H15TextBox
        '
        Me.H15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h15", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H15TextBox.Location = New System.Drawing.Point(62, 392)
        Me.H15TextBox.Name = "H15TextBox"
        Me.H15TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H15TextBox.TabIndex = 31
        '
        'H16CheckBox
        '
        Me.H16CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "16/", True))
        Me.H16CheckBox.Location = New System.Drawing.Point(212, 28)
        Me.H16CheckBox.Name = "H16CheckBox"
        Me.H16CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H16CheckBox.TabIndex = 32
        Me.H16CheckBox.Text = "16"
        Me.H16CheckBox.UseVisualStyleBackColor = True
        '
        'H16TextBox
        '
        Me.H16TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h16", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H16TextBox.Location = New System.Drawing.Point(262, 28)
        Me.H16TextBox.Name = "H16TextBox"
        Me.H16TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H16TextBox.TabIndex = 33
        '
        'H17CheckBox
        '
        Me.H17CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "17/", True))
        Me.H17CheckBox.Location = New System.Drawing.Point(212, 54)
        Me.H17CheckBox.Name = "H17CheckBox"
        Me.H17CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H17CheckBox.TabIndex = 34
        Me.H17CheckBox.Text = "17"
        Me.H17CheckBox.UseVisualStyleBackColor = True
        '
        'H17TextBox
        '
        Me.H17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h17", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H17TextBox.Location = New System.Drawing.Point(262, 54)
        Me.H17TextBox.Name = "H17TextBox"
        Me.H17TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H17TextBox.TabIndex = 35
        '
        'H18CheckBox
        '
        Me.H18CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "18/", True))
        Me.H18CheckBox.Location = New System.Drawing.Point(212, 80)
        Me.H18CheckBox.Name = "H18CheckBox"
        Me.H18CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H18CheckBox.TabIndex = 36
        Me.H18CheckBox.Text = "18"
        Me.H18CheckBox.UseVisualStyleBackColor = True
        '
        'H18TextBox
        '
        Me.H18TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h18", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H18TextBox.Location = New System.Drawing.Point(262, 80)
        Me.H18TextBox.Name = "H18TextBox"
        Me.H18TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H18TextBox.TabIndex = 37
        '
        'H19CheckBox
        '
        Me.H19CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "19/", True))
        Me.H19CheckBox.Location = New System.Drawing.Point(212, 106)
        Me.H19CheckBox.Name = "H19CheckBox"
        Me.H19CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H19CheckBox.TabIndex = 38
        Me.H19CheckBox.Text = "19"
        Me.H19CheckBox.UseVisualStyleBackColor = True
        '
        'H19TextBox
        '
        Me.H19TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h19", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H19TextBox.Location = New System.Drawing.Point(262, 106)
        Me.H19TextBox.Name = "H19TextBox"
        Me.H19TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H19TextBox.TabIndex = 39
        '
        'H20CheckBox
        '
        Me.H20CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "20/", True))
        Me.H20CheckBox.Location = New System.Drawing.Point(212, 132)
        Me.H20CheckBox.Name = "H20CheckBox"
        Me.H20CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H20CheckBox.TabIndex = 40
        Me.H20CheckBox.Text = "20"
        Me.H20CheckBox.UseVisualStyleBackColor = True
        '
        'H20TextBox
        '
        Me.H20TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h20", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H20TextBox.Location = New System.Drawing.Point(262, 132)
        Me.H20TextBox.Name = "H20TextBox"
        Me.H20TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H20TextBox.TabIndex = 41
        '
        'H21CheckBox
        '
        Me.H21CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "21/", True))
        Me.H21CheckBox.Location = New System.Drawing.Point(212, 158)
        Me.H21CheckBox.Name = "H21CheckBox"
        Me.H21CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H21CheckBox.TabIndex = 42
        Me.H21CheckBox.Text = "21"
        Me.H21CheckBox.UseVisualStyleBackColor = True
        '
        'H21TextBox
        '
        Me.H21TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h21", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H21TextBox.Location = New System.Drawing.Point(262, 158)
        Me.H21TextBox.Name = "H21TextBox"
        Me.H21TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H21TextBox.TabIndex = 43
        '
        'H22CheckBox
        '
        Me.H22CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "22/", True))
        Me.H22CheckBox.Location = New System.Drawing.Point(212, 184)
        Me.H22CheckBox.Name = "H22CheckBox"
        Me.H22CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H22CheckBox.TabIndex = 44
        Me.H22CheckBox.Text = "22"
        Me.H22CheckBox.UseVisualStyleBackColor = True
        '
        'H22TextBox
        '
        Me.H22TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h22", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H22TextBox.Location = New System.Drawing.Point(262, 184)
        Me.H22TextBox.Name = "H22TextBox"
        Me.H22TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H22TextBox.TabIndex = 45
        '
        'H23CheckBox
        '
        Me.H23CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "23/", True))
        Me.H23CheckBox.Location = New System.Drawing.Point(212, 210)
        Me.H23CheckBox.Name = "H23CheckBox"
        Me.H23CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H23CheckBox.TabIndex = 46
        Me.H23CheckBox.Text = "23"
        Me.H23CheckBox.UseVisualStyleBackColor = True
        '
        'H23TextBox
        '
        Me.H23TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h23", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H23TextBox.Location = New System.Drawing.Point(262, 210)
        Me.H23TextBox.Name = "H23TextBox"
        Me.H23TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H23TextBox.TabIndex = 47
        '
        'H24CheckBox
        '
        Me.H24CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "24/", True))
        Me.H24CheckBox.Location = New System.Drawing.Point(212, 236)
        Me.H24CheckBox.Name = "H24CheckBox"
        Me.H24CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H24CheckBox.TabIndex = 48
        Me.H24CheckBox.Text = "24"
        Me.H24CheckBox.UseVisualStyleBackColor = True
        '
        'H24TextBox
        '
        Me.H24TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h24", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H24TextBox.Location = New System.Drawing.Point(262, 236)
        Me.H24TextBox.Name = "H24TextBox"
        Me.H24TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H24TextBox.TabIndex = 49
        '
        'H25CheckBox
        '
        Me.H25CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "25/", True))
        Me.H25CheckBox.Location = New System.Drawing.Point(212, 262)
        Me.H25CheckBox.Name = "H25CheckBox"
        Me.H25CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H25CheckBox.TabIndex = 50
        Me.H25CheckBox.Text = "25"
        Me.H25CheckBox.UseVisualStyleBackColor = True
        '
        'H25TextBox
        '
        Me.H25TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h25", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H25TextBox.Location = New System.Drawing.Point(262, 262)
        Me.H25TextBox.Name = "H25TextBox"
        Me.H25TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H25TextBox.TabIndex = 51
        '
        'H26CheckBox
        '
        Me.H26CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "26/", True))
        Me.H26CheckBox.Location = New System.Drawing.Point(212, 288)
        Me.H26CheckBox.Name = "H26CheckBox"
        Me.H26CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H26CheckBox.TabIndex = 52
        Me.H26CheckBox.Text = "26"
        Me.H26CheckBox.UseVisualStyleBackColor = True
        '
        'H26TextBox
        '
        Me.H26TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h26", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H26TextBox.Location = New System.Drawing.Point(262, 288)
        Me.H26TextBox.Name = "H26TextBox"
        Me.H26TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H26TextBox.TabIndex = 53
        '
        'H27CheckBox
        '
        Me.H27CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "27/", True))
        Me.H27CheckBox.Location = New System.Drawing.Point(212, 314)
        Me.H27CheckBox.Name = "H27CheckBox"
        Me.H27CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H27CheckBox.TabIndex = 54
        Me.H27CheckBox.Text = "27"
        Me.H27CheckBox.UseVisualStyleBackColor = True
        '
        'H27TextBox
        '
        Me.H27TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h27", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H27TextBox.Location = New System.Drawing.Point(262, 314)
        Me.H27TextBox.Name = "H27TextBox"
        Me.H27TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H27TextBox.TabIndex = 55
        '
        'H28CheckBox
        '
        Me.H28CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "28/", True))
        Me.H28CheckBox.Location = New System.Drawing.Point(212, 340)
        Me.H28CheckBox.Name = "H28CheckBox"
        Me.H28CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H28CheckBox.TabIndex = 56
        Me.H28CheckBox.Text = "28"
        Me.H28CheckBox.UseVisualStyleBackColor = True
        '
        'H28TextBox
        '
        Me.H28TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h28", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H28TextBox.Location = New System.Drawing.Point(262, 340)
        Me.H28TextBox.Name = "H28TextBox"
        Me.H28TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H28TextBox.TabIndex = 57
        '
        'H29CheckBox
        '
        Me.H29CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "29/", True))
        Me.H29CheckBox.Location = New System.Drawing.Point(212, 366)
        Me.H29CheckBox.Name = "H29CheckBox"
        Me.H29CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H29CheckBox.TabIndex = 58
        Me.H29CheckBox.Text = "29"
        Me.H29CheckBox.UseVisualStyleBackColor = True
        '
        'H29TextBox
        '
        Me.H29TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h29", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H29TextBox.Location = New System.Drawing.Point(262, 366)
        Me.H29TextBox.Name = "H29TextBox"
        Me.H29TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H29TextBox.TabIndex = 59
        '
        'H30CheckBox
        '
        Me.H30CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "30/", True))
        Me.H30CheckBox.Location = New System.Drawing.Point(212, 392)
        Me.H30CheckBox.Name = "H30CheckBox"
        Me.H30CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.H30CheckBox.TabIndex = 60
        Me.H30CheckBox.Text = "30"
        Me.H30CheckBox.UseVisualStyleBackColor = True
        '
        'H30TextBox
        '
        Me.H30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HolidaysBindingSource, "h30", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.H30TextBox.Location = New System.Drawing.Point(262, 392)
        Me.H30TextBox.Name = "H30TextBox"
        Me.H30TextBox.Size = New System.Drawing.Size(100, 20)
        Me.H30TextBox.TabIndex = 61
        '
        'Alow_accessCheckBox
        '
        Me.Alow_accessCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HolidaysBindingSource, "Alow_access", True))
        Me.Alow_accessCheckBox.Location = New System.Drawing.Point(12, 424)
        Me.Alow_accessCheckBox.Name = "Alow_accessCheckBox"
        Me.Alow_accessCheckBox.Size = New System.Drawing.Size(200, 20)
        Me.Alow_accessCheckBox.TabIndex = 62
        Me.Alow_accessCheckBox.Text = "Allow Access On Holidays"
        Me.Alow_accessCheckBox.UseVisualStyleBackColor = True
        '
        'Save_btn
        '
        Me.Save_btn.Location = New System.Drawing.Point(232, 452)
        Me.Save_btn.Name = "Save_btn"
        Me.Save_btn.Size = New System.Drawing.Size(80, 25)
        Me.Save_btn.TabIndex = 63
        Me.Save_btn.Text = "Save"
        Me.Save_btn.UseVisualStyleBackColor = True
        '
        'Cancel_btn
        '
        Me.Cancel_btn.Location = New System.Drawing.Point(318, 452)
        Me.Cancel_btn.Name = "Cancel_btn"
        Me.Cancel_btn.Size = New System.Drawing.Size(80, 25)
        Me.Cancel_btn.TabIndex = 64
        Me.Cancel_btn.Text = "Cancel"
        Me.Cancel_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_btn.UseVisualStyleBackColor = True
        '
        'Holidays
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.H1CheckBox)
        Me.Controls.Add(Me.H1TextBox)
        Me.Controls.Add(Me.H2CheckBox)
        Me.Controls.Add(Me.H2TextBox)
        Me.Controls.Add(Me.H3CheckBox)
        Me.Controls.Add(Me.H3TextBox)
        Me.Controls.Add(Me.H4CheckBox)
        Me.Controls.Add(Me.H4TextBox)
        Me.Controls.Add(Me.H5CheckBox)
        Me.Controls.Add(Me.H5TextBox)
        Me.Controls.Add(Me.H6CheckBox)
        Me.Controls.Add(Me.H6TextBox)
        Me.Controls.Add(Me.H7CheckBox)
        Me.Controls.Add(Me.H7TextBox)
        Me.Controls.Add(Me.H8CheckBox)
        Me.Controls.Add(Me.H8TextBox)
        Me.Controls.Add(Me.H9CheckBox)
        Me.Controls.Add(Me.H9TextBox)
        Me.Controls.Add(Me.H10CheckBox)
        Me.Controls.Add(Me.H10TextBox)
        Me.Controls.Add(Me.H11CheckBox)
        Me.Controls.Add(Me.H11TextBox)
        Me.Controls.Add(Me.H12CheckBox)
        Me.Controls.Add(Me.H12TextBox)
        Me.Controls.Add(Me.H13CheckBox)
        Me.Controls.Add(Me.H13TextBox)
        Me.Controls.Add(Me.H14CheckBox)
        Me.Controls.Add(Me.H14TextBox)
        Me.Controls.Add(Me.H15CheckBox)
        Me.Controls.Add(Me.H15TextBox)
        Me.Controls.Add(Me.H16CheckBox)
        Me.Controls.Add(Me.H16TextBox)
        Me.Controls.Add(Me.H17CheckBox)
        Me.Controls.Add(Me.H17TextBox)
        Me.Controls.Add(Me.H18CheckBox)
        Me.Controls.Add(Me.H18TextBox)
        Me.Controls.Add(Me.H19CheckBox)
        Me.Controls.Add(Me.H19TextBox)
        Me.Controls.Add(Me.H20CheckBox)
        Me.Controls.Add(Me.H20TextBox)
        Me.Controls.Add(Me.H21CheckBox)
        Me.Controls.Add(Me.H21TextBox)
        Me.Controls.Add(Me.H22CheckBox)
        Me.Controls.Add(Me.H22TextBox)
        Me.Controls.Add(Me.H23CheckBox)
        Me.Controls.Add(Me.H23TextBox)
        Me.Controls.Add(Me.H24CheckBox)
        Me.Controls.Add(Me.H24TextBox)
        Me.Controls.Add(Me.H25CheckBox)
        Me.Controls.Add(Me.H25TextBox)
        Me.Controls.Add(Me.H26CheckBox)
        Me.Controls.Add(Me.H26TextBox)
        Me.Controls.Add(Me.H27CheckBox)
        Me.Controls.Add(Me.H27TextBox)
        Me.Controls.Add(Me.H28CheckBox)
        Me.Controls.Add(Me.H28TextBox)
        Me.Controls.Add(Me.H29CheckBox)
        Me.Controls.Add(Me.H29TextBox)
        Me.Controls.Add(Me.H30CheckBox)
        Me.Controls.Add(Me.H30TextBox)
        Me.Controls.Add(Me.Alow_accessCheckBox)
        Me.Controls.Add(Me.Save_btn)
        Me.Controls.Add(Me.Cancel_btn)
        Me.CancelButton = Me.Cancel_btn
        Me.ClientSize = New System.Drawing.Size(410, 489)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Holidays"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Holidays"
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HolidaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TZ_DataSet As GarnoNor.TZ_DataSet
    Friend WithEvents HolidaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HolidaysTableAdapter As GarnoNor.TZ_DataSetTableAdapters.HolidaysTableAdapter
    Friend WithEvents H1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H6CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H7CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H8CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H9CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H10CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H11CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H12CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H13CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H14CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H15CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H15TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H16CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H16TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H17CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H17TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H18CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H18TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H19CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H19TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H20CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H20TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H21CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H21TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H22CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H22TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H23CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H23TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H24CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H24TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H25CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H25TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H26CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H26TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H27CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H27TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H28CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H28TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H29CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H29TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H30CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents H30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Alow_accessCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Save_btn As System.Windows.Forms.Button
    Friend WithEvents Cancel_btn As System.Windows.Forms.Button
End Class
