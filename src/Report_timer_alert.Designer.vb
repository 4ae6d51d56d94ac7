<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Report_timer_alert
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Stay_Button = New System.Windows.Forms.Button()
        Me.Close_report_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Alert_window_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Stay_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Close_report_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 119)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(415, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Stay_Button
        '
        Me.Stay_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Stay_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stay_Button.Location = New System.Drawing.Point(8, 3)
        Me.Stay_Button.Name = "Stay_Button"
        Me.Stay_Button.Size = New System.Drawing.Size(190, 23)
        Me.Stay_Button.TabIndex = 0
        Me.Stay_Button.Text = "Stay in Search Mode"
        '
        'Close_report_Button
        '
        Me.Close_report_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Close_report_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_report_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_report_Button.Location = New System.Drawing.Point(216, 3)
        Me.Close_report_Button.Name = "Close_report_Button"
        Me.Close_report_Button.Size = New System.Drawing.Size(190, 23)
        Me.Close_report_Button.TabIndex = 1
        Me.Close_report_Button.Text = "Close Search Mode"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(83, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 60)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Are you still working in Search / Report Mode?"
        '
        'Alert_window_Timer
        '
        Me.Alert_window_Timer.Enabled = True
        Me.Alert_window_Timer.Interval = 30000
        '
        'Report_timer_alert
        '
        Me.AcceptButton = Me.Stay_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Close_report_Button
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(435, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Report_timer_alert"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report timer alert"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Stay_Button As System.Windows.Forms.Button
    Friend WithEvents Close_report_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Alert_window_Timer As System.Windows.Forms.Timer

End Class
