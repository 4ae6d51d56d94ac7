''' <summary>
''' Edits relay rows: loading fills boards, then relays, into one shared dataset. Both save paths
''' commit the grid's pending edit before UpdateAll writes every table's changes. The done button
''' also sets changedsite to 2 when unsaved changes exist, then closes.
''' </summary>
Public Class Zone_relaysetup
    Private Sub RelaysBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelaysBindingNavigatorSaveItem.Click
        ValidateActive(Me)
        Me.RelaysBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.KP_BoardsDataSet)

    End Sub

    Private Sub Zone_relaysetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.BoardsTableAdapter.Fill(Me.KP_BoardsDataSet.Boards)
            Me.RelaysTableAdapter.Fill(Me.KP_BoardsDataSet.Relays)

        Catch ex As Exception
            MsgBox("data error while loading")
        End Try
    End Sub

    Private Sub done_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles done.Click
        ValidateActive(Me)
        ' Ends the current row's edit so HasChanges and UpdateAll see it.
        Me.RelaysBindingSource.EndEdit()
        ' Checked before UpdateAll, which accepts the changes and clears HasChanges.
        If KP_BoardsDataSet.HasChanges Then
            changedsite = 2
        End If
        TableAdapterManager.UpdateAll(KP_BoardsDataSet)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handling this event stops the grid from showing its default error dialog.
    ''' </summary>
    Private Sub RelaysDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles RelaysDataGridView.DataError
        'trap for data errors
    End Sub
End Class
