' Declares the controls and components of a Windows Forms form, followed by six private state
' fields. The controls are two buttons, a save-file dialog, 33 numbered check boxes, seven more
' check boxes, two group boxes, fifteen text boxes, a context menu, a typed table adapter and grid
' columns of several kinds. The DesignerGenerated attribute marks the class as designer code.
' Partial lets the class's other parts use these fields directly. Each control field is Friend
' WithEvents, so handlers can bind to its events with a Handles clause, and other code in the same
' assembly can reach it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kp_Boards_form
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents USB_Btn As System.Windows.Forms.Button
    ''' <summary>
    ''' The dialog's ShowDialog result and FileName property are where a chosen save path would be
    ''' read from.
    ''' </summary>
    Friend WithEvents SaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The column types do not follow the names: DataGridViewTextBoxColumn13 is a combo box column,
    ''' while DataGridViewTextBoxColumn14 really is a text box column.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents relay As System.Windows.Forms.DataGridViewComboBoxColumn
    ''' <summary>
    ''' A check box column stores its cell value as a Boolean when the grid is not bound to data.
    ''' Under data binding it takes whatever value the bound field holds.
    ''' </summary>
    Friend WithEvents timer_enable As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Fl1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Fl2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Fl3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Fl4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Fl5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Fl6CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Fl7CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents eleGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Eight name text boxes, F1 to F8, are declared here. Only seven time text boxes and seven Fl
    ''' check boxes exist, numbered 1 to 7.
    ''' </summary>
    Friend WithEvents F8nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F7nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F6nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F5nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F4nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F3nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F2nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F1nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F7timeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F6timeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F5timeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F4timeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F3timeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F2timeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F1timeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents zone_rely_setup_btn As System.Windows.Forms.Button
    ''' <summary>
    ''' A typed TableAdapter from KP_BoardsDataSet, whose Fill and Update methods move rows between
    ''' the Boards table and its DataTable.
    ''' </summary>
    Friend WithEvents BoardsTableAdapter1 As GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter
    ''' <summary>
    ''' Columns declared from here to AUX_Relay_Board are of four kinds: check box, combo box, text
    ''' box and one button column. A click on a Relaytimers button arrives through the owning grid's
    ''' CellContentClick or CellClick event, not through the column object.
    ''' </summary>
    Friend WithEvents active As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents board As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents entryexit1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents passback As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Arming As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ShowNames As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents KP_Type As System.Windows.Forms.DataGridViewComboBoxColumn
    ''' <summary>
    ''' A combo box column only accepts cell values that appear in its Items or DataSource. Any
    ''' other value makes the grid raise DataError when the cell is shown.
    ''' </summary>
    Friend WithEvents KP_COM_Source As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Relaytimers As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents AllowDue As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NameB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryExitB As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents SYSMAN_Relays As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents AUX_Relay_Board As System.Windows.Forms.DataGridViewComboBoxColumn

    ''' <summary>
    ''' Dim at class level declares Private fields, so only the parts of this partial class can use
    ''' them. These fields are not created by the designer.
    ''' </summary>
    Dim record_pos As Integer
    Dim prv_kpz_name As String
    ''' <summary>
    ''' Byte fields start at 0 and can hold 0 to 255. Assigning a value outside that range throws
    ''' OverflowException.
    ''' </summary>
    Dim floaded As Byte
    Dim new_tz As Byte
    Dim az_name_changed As Byte
    ''' <summary>
    ''' The String fields start as Nothing until assigned, so reading members such as Length before
    ''' the first assignment raises NullReferenceException.
    ''' </summary>
    Dim new_kpz_name As String
End Class
