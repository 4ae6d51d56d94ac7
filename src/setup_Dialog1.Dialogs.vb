Partial Public Class setup_Dialog1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keypad boards and access zones.
    ''' </summary>
    Private Sub KP_Setup_BTN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KP_Setup_BTN.Click
        kp_Boards_form.ShowDialog()
    End Sub

    Private Sub IP_config_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IP_config_btn.Click
        SM_IP_config.ShowDialog()
    End Sub

    ''' <summary>
    ''' Anti-passback settings; PB_Config refills this dialog's SysMan when it saves.
    ''' </summary>
    Private Sub PB_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PB_btn.Click
        PB_Config.ShowDialog()
    End Sub

    ''' <summary>
    ''' Visitor codes.
    ''' </summary>
    Private Sub Auctionbtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Auctionbtn.Click
        AuctionCodeFrm.ShowDialog()
    End Sub

    Private Sub config_counts_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles config_counts_btn.Click
        count_config.ShowDialog()
    End Sub

    ''' <summary>
    ''' All codes to SYS-MAN, as when SYS-MAN asks for them.
    ''' </summary>
    Private Sub DL_DB_BTN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DL_DB_BTN.Click
        Form1.download_Click(Me, e)
    End Sub

End Class
