<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Relay_times_frm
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
        Dim R1_nameLabel As System.Windows.Forms.Label
        Dim R1_timeLabel As System.Windows.Forms.Label
        Dim R2_nameLabel As System.Windows.Forms.Label
        Dim R2_timeLabel As System.Windows.Forms.Label
        Me.SM_relays_GB = New System.Windows.Forms.GroupBox()
        Me.R1_name_TB = New System.Windows.Forms.TextBox()
        Me.R1_time_TB = New System.Windows.Forms.TextBox()
        Me.R2_name_TB = New System.Windows.Forms.TextBox()
        Me.R2_time_TB = New System.Windows.Forms.TextBox()
        Me.TimesDataGridView = New System.Windows.Forms.DataGridView()
        Me.Day_col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R1On1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R1Off1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R1On2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R1Off2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R2On1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R2Off1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R2On2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R2Off2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Done_btn = New System.Windows.Forms.Button()
        R1_nameLabel = New System.Windows.Forms.Label()
        R1_timeLabel = New System.Windows.Forms.Label()
        R2_nameLabel = New System.Windows.Forms.Label()
        R2_timeLabel = New System.Windows.Forms.Label()
        Me.SM_relays_GB.SuspendLayout()
        CType(Me.TimesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SM_relays_GB
        '
        Me.SM_relays_GB.Controls.Add(R1_nameLabel)
        Me.SM_relays_GB.Controls.Add(Me.R1_name_TB)
        Me.SM_relays_GB.Controls.Add(R1_timeLabel)
        Me.SM_relays_GB.Controls.Add(Me.R1_time_TB)
        Me.SM_relays_GB.Controls.Add(R2_nameLabel)
        Me.SM_relays_GB.Controls.Add(Me.R2_name_TB)
        Me.SM_relays_GB.Controls.Add(R2_timeLabel)
        Me.SM_relays_GB.Controls.Add(Me.R2_time_TB)
        Me.SM_relays_GB.Location = New System.Drawing.Point(12, 12)
        Me.SM_relays_GB.Name = "SM_relays_GB"
        Me.SM_relays_GB.Size = New System.Drawing.Size(400, 78)
        Me.SM_relays_GB.TabIndex = 0
        Me.SM_relays_GB.TabStop = False
        Me.SM_relays_GB.Text = "SYS-MAN Relays"
        '
        'R1_nameLabel
        '
        R1_nameLabel.AutoSize = True
        R1_nameLabel.Location = New System.Drawing.Point(8, 23)
        R1_nameLabel.Name = "R1_nameLabel"
        R1_nameLabel.Text = "Relay 1 Name:"
        '
        'R1_name_TB
        '
        Me.R1_name_TB.Location = New System.Drawing.Point(110, 20)
        Me.R1_name_TB.Name = "R1_name_TB"
        Me.R1_name_TB.Size = New System.Drawing.Size(150, 20)
        Me.R1_name_TB.TabIndex = 1
        '
        'R1_timeLabel
        '
        R1_timeLabel.AutoSize = True
        R1_timeLabel.Location = New System.Drawing.Point(272, 23)
        R1_timeLabel.Name = "R1_timeLabel"
        R1_timeLabel.Text = "Time:"
        '
        'R1_time_TB
        '
        Me.R1_time_TB.Location = New System.Drawing.Point(316, 20)
        Me.R1_time_TB.Name = "R1_time_TB"
        Me.R1_time_TB.Size = New System.Drawing.Size(60, 20)
        Me.R1_time_TB.TabIndex = 2
        '
        'R2_nameLabel
        '
        R2_nameLabel.AutoSize = True
        R2_nameLabel.Location = New System.Drawing.Point(8, 51)
        R2_nameLabel.Name = "R2_nameLabel"
        R2_nameLabel.Text = "Relay 2 Name:"
        '
        'R2_name_TB
        '
        Me.R2_name_TB.Location = New System.Drawing.Point(110, 48)
        Me.R2_name_TB.Name = "R2_name_TB"
        Me.R2_name_TB.Size = New System.Drawing.Size(150, 20)
        Me.R2_name_TB.TabIndex = 3
        '
        'R2_timeLabel
        '
        R2_timeLabel.AutoSize = True
        R2_timeLabel.Location = New System.Drawing.Point(272, 51)
        R2_timeLabel.Name = "R2_timeLabel"
        R2_timeLabel.Text = "Time:"
        '
        'R2_time_TB
        '
        Me.R2_time_TB.Location = New System.Drawing.Point(316, 48)
        Me.R2_time_TB.Name = "R2_time_TB"
        Me.R2_time_TB.Size = New System.Drawing.Size(60, 20)
        Me.R2_time_TB.TabIndex = 4
        '
        'TimesDataGridView
        '
        Me.TimesDataGridView.AllowUserToAddRows = False
        Me.TimesDataGridView.AllowUserToDeleteRows = False
        Me.TimesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TimesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Day_col, Me.R1On1, Me.R1Off1, Me.R1On2, Me.R1Off2, Me.R2On1, Me.R2Off1, Me.R2On2, Me.R2Off2})
        Me.TimesDataGridView.Location = New System.Drawing.Point(12, 96)
        Me.TimesDataGridView.Name = "TimesDataGridView"
        Me.TimesDataGridView.RowHeadersVisible = False
        Me.TimesDataGridView.Size = New System.Drawing.Size(700, 200)
        Me.TimesDataGridView.TabIndex = 5
        '
        'Day_col
        '
        Me.Day_col.HeaderText = "Day"
        Me.Day_col.Name = "Day_col"
        Me.Day_col.ReadOnly = True
        Me.Day_col.Width = 60
        '
        'R1On1
        '
        Me.R1On1.HeaderText = "Relay 1 On"
        Me.R1On1.Name = "R1On1"
        Me.R1On1.MaxInputLength = 8
        Me.R1On1.Width = 78
        '
        'R1Off1
        '
        Me.R1Off1.HeaderText = "Relay 1 Off"
        Me.R1Off1.Name = "R1Off1"
        Me.R1Off1.MaxInputLength = 8
        Me.R1Off1.Width = 78
        '
        'R1On2
        '
        Me.R1On2.HeaderText = "Relay 1 On 2"
        Me.R1On2.Name = "R1On2"
        Me.R1On2.MaxInputLength = 8
        Me.R1On2.Width = 78
        '
        'R1Off2
        '
        Me.R1Off2.HeaderText = "Relay 1 Off 2"
        Me.R1Off2.Name = "R1Off2"
        Me.R1Off2.MaxInputLength = 8
        Me.R1Off2.Width = 78
        '
        'R2On1
        '
        Me.R2On1.HeaderText = "Relay 2 On"
        Me.R2On1.Name = "R2On1"
        Me.R2On1.MaxInputLength = 8
        Me.R2On1.Width = 78
        '
        'R2Off1
        '
        Me.R2Off1.HeaderText = "Relay 2 Off"
        Me.R2Off1.Name = "R2Off1"
        Me.R2Off1.MaxInputLength = 8
        Me.R2Off1.Width = 78
        '
        'R2On2
        '
        Me.R2On2.HeaderText = "Relay 2 On 2"
        Me.R2On2.Name = "R2On2"
        Me.R2On2.MaxInputLength = 8
        Me.R2On2.Width = 78
        '
        'R2Off2
        '
        Me.R2Off2.HeaderText = "Relay 2 Off 2"
        Me.R2Off2.Name = "R2Off2"
        Me.R2Off2.MaxInputLength = 8
        Me.R2Off2.Width = 78
        '
        'Done_btn
        '
        Me.Done_btn.Location = New System.Drawing.Point(637, 302)
        Me.Done_btn.Name = "Done_btn"
        Me.Done_btn.Size = New System.Drawing.Size(75, 25)
        Me.Done_btn.TabIndex = 6
        Me.Done_btn.Text = "Done"
        Me.Done_btn.UseVisualStyleBackColor = True
        '
        'Relay_times_frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 337)
        Me.Controls.Add(Me.SM_relays_GB)
        Me.Controls.Add(Me.TimesDataGridView)
        Me.Controls.Add(Me.Done_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Relay_times_frm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Relay Times"
        Me.SM_relays_GB.ResumeLayout(False)
        Me.SM_relays_GB.PerformLayout()
        CType(Me.TimesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SM_relays_GB As System.Windows.Forms.GroupBox
    Friend WithEvents R1_name_TB As System.Windows.Forms.TextBox
    Friend WithEvents R1_time_TB As System.Windows.Forms.TextBox
    Friend WithEvents R2_name_TB As System.Windows.Forms.TextBox
    Friend WithEvents R2_time_TB As System.Windows.Forms.TextBox
    Friend WithEvents TimesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Day_col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R1On1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R1Off1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R1On2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R1Off2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R2On1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R2Off1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R2On2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R2Off2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Done_btn As System.Windows.Forms.Button
End Class
