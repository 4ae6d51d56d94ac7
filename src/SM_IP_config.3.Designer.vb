Partial Class SM_IP_config
    Inherits System.Windows.Forms.Form

End Class
