<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Make_cards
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
        Dim First_Label As System.Windows.Forms.Label
        Dim Count_Label As System.Windows.Forms.Label
        Me.KeypadDataSet = New GarnoNor.keypadDataSet()
        Me.CodesTableAdapter = New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter()
        Me.First_TB = New System.Windows.Forms.TextBox()
        Me.Count_TB = New System.Windows.Forms.TextBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        First_Label = New System.Windows.Forms.Label()
        Count_Label = New System.Windows.Forms.Label()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KeypadDataSet
        '
        Me.KeypadDataSet.DataSetName = "keypadDataSet"
        Me.KeypadDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodesTableAdapter
        '
        Me.CodesTableAdapter.ClearBeforeFill = True
        '
        'First_Label
        '
        First_Label.AutoSize = True
        First_Label.Location = New System.Drawing.Point(12, 15)
        First_Label.Name = "First_Label"
        First_Label.Text = "First Card Number:"
        '
        'First_TB
        '
        Me.First_TB.Location = New System.Drawing.Point(130, 12)
        Me.First_TB.MaxLength = 10
        Me.First_TB.Name = "First_TB"
        Me.First_TB.Size = New System.Drawing.Size(100, 20)
        Me.First_TB.TabIndex = 0
        '
        'Count_Label
        '
        Count_Label.AutoSize = True
        Count_Label.Location = New System.Drawing.Point(12, 43)
        Count_Label.Name = "Count_Label"
        Count_Label.Text = "Number of Cards:"
        '
        'Count_TB
        '
        Me.Count_TB.Location = New System.Drawing.Point(130, 40)
        Me.Count_TB.MaxLength = 4
        Me.Count_TB.Name = "Count_TB"
        Me.Count_TB.Size = New System.Drawing.Size(100, 20)
        Me.Count_TB.TabIndex = 1
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(74, 74)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 25)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(155, 74)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 25)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'Make_cards
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 110)
        Me.Controls.Add(First_Label)
        Me.Controls.Add(Me.First_TB)
        Me.Controls.Add(Count_Label)
        Me.Controls.Add(Me.Count_TB)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Make_cards"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Make Cards"
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KeypadDataSet As GarnoNor.keypadDataSet
    Friend WithEvents CodesTableAdapter As GarnoNor.keypadDataSetTableAdapters.codesTableAdapter
    Friend WithEvents First_TB As System.Windows.Forms.TextBox
    Friend WithEvents Count_TB As System.Windows.Forms.TextBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
