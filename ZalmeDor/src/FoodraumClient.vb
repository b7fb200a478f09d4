' Pulls the restaurant's order list from a REST API configured through ClassSettings and stores
' each order's details as <id>.json in the configured inbox folder. Replies may carry text before
' the JSON, so CleanHeaders cuts everything before the first brace before parsing. A module-level
' list remembers which files were handled during this process, so repeated DownloadOrdersToFiles
' calls fetch each order once per run. Status updates do not go to this API: SendOrderStatus posts
' through VIPClient's client and settings.
Imports System.Net
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports IntraSell_DLL

Public Module FoodraumClient

    Dim settings As New IntraSell_DLL.ClassSettings
    Dim geladeneOrders As New List(Of String)
    ''' <summary>
    ''' Full paths already handled in this process, recorded whether or not the detail reply was
    ''' written. The list lives as long as the module, so after a restart orders are downloaded
    ''' again and existing files are overwritten.
    ''' </summary>
    Dim geladeneDataien As New List(Of String)

    'GET Token
    Function GetFoodraumClient() As WebClient

        'erzwingt security mode tls12
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        Dim xClient As WebClient = New WebClient()
        xClient.Encoding = System.Text.Encoding.UTF8
        ' The header value comes from the restaurant id setting, while the API key itself travels
        ' in the query string of each URL.
        xClient.Headers.Add("x-api-key:" & settings.Read("Talnorio_restaurant_id"))

        Return xClient
    End Function

    ''' <summary>
    ''' Logs the URL with the API key masked, then fetches synchronously. HTTP errors reach the
    ''' caller as exceptions.
    ''' </summary>
    Public Function DownloadString(client As WebClient, url As String) As String
        ModuleLog.WriteLog("Call URL " & HideApiKey(url))
        Return client.DownloadString(url)
    End Function

    ''' <summary>
    ''' The empty-key guard is needed because String.Replace throws on an empty search string. A
    ''' null text is returned unchanged.
    ''' </summary>
    Private Function HideApiKey(text As String) As String
        Dim apiKey As String = settings.Read("Talnorio_api_key")
        If text Is Nothing OrElse String.IsNullOrEmpty(apiKey) Then
            Return text
        End If
        Return text.Replace(apiKey, "***")
    End Function

    ''' <summary>
    ''' The expected list shape is {"details":{"ids":[{"id":"123","status":...}]}}. Only numeric ids
    ''' are fetched, so "123" becomes 123.json in the inbox folder. There is no Try here, so parse
    ''' failures, missing keys and HTTP errors propagate to the caller.
    ''' </summary>
    Public Sub DownloadOrdersToFiles()

        Dim baseuri As String = settings.Read("Talnorio_api_url")
        Dim uriOrders As String = baseuri & "getMerchantOrders?api_key={0}&merchant_id={1}"
        Dim uriOrder As String = baseuri & "getAdminOrderDetails?api_key={0}&order_id={1}"


        Dim client As WebClient = GetFoodraumClient()
        uriOrders = String.Format(uriOrders, settings.Read("Talnorio_api_key"), settings.Read("Talnorio_restaurant_id"))

        ModuleLog.WriteLog("FoodraumClient Call " & HideApiKey(uriOrders))
        Dim str As String = DownloadString(client, uriOrders)
        If Not str Is Nothing Then
            ' A body without any brace is treated as having no orders and is skipped without a log
            ' entry.
            If str.Contains("{") Then
                str = CleanHeaders(str)

                'antwort string to json : separate order ids 
                Dim RootObject As JObject = JsonConvert.DeserializeObject(str)
                Dim DetailsObject As JObject = RootObject.GetValue("details")
                Dim IdsObject As JArray = DetailsObject.GetValue("ids")


                For Each i As JToken In IdsObject
                    Dim iOrder As JObject = i
                    Dim idvalue As String = iOrder.GetValue("id").ToString
                    Dim statusvalue As String = iOrder.GetValue("status").ToString

                    If IsNumeric(idvalue) Then

                        Dim filename As String = idvalue & ".json"
                        Dim fullpath As String = settings.Read("Talnorio_in") & filename

                        ' The skip check uses the in-memory list, not the file system.
                        If Not geladeneDataien.Contains(fullpath) Then
                            'call order with id 
                            Dim uri As String = String.Format(uriOrder, settings.Read("Talnorio_api_key"), idvalue)
                            ModuleLog.WriteLog("FoodraumClient order Call " & HideApiKey(uri))
                            Dim response As String = DownloadString(client, uri)
                            ' A detail reply without JSON becomes "" and is not written. Its path
                            ' is still recorded below, so it is not retried in this run.
                            response = CleanHeaders(response)

                            If response.Length > 0 Then
                                System.IO.File.WriteAllText(fullpath, response)
                            End If
                            geladeneDataien.Add(fullpath)
                        End If
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Everything before the first brace is cut and anything after the JSON is kept, so "HTTP/1.1
    ''' 200 OK ... {"a":1}" becomes "{"a":1}". Text with no brace returns "" and logs a warning.
    ''' </summary>
    Public Function CleanHeaders(responseWithHeaders As String) As String
        If responseWithHeaders.IndexOf("{") < 0 Then
            ModuleLog.WriteLog("Warning: Kein JSON " & responseWithHeaders)
            Return ""
        Else
            Dim JSON = responseWithHeaders.Substring(responseWithHeaders.IndexOf("{"))
            Return JSON
        End If
    End Function

    '{status: 1} Choose this if order is NEW.
    '{status: 2} Choose this if order is ACCEPTED.
    '{status: 3} Choose this if order is DELIVERED.
    '{status: 4} Choose this if order is CANCELED
    Public Sub SendOrderStatus(orderID As String, minuten As String, Optional Status As String = "NEU")
        ' The status code starts at 1 and becomes 2 when minuten converts to a number. ZUGESTELLT
        ' or NICHT ZUGESTELLT then override it with 3 or 4, so ("...", "15", "ZUGESTELLT") sends
        ' 3. Errors are logged and not rethrown.
        Try
            ModuleLog.WriteLog("SendOrderStatus orderID :" & orderID & " Info: " & minuten & " Status: " & Status)
            'order/acknowledge is an alias for POST route confirmorder
            'API-Definition VIP POS l.984
            Dim statuscode As String = "1"
            Dim min As Short = 0
            If IsNumeric(minuten) Then
                Try
                    ' CInt rounds, so "15.6" gives 16. A number beyond the Short range overflows
                    ' on assignment, the inner Catch swallows the error, and the code stays 1.
                    min = CInt(minuten)
                    statuscode = "2"
                Catch ex As Exception

                End Try
            End If
            Dim lieferzeit As String = Format(Now.AddMinutes(min), "HH:mm")

            If Status = "ZUGESTELLT" Then
                statuscode = "3"
            ElseIf Status = "NICHT ZUGESTELLT" Then
                statuscode = "4"
            End If

            ' Uses the other module's client and settings, so this status goes to that API rather
            ' than to the one the orders are downloaded from.
            Dim xClient As WebClient = VIPClient.GetVIPClient()
            Dim uri As String = settings.Read("VIP_api_url") & "confirmorder"
            ' The JSON body is built by concatenation. The order number is the part of orderID
            ' before the first underscore.
            Dim PostData As String = "{""order_id"": """ & GetVIPOrderNr(orderID) & """,""status"": """ & statuscode & """}"
            xClient.Headers("content-type") = "application/json"
            ModuleLog.WriteLog("Call " & uri & " , " & PostData)
            Dim response = xClient.UploadString(uri, "post", PostData)
            ModuleLog.WriteLog("SendOrderStatus OK. Response: " & response)
        Catch ex As Exception
            ModuleLog.WriteLog("SendOrderStatus Fehler :" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Removes any "&lt;/order" text, then keeps the part before the first underscore, so
    ''' "3_20190906_205325.xml" gives "3".
    ''' </summary>
    Private Function GetOrderNr(oNr As String) As String
        Return oNr.Replace("</order", "").Split("_")(0)
    End Function

    ''' <summary>
    ''' Manual test hook that sends code 3 for order "3" through a real HTTP call.
    ''' </summary>
    Public Sub TestSendOrderStatus()
        SendOrderStatus("3_20190906_205325.xml", "15", "ZUGESTELLT")
    End Sub

End Module
