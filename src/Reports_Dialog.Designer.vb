<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Reports_Dialog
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
        Me.all_activity = New System.Windows.Forms.Button()
        Me.All_units = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Activity_by_uint = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'all_activity
        '
        Me.all_activity.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.all_activity.Location = New System.Drawing.Point(13, 30)
        Me.all_activity.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.all_activity.Name = "all_activity"
        Me.all_activity.Size = New System.Drawing.Size(160, 28)
        Me.all_activity.TabIndex = 44
        Me.all_activity.Text = "All Activity"
        Me.all_activity.UseVisualStyleBackColor = True
        '
        'All_units
        '
        Me.All_units.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.All_units.Location = New System.Drawing.Point(13, 30)
        Me.All_units.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.All_units.Name = "All_units"
        Me.All_units.Size = New System.Drawing.Size(160, 28)
        Me.All_units.TabIndex = 45
        Me.All_units.Text = "All units/Accounts"
        Me.All_units.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(317, 268)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(101, 28)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Done"
        '
        'Activity_by_uint
        '
        Me.Activity_by_uint.Location = New System.Drawing.Point(13, 65)
        Me.Activity_by_uint.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Activity_by_uint.Name = "Activity_by_uint"
        Me.Activity_by_uint.Size = New System.Drawing.Size(160, 28)
        Me.Activity_by_uint.TabIndex = 46
        Me.Activity_by_uint.TabStop = False
        Me.Activity_by_uint.Text = "Unit Activity"
        Me.Activity_by_uint.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.All_units)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(187, 215)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Database Reports"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.all_activity)
        Me.GroupBox2.Controls.Add(Me.Activity_by_uint)
        Me.GroupBox2.Location = New System.Drawing.Point(232, 15)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(187, 215)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Event Reports"
        '
        'Reports_Dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 311)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Reports_Dialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Reports"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents all_activity As System.Windows.Forms.Button
    Friend WithEvents All_units As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Activity_by_uint As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

End Class
