' Stands in for the services BF Alerts calls (Betfair global v3 and exchange v5 GB/AUS, TextAnywhere
' SMS, the mail.php relay) as one HTTP server on 127.0.0.1. This file: HTTP, routing, SMS and mail.
Partial Public Class StandInServer
    Private Const SOAPNS As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const XSI As String = "http://www.w3.org/2001/XMLSchema-instance"
    Private Const XSD As String = "http://www.w3.org/2001/XMLSchema"
    Private Const TANS As String = "http://ws.textanywhere.net/TA_WS"

    Private ReadOnly dataPath As String
    Private ReadOnly logPath As String
    Private ReadOnly gate As New Object()
    Private ReadOnly logGate As New Object()
    Private listener As TcpListener
    Private running As Boolean

    Public Sub New(dataFile As String, port As Integer)
        dataPath = Path.GetFullPath(dataFile)
        logPath = Path.Combine(Path.GetDirectoryName(dataPath), "messages.log")
        Me.Port = port
    End Sub

    ' The port listened on (the real one once started, also when 0 was asked for).
    Public Property Port As Integer

    Public Sub Start()
        listener = New TcpListener(IPAddress.Loopback, Port)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        running = True
        Dim t As New Thread(AddressOf AcceptLoop)
        t.IsBackground = True
        t.Start()
        Console.WriteLine("Stand-in listening on http://127.0.0.1:" & Port & "/  data: " & dataPath)
    End Sub

    Public Sub [Stop]()
        running = False
        If listener IsNot Nothing Then listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        While running
            Dim c As TcpClient
            Try
                c = listener.AcceptTcpClient()
            Catch ex As Exception
                Exit While
            End Try
            Dim t As New Thread(AddressOf Serve)
            t.IsBackground = True
            t.Start(c)
        End While
    End Sub

    Private Sub Serve(o As Object)
        Try
            Using c = DirectCast(o, TcpClient)
                Dim s = c.GetStream()
                s.ReadTimeout = 30000
                Dim head = ReadHead(s)
                If head Is Nothing Then Return
                Dim lines = head.Split(New String() {vbCrLf}, StringSplitOptions.None)
                Dim rl = lines(0).Split(" "c)
                If rl.Length < 2 Then Return
                Dim hdr As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For i = 1 To lines.Length - 1
                    Dim k = lines(i).IndexOf(":"c)
                    If k > 0 Then hdr(lines(i).Substring(0, k).Trim()) = lines(i).Substring(k + 1).Trim()
                Next
                If hdr.ContainsKey("Expect") AndAlso hdr("Expect").ToLowerInvariant().Contains("100-continue") Then
                    WriteAscii(s, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                End If
                Dim body = ReadBody(s, hdr)
                Dim status = 200
                Dim contentType = "text/xml; charset=utf-8"
                Dim reply = Route(rl(0).ToUpperInvariant(), rl(1), Encoding.UTF8.GetString(body), status, contentType)
                WriteAscii(s, "HTTP/1.1 " & status & " " & If(status = 200, "OK", If(status = 404, "Not Found", "Internal Server Error")) & vbCrLf &
                           "Content-Type: " & contentType & vbCrLf & "Content-Length: " & reply.Length & vbCrLf &
                           "Connection: close" & vbCrLf & vbCrLf)
                s.Write(reply, 0, reply.Length)
                s.Flush()
            End Using
        Catch ex As Exception
            Console.WriteLine("! connection: " & ex.Message)
        End Try
    End Sub

    Private Shared Sub WriteAscii(s As Stream, text As String)
        Dim b = Encoding.ASCII.GetBytes(text)
        s.Write(b, 0, b.Length)
    End Sub

    ' Request line and headers, up to the blank line; Nothing if the peer closed first.
    Private Shared Function ReadHead(s As Stream) As String
        Dim ms As New MemoryStream()
        Dim last As Integer = 0
        Do
            Dim b = s.ReadByte()
            If b < 0 Then Return Nothing
            ms.WriteByte(CByte(b))
            last = (last << 8) Or b
            If last = &HD0A0D0A Then Exit Do
            If ms.Length > 65536 Then Throw New IOException("header too long")
        Loop
        Dim text = Encoding.ASCII.GetString(ms.ToArray())
        Return text.Substring(0, text.Length - 4)
    End Function

    Private Shared Function ReadBody(s As Stream, hdr As Dictionary(Of String, String)) As Byte()
        Dim cl As String = Nothing
        ' Only Content-Length sizes the body here, so a chunked request without that header is
        ' read as empty, whereas an HTTP/1.1 server must decode the chunks.
        Dim buf(If(hdr.TryGetValue("Content-Length", cl), Integer.Parse(cl), 0) - 1) As Byte
        Dim got = 0
        While got < buf.Length
            Dim r = s.Read(buf, got, buf.Length - got)
            If r <= 0 Then Throw New IOException("body cut short")
            got += r
        End While
        Return buf
    End Function

    Private Function Route(method As String, target As String, body As String, ByRef status As Integer, ByRef contentType As String) As Byte()
        Dim parts = If(target.Contains("://"), New Uri(target).PathAndQuery, target).Split({"?"c}, 2)
        Dim p = parts(0), q = If(parts.Length > 1, parts(1), "")
        Try
            Select Case p.ToLowerInvariant()
                Case "/global/v3/bfglobalservice"
                    If method = "POST" Then Return Betfair(body, GNS, Nothing)
                Case "/exchange/v5/bfexchangeservice"
                    If method = "POST" Then Return Betfair(body, XNS, "GB")
                Case "/exchange-au/v5/bfexchangeservice"
                    If method = "POST" Then Return Betfair(body, XNS, "AUS")
                Case "/ta_sms.asmx"
                    If method = "POST" Then Return Sms(body)
                Case "/mail.php"
                    If method = "GET" Then
                        contentType = "text/plain; charset=utf-8"
                        Return Mail(q)
                    End If
            End Select
        Catch ex As Exception
            Console.WriteLine("! " & p & ": " & ex.Message)
            status = 500
            Return Envelope(Sub(w)
                                w.WriteStartElement("soap", "Fault", SOAPNS)
                                w.WriteElementString("faultcode", "soap:Server")
                                w.WriteElementString("faultstring", ex.Message)
                                w.WriteEndElement()
                            End Sub)
        End Try
        status = 404
        contentType = "text/plain; charset=utf-8"
        Return Encoding.UTF8.GetBytes("Not found: " & method & " " & p)
    End Function

    ' A SOAP 1.1 envelope around whatever writeBody writes into soap:Body.
    Private Shared Function Envelope(writeBody As Action(Of XmlWriter)) As Byte()
        Dim ms As New MemoryStream()
        Dim st As New XmlWriterSettings()
        st.Encoding = New UTF8Encoding(False)
        Using w = XmlWriter.Create(ms, st)
            w.WriteStartDocument()
            w.WriteStartElement("soap", "Envelope", SOAPNS)
            w.WriteAttributeString("xmlns", "xsi", Nothing, XSI)
            w.WriteAttributeString("xmlns", "xsd", Nothing, XSD)
            w.WriteStartElement("soap", "Body", SOAPNS)
            writeBody(w)
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
        Return ms.ToArray()
    End Function

    ' The first child element with that local name (any name when name is Nothing).
    Private Shared Function ChildEl(n As XmlNode, name As String) As XmlElement
        If n Is Nothing Then Return Nothing
        For Each c As XmlNode In n.ChildNodes
            If TypeOf c Is XmlElement AndAlso (name Is Nothing OrElse c.LocalName = name) Then Return DirectCast(c, XmlElement)
        Next
        Return Nothing
    End Function

    Private Shared Function IsNil(e As XmlElement) As Boolean
        Return e.GetAttribute("nil", XSI) = "true"
    End Function

    ' Text of the named child element; Nothing when absent or nil.
    Private Shared Function Child(n As XmlNode, name As String) As String
        Dim e = ChildEl(n, name)
        If e Is Nothing OrElse IsNil(e) Then Return Nothing
        Return e.InnerText
    End Function

    ' The operation element: the first element inside soap:Body.
    Private Shared Function Operation(body As String) As XmlElement
        Dim d As New XmlDocument()
        d.LoadXml(body)
        Dim op = ChildEl(ChildEl(d.DocumentElement, "Body"), Nothing)
        If op Is Nothing Then Throw New Exception("No operation in soap:Body")
        Return op
    End Function

    Private Shared Function A(n As XmlNode, name As String, Optional def As String = "") As String
        Dim at = If(n Is Nothing, Nothing, n.Attributes(name))
        Return If(at Is Nothing, def, at.Value)
    End Function

    Private Shared Function Num(n As XmlNode, name As String) As Double
        Return Double.Parse(A(n, name, "0"), CultureInfo.InvariantCulture)
    End Function

    ' "HH:mm" or "HH:mm:ss" is a time of today; anything else is read as a full date and time.
    Private Shared Function TimeOf(s As String) As Date
        If s.Length <= 8 AndAlso s.Contains(":") Then Return Date.Today.Add(TimeSpan.Parse(s, CultureInfo.InvariantCulture))
        Return Date.Parse(s, CultureInfo.InvariantCulture)
    End Function

    Private Function Sms(body As String) As Byte()
        Dim op = Operation(body)
        If op.LocalName <> "SendSMSEx" Then Throw New Exception("Unsupported TextAnywhere operation")
        ' Unlike TextAnywhere, which delivers the text to the phone, the stub only appends it to
        ' messages.log and the console, and answers 1 to every SendSMSEx it can parse.
        Record("SMS", Child(op, "DestinationEx"), Child(op, "Client_Ref"), Child(op, "Body"))
        Return Envelope(Sub(w)
                            w.WriteStartElement("SendSMSExResponse", TANS)
                            w.WriteElementString("SendSMSExResult", TANS, "1")
                            w.WriteEndElement()
                        End Sub)
    End Function

    Private Function Mail(query As String) As Byte()
        Dim v As New Dictionary(Of String, String)()
        For Each pair In query.Split("&"c)
            Dim k = pair.IndexOf("="c)
            If k > 0 Then v(pair.Substring(0, k)) = Uri.UnescapeDataString(pair.Substring(k + 1).Replace("+", " "))
        Next
        Dim get1 = Function(key As String) If(v.ContainsKey(key), v(key), "")
        Record("MAIL", get1("to"), get1("t"), get1("m"))
        Return Encoding.UTF8.GetBytes("OK")
    End Function

    Private Sub Record(kind As String, recipient As String, ref As String, text As String)
        Dim block = "=== " & Date.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & " " & kind &
                    " to " & recipient & " ref " & ref & Environment.NewLine & text & Environment.NewLine & Environment.NewLine
        SyncLock logGate
            Console.Write(block)
            File.AppendAllText(logPath, block)
        End SyncLock
    End Sub
End Class
