''' <summary>
''' Maintains accounts and shows their assigned codes on a data-bound form, loading both tables into
''' KeypadDataSet and writing changes back through the table adapters. Adding a record sets
''' add_acct, which makes the next Save, Previous or Next click check the typed name before
''' committing. Any of those clicks, or Done, ends the edit, writes the whole dataset with UpdateAll
''' and refills both tables. Each handler then sets the navigator buttons again from the account
''' count, so Delete and Save stay off while no account exists.
''' </summary>
Public Class Accounts

    ''' <summary>
    ''' Holds 1 from the Add click until the next Save, Previous or Next click, and 0 otherwise;
    ''' those handlers clear it before checking the name, so a rejected add is not checked again.
    ''' </summary>
    Public add_acct As Byte

    Private Sub Accounts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Empty Grace Days is no value, as .NET's binding takes it; Mono's refuses it as a number and
        ' so keeps the dialog from closing.
        AddHandler Grace_daysTextBox.DataBindings(0).Parse, Sub(s, v) If v.Value = "" Then v.Value = DBNull.Value
        ' Codes are filled before accounts, so the codes rows are already loaded when the account
        ' rows arrive.
        Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)

        Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)

        Me.CodesBindingSource.EndEdit()
        Me.CodesTableAdapter.Update(Me.KeypadDataSet.codes)
        Me.AccountBindingSource.EndEdit()
        Me.AccountTableAdapter.Update(Me.KeypadDataSet.Account)

        ' With no accounts only Add stays usable, because the account box and Save have no record
        ' to act on.
        If KeypadDataSet.Account.Count < 1 Then
            accountBox.Enabled = False
            BindingNavigatorAddNewItem.Enabled = True
            BindingNavigatorDeleteItem.Enabled = False
            AccountBindingNavigatorSaveItem.Enabled = False

        Else
            BindingNavigatorAddNewItem.Enabled = True
            BindingNavigatorDeleteItem.Enabled = True
            accountBox.Enabled = True
        End If

    End Sub

    ' Return To main form
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles done.Click
        ' EndEdit pushes the current edit into the row, so UpdateAll writes it. Rows removed by
        ' Delete are only marked deleted in the dataset until this write or the next save.
        Me.AccountBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.KeypadDataSet)
        Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)
        Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
        Me.Close()
    End Sub

    'Delete Account. Will Not be allowed if Codes are assigned
    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        ' Any row in the codes grid blocks the delete. For example, with 3 rows the message names
        ' 3 Units and the record stays.
        If CodesDataGridView.RowCount > 0 Then
            MsgBox("This Account is in use by " & CodesDataGridView.RowCount & " Units. You must remove the Units from the account first.")
        Else
            If System.Windows.Forms.MessageBox.Show("Are you sure to delete this record?", "Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent only marks the row deleted in the dataset. The database loses the
                ' row at the next UpdateAll from Save, Done, Previous or Next.
                Me.AccountBindingSource.RemoveCurrent()
            End If

            ' The buttons are set from the count after the removal, so deleting the last account
            ' leaves only Add usable.
            If Me.AccountBindingSource.Count < 1 Then
                accountBox.Enabled = False
                BindingNavigatorDeleteItem.Enabled = False
                AccountBindingNavigatorSaveItem.Enabled = False
            Else
                accountBox.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True
            End If
            BindingNavigatorAddNewItem.Enabled = True
            done.Enabled = True
        End If
    End Sub

    'Save a New Account
    Private Sub AccountBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles AccountBindingNavigatorSaveItem.Click
        Try
            ' The boxes' values reach the record here, as Mono's EndEdit does not take them.
            Me.ValidateChildren()
            ' The name is checked only for a record created by Add. Edits to existing records are
            ' written in the Else branch with no name check.
            If add_acct = 1 Then
                add_acct = 0
                If Account_nameTextBox.Text = "" Then
                    ' CancelEdit drops the pending new row, so a blank name never reaches the
                    ' database.
                    Me.AccountBindingSource.CancelEdit()
                    MsgBox("There is a problem with the Account. The Account name is blank.")
                Else
                    ' This guard is needed because with Count 0 the loop bound Count - 1 is -1,
                    ' and converting -1 to UInteger throws.
                    If KeypadDataSet.Account.Count > 0 Then
                        ' The new row is still pending in the binding source and is not yet in
                        ' Rows, so it is compared only against existing accounts. Rows already
                        ' marked deleted are skipped, so a deleted account's name can be reused
                        ' before the save.
                        For x As UInteger = 0 To KeypadDataSet.Account.Count - 1
                            If KeypadDataSet.Account.Rows(x).RowState <> System.Data.DataRowState.Deleted AndAlso Account_nameTextBox.Text = KeypadDataSet.Account.Rows(x).Item("account_name") Then
                                Me.AccountBindingSource.CancelEdit()
                                MsgBox("There is a problem with the Account. There is a duplicate Account name.")
                                ' Exit Try skips the save but still reaches the button refresh
                                ' below, which turns Add and Done back on.
                                Exit Try
                            End If

                        Next
                    End If

                    Me.AccountBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.KeypadDataSet)

                    Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)
                    Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
                    Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)
                    Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
                    ' The name box is hidden only after a successful add. The Catch hides it on
                    ' failure.
                    Account_nameTextBox.Visible = False
                End If
            Else
                Me.AccountBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.KeypadDataSet)

                Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)
                Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)
                Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)
                Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)

            End If
        Catch ex As Exception
            ' Any failure in the save or the reload cancels the pending edit, so the form is not
            ' left in a half-added state.
            Me.AccountBindingSource.CancelEdit()
            Account_nameTextBox.Visible = False
            MsgBox("There is a problem saving the Account.")

        End Try

        ' The buttons are set from the reloaded count, so after a cancelled first add on an empty
        ' table, Delete and Save turn off again.
        If KeypadDataSet.Account.Count < 1 Then
            accountBox.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            AccountBindingNavigatorSaveItem.Enabled = False
        Else
            accountBox.Enabled = True
            BindingNavigatorDeleteItem.Enabled = True
        End If
        BindingNavigatorAddNewItem.Enabled = True
        done.Enabled = True

    End Sub

    ''' <summary>
    ''' The navigator adds the blank row after this runs; it is then made the current one, as Mono's
    ''' AddNew leaves the position where it was. Until the add is saved or cancelled, Delete and Done
    ''' stay disabled, and the name box is shown over the account combo box so a name can be typed.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        add_acct = 1

        ' Add is disabled so a second new row cannot start before this one is saved or cancelled.
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        AccountBindingNavigatorSaveItem.Enabled = True
        done.Enabled = False
        accountBox.Enabled = True
        Account_nameTextBox.Visible = True
        Account_nameTextBox.Focus()
        BeginInvoke(New MethodInvoker(AddressOf AccountBindingSource.MoveLast))
    End Sub

    Private Sub Late_feeTextBox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Late_feeTextBox.KeyPress
        ' Only digits, the period and Backspace are let through. Any other key, such as "a" or
        ' "-", is replaced by Char.MinValue rather than marked handled. Pasted text does not raise
        ' KeyPress and is not filtered here.
        If e.KeyChar <> ChrW(Keys.Back) Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                If e.KeyChar <> "."c Then
                    e.KeyChar = Char.MinValue
                End If
            End If
        End If
    End Sub

    Private Sub Grace_daysTextBox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Grace_daysTextBox.KeyPress
        ' Uses the same filter as the late fee box, so a period is accepted here as well.
        If e.KeyChar <> ChrW(Keys.Back) Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                If e.KeyChar <> "."c Then
                    e.KeyChar = Char.MinValue
                End If
            End If
        End If
    End Sub

    Private Sub moveprevious_Click(sender As Object, e As System.EventArgs) Handles moveprevious.Click
        ' The position is read before the save, because the Fill calls below reload the list the
        ' binding source walks.
        Dim pos As Integer = Me.AccountBindingSource.Position
        Try
            ' Runs the same add check and save as the Save button, so moving away from a new
            ' record either commits it or drops it. The Save button also calls ValidateChildren
            ' and fills each table twice; this handler does neither.
            If add_acct = 1 Then
                add_acct = 0
                If Account_nameTextBox.Text = "" Then
                    Me.AccountBindingSource.CancelEdit()
                    MsgBox("There is a problem with the Account. The Account name is blank.")
                Else
                    If KeypadDataSet.Account.Count > 0 Then
                        For x As UInteger = 0 To KeypadDataSet.Account.Count - 1
                            If KeypadDataSet.Account.Rows(x).RowState <> System.Data.DataRowState.Deleted AndAlso Account_nameTextBox.Text = KeypadDataSet.Account.Rows(x).Item("account_name") Then
                                Me.AccountBindingSource.CancelEdit()
                                MsgBox("There is a problem with the Account. There is a duplicate Account name.")
                                Exit Try
                            End If

                        Next
                    End If

                    Me.AccountBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.KeypadDataSet)

                    Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)
                    Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)

                End If
            Else
                Me.AccountBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.KeypadDataSet)

                Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)
                Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)

            End If
        Catch ex As Exception
            Me.AccountBindingSource.CancelEdit()
            MsgBox("There is a problem saving the Account.")
        End Try

        If KeypadDataSet.Account.Count < 1 Then
            accountBox.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            AccountBindingNavigatorSaveItem.Enabled = False
        Else
            accountBox.Enabled = True
            BindingNavigatorDeleteItem.Enabled = True
        End If

        ' The name box is hidden on every path, so a rejected add does not leave it showing.
        Account_nameTextBox.Visible = False
        BindingNavigatorAddNewItem.Enabled = True
        done.Enabled = True
        ' The position held before the reload is restored first, so the move starts from that record.
        Me.AccountBindingSource.Position = pos
        ' Example: with pos 2 the move lands on position 1. With pos 0, MovePrevious stays at 0.
        Me.AccountBindingSource.MovePrevious()
    End Sub

    Private Sub movenext_Click(sender As Object, e As System.EventArgs) Handles movenext.Click
        ' Captured for the same reason as in the Previous handler, so the move starts from the
        ' record shown before the save and reload.
        Dim pos As Integer = Me.AccountBindingSource.Position

        Try
            If add_acct = 1 Then
                add_acct = 0
                If Account_nameTextBox.Text = "" Then
                    Me.AccountBindingSource.CancelEdit()
                    MsgBox("There is a problem with the Account. The Account name is blank.")
                Else
                    If KeypadDataSet.Account.Count > 0 Then
                        For x As UInteger = 0 To KeypadDataSet.Account.Count - 1
                            If KeypadDataSet.Account.Rows(x).RowState <> System.Data.DataRowState.Deleted AndAlso Account_nameTextBox.Text = KeypadDataSet.Account.Rows(x).Item("account_name") Then
                                Me.AccountBindingSource.CancelEdit()
                                MsgBox("There is a problem with the Account. There is a duplicate Account name.")
                                Exit Try
                            End If

                        Next
                    End If

                    Me.AccountBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.KeypadDataSet)
                    Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)
                    Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)

                End If
            Else
                Me.AccountBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.KeypadDataSet)

                Me.AccountTableAdapter.Fill(Me.KeypadDataSet.Account)
                Me.CodesTableAdapter.Fill(Me.KeypadDataSet.codes)

            End If
        Catch ex As Exception
            Me.AccountBindingSource.CancelEdit()
            MsgBox("There is a problem saving the Account.")

        End Try

        If KeypadDataSet.Account.Count < 1 Then
            accountBox.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            AccountBindingNavigatorSaveItem.Enabled = False
        Else
            accountBox.Enabled = True
            BindingNavigatorDeleteItem.Enabled = True
        End If
        Account_nameTextBox.Visible = False
        BindingNavigatorAddNewItem.Enabled = True
        done.Enabled = True
        ' The position held before the reload is restored first, so the move starts from that record.
        Me.AccountBindingSource.Position = pos
        ' Example: with pos 1 of 4 records the move lands on position 2. At the last record it
        ' stays where it is.
        Me.AccountBindingSource.MoveNext()

    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click


    End Sub

    Private Sub TB_Start_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub


End Class
