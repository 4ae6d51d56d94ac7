Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.Security.Cryptography


Partial Public Class setup_Dialog1
    Inherits System.Windows.Forms.Form

End Class
