Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Forms

' Alerts by e-mail and by text through the phones' carrier gateways, sent by the program's own
' event handling to an SMTP listener on this machine.
Public Class NotificationTests
    Implements IDisposable

    Private ReadOnly dir As String = TestSite.Create()
    Private ReadOnly smtp As New TcpListener(IPAddress.Loopback, 0)
    Private ReadOnly received As New Concurrent.BlockingCollection(Of String)

    Public Sub New()
        smtp.Start()
        Dim serve As New Threading.Thread(AddressOf ServeSmtp)
        serve.IsBackground = True
        serve.Start()
        TestSite.Execute(dir, "SMS_Settings.mdb", "UPDATE SMS SET smtp_host = '127.0.0.1', smtp_port = '" & CType(smtp.LocalEndpoint, IPEndPoint).Port &
                         "', site_email = 'gate@site.example', Site_Name = 'Main St', email1 = 'manager@site.example', email2 = '', email3 = 'owner@site.example'," &
                         " sms_phone1 = '5550100', text_carrier1 = 'txt.example', sms_phone2 = '', send_tenant_tracking = 1")
        TestSite.Execute(dir, "KP_Boards.mdb", "UPDATE Boards SET Name = 'Front Gate'")
        TestSite.Execute(dir, "keypad.mdb", "INSERT INTO codes (unit, code, name, status, track) VALUES ('  A101', '1234', 'Pat', 'Current', 1), ('  B202', '5678', 'Lee', 'Current', 0)")
    End Sub

    ' A minimal SMTP server: each message it takes is added to received as its recipients and data.
    ' It has no TLS: a client that asks for STARTTLS is refused.
    Private Sub ServeSmtp()
        Do
            Try
                Serve(smtp.AcceptTcpClient())
            Catch ex As IO.IOException
            Catch ex As SocketException ' stopped
                Exit Do
            End Try
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using stream As NetworkStream = client.GetStream(),
              reader As New IO.StreamReader(stream), writer As New IO.StreamWriter(stream)
            writer.AutoFlush = True
            writer.Write("220 test" & vbCrLf)
            Dim mail As New Text.StringBuilder()
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing OrElse line.StartsWith("QUIT") Then Exit Do
                If line.StartsWith("DATA") Then
                    writer.Write("354 go" & vbCrLf)
                    Do
                        line = reader.ReadLine()
                        If line = "." Then Exit Do
                        mail.AppendLine(line)
                    Loop
                    received.Add(mail.ToString())
                ElseIf line.StartsWith("RCPT TO:") Then
                    mail.AppendLine(line)
                ElseIf line.StartsWith("STARTTLS") Then
                    writer.Write("454 TLS not available" & vbCrLf)
                    Continue Do
                End If
                writer.Write("250 ok" & vbCrLf)
            Loop
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TestSite.CloseMainWindow()
        smtp.Stop()
    End Sub

    ' An access event from the controller, as ip_comm_event_Handler reads it from the receive buffer.
    Private Sub KeypadEvent(form As GarnoNor.Form1, unit As String, name As String, code As String)
        Dim frame(48) As Byte
        frame(0) = &HA0 : frame(1) = 49 : frame(2) = &HEF
        frame(3) = Today.Month : frame(4) = Today.Day : frame(5) = Today.Year Mod 100
        frame(6) = 9 : frame(7) = 30 : frame(8) = 5
        frame(9) = 1 : frame(10) = 2 ' board 1, access granted
        Dim fields As String = unit.PadLeft(6) & name.PadRight(20) & code.PadRight(10, "X"c)
        Text.Encoding.ASCII.GetBytes(fields, 0, fields.Length, frame, 11)
        Array.Copy(frame, GarnoNor.Module1.rvc_data_aray, frame.Length)
        GarnoNor.Module1.online = True
        form.ip_comm_event_Handler()
    End Sub

    <Fact>
    Public Sub A_tracked_tenants_access_reaches_each_address_and_phone_gateway()
        Dim form As GarnoNor.Form1 = GarnoNor.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        KeypadEvent(form, "A101", "Pat", "1234")
        Dim mail As String = Nothing
        Assert.True(received.TryTake(mail, 20000))
        Assert.Equal({"RCPT TO:<manager@site.example>", "RCPT TO:<owner@site.example>", "RCPT TO:<5550100@txt.example>"},
                     mail.Split(ChrW(10)).Where(Function(l) l.StartsWith("RCPT")).ToArray())
        Assert.Contains("Tenant Tracking : Unit: A101 Name: Pat Access Granted 9:30:05 AM", mail)
        Assert.Contains("Location: 1 -Front Gate", mail)

        ' A tenant whose code is not tracked, with the site told of no other events: nothing is sent.
        KeypadEvent(form, "B202", "Lee", "5678")
        Assert.False(received.TryTake(mail, 3000))
    End Sub
End Class
