' Lists every ready removable drive by root name and volume label, and returns the one the user
' clicks. Load fills the list and closes at once if nothing was added. A click stores that drive's
' name in the public field, sets OK and closes. Cancel closes with a Cancel result. Callers should
' read the field only after an OK result.
Imports System.IO

Public Class Drive_picker
    ''' <summary>
    ''' Set only on a click, to the item's text, which is the drive root name such as E:\.
    ''' </summary>
    Public usb_drv As String

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Drive_picker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With Me.ListView
            .BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            .FullRowSelect = True
            .GridLines = False
            .MultiSelect = False
            .Sorting = System.Windows.Forms.SortOrder.Ascending
            .View = System.Windows.Forms.View.List
        End With

        'get the drives set up
        Try
            Dim drives() As DriveInfo = DriveInfo.GetDrives

            For Each drive In drives
                If drive.DriveType = DriveType.Removable Then
                    ' Drives that are not ready are skipped, since reading VolumeLabel on them
                    ' throws.
                    If drive.IsReady Then
                        Dim drive_item_name As String = drive.Name
                        Dim drive_item_label As String = drive.VolumeLabel

                        'shows the usb label and adds it to the list
                        Dim drive_item As New ListViewItem(drive_item_name, 0)
                        drive_item.SubItems.Add(drive_item_label)
                        Me.ListView.Items.AddRange(New ListViewItem() {drive_item})
                    End If
                End If
            Next

        Catch ex As Exception
            ' Any exception ends the loop, but drives already added stay listed.
            MessageBox.Show("A USB error has occurred:" & vbCrLf & vbCrLf & ex.Message _
            , "USB Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' This check also runs after an error, so an empty list still closes without an OK result.
        If Me.ListView.Items.Count = 0 Then
            MessageBox.Show("No removable drives available", "No Drives Available", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
        End If

    End Sub

    Private Sub ListView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView.SelectedIndexChanged
        ' MultiSelect is off, so the first selected item is the only one, and its text is the
        ' name, not the label.
        usb_drv = ListView.SelectedItems(0).Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
