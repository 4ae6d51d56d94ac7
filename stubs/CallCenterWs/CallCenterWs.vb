' A stand-in for the call-center web service (CallCenterWs.asmx, the SOAP service behind the
' proxy in src/net/syderio/api). It answers, over HTTP on localhost, only the web method the
' program calls, GateAccessData, as SOAP 1.1 document/literal in the service's namespace, and
' returns the site's units from its own data: a CSV file read again at every call, so that the
' tenants can be edited between updates.
'
'   mono CallCenterWs.exe <units.csv> [port]      (port 8731 by default, any path is served)
'
' The CSV file's first line names the columns, in any order, from those of the returned table:
' sUnitName, bRented, sFName, sLName, sAccessCode, iKeypadZoneID, iTimeZoneID, bGateLocked.
' One unit a line, values without commas; true/false (or 1/0) for the b columns.
Public Class StandIn
    Const ns As String = "http://tempuri.org/CallCenterWs/CallCenterWs"
    Const soap As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared dataFile As String

    ''' <summary>
    ''' Answers one request at a time until the process is ended. The line written once it listens
    ''' tells a program that started it that it is ready.
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        dataFile = args(0)
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), 8731)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()
        Console.WriteLine("Call-center web service stand-in on http://localhost:" & port & "/ from " & dataFile)
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Serve(ctx)
            Catch ex As Exception
                Console.WriteLine(ex.Message)
                ctx.Response.Abort()
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' The method is the first element of the SOAP body; its response element wraps one
    ''' &lt;method&gt;Result holding the DataSet as .NET writes it: its schema, then its diffgram.
    ''' Any other method gets a SOAP fault.
    ''' </summary>
    Private Shared Sub Serve(ByVal ctx As HttpListenerContext)
        Dim request As New XmlDocument
        request.Load(ctx.Request.InputStream)
        Dim method As String = request.GetElementsByTagName("Body", soap)(0).FirstChild.LocalName
        Console.WriteLine(Now.ToString("HH:mm:ss") & " " & method)
        Dim ms As New MemoryStream
        Dim w As XmlWriter = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
        w.WriteStartDocument()
        w.WriteStartElement("soap", "Envelope", soap)
        w.WriteStartElement("soap", "Body", soap)
        If method = "GateAccessData" Then
            Dim ds As DataSet = GateAccessData()
            w.WriteStartElement(method & "Response", ns)
            w.WriteStartElement(method & "Result", ns)
            ds.WriteXmlSchema(w)
            ds.WriteXml(w, XmlWriteMode.DiffGram)
            ctx.Response.StatusCode = 200
        Else
            w.WriteStartElement("soap", "Fault", soap)
            w.WriteElementString("faultcode", "soap:Client")
            w.WriteElementString("faultstring", method & " is not served by the stand-in")
            ctx.Response.StatusCode = 500
        End If
        w.WriteEndDocument()
        w.Close()
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = ms.Length
        ctx.Response.OutputStream.Write(ms.ToArray(), 0, CInt(ms.Length))
        ctx.Response.Close()
    End Sub

    ''' <summary>
    ''' Every unit of the site with its tenant's gate access, as table "Table" of "NewDataSet",
    ''' whatever the minutes since the last update.
    ''' </summary>
    Private Shared Function GateAccessData() As DataSet
        Dim ds As New DataSet("NewDataSet")
        Dim t As DataTable = ds.Tables.Add("Table")
        t.Columns.Add("sUnitName", GetType(String))
        t.Columns.Add("bRented", GetType(Boolean))
        t.Columns.Add("sFName", GetType(String))
        t.Columns.Add("sLName", GetType(String))
        t.Columns.Add("sAccessCode", GetType(String))
        t.Columns.Add("iKeypadZoneID", GetType(Integer))
        t.Columns.Add("iTimeZoneID", GetType(Integer))
        t.Columns.Add("bGateLocked", GetType(Boolean))
        Dim lines() As String = File.ReadAllLines(dataFile)
        Dim head() As String = lines(0).Split(","c)
        For i As Integer = 1 To lines.Length - 1
            If lines(i).Trim = "" Then Continue For
            Dim values() As String = lines(i).Split(","c)
            Dim r As DataRow = t.NewRow
            For c As Integer = 0 To head.Length - 1
                Dim col As DataColumn = t.Columns(head(c).Trim)
                Dim v As String = values(c).Trim
                If col.DataType Is GetType(Boolean) Then
                    r(col) = (v = "1" Or v.ToLower = "true")
                Else
                    r(col) = v
                End If
            Next
            t.Rows.Add(r)
        Next
        ds.AcceptChanges()
        Return ds
    End Function
End Class
