Partial Class kp_Boards_form
    Inherits System.Windows.Forms.Form

End Class
