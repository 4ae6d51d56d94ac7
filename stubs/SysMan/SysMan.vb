' A plain stand-in for the SYS-MAN controller and its keypads, the device that GarnoNor polls. It
' is not the controller: it answers the program's commands with the frames the program's receive
' handlers read (Form1.12 serial, Form1.19 TCP/UDP), holds what the downloads send (the codes, the
' boards, time zones, access zones, the SYS-MAN record, the relay commands), and sends the events
' it is told to on its standard input. It prints what it takes on its standard output. It answers
' the keypad reset and the AirLink test with an event from each board it holds, and prints the
' reboots and the addresses it is sent; it goes on answering, as a controller that restarted.
'
'   mono SysMan.exe tcp <address> <port>       e.g. tcp 127.0.0.1 16670
'   mono SysMan.exe udp <address> <port>       e.g. udp 127.0.0.2 16670
'   mono SysMan.exe serial <port name>         e.g. serial COM2 (19200 baud, RTS held on)
'
' Lines on standard input:
'   code <digits> [board]    the code entered at keypad <board> (1 when left out): an access event
'                            whose status comes from the codes held
'   event <status> [board]   an event of that status, e.g. 24 input 1, 25 input 1 alarm, 21 tamper
'   codes                    prints the codes held
'
' A frame is &HA0, its length (the whole frame: 5, 49, 61 or 236), the command, the payload, the
' XOR of the bytes before it (plus 2 when that is 160 or 161) and &HA1. Events wait for the next
' poll (&HC0, or &HEE after an event), as the controller answers only when it is polled. A code
' the program sends to a gate (&HDC, derived) is answered at once with the access event that
' `code` gives.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module SysMan
    ' The codes held, by code: the 53-byte record of &HC4 and &HF4 (change code, record number,
    ' expire m/d/y, TZ, status, unit 6, name 20, code 10 'X' filled, start m/d/y, AZ, VIP, counts).
    ReadOnly codes As New Dictionary(Of String, Byte())
    ' The configuration held: "board n", "tz n", "az n" and "sm" records as downloaded.
    ReadOnly config As New Dictionary(Of String, Byte())
    ' The relay state of board n (33 and 34: the SYS-MAN relays), as &HCD reports it.
    ReadOnly relays() As Byte = Enumerable.Repeat(CByte(&HEE), 35).ToArray()
    ReadOnly events As New Queue(Of Byte())
    Dim last() As Byte = Frame(&HC1, {})

    Sub Main(args() As String)
        Select Case args(0)
            Case "tcp"
                Dim l As New TcpListener(IPAddress.Parse(args(1)), CInt(args(2)))
                l.Start()
                Run(Sub()
                        Do
                            Dim c As TcpClient = l.AcceptTcpClient()
                            Run(Sub() Serve(c.GetStream()))
                        Loop
                    End Sub)
                ' The datagrams the program sends beside the TCP link, to the SYS-MAN port of any
                ' address (the broadcasts of Set SYSMAN IP and the reboots).
                Dim u As New UdpClient(CInt(args(2)))
                Run(Sub() ServeUdp(u))
            Case "udp"
                Dim u As New UdpClient(New IPEndPoint(IPAddress.Parse(args(1)), CInt(args(2))))
                Run(Sub() ServeUdp(u))
            Case "serial"
                Dim p As New IO.Ports.SerialPort(args(1), 19200)
                p.RtsEnable = True
                p.Open()
                Run(Sub() Serve(p.BaseStream))
        End Select
        Say("listening " & String.Join(" ", args))
        ' It runs until its standard input ends.
        Do
            Dim line As String = Console.ReadLine()
            If line Is Nothing Then Exit Do
            Dim w() As String = line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            If w.Length = 0 Then Continue Do
            Dim board As Byte = If(w.Length > 2, CByte(w(2)), 1)
            SyncLock events
                Select Case w(0)
                    Case "code"
                        events.Enqueue(Access(w(1), board))
                    Case "event"
                        events.Enqueue(EventFrame(CByte(w(1)), board, Bytes(Space(26) & StrDup(10, "X"c), 36)))
                    Case "codes"
                        For Each r As Byte() In codes.Values
                            Say("holds " & Describe(r))
                        Next
                End Select
            End SyncLock
        Loop
    End Sub

    Sub Run(ByVal a As ThreadStart)
        Dim t As New Thread(a)
        t.IsBackground = True
        t.Start()
    End Sub

    Sub Say(ByVal s As String)
        SyncLock codes
            Console.WriteLine(s)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Reads frames off a stream (TCP, serial) and writes the answers. The serial line puts
    ''' &amp;HA0 sync bytes before a frame: the frame starts at the last &amp;HA0 before its length.
    ''' </summary>
    Sub Serve(ByVal s As Stream)
        Dim b(235) As Byte
        Try
            Do
                ReadAll(s, b, 0, 1)
                If b(0) <> &HA0 Then Continue Do
                Do
                    ReadAll(s, b, 1, 1)
                Loop While b(1) = &HA0
                ReadAll(s, b, 2, b(1) - 2)
                Dim r() As Byte = Answer(b.Take(b(1)).ToArray())
                If r IsNot Nothing Then s.Write(r, 0, r.Length)
            Loop
        Catch ex As Exception
            Say("link closed")
        End Try
    End Sub

    Sub ServeUdp(ByVal u As UdpClient)
        Dim ep As New IPEndPoint(IPAddress.Any, 0)
        Do
            Dim r() As Byte = Answer(u.Receive(ep))
            If r IsNot Nothing Then u.Send(r, r.Length, ep)
        Loop
    End Sub

    Sub ReadAll(ByVal s As Stream, ByVal b() As Byte, ByVal at As Integer, ByVal n As Integer)
        Do While n > 0
            Dim got As Integer = s.Read(b, at, n)
            If got <= 0 Then Throw New EndOfStreamException()
            at += got
            n -= got
        Loop
    End Sub

    Function Frame(ByVal cmd As Byte, ByVal data() As Byte) As Byte()
        Dim ln As Integer = If(data.Length = 0, 5, If(data.Length <= 44, 49, If(data.Length <= 56, 61, 236)))
        Dim f(ln - 1) As Byte
        f(0) = &HA0
        f(1) = ln
        f(2) = cmd
        Array.Copy(data, 0, f, 3, data.Length)
        For i As Integer = 0 To ln - 3
            f(ln - 2) = f(ln - 2) Xor f(i)
        Next
        If f(ln - 2) = 160 Or f(ln - 2) = 161 Then f(ln - 2) += 2
        f(ln - 1) = &HA1
        Return f
    End Function

    ''' <summary>
    ''' The answer to one frame from the program: the controller's reply to each command, the
    ''' next event to a poll, the last frame again to &amp;HD1. A reboot and the datagrams that are
    ''' no frame get none (Nothing).
    ''' </summary>
    Function Answer(ByVal f() As Byte) As Byte()
        ' "A" + MAC + "//" + address (Set SYSMAN IP) and "R" + MAC (reboot) come by UDP as text.
        If f(0) <> &HA0 Then
            Say(If(f(0) = Asc("R"), "reboot ", "address ") & Ascii(f, 1, f.Length - 1))
            Return Nothing
        End If
        Dim p() As Byte = f.Skip(3).Take(f(1) - 5).ToArray()
        Dim reply As Byte = &HC1
        SyncLock events
            Select Case f(2)
                Case &HC0, &HEE
                    If events.Count > 0 Then
                        last = events.Dequeue()
                        Say("sent event " & last(10) & " board " & last(9))
                        Return last
                    End If
                Case &HD1
                    Return last
                Case &HDC
                    ' A code sent to a gate: board, code 'X' filled. Answered as a code entered there.
                    last = Access(Ascii(p, 1, 10).Replace("X", ""), p(0))
                    Return last
                Case &HC2
                    codes.Clear()
                    reply = &HC3
                Case &HC4
                    Hold(p)
                    reply = &HC5
                Case &HC6
                    Say("codes downloaded " & codes.Count)
                    reply = &HE6
                Case &HF4
                    Hold(p)
                    reply = &HF5
                Case &HE9, &HE7
                    reply = &HC7
                Case &HC8
                    config("board " & p(0)) = p
                    reply = &HC9
                Case &HDA
                    reply = &HDB
                Case &HDE
                    config("tz " & p(0)) = p
                    reply = &HDF
                Case &HF0
                    reply = &HF1
                Case &HF2
                    config("az " & p(0)) = p
                    reply = &HF3
                Case &HB8
                    config("sm") = p
                    reply = &HB9
                Case &HCA
                    Say("configuration downloaded " & String.Join(", ", config.Keys))
                    reply = &HCB
                Case &HCE
                    ' Board n's command at payload byte 1 + n: relay 1 in the low nibble, relay 2
                    ' in the high one; &HD and &HD0 leave that relay as it is.
                    For n As Integer = 0 To 34
                        If (p(1 + n) And &HF) <> &HD Then relays(n) = (relays(n) And &HF0) Or (p(1 + n) And &HF)
                        If (p(1 + n) And &HF0) <> &HD0 Then relays(n) = (relays(n) And &HF) Or (p(1 + n) And &HF0)
                    Next
                    Say("relay commands " & BitConverter.ToString(p, 1, 35))
                    reply = &HCF
                Case &HCC
                    Dim d(35) As Byte
                    Array.Copy(relays, 0, d, 1, 35)
                    last = Frame(&HCD, d)
                    Return last
                Case &HB0
                    Say("reboot")
                    Return Nothing
                Case &HB2, &HB4
                    ' Keypad reset and AirLink test: each board held answers with an event on the
                    ' next polls, "Keypad Reset" (10) or its signal strength (&H80 + 75); &H4C
                    ' acknowledges the command.
                    For Each k As String In config.Keys.Where(Function(n) n.StartsWith("board "))
                        events.Enqueue(EventFrame(If(f(2) = &HB2, 10, &H80 + 75), config(k)(0), Bytes(Space(26) & StrDup(10, "X"c), 36)))
                    Next
                    reply = &H4C
                Case &HD8, &HD9
                    Say("relay " & If(f(2) = &HD8, "on", "off") & " board " & p(0) & " relay " & p(1))
                Case &HD6
                    Say("clock " & String.Join(" ", p.Take(7)))
                Case &HBC
                    reply = &HBD
            End Select
            last = Frame(reply, {})
            Return last
        End SyncLock
    End Function

    ''' <summary>
    ''' Takes one code record: a download (&amp;HC4) or a change (&amp;HF4) adds or replaces it,
    ''' a change with change code 0 removes it.
    ''' </summary>
    Sub Hold(ByVal r() As Byte)
        Dim code As String = Ascii(r, 34, 10).Replace("X", "")
        If r(0) = 0 Then
            codes.Remove(code)
            Say("removed " & code)
        Else
            codes(code) = r
            Say("holds " & Describe(r))
        End If
    End Sub

    Function Describe(ByVal r() As Byte) As String
        Return Ascii(r, 34, 10).Replace("X", "") & " unit " & Ascii(r, 8, 6).Trim() & " name " & Ascii(r, 14, 20).Trim() & " status " & r(7)
    End Function

    Function Ascii(ByVal r() As Byte, ByVal at As Integer, ByVal n As Integer) As String
        Return System.Text.Encoding.ASCII.GetString(r, at, n)
    End Function

    Function Bytes(ByVal s As String, ByVal n As Integer) As Byte()
        Return System.Text.Encoding.ASCII.GetBytes(Left(s & Space(n), n))
    End Function

    ''' <summary>
    ''' The access event for a code entered at a keypad, with the status the program's handlers
    ''' read (Form1.19, &amp;HEF): 9 Invalid Code for a code not held. A held code goes by its
    ''' status byte: Vacant 3 Vacant Unit; Payment Due 4 Payment Due, Access where the board
    ''' allows due tenants (AllowDue) and 31 Payment Due, Denied where not; Locked Out 5; Latch
    ''' Code 15; any other 2 Access Granted, which is 6 Auto Expired past the code's expire date and
    ''' 16 Not Active before its start date. Time zones and access zones are held, not applied.
    ''' </summary>
    Function Access(ByVal code As String, ByVal board As Byte) As Byte()
        Dim r() As Byte = Nothing
        If Not codes.TryGetValue(code, r) Then Return EventFrame(9, board, Bytes(Space(26) & code.PadRight(10, "X"c), 36))
        Dim st As Byte = 2
        Select Case r(7)
            Case 0
                st = 3
            Case 2
                Dim b() As Byte = Nothing
                st = If(config.TryGetValue("board " & board, b) AndAlso b(4) = 1, 4, 31)
            Case 3
                st = 5
            Case 7
                st = 15
        End Select
        If st = 2 And r(3) > 0 AndAlso DateSerial(2000 + r(5), r(3), r(4)) < Today Then st = 6
        If st = 2 And r(44) > 0 AndAlso DateSerial(2000 + r(46), r(44), r(45)) > Today Then st = 16
        Return EventFrame(st, board, r.Skip(8).Take(36).ToArray())
    End Function

    ''' <summary>
    ''' An &amp;HEF event: month, day, year, hour (1-12, PM adds 128), minute, second, board,
    ''' status, then unit (6), name (20) and code (10, 'X' filled).
    ''' </summary>
    Function EventFrame(ByVal status As Byte, ByVal board As Byte, ByVal who() As Byte) As Byte()
        Dim t As Date = Now
        Dim d(43) As Byte
        d(0) = t.Month
        d(1) = t.Day
        d(2) = t.Year Mod 100
        d(3) = If(t.Hour Mod 12 = 0, 12, t.Hour Mod 12) + If(t.Hour >= 12, 128, 0)
        d(4) = t.Minute
        d(5) = t.Second
        d(6) = board
        d(7) = status
        Array.Copy(who, 0, d, 8, 36)
        Say("event " & status & " board " & board)
        Return Frame(&HEF, d)
    End Function
End Module
