Partial Public Class Relay_Times_DS
End Class
