<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zone_relaysetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Zone_relaysetup))
        Me.KP_BoardsDataSet = New GarnoNor.KP_BoardsDataSet()
        Me.RelaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RelaysTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.RelaysTableAdapter()
        Me.TableAdapterManager = New GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager()
        Me.BoardsTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter()
        Me.RelaysBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RelaysBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.RelaysDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.BoardsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.done = New System.Windows.Forms.Button()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelaysBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RelaysBindingNavigator.SuspendLayout()
        CType(Me.RelaysDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KP_BoardsDataSet
        '
        Me.KP_BoardsDataSet.DataSetName = "KP_BoardsDataSet"
        Me.KP_BoardsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RelaysBindingSource
        '
        Me.RelaysBindingSource.DataMember = "Relays"
        Me.RelaysBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'RelaysTableAdapter
        '
        Me.RelaysTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BoardsTableAdapter = Me.BoardsTableAdapter
        Me.TableAdapterManager.countsTableAdapter = Nothing
        Me.TableAdapterManager.KPZonesTableAdapter = Nothing
        Me.TableAdapterManager.RelaysTableAdapter = Me.RelaysTableAdapter
        Me.TableAdapterManager.UpdateOrder = GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BoardsTableAdapter
        '
        Me.BoardsTableAdapter.ClearBeforeFill = True
        '
        'RelaysBindingNavigator
        '
        Me.RelaysBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.RelaysBindingNavigator.BindingSource = Me.RelaysBindingSource
        Me.RelaysBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RelaysBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.RelaysBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.RelaysBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.RelaysBindingNavigatorSaveItem})
        Me.RelaysBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RelaysBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RelaysBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RelaysBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RelaysBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RelaysBindingNavigator.Name = "RelaysBindingNavigator"
        Me.RelaysBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RelaysBindingNavigator.Size = New System.Drawing.Size(278, 25)
        Me.RelaysBindingNavigator.TabIndex = 0
        Me.RelaysBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'RelaysBindingNavigatorSaveItem
        '
        Me.RelaysBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RelaysBindingNavigatorSaveItem.Image = CType(resources.GetObject("RelaysBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.RelaysBindingNavigatorSaveItem.Name = "RelaysBindingNavigatorSaveItem"
        Me.RelaysBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.RelaysBindingNavigatorSaveItem.Text = "Save Data"
        '
        'RelaysDataGridView
        '
        Me.RelaysDataGridView.AllowUserToAddRows = False
        Me.RelaysDataGridView.AutoGenerateColumns = False
        Me.RelaysDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RelaysDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.RelaysDataGridView.DataSource = Me.RelaysBindingSource
        Me.RelaysDataGridView.Location = New System.Drawing.Point(4, 34)
        Me.RelaysDataGridView.Name = "RelaysDataGridView"
        Me.RelaysDataGridView.Size = New System.Drawing.Size(450, 265)
        Me.RelaysDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Relay_name"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Relay Name"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "board"
        Me.DataGridViewTextBoxColumn2.DataSource = Me.BoardsBindingSource
        Me.DataGridViewTextBoxColumn2.DisplayMember = "Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Board Location"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn2.ValueMember = "Board"
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'BoardsBindingSource
        '
        Me.BoardsBindingSource.DataMember = "Boards"
        Me.BoardsBindingSource.DataSource = Me.KP_BoardsDataSet
        Me.BoardsBindingSource.Filter = "EntryExit = 'Relays'"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "relay"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Relay #"
        Me.DataGridViewTextBoxColumn3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.Width = 75
        '
        'done
        '
        Me.done.Location = New System.Drawing.Point(349, 6)
        Me.done.Name = "done"
        Me.done.Size = New System.Drawing.Size(75, 23)
        Me.done.TabIndex = 2
        Me.done.Text = "Done"
        Me.done.UseVisualStyleBackColor = True
        '
        'Zone_relaysetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 304)
        Me.ControlBox = False
        Me.Controls.Add(Me.done)
        Me.Controls.Add(Me.RelaysDataGridView)
        Me.Controls.Add(Me.RelaysBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Zone_relaysetup"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Relay Zones Setup"
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelaysBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RelaysBindingNavigator.ResumeLayout(False)
        Me.RelaysBindingNavigator.PerformLayout()
        CType(Me.RelaysDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents KP_BoardsDataSet As KP_BoardsDataSet
    Friend WithEvents RelaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RelaysTableAdapter As GarnoNor.KP_BoardsDataSetTableAdapters.RelaysTableAdapter
    Friend WithEvents TableAdapterManager As GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RelaysBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RelaysBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents RelaysDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BoardsTableAdapter As GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter
    Friend WithEvents BoardsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents done As System.Windows.Forms.Button
End Class
