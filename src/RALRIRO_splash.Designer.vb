<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RALRIRO_splash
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
        Me.Title_Label = New System.Windows.Forms.Label()
        Me.Loading_Label = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Title_Label
        '
        Me.Title_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title_Label.Location = New System.Drawing.Point(12, 40)
        Me.Title_Label.Name = "Title_Label"
        Me.Title_Label.Size = New System.Drawing.Size(376, 40)
        Me.Title_Label.TabIndex = 0
        Me.Title_Label.Text = "KEYPAD CONTROL"
        Me.Title_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loading_Label
        '
        Me.Loading_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loading_Label.Location = New System.Drawing.Point(12, 100)
        Me.Loading_Label.Name = "Loading_Label"
        Me.Loading_Label.Size = New System.Drawing.Size(376, 24)
        Me.Loading_Label.TabIndex = 1
        Me.Loading_Label.Text = "Loading, please wait..."
        Me.Loading_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RALRIRO_splash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PowderBlue
        Me.ClientSize = New System.Drawing.Size(400, 170)
        Me.ControlBox = False
        Me.Controls.Add(Me.Loading_Label)
        Me.Controls.Add(Me.Title_Label)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "RALRIRO_splash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Title_Label As System.Windows.Forms.Label
    Friend WithEvents Loading_Label As System.Windows.Forms.Label

End Class
