''' <summary>
''' Start-up splash. Form1_Load shows it before the long table loads and closes it at the end of
''' the load.
''' </summary>
Public Class RALRIRO_splash

End Class
