' Opens a TCP connection to a remote host, addressed by a dotted IP or a DDNS name, sends raw
' bytes to it and reads framed replies on a background thread. The client constructor connects,
' wraps the stream in the BinaryWriter that Send uses, records the local port and starts
' Listening. Listening reads frames that begin with &HA0, copies each into rvc_data_aray and
' raises IP_MessageReceived, which Form1.ip_comm_event_Handler handles. Unrecognised or stalled
' input is drained, and command_byte and command_byte_holder are set to &HD1.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.IO

Public Class TCPControl
    ''' <summary>
    ''' Uses the first address the local host name resolves to, so the order of AddressList decides
    ''' which adapter or address family is chosen.
    ''' </summary>
    Public ServerIP As IPAddress = IPAddress.Parse(Dns.GetHostEntry(Dns.GetHostName()).AddressList(0).ToString()) ' Get My Hosting PC's IP
    Public ServerPort As Integer
    ' Declare A TCP Server 
    Public tcp_Server As TcpListener
    Public CommThread As Thread
    Public IsListening As Boolean = True


    ' Declare A TCP client to receive control data from mobile 
    Public Client As TcpClient
    Public iplocalendpoint As IPEndPoint
    ''' <summary>
    ''' Field initialisers run before the constructor, which replaces this with Client_DDNS when
    ''' use_ddns is set.
    ''' </summary>
    Public ClientIP As String = xip1 & "." & xip2 & "." & xip3 & "." & xip4  ' send / receive to / from this IP address
    Public Client_DDNS As String = sysman_DDNS & DDNS_provider
    Public ClientPort As Integer = sysman_ipPORT   ' define the port Number

    Public DataStream As BinaryWriter
    Public sysman_response(255) As Byte
    Public sysman_response_str As String

    Public Event IP_MessageReceived()

    Public Sub New(ByVal Which_Side As String)
        If use_ddns Then ClientIP = Client_DDNS

        If Which_Side = "Client" Then
            ' initiate client objects , attempt to make a connection to specified network 
            Try
                Client = New TcpClient(ClientIP, ClientPort)
                DataStream = New BinaryWriter(Client.GetStream())
                AddHandler Me.IP_MessageReceived, AddressOf Form1.ip_comm_event_Handler
                ServerPort = Val(Microsoft.VisualBasic.Right(Client.Client.LocalEndPoint.ToString, Len(Client.Client.LocalEndPoint.ToString) - InStr(Client.Client.LocalEndPoint.ToString, ":")))
                CommThread = New Thread(New ThreadStart(AddressOf Listening))
                ' A background thread does not keep the process alive once the program exits.
                CommThread.IsBackground = True
                CommThread.Start()
            Catch ex As Exception
                ' When connecting fails, good_shutdown is set in the first status row and saved
                ' through the table adapter.
                Form1.log_DataSet.status.Rows(0).Item("good_shutdown") = True
                Form1.StatusBindingSource.EndEdit()
                Form1.StatusTableAdapter.Update(Form1.log_DataSet.status)
            End Try
        ElseIf Which_Side = "Server" Then

            Try
                If Client.Client.Connected Then
                    tcp_Server = New TcpListener(ServerIP, ServerPort)
                    ' Starting A Server 
                    tcp_Server.Start()
                End If
            Catch ex As Exception
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Write errors are caught and ignored, so the caller gets no sign that a send failed.
    ''' </summary>
    Public Sub Send(ByVal Data() As Byte)

        Try
            DataStream.Write(Data)
            DataStream.Flush()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Listening()

        Dim send_length_byte(0) As Byte
        Dim received_length_byte(0) As Byte
        Dim remaining(255) As Byte
        Dim count As ULong = 0
        Dim garbage(255) As Byte
        Dim flag As SocketFlags
        ' Throws away bytes that arrived before listening began, so the first frame is read from
        ' an empty buffer.
        While Client.Available > 0
            Client.Client.Receive(garbage, 255, flag)
        End While

        Try
            ' The loop runs until IsListening is cleared or an exception leaves the Try.
            While IsListening
                If Client.Available > 0 Then
                    ReDim send_length_byte(0)
                    ReDim received_length_byte(0)
                    ReDim remaining(255)
                    ReDim rvc_data_aray(256)
                    count = 0
                    Client.Client.Receive(send_length_byte, 1, flag)
                    ' A frame is &HA0, a length byte counting the whole frame, then length minus 2
                    ' bytes. A length of 6 means 4 more bytes, stored at rvc_data_aray(2) to (5).
                    If send_length_byte(0) = &HA0& Then
                        While Client.Available < 0
                            count += 1
                            If count > 5000000 Then GoTo DumpStuff
                        End While
                        Client.Client.Receive(received_length_byte, 1, flag)
                        ' Spins until the rest of the frame has arrived. After 5,000,000 passes
                        ' the frame is dropped and the buffer drained.
                        While Client.Available < received_length_byte(0) - 2
                            count += 1
                            If count > 5000000 Then GoTo DumpStuff

                        End While
                        Client.Client.Receive(remaining, received_length_byte(0) - 2, flag)
                        rvc_data_aray(0) = &HA0&
                        rvc_data_aray(1) = received_length_byte(0)
                        For n = 2 To received_length_byte(0) - 1
                            rvc_data_aray(n) = remaining(n - 2)
                        Next
                        ' RaiseEvent runs the handler on this background thread, not the UI
                        ' thread.
                        RaiseEvent IP_MessageReceived()
                        Continue While
                    End If
' Reached when the first byte is not &HA0 or a wait times out. Everything buffered is discarded.
DumpStuff:
                    While Client.Available > 0
                        Client.Client.Receive(garbage, 255, flag)
                    End While
                    command_byte_holder = &HD1
                    command_byte = &HD1
                End If
            End While

        Catch ex As Exception

        End Try


    End Sub

End Class
