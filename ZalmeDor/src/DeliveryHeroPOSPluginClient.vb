' Talks to a restaurant POS plugin HTTP API: it reads connection settings for each instance,
' fetches the list of active order ids, saves one new order's details as a JSON file and posts
' order status changes. GetConnectionSettings produces the DeliverHeroPOSPluginSettings that every
' other call takes. GetWebClient turns those settings into a WebClient that carries the Apikey
' header and Basic credentials. GetOrderAsFileAsync chains DownloadOrdersAsync, a file-name check
' and DownloadOrderAsync, and skips orders whose files already exist in the inbox folder.
' SetOrderStatus puts credentials and status into the URL path and reports success or failure as
' text instead of throwing.
Imports System.Net
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports IntraSell_DLL

Public Class DeliveryHeroPOSPluginClient
    ''' <summary>
    ''' Late-bound ClassSettings store. Keys read through it get instanzNr appended, so instance "2"
    ''' reads each key with "2" added at the end, and an empty instanzNr reads the bare keys.
    ''' </summary>
    Private settings As Object = New IntraSell_DLL.ClassSettings

    ''' <summary>
    ''' Sandbox returns fixed local test values. Otherwise each field comes from its settings key
    ''' plus instanzNr, with no validation, so a missing key leaves whatever Read returns in the
    ''' field.
    ''' </summary>
    Public Function GetConnectionSettings(sandbox As Boolean, instanzNr As String) As DeliverHeroPOSPluginSettings
        Dim e As New DeliverHeroPOSPluginSettings
        If sandbox Then
            e.ApiUrl = "https://localhost:44398/"
            e.API_KEY = "abc123"
            e.remoteId = "test"
            e.username = "gritontestaccount"
            e.password = "<sandbox-password>"
        Else
            e.ApiUrl = settings.Read("DeliveryHero_POSPLUGIN_api_url" & instanzNr)
            e.API_KEY = settings.Read("DeliveryHero_POSPLUGIN_api_key" & instanzNr)
            e.remoteId = settings.Read("DeliveryHero_POSPLUGIN_restaurant_id" & instanzNr)
            e.username = settings.Read("DeliveryHero_POSPLUGIN_restaurant_username" & instanzNr)
            e.password = settings.Read("DeliveryHero_POSPLUGIN_restaurant_password" & instanzNr)
        End If
        Return e
    End Function

    ''' <summary>
    ''' Builds a fresh client for each request, and callers dispose it with Using.
    ''' </summary>
    Public Function GetWebClient(settings As DeliverHeroPOSPluginSettings) As WebClient
        Dim API_KEY As String = settings.API_KEY
        Dim uri As String = settings.ApiUrl & "order/"
        uri.Replace("<RestaurantId>", settings.remoteId)

        'erzwingt security mode tls12
        System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        ' The protocol assignment just above is process-wide, so every later WebClient in the
        ' application also uses TLS 1.2 only.
        Dim xClient As WebClient = New WebClient()
        ' The header is added as one "Name:value" string, which the header collection splits at
        ' the colon.
        xClient.Headers.Add("Apikey:" & settings.API_KEY)
        xClient.Encoding = System.Text.Encoding.UTF8

        Dim username As String = settings.username
        Dim password As String = settings.password

        ' HTTP Basic credentials are the Base64 of the ASCII bytes of "username:password". For
        ' example, "u:p" becomes "dTpw", giving the header "Basic dTpw".
        Dim credentials = System.Convert.ToBase64String(System.Text.ASCIIEncoding.ASCII.GetBytes(username & ":" & password))
        xClient.Headers(HttpRequestHeader.Authorization) = "Basic " & credentials
        Return xClient
    End Function


    'POST eine Statusmeldung übertragen. Seite 9 API-Definition Deliver Hero POS-Plugin  url  POST  POS/[RestaurantId]/postOrderStatusDeliveryHero/
    Public Function SetOrderStatus(sandbox As Boolean, order As DeliverHeroPOSPluginStatusMessage) As String

        ' An empty instance number makes GetConnectionSettings read the unsuffixed settings keys.
        Dim instanzNr As String = ""
        Dim settings As DeliverHeroPOSPluginSettings = GetConnectionSettings(sandbox, instanzNr)
        Dim result As String = SetOrderStatus(settings, order)

        Return result

    End Function

    ''' <summary>
    ''' Each value is inserted as is into a path segment. For example, remoteId "r1", user "u",
    ''' password "p", order id "42", status ACCEPTED and minuten "20" give StatusUrl followed by
    ''' r1/username/u/password/p/remoteOrder/42/status/ACCEPTED/deliveryTime/20. Any exception, from
    ''' settings or the HTTP call, becomes the FAILED text, so callers must inspect the returned
    ''' string.
    ''' </summary>
    Private Function SetOrderStatus(settings As DeliverHeroPOSPluginSettings, orderStatus As DeliverHeroPOSPluginStatusMessage) As String
        Dim result As String
        Try
            ModuleLog.WriteLog("DeliveryHeroPOSPluginClient POSAPI SetOrderStatus")
            Dim urlPath As String = "{remoteId}/username/{username}/password/{password}/remoteOrder/{remoteOrderId}/status/{status}/deliveryTime/{deliveryTime}"

            urlPath = urlPath.Replace("{remoteId}", settings.remoteId)
            urlPath = urlPath.Replace("{username}", settings.username)
            urlPath = urlPath.Replace("{password}", settings.password)
            urlPath = urlPath.Replace("{remoteOrderId}", orderStatus.id)
            urlPath = urlPath.Replace("{status}", orderStatus.status)
            urlPath = urlPath.Replace("{deliveryTime}", orderStatus.minuten)

            Dim uri As String = settings.StatusUrl & urlPath

            Using xClient As WebClient = Me.GetWebClient(settings)

                Dim logUri As String = uri
                ' The password is part of the URL, so it is masked before logging. The guard
                ' avoids String.Replace with an empty search string, which throws.
                If Not String.IsNullOrEmpty(settings.password) Then
                    logUri = uri.Replace(settings.password, "***")
                End If
                ModuleLog.WriteLog("DeliveryHeroPOSPluginClient POSAPI call " & logUri)
                ' Sends a POST with an empty body. The response is not inspected, so any reply
                ' that raises no exception counts as OK.
                Dim response As String = xClient.UploadString(uri, "")
            End Using

            result = "DeliveryHeroPOSPluginClient POSAPI SetOrderStatus OK"
        Catch ex As Exception
            result = "DeliveryHeroPOSPluginClient POSAPI SetOrderStatus FAILED " & ex.Message
        End Try

        Return result
    End Function

    ''' <summary>
    ''' Returns the path of at most one newly saved order per call, or Nothing when no order is new,
    ''' so repeated calls work through the list. The list response must deserialize to a JSON array,
    ''' and a literal null reply leads to the log message in the Else branch.
    ''' </summary>
    Public Async Function GetOrderAsFileAsync(sandbox As Boolean, instanzNr As String) As Task(Of String)
        Dim settings As DeliverHeroPOSPluginSettings = GetConnectionSettings(sandbox, instanzNr)
        Dim orders As String = Await DownloadOrdersAsync(settings)

        ' A reply like ["a1","b2"] yields tokens whose ToString is the bare id text. That text is
        ' used both as the file name and as the detail request segment.
        Dim deliveredObject As JArray = Newtonsoft.Json.JsonConvert.DeserializeObject(orders)
        Dim path As Object = Me.settings.Read("DeliveryHero_POSPLUGIN_in" & instanzNr)

        If Not deliveredObject Is Nothing Then
            For Each i As JToken In deliveredObject
                ' Ids containing path separators or other invalid file-name characters are
                ' skipped, so an id cannot add directory parts to the target path.
                If Not IsPlainFileName(i.ToString) Then
                    ModuleLog.WriteLog("DeliveryHeroPOSPluginClient ungültige Order-ID: " & i.ToString)
                    Continue For
                End If
                Dim fullpath As Object = path + i.ToString + ".json"
                ' An existing file marks the order as already fetched, so it is not downloaded
                ' again. An empty detail response writes nothing, and the loop moves on to the
                ' next id.
                If Not File.Exists(fullpath) Then
                    Dim OrderDetails As String = Await DownloadOrderAsync(settings, i)

                    If OrderDetails.Length > 0 Then
                        File.WriteAllText(fullpath, OrderDetails)
                        Return fullpath
                    End If
                End If
            Next
        Else
            ModuleLog.WriteLog("Keine Orders vorhanden. Prüfen Sie die Einstellungen!")
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Null or empty names are rejected. Otherwise any character listed by GetInvalidFileNameChars
    ''' makes the name invalid, so "12/3" fails and "123" passes.
    ''' </summary>
    Private Function IsPlainFileName(name As String) As Boolean
        If String.IsNullOrEmpty(name) Then
            Return False
        End If
        Return name.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) < 0
    End Function


    'GET /order : download active orders
    Private Async Function DownloadOrdersAsync(settings As DeliverHeroPOSPluginSettings) As Task(Of String)
        ' Requests ApiUrl & "order/" & remoteId and returns the raw body. The client is disposed
        ' only after the awaited download completes.
        Using xClient As WebClient = Me.GetWebClient(settings)
            Dim url = settings.OrdersUrl() & settings.remoteId
            ModuleLog.WriteLog("DeliveryHeroPOSPluginClient POSAPI call " & url)
            Return Await xClient.DownloadStringTaskAsync(url)
        End Using
    End Function

    'GET /order/[remoteId]/[orderId] : download a particular order
    Private Async Function DownloadOrderAsync(settings As DeliverHeroPOSPluginSettings, orderfilename As String) As Task(Of String)
        ' Uses the same client setup as the list call, with the order id added as a further path
        ' segment.
        Using xClient As WebClient = Me.GetWebClient(settings)
            Dim url = settings.OrdersUrl() & settings.remoteId & "/" & orderfilename
            ModuleLog.WriteLog("DeliveryHeroPOSPluginClient POSAPI call " & url)
            Return Await xClient.DownloadStringTaskAsync(url)
        End Using
    End Function
End Class

''' <summary>
''' Holds plain connection data. ApiUrl must end with "/" because the derived URLs append path parts
''' directly, so ".../api/" gives ".../api/order/".
''' </summary>
Public Class DeliverHeroPOSPluginSettings
    Public Property API_KEY As String
    Public Property remoteId As String
    Public Property username As String
    Public Property password As String
    Public Property ApiUrl As String
    Public Function OrdersUrl() As String
        Return ApiUrl & "order/"
    End Function
    Public Function StatusUrl() As String
        Return ApiUrl & "postOrderStatusDeliveryHero/"
    End Function
End Class
''' <summary>
''' String values for the status property of a status message, which SetOrderStatus places in the
''' status path segment.
''' </summary>
Public Class DeliverHeroPOSPluginOrderStatus
    Public Const ACCEPTED As String = "ACCEPTED"
    Public Const CLOSED As String = "CLOSED"
End Class
''' <summary>
''' id becomes the remoteOrder segment of the status URL and minuten becomes the deliveryTime
''' segment.
''' </summary>
Public Class DeliverHeroPOSPluginStatusMessage
    Public Property id() As String
    Public Property status() As String
    Public Property minuten() As String
End Class
