' Stand-in for the outside servers ZalmeDor talks to, which no machine here can reach: the HTTP
' APIs of the delivery platforms (Lieferservice POSAPI, DeliveryHero POS plugin host, AppSmart,
' HungryLama, VIP, Essenservice, Talnorio/Foodraum) and the ServiceSMS mail service (WCF, SOAP 1.1).
' It holds no orders of its own: orders are posted to it per platform through its admin calls and
' served in the form each client of 005 asks for. Every other request (order downloads, status and
' confirm calls, mails) is recorded and can be read back at GET /admin/calls.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml
Imports Newtonsoft.Json.Linq

Module Server

    ' Platform (first path segment, lower case) -> orders as posted: (id, body).
    Private Orders As New Dictionary(Of String, List(Of KeyValuePair(Of String, String)))
    Private Calls As New JArray
    Private Counter As Integer = 0

    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    ' The members of KundenNotifizierung in the order the DataContractSerializer writes them.
    Private ReadOnly NotiFelder As String() = {"DebugText", "EmailAdresseAbsender", "EmailAdresseEmpfaenger", "EmailBetreff",
        "MobileNummerAbsender", "MobileNummerEmpfaenger", "Nachricht", "SendEmail", "SendEmailOK", "SendSMS", "SendSMSOK"}

    Sub Main(args As String())
        Dim port As String = If(args.Length > 0, args(0), "8089")
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("PlatformServer listening on http://127.0.0.1:" & port & "/")
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Dim status As Integer = 200
            Dim contentType As String = "application/json; charset=utf-8"
            Dim answer As String
            Dim info As String = ""
            Try
                answer = Handle(ctx.Request, status, contentType, info)
            Catch ex As Exception
                status = 500
                contentType = "text/plain; charset=utf-8"
                answer = ex.Message
            End Try
            Console.WriteLine(Now.ToString("HH:mm:ss") & " " & ctx.Request.HttpMethod & " " & ctx.Request.Url.PathAndQuery & " -> " & status & info)
            Try
                Dim data As Byte() = New UTF8Encoding(False).GetBytes(answer)
                ctx.Response.StatusCode = status
                ctx.Response.ContentType = contentType
                ctx.Response.ContentLength64 = data.Length
                ctx.Response.OutputStream.Write(data, 0, data.Length)
                ctx.Response.Close()
            Catch ex As Exception
                ' The listener has answered itself already (e.g. 411 for a POST without length).
                Console.WriteLine("  not answered: " & ex.Message)
            End Try
        Loop
    End Sub

    Private Function Handle(req As HttpListenerRequest, ByRef status As Integer, ByRef contentType As String, ByRef info As String) As String
        Dim body As String = New StreamReader(req.InputStream, Encoding.UTF8).ReadToEnd()
        Dim path As String = req.Url.AbsolutePath
        Dim segments As String() = path.Trim("/"c).Split("/"c)
        Dim platform As String = segments(0).ToLower().Replace(".svc", "")
        Dim method As String = req.HttpMethod.ToUpper()

        If platform = "admin" Then Return Admin(method, segments, req, body, status)

        Dim headers As New JObject
        For Each name As String In req.Headers.AllKeys
            headers(name) = req.Headers(name)
        Next
        Dim record As New JObject From {
            {"time", Now.ToString("yyyy-MM-ddTHH:mm:ss.fff")}, {"platform", platform}, {"method", req.HttpMethod},
            {"path", req.Url.PathAndQuery}, {"headers", headers}, {"body", body}}
        Calls.Add(record)

        If platform = "servicesms" Then
            contentType = "text/xml; charset=utf-8"
            Return Mail(body, record, info)
        End If
        If method <> "GET" Then
            ' Status and confirm calls: recorded above; the clients ignore or only log the answer.
            contentType = "text/plain; charset=utf-8"
            ' Any request that is not a GET gets status 200 and "OK" whatever its path or body, so
            ' no status or confirm call is ever rejected here; it only lands in the call record.
            Return "OK"
        End If

        Dim liste = OrderList(platform)
        Dim bodies As String() = liste.Select(Function(o) o.Value).ToArray()
        Select Case platform
            Case "appsmart"
                If path.EndsWith("/order/order.php") Then
                    contentType = "text/plain; charset=utf-8"
                    Return "OK"
                End If
                contentType = "application/xml; charset=utf-8"
                Return "<?xml version=""1.0"" encoding=""utf-8""?><orders>" & String.Concat(bodies) & "</orders>"
            Case "deliveryhero"
                ' order/{remoteId} lists the ids, order/{remoteId}/{id} is one order.
                If segments.Length >= 4 Then Return Find(liste, Uri.UnescapeDataString(segments(3)), status)
                Return New JArray(liste.Select(Function(o) o.Key)).ToString()
            Case "talnorio"
                If path.EndsWith("getAdminOrderDetails") Then Return Find(liste, req.QueryString("order_id"), status)
                Dim ids As New JArray(liste.Select(Function(o) New JObject From {{"id", o.Key}, {"status", "new"}}))
                Return New JObject From {{"details", New JObject From {{"ids", ids}}}}.ToString()
            Case "essenservice"
                Return "{""orders"":[" & String.Join(",", bodies) & "]}"
            Case "mjam"
                ' MjamBrowser's pages: /mjam/deliveries lists the orders (restaurant partner),
                ' /mjam/query/{id} answers one order (portal).
                If segments.Length >= 3 AndAlso segments(1) = "query" Then Return Find(liste, segments(2), status)
                Return "[" & String.Join(",", bodies) & "]"
            Case Else
                ' Lieferservice POSAPI (posapi1, posapi2), HungryLama and any other: a JSON array.
                Return "[" & String.Join(",", bodies) & "]"
        End Select
    End Function

    Private Function Admin(method As String, segments As String(), req As HttpListenerRequest, body As String, ByRef status As Integer) As String
        Dim was As String = If(segments.Length > 1, segments(1).ToLower(), "")
        If was = "orders" AndAlso segments.Length > 2 Then
            Dim platform As String = segments(2).ToLower()
            If method = "POST" Then
                Dim id As String = OrderId(platform, body)
                If String.IsNullOrEmpty(id) Then
                    Counter += 1
                    id = Counter.ToString()
                End If
                Dim liste = OrderList(platform)
                liste.RemoveAll(Function(o) o.Key = id)
                liste.Add(New KeyValuePair(Of String, String)(id, body))
                Return New JObject From {{"id", id}}.ToString(Newtonsoft.Json.Formatting.None)
            ElseIf method = "DELETE" Then
                Orders.Remove(platform)
                For Each c In Calls.Where(Function(x) CStr(x("platform")) = platform).ToList()
                    c.Remove()
                Next
                Return "{}"
            End If
        ElseIf was = "reset" AndAlso method = "POST" Then
            Orders.Clear()
            Calls.Clear()
            Return "{}"
        ElseIf was = "calls" AndAlso method = "GET" Then
            Dim platform As String = req.QueryString("platform")
            If String.IsNullOrEmpty(platform) Then Return Calls.ToString()
            Return New JArray(Calls.Where(Function(x) CStr(x("platform")) = platform.ToLower())).ToString()
        End If
        status = 404
        Return "{""error"":""unknown admin call""}"
    End Function

    ' The id each client or converter takes from an order: AppSmart <id>, DeliveryHero (and Mjam) token,
    ' Essenservice orderKey, the others id.
    Private Function OrderId(platform As String, body As String) As String
        If platform = "appsmart" Then
            Dim doc As New XmlDocument()
            doc.LoadXml(body)
            Dim id As XmlElement = doc.DocumentElement("id")
            Return If(id Is Nothing, Nothing, id.InnerText)
        End If
        Dim order As JObject = JObject.Parse(body)
        Select Case platform
            Case "deliveryhero", "mjam"
                Return CStr(order("token"))
            Case "essenservice"
                Return CStr(order("orderKey"))
            Case Else
                Return CStr(order("id"))
        End Select
    End Function

    Private Function OrderList(platform As String) As List(Of KeyValuePair(Of String, String))
        If Not Orders.ContainsKey(platform) Then Orders(platform) = New List(Of KeyValuePair(Of String, String))
        Return Orders(platform)
    End Function

    Private Function Find(liste As List(Of KeyValuePair(Of String, String)), id As String, ByRef status As Integer) As String
        For Each o In liste
            If o.Key = id Then Return o.Value
        Next
        status = 404
        Return ""
    End Function

    ' ServiceSMS over basicHttpBinding: Send records the notification and answers it with
    ' SendEmailOK true; GetData answers with a text.
    Private Function Mail(body As String, record As JObject, ByRef info As String) As String
        Dim doc As New XmlDocument()
        doc.LoadXml(body)
        Dim op As XmlElement = doc.GetElementsByTagName("Body", SoapNs)(0).ChildNodes.OfType(Of XmlElement)().First()
        Dim antwort As New StringBuilder()
        antwort.Append("<s:Envelope xmlns:s=""" & SoapNs & """><s:Body>")
        If op.LocalName = "GetData" Then
            antwort.Append("<GetDataResponse xmlns=""http://tempuri.org/""><GetDataResult>You entered: " &
                           System.Security.SecurityElement.Escape(op.InnerText) & "</GetDataResult></GetDataResponse>")
        Else
            Dim noti As New JObject
            Dim param As XmlElement = op.ChildNodes.OfType(Of XmlElement)().FirstOrDefault()
            If param IsNot Nothing Then
                For Each feld As XmlElement In param.ChildNodes.OfType(Of XmlElement)()
                    noti(feld.LocalName) = If(feld.GetAttribute("nil", "http://www.w3.org/2001/XMLSchema-instance") = "true", Nothing, feld.InnerText)
                Next
            End If
            record("notification") = noti
            info = " mail: " & CStr(noti("EmailBetreff"))
            antwort.Append("<SendResponse xmlns=""http://tempuri.org/""><SendResult xmlns:a=""http://schemas.datacontract.org/2004/07/IntraSell_Net_WebExt"" xmlns:i=""http://www.w3.org/2001/XMLSchema-instance"">")
            For Each feld In NotiFelder
                Dim wert As String = CStr(noti(feld))
                ' Every Send is answered as sent, with SendEmailOK true, though this server
                ' delivers no mail, so ErrorMailer.SendSync always gets a success reply and never
                ' sees a failed send.
                If feld = "SendEmailOK" Then wert = "true"
                If wert Is Nothing AndAlso feld.StartsWith("Send") Then wert = "false"
                If wert Is Nothing Then
                    antwort.Append("<a:" & feld & " i:nil=""true""/>")
                Else
                    antwort.Append("<a:" & feld & ">" & System.Security.SecurityElement.Escape(wert) & "</a:" & feld & ">")
                End If
            Next
            antwort.Append("</SendResult></SendResponse>")
        End If
        antwort.Append("</s:Body></s:Envelope>")
        Return antwort.ToString()
    End Function

End Module
