' When the fourth actual UDP octet box loses focus, the handler checks all four octet boxes in
' order, marks the first one above 255 salmon and moves focus there. Otherwise it pads the fourth
' octet to three digits, joins the boxes with dots and stores the result in the first Settings
' row.
Partial Public Class SM_IP_config
    Inherits System.Windows.Forms.Form

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Actual_SM_Address_4_UDP.LostFocus
        ' Val gives 0 for empty or non-numeric text, so only numbers above 255 stop here.
        If Val(Actual_SM_Address_1_UDP.Text) > 255 Then
            Actual_SM_Address_1_UDP.BackColor = Drawing.Color.Salmon
            Actual_SM_Address_1_UDP.Focus()
            Exit Sub
        End If

        If Val(Actual_SM_Address_2_UDP.Text) > 255 Then
            Actual_SM_Address_2_UDP.BackColor = Drawing.Color.Salmon
            Actual_SM_Address_2_UDP.Focus()
            Exit Sub
        End If

        If Val(Actual_SM_Address_3_UDP.Text) > 255 Then
            Actual_SM_Address_3_UDP.BackColor = Drawing.Color.Salmon
            Actual_SM_Address_3_UDP.Focus()
            Exit Sub
        End If

        If Val(Actual_SM_Address_4_UDP.Text) > 255 Then
            Actual_SM_Address_4_UDP.BackColor = Drawing.Color.Salmon
            Actual_SM_Address_4_UDP.Focus()
            Exit Sub
        End If

        ' Only this box's salmon mark is cleared.
        Actual_SM_Address_4_UDP.BackColor = Control.DefaultBackColor

        If Actual_SM_Address_4_UDP.Text = "" Then
            Actual_SM_Address_4_UDP.Text = "000"
            Actual_SM_Address_4_UDP.BackColor = Control.DefaultBackColor
        End If

        ' Make sure any 1 or 2 digit value is padded with leading zeroes
        Select Case Len(Actual_SM_Address_4_UDP.Text)
            ' For example, "7" becomes "007" and "42" becomes "042".
            Case 1
                Actual_SM_Address_4_UDP.Text = "00" + Actual_SM_Address_4_UDP.Text
            Case 2
                Actual_SM_Address_4_UDP.Text = "0" + Actual_SM_Address_4_UDP.Text
        End Select


        Try
            Me.Validate()

            Dim s As String

            s = Actual_SM_Address_1_UDP.Text + "." + Actual_SM_Address_2_UDP.Text + "." + Actual_SM_Address_3_UDP.Text + "." + Actual_SM_Address_4_UDP.Text
            ' An empty Settings table makes Rows(0) throw, which leads to the message box below.
            GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address") = s
        Catch ex As Exception
            MsgBox("Invalid SYSMAN IP Address")
        End Try

    End Sub

End Class
