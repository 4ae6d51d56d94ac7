' Opening the time-zone box's list puts the form into edit mode: it stops the timers, disables
' navigation, search and the other editing tools, stores the current name and code, and enables
' save and undo. Keystrokes on the box are swallowed, so it changes only by picking from the list.
' The relay dialog opens modally.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports EASendMail
Imports System.Threading
Imports Microsoft.Reporting.WinForms
Imports System.Web
Imports MySql.Data.MySqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox7_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles TZ_box.DropDown
        minut_timer.Enabled = False
        hour_timer.Enabled = False
        MultiEdit.Enabled = False
        ' In multi-edit mode with no rows selected, it returns here with timers and MultiEdit
        ' already disabled.
        If ME_active Then
            If codesDG.SelectedRows.Count = 0 Then
                MsgBox("Select some records first.")
                Exit Sub
            End If
            DBchange_change = 1
            codesDG.Enabled = True
        End If
        Label2.BackColor = System.Drawing.Color.Green
        ' Keeps the name and code text as they were when editing began.
        name_save = TB_name.Text
        code_save = TB_code.Text
        DBchange_delete = 0

        ' A pending add keeps its add state instead of becoming a change.
        If DBchange_add = 0 Then
            DBchange_change = 1
        End If
        search_btn.Enabled = False
        event_search_btn.Enabled = False
        usb_update_btn.Enabled = False
        ' The grid stays usable only during multi-edit, so rows can still be selected.
        codesDG.Enabled = ME_active
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        Panel1.Enabled = False
        SaveToolStripButton.Enabled = True
        Undo_Btn.Enabled = True
        Edit_Mode.Visible = True
        test_code_grp.Visible = False
        temp_LB.Enabled = False
        Codes_BN2.Enabled = False
        tempTZ_btn.Enabled = False
        accounts_btn.Enabled = False
    End Sub

    Private Sub ComboBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TZ_box.KeyDown
        ' Marking the key handled stops typing from altering the box's value.
        e.Handled = True
    End Sub

    Private Sub ComboBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TZ_box.KeyPress
        e.Handled = True
    End Sub
    Private Sub Relay_btn_Click(sender As Object, e As EventArgs)
        RelayControls.ShowDialog()
    End Sub
End Class
