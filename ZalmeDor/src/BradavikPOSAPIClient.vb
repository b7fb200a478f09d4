Imports System.IO
Imports IntraSell_DLL.ModuleLog
Imports System.Net
Imports System.Text
Imports System.Runtime.CompilerServices

Public Class BradavikPOSAPIClient

    Public Sub New()

    End Sub

    Function GetConnectionSettings(ByVal sandbox As Boolean, ByVal InstanzNr As String) As TakeawaySettings
        Dim settings As IntraSell_DLL.ClassSettings = New IntraSell_DLL.ClassSettings
        Dim takeawaySettings = New TakeawaySettings
        If sandbox Then
            ' For each sandbox setting, the two-argument If uses the stored value unless the read
            ' returns Nothing, and otherwise falls back to the fixed sandbox URL; the sandbox
            ' credentials below are fixed and are never read from settings.
            takeawaySettings.OrdersUrl = If(settings.Read("bradavik_POSAPI_sandbox_orders_url"), "https://sandbox-pull-posapi.takeaway.com/1.0/orders/1234567")
            takeawaySettings.StatusUrl = If(settings.Read("bradavik_POSAPI_sandbox_status_url"), "https://sandbox-pull-posapi.takeaway.com/1.0/status")
            takeawaySettings.API_KEY = "abc123"
            takeawaySettings.restaurantid = "test-username-123"
            takeawaySettings.username = "test-username-123"
            takeawaySettings.password = "test-password-123"
        Else
            ' Production keys carry the instance number as a suffix, so every instance keeps its
            ' own set; for instance "2" the key is read from "bradavik_POSAPI_api_key2". The
            ' orders URL has no fallback, while the status URL falls back to the public default.
            takeawaySettings.OrdersUrl = settings.Read("bradavik_POSAPI_api_url" & InstanzNr)
            takeawaySettings.StatusUrl = If(settings.Read("bradavik_POSAPI_status_url" & InstanzNr), "https://posapi.takeaway.com/1.0/status")
            takeawaySettings.API_KEY = settings.Read("bradavik_POSAPI_api_key" & InstanzNr)
            takeawaySettings.restaurantid = settings.Read("bradavik_POSAPI_restaurant_id" & InstanzNr)
            takeawaySettings.username = settings.Read("bradavik_POSAPI_restaurant_username" & InstanzNr)
            takeawaySettings.password = settings.Read("bradavik_POSAPI_restaurant_password" & InstanzNr)
        End If
        Return takeawaySettings

    End Function


    ''' <summary>
    ''' Builds a client that carries both the API key header and HTTP Basic credentials; the other
    ''' methods get every client from here, so each call is authenticated the same way.
    ''' </summary>
    Function GetWebClient(ByVal settings As TakeawaySettings) As WebClient

        Dim API_KEY As String = settings.API_KEY
        Dim orderUrl As String = settings.OrdersUrl
        orderUrl = orderUrl.Replace("<RestaurantId>", settings.restaurantid)

        ' Force TLS 1.2, otherwise a SecurityProtocolException will be thrown
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

        ' Create web client
        Dim webClient As WebClient = New WebClient()

        ' Send request along with authentication & API key headers
        webClient.Headers.Add("Apikey:" & settings.API_KEY)
        webClient.Encoding = Encoding.UTF8

        Dim username As String = settings.username
        Dim password As String = settings.password
        ' Basic authentication expects "username:password" as ASCII bytes encoded in Base64, which
        ' is sent after the word "Basic".
        Dim auth = Convert.ToBase64String(Encoding.ASCII.GetBytes(username & ":" & password))
        webClient.Headers(HttpRequestHeader.Authorization) = "Basic " & auth

        Return webClient

    End Function


    ''' <summary>
    ''' Fills a JSON template by plain text replacement; the changedDeliveryTime field is added only
    ''' for the confirmed_change_delivery_time status, and for other statuses its Replace finds
    ''' nothing to change.
    ''' </summary>
    Private Function BuildStatusMsg(orderStatus As BradaVikOrderStatusMessage)
        Dim statusMsg =
            "{""id"":@id, ""status"":@status, ""key"":@key, ""text"":@text}"
        If orderStatus.status = BradaVikOrderStatus.confirmed_change_delivery_time Then
            statusMsg =
                "{""id"":@id, ""status"":@status, ""key"":@key, ""text"":@text, ""changedDeliveryTime"":@changedDeliveryTime}"
        End If
        ' Each value goes in as a JSON string, quotes and backslashes escaped.
        statusMsg = statusMsg.Replace("@id", Newtonsoft.Json.JsonConvert.ToString(If(orderStatus.id, "")))
        statusMsg = statusMsg.Replace("@status", Newtonsoft.Json.JsonConvert.ToString(If(orderStatus.status, "")))
        statusMsg = statusMsg.Replace("@key", Newtonsoft.Json.JsonConvert.ToString(If(orderStatus.key, "")))
        statusMsg = statusMsg.Replace("@text", Newtonsoft.Json.JsonConvert.ToString(If(orderStatus.text, "")))
        statusMsg = statusMsg.Replace("@changedDeliveryTime", Newtonsoft.Json.JsonConvert.ToString(If(orderStatus.changedDeliveryTime, "")))

        Return statusMsg
    End Function


    ''' <summary>
    ''' Public entry point: looks up the settings for the sandbox or the instance, then delegates to
    ''' the private overload that does the sending.
    ''' </summary>
    Function SetOrderStatus(ByVal sandbox As Boolean, ByVal instanzNr As String, ByVal order As BradaVikOrderStatusMessage) As String
        Dim settings As TakeawaySettings = GetConnectionSettings(sandbox, instanzNr)
        Return SetOrderStatus(settings, order)
    End Function

    ''' <summary>
    ''' Reports the outcome as text rather than throwing, so callers see "OK" or "FAILED" followed
    ''' by the exception message.
    ''' </summary>
    Private Function SetOrderStatus(ByVal settings As TakeawaySettings, ByVal orderStatus As BradaVikOrderStatusMessage) As String
        Try
            WriteLog("Lieferservice POSAPI SetOrderStatus")

            'status to string message
            Dim statusMsg = BuildStatusMsg(orderStatus)
            WriteLog(statusMsg)
            Debug.Print("Send status ")
            Debug.Print(statusMsg)
            ' Create web client
            Using webClient As WebClient = GetWebClient(settings)

                ' Send request along with authentication & API key headers
                webClient.Headers.Add(HttpRequestHeader.ContentType, "application/json;charset=UTF-8")

                WriteLog("Lieferservice POSAPI call " & settings.StatusUrl)

                ' Send post and get the posted text
                Using outstream As IO.Stream = webClient.OpenWrite(settings.StatusUrl)
                    Dim data = Encoding.UTF8.GetBytes(statusMsg)
                    outstream.Write(data, 0, data.Length)
                End Using
            End Using

            Return "Lieferservice POSAPI SetOrderStatus OK"

        Catch ex As Exception
            Return "Lieferservice POSAPI SetOrderStatus FAILED " & ex.Message
        End Try

    End Function


    ''' <summary>
    ''' Downloads the raw orders JSON after putting the restaurant id in place of
    ''' "&lt;RestaurantId&gt;"; the Using keeps the client alive until the awaited download
    ''' finishes.
    ''' </summary>
    Private Async Function GetOrdersAsync(ByVal settings As TakeawaySettings) As Task(Of String)
        ' Create web client
        Using webClient As WebClient = GetWebClient(settings)

            Dim orderUrl As String = settings.OrdersUrl
            orderUrl = orderUrl.Replace("<RestaurantId>", settings.restaurantid)

            WriteLog("Lieferservice POSAPI call " & orderUrl)

            Return Await webClient.DownloadStringTaskAsync(orderUrl)
        End Using

    End Function

    Async Function GetOrderAsFileAsync(ByVal sandbox As Boolean, ByVal instanzNr As String) As Task(Of String)

        Dim settings As TakeawaySettings = GetConnectionSettings(sandbox, instanzNr)
        Dim JSON As String = Await GetOrdersAsync(settings)
        ' In VB an empty string and Nothing compare equal here, so an empty or missing response
        ' skips the file and returns Nothing.
        If JSON <> "" Then

            ' Writes to a fixed name relative to the current directory, so each call overwrites
            ' the previous download.
            File.WriteAllText("bradavik_tmp.json", JSON)

            'delivered API gets order as the file
            Return "bradavik_tmp.json"
        End If

        'delivery API mus be worked with
        Return Nothing
    End Function


End Class
