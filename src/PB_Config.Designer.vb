<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PB_Config
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing then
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
        Dim Timed_PB_TimeLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.GarnoNorSettingsDataSet = New GarnoNor.GarnoNorSettingsDataSet()
        Me.SysManBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysManTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter()
        Me.TableAdapterManager = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager()
        Me.Master_PB_ControlCheckBox = New System.Windows.Forms.CheckBox()
        Me.Auto_PB_Resynk_ControlCheckBox = New System.Windows.Forms.CheckBox()
        Me.Auto_pb_Resynk_TimeDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Timed_PB_TimeTextBox = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Resynk_btn = New System.Windows.Forms.Button()
        Me.Save_btn = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PB_GB = New System.Windows.Forms.GroupBox()
        Timed_PB_TimeLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysManBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PB_GB.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timed_PB_TimeLabel
        '
        Timed_PB_TimeLabel.AutoSize = true
        Timed_PB_TimeLabel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Timed_PB_TimeLabel.Location = new System.Drawing.Point(33, 106)
        Timed_PB_TimeLabel.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0)
        Timed_PB_TimeLabel.Name = "Timed_PB_TimeLabel"
        Timed_PB_TimeLabel.Size = new System.Drawing.Size(192, 20)
        Timed_PB_TimeLabel.TabIndex = 6
        Timed_PB_TimeLabel.Text = "Timed A-PB in Minutes :"
        '
        'Label1
        '
        Label1.AutoSize = true
        Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = new System.Drawing.Point(305, 106)
        Label1.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = new System.Drawing.Size(72, 18)
        Label1.TabIndex = 19
        Label1.Text = "1440 Max"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GarnoNorSettingsDataSet
        '
        Me.GarnoNorSettingsDataSet.DataSetName = "GarnoNorSettingsDataSet"
        Me.GarnoNorSettingsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SysManBindingSource
        '
        Me.SysManBindingSource.DataMember = "SysMan"
        Me.SysManBindingSource.DataSource = Me.GarnoNorSettingsDataSet
        '
        'SysManTableAdapter
        '
        Me.SysManTableAdapter.ClearBeforeFill = true
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = false
        Me.TableAdapterManager.SettingsTableAdapter = nothing
        Me.TableAdapterManager.SysManTableAdapter = Me.SysManTableAdapter
        Me.TableAdapterManager.UpdateOrder = GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Master_PB_ControlCheckBox
        '
        Me.Master_PB_ControlCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Master_PB_ControlCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SysManBindingSource, "master_PB_Control", true))
        Me.Master_PB_ControlCheckBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Master_PB_ControlCheckBox.Location = new System.Drawing.Point(8, 14)
        Me.Master_PB_ControlCheckBox.Margin = new System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Master_PB_ControlCheckBox.Name = "Master_PB_ControlCheckBox"
        Me.Master_PB_ControlCheckBox.Size = new System.Drawing.Size(207, 30)
        Me.Master_PB_ControlCheckBox.TabIndex = 2
        Me.Master_PB_ControlCheckBox.Text = "Master A-PB Control:"
        Me.Master_PB_ControlCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Master_PB_ControlCheckBox.UseVisualStyleBackColor = true
        '
        'Auto_PB_Resynk_ControlCheckBox
        '
        Me.Auto_PB_Resynk_ControlCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Auto_PB_Resynk_ControlCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SysManBindingSource, "Auto_PB_Resynk_Control", true))
        Me.Auto_PB_Resynk_ControlCheckBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auto_PB_Resynk_ControlCheckBox.Location = new System.Drawing.Point(8, 50)
        Me.Auto_PB_Resynk_ControlCheckBox.Margin = new System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Auto_PB_Resynk_ControlCheckBox.Name = "Auto_PB_Resynk_ControlCheckBox"
        Me.Auto_PB_Resynk_ControlCheckBox.Size = new System.Drawing.Size(207, 30)
        Me.Auto_PB_Resynk_ControlCheckBox.TabIndex = 3
        Me.Auto_PB_Resynk_ControlCheckBox.Text = "Auto A-PB ReSynk"
        Me.Auto_PB_Resynk_ControlCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Auto_PB_Resynk_ControlCheckBox.UseVisualStyleBackColor = true
        '
        'Auto_pb_Resynk_TimeDateTimePicker
        '
        Me.Auto_pb_Resynk_TimeDateTimePicker.CalendarFont = new System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auto_pb_Resynk_TimeDateTimePicker.CausesValidation = false
        Me.Auto_pb_Resynk_TimeDateTimePicker.Checked = false
        Me.Auto_pb_Resynk_TimeDateTimePicker.CustomFormat = "HH:mm AM"
        Me.Auto_pb_Resynk_TimeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SysManBindingSource, "Auto_pb_Resynk_Time", true))
        Me.Auto_pb_Resynk_TimeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysManBindingSource, "Auto_pb_Resynk_Time", true))
        Me.Auto_pb_Resynk_TimeDateTimePicker.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auto_pb_Resynk_TimeDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.Auto_pb_Resynk_TimeDateTimePicker.Location = new System.Drawing.Point(229, 53)
        Me.Auto_pb_Resynk_TimeDateTimePicker.Margin = new System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Auto_pb_Resynk_TimeDateTimePicker.Name = "Auto_pb_Resynk_TimeDateTimePicker"
        Me.Auto_pb_Resynk_TimeDateTimePicker.ShowUpDown = true
        Me.Auto_pb_Resynk_TimeDateTimePicker.Size = new System.Drawing.Size(141, 26)
        Me.Auto_pb_Resynk_TimeDateTimePicker.TabIndex = 5
        '
        'Timed_PB_TimeTextBox
        '
        Me.Timed_PB_TimeTextBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Timed_PB_TimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysManBindingSource, "Timed_PB_Time", true))
        Me.Timed_PB_TimeTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timed_PB_TimeTextBox.Location = new System.Drawing.Point(235, 102)
        Me.Timed_PB_TimeTextBox.Margin = new System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Timed_PB_TimeTextBox.MaxLength = 4
        Me.Timed_PB_TimeTextBox.Name = "Timed_PB_TimeTextBox"
        Me.Timed_PB_TimeTextBox.Size = new System.Drawing.Size(65, 26)
        Me.Timed_PB_TimeTextBox.TabIndex = 7
        Me.Timed_PB_TimeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Timed_PB_TimeTextBox.WordWrap = false
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = new System.Drawing.Size(61, 4)
        '
        'Resynk_btn
        '
        Me.Resynk_btn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resynk_btn.Location = new System.Drawing.Point(229, 14)
        Me.Resynk_btn.Margin = new System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Resynk_btn.Name = "Resynk_btn"
        Me.Resynk_btn.Size = new System.Drawing.Size(143, 27)
        Me.Resynk_btn.TabIndex = 8
        Me.Resynk_btn.Text = "ReSynk Now"
        Me.Resynk_btn.UseVisualStyleBackColor = true
        '
        'Save_btn
        '
        Me.Save_btn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_btn.Location = new System.Drawing.Point(231, 155)
        Me.Save_btn.Margin = new System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Save_btn.Name = "Save_btn"
        Me.Save_btn.Size = new System.Drawing.Size(143, 27)
        Me.Save_btn.TabIndex = 9
        Me.Save_btn.Text = "Save"
        Me.Save_btn.UseVisualStyleBackColor = true
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Window
        Me.Label10.Enabled = false
        Me.Label10.Location = new System.Drawing.Point(281, 55)
        Me.Label10.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = new System.Drawing.Size(25, 23)
        Me.Label10.TabIndex = 17
        '
        'PB_GB
        '
        Me.PB_GB.Controls.Add(Me.Master_PB_ControlCheckBox)
        Me.PB_GB.Controls.Add(Me.Auto_PB_Resynk_ControlCheckBox)
        Me.PB_GB.Controls.Add(Me.Label10)
        Me.PB_GB.Controls.Add(Me.Auto_pb_Resynk_TimeDateTimePicker)
        Me.PB_GB.Controls.Add(Me.Resynk_btn)
        Me.PB_GB.Location = new System.Drawing.Point(5, 9)
        Me.PB_GB.Margin = new System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PB_GB.Name = "PB_GB"
        Me.PB_GB.Padding = new System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PB_GB.Size = new System.Drawing.Size(379, 89)
        Me.PB_GB.TabIndex = 18
        Me.PB_GB.TabStop = false
        '
        'PB_Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = true
        Me.ClientSize = new System.Drawing.Size(395, 203)
        Me.ControlBox = false
        Me.Controls.Add(Me.PB_GB)
        Me.Controls.Add(Me.Save_btn)
        Me.Controls.Add(Timed_PB_TimeLabel)
        Me.Controls.Add(Me.Timed_PB_TimeTextBox)
        Me.Controls.Add(Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = new System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "PB_Config"
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Anti-PassBack Config"
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysManBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PB_GB.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents GarnoNorSettingsDataSet As GarnoNor.GarnoNorSettingsDataSet
    Friend WithEvents SysManBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysManTableAdapter As GarnoNor.GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter
    Friend WithEvents TableAdapterManager As GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Master_PB_ControlCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Auto_PB_Resynk_ControlCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Timed_PB_TimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resynk_btn As System.Windows.Forms.Button
    Friend WithEvents Save_btn As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PB_GB As System.Windows.Forms.GroupBox
    Friend WithEvents Auto_pb_Resynk_TimeDateTimePicker As System.Windows.Forms.DateTimePicker
End Class
