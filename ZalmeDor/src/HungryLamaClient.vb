Imports System.IO
Imports System.Net
Imports System.Security
Imports System.Text
Imports System.Threading.Tasks
Imports IntraSell_DLL
Imports Newtonsoft.Json.Linq

Public Class HungryLamaClient
    Inherits AbstractClient

    Public Sub New()
    End Sub

    Public Function GetConnectionSettings(sandbox As Boolean) As HungryLamaClientSettings

        Dim mySettings As New ClassSettings()

        Dim settings As New HungryLamaClientSettings
        If sandbox Then
            ' In sandbox mode each URL comes from the stored setting if Read returns a value;
            ' otherwise the two-argument If falls back to the built-in sandbox address.
            settings.OrdersUrl = If(mySettings.Read("hungrylama_sandbox_orders_url"), "https://sandbox-api.example/api/v1/order/49")
            settings.StatusUrl = If(mySettings.Read("hungrylama_sandbox_status_url"), "https://sandbox-api.example/api/v1/order/status")
            settings.username = "<SANDBOX_USERNAME>"
            settings.password = "<SANDBOX_PASSWORD>"
        Else
            ' The live orders URL is the stored API base, a slash, then the restaurant id. For
            ' example, a base ending in /order and restaurant id 49 give .../order/49. The status
            ' URL reuses the same base with "status" appended.
            settings.OrdersUrl = mySettings.Read("hungrylama_api_url") & "/" & mySettings.Read("hungrylama_restaurant_id")
            settings.StatusUrl = mySettings.Read("hungrylama_api_url") & "/" & "status"
            settings.username = mySettings.Read("hungrylama_restaurant_username")
            settings.password = mySettings.Read("hungrylama_restaurant_password")
        End If

        Return settings
    End Function

    ''' <summary>
    ''' Builds a fresh WebClient for each call, which decodes responses as UTF-8 and sends Basic
    ''' authentication built from the settings' username and password.
    ''' </summary>
    Public Function GetWebClient(ByVal settings As HungryLamaClientSettings) As WebClient
        ' Wichtig, muss ganz am Anfang gesetzt werden!

        ServicePointManager.SecurityProtocol =
            SecurityProtocolType.Tls12

        Dim req As WebClient = New WebClient

        req.Encoding = Encoding.UTF8

        Dim username As String = settings.username
        Dim password As String = settings.password

        ' The Basic scheme expects "username:password" as Base64. The text is turned into bytes as
        ' ASCII, so non-ASCII characters in the credentials do not survive as typed.
        Dim encoded As String =
            Convert.ToBase64String(
            Encoding.ASCII.GetBytes(username & ":" & password))

        req.Headers(HttpRequestHeader.Authorization) = "Basic " & encoded
        Return req

    End Function

    Private Function GetOrdersAsync(ByVal settings As HungryLamaClientSettings) As Task(Of String)

        Dim req As WebClient = GetWebClient(settings)

        Dim msg = settings.OrdersUrl
        WriteLog("HungryLama call " & msg)

        ' The task is returned unawaited, and GetOrderAsFileAsync awaits it. Any HTTP failure
        ' surfaces there as an exception.
        Return req.DownloadStringTaskAsync(msg)
    End Function

    ''' <summary>
    ''' Fills placeholders in a JSON template with JSON-quoted values, with Nothing becoming "". For
    ''' example, id 7 gives "id":"7". The changedDeliveryTime field is only added for the
    ''' confirmed_change_delivery_time status; for other statuses that Replace finds no placeholder
    ''' and does nothing.
    ''' </summary>
    Private Function BuildStatusMsg(orderStatus As HungryLamaOrderStatusMessage)

        Dim template = "{""id"":@id, ""status"":@status, ""key"":@key, ""text"":@text}"

        If orderStatus.status = HungryLamaOrderStatus.confirmed_change_delivery_time Then
            template = "{""id"":@id, ""status"":@status, ""key"":@key, ""text"":@text, ""changedDeliveryTime"":@changedDeliveryTime}"
        End If


        ' Each value goes in as a JSON string, quotes, backslashes and line breaks escaped.
        template = template.Replace("@id", Newtonsoft.Json.JsonConvert.ToString(If(orderStatus.id, "")))
        template = template.Replace("@status", Newtonsoft.Json.JsonConvert.ToString(If(orderStatus.status, "")))
        template = template.Replace("@key", Newtonsoft.Json.JsonConvert.ToString(If(orderStatus.key, "")))
        template = template.Replace("@text", Newtonsoft.Json.JsonConvert.ToString(If(orderStatus.text, "")))
        template = template.Replace("@changedDeliveryTime", Newtonsoft.Json.JsonConvert.ToString(If(orderStatus.changedDeliveryTime, "")))

        Return template
    End Function

    ''' <summary>
    ''' Public entry point: picks sandbox or live settings, then delegates to the private overload.
    ''' </summary>
    Public Function SendOrderStatus(ByVal sandbox As Boolean, ByVal order As HungryLamaOrderStatusMessage)
        Dim settings As HungryLamaClientSettings = GetConnectionSettings(sandbox)
        Return SendOrderStatus(settings, order)
    End Function

    ''' <summary>
    ''' Does not throw. Success and failure both come back as German text, success including the
    ''' sent JSON and failure the exception message, so callers must inspect the string.
    ''' </summary>
    Private Function SendOrderStatus(ByVal settings As HungryLamaClientSettings, ByVal orderStatus As HungryLamaOrderStatusMessage) As String


        Try
            WriteLog("HungryLama POSAPI SetOrderStatus")

            Dim msg = BuildStatusMsg(orderStatus)
            WriteLog(msg)
            Debug.Print("Send status ")
            Debug.Print(msg)

            Using req As WebClient = GetWebClient(settings)

                ' Added here rather than in GetWebClient because only this call sends a JSON body.
                req.Headers.Add(HttpRequestHeader.ContentType, "application/json;charset=UTF-8")


                WriteLog("HungryLama POSAPI call " & settings.StatusUrl)

                ' OpenWrite uploads with POST by default. The request completes when the stream is
                ' closed at End Using, so server errors can appear there and are caught below.
                Using stream As Stream = req.OpenWrite(settings.StatusUrl)
                    Dim data = Encoding.UTF8.GetBytes(msg)
                    stream.Write(data, 0, data.Length)
                End Using
            End Using

            WriteLog("HungryLama POSAPI SetOrderStatus OK")

            Return "HungryLama erfolgreich informiert: " & msg
        Catch ex As Exception
            WriteLog("HungryLama POSAPI SetOrderStatus FAILED " & ex.Message)
            Return "HungryLama konnte nicht informiert werden: " + ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Saves the downloaded orders under a fixed relative name in the current working directory,
    ''' overwriting any earlier download. Returns that name, or Nothing when the response is empty.
    ''' </summary>
    Public Async Function GetOrderAsFileAsync(sandbox As Boolean) As Task(Of String)

        Dim settings As HungryLamaClientSettings = GetConnectionSettings(sandbox)

        Dim response As String = Await GetOrdersAsync(settings)


        If response <> "" Then
            IO.File.WriteAllText("hungrylama_tmp.json", response)
            Return "hungrylama_tmp.json"
        End If

        Return Nothing



    End Function


End Class

''' <summary>
''' These constants are the exact status strings written into the status message's "status" field.
''' </summary>
Public Class HungryLamaOrderStatus
    Public Const printed As String = "printed"
    Public Const confirmed_change_delivery_time As String = "confirmed_change_delivery_time"
    Public Const error_ As String = "error"
    Public Const kitchen As String = "kitchen"
    Public Const in_delivery As String = "in_delivery"
    Public Const delivered As String = "delivered"
End Class

''' <summary>
''' Every property is serialized by BuildStatusMsg as a JSON string. changedDeliveryTime is only
''' sent with the confirmed_change_delivery_time status.
''' </summary>
Public Class HungryLamaOrderStatusMessage
    Public Property id As String
    Public Property status As String
    Public Property key As String
    Public Property changedDeliveryTime As String 'for confirmed_change_delivery_time
    Public Property text As String

End Class

''' <summary>
''' Filled by GetConnectionSettings and read by GetWebClient for credentials and by the request
''' methods for URLs.
''' </summary>
Public Class HungryLamaClientSettings
    Public Property username As String
    Public Property password As String
    Public Property OrdersUrl As String
    Public Property StatusUrl As String
End Class
