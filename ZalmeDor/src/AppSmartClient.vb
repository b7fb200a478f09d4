' Talks to the AppSmart web API. It builds WebClients that carry HTTP Basic credentials, fetches
' the pending orders and reports an order's acceptance with a preparation time. LoadSettings reads
' the stored values fresh on every call, and SendOrderStatus and GetOrderAsFileAsync each start
' from such a settings object. Orders flow from GetOrderAsFileAsync through GetOrdersAsync to
' OrdersUrl, and the response is written to a fixed local file. The status report is a GET to
' OrderUrl with its values in the query string, and the token is masked in every logged URL.
Imports System.Net
Imports System.Text
Imports IntraSell_DLL.ModuleLog

Public Class AppSmartClient
    Public Shared Function GetWebClient(settings As AppSmartSettings) As WebClient
        ' This sets TLS 1.2 as the only protocol for the whole process, so it affects every later
        ' connection, not just this client.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Dim client As New WebClient With {
            .Encoding = Encoding.UTF8
        }
        Dim user As String = settings.Benutzer
        Dim pwd As String = settings.Passwort
        ' The Basic scheme needs Base64 of "user:password". Encoding.ASCII turns any non-ASCII
        ' character in either part into "?".
        Dim credentials As String = Convert.ToBase64String(Encoding.ASCII.GetBytes(user & ":" & pwd))
        client.Headers(HttpRequestHeader.Authorization) = "Basic " & credentials
        Return client
    End Function
    Public Shared Function LoadSettings() As AppSmartSettings
        ' A new ClassSettings is created and all five keys are read on every call, so changed
        ' settings take effect on the next request.
        Dim clsSettings As New IntraSell_DLL.ClassSettings
        Dim settings As New AppSmartSettings With {
            .Token = clsSettings.Read("appsmart_token"),
            .Benutzer = clsSettings.Read("appsmart_benutzer"),
            .Passwort = clsSettings.Read("appsmart_passwort"),
            .ApiUrl = clsSettings.Read("appsmart_api_url"),
            .BranchID_Optional = clsSettings.Read("appsmart_branch_id")
        }
        Return settings
    End Function
    ''' <summary>
    ''' Sendet statusänderungen an appsmart
    ''' </summary>
    Public Shared Function SendOrderStatus(orderID As String, minuten As String, Optional Status As String = "NEU") As String
        Try

            WriteLog("SendOrderStatus orderID: " & orderID & " Info: " & minuten & " Status: " & Status)
            ' Non-numeric text leaves min at 0. A value outside the Int16 range throws inside the
            ' inner Try, which also leaves min at 0.
            Dim min As Int16 = 0
            If IsNumeric(minuten) Then
                Try
                    min = CInt(minuten)
                Catch ex As Exception
                    'nix
                End Try
            End If

            ' Zero, negative, empty or unreadable minutes send nothing and return Nothing rather
            ' than a message.
            If min <= 0 Then
                WriteLog("SendOrderStatus wird nicht geschickt, weil min<=0 ")
                Return Nothing
            End If

            Dim settings As AppSmartSettings = LoadSettings()
            Dim appClient As WebClient = GetWebClient(settings)
            Dim vipWebClient As WebClient = VIPClient.GetVIPClient()

            ' Example: token "abc", order "42" and 15 minutes give
            ' "?a=abc&o=42&ak=Accepted&m=15%20Minuten&p=IntraSell" after OrderUrl.
            Dim url As String = settings.OrderUrl & "?a=@Token&o=@OrderId&ak=@Reply&m=@Min%20Minuten&p=IntraSell"
            url = url.Replace("@Token", settings.Token)
            url = url.Replace("@OrderId", orderID)
            If minuten > 0 Then
                url = url.Replace("@Min", min)
            Else
                url = url.Replace("&m=@Min%20Minuten", "")
            End If

            url = url.Replace("@Reply", "Accepted")

            WriteLog("Call " & url.Replace("a=" & settings.Token & "&", "a=***&"))
            Dim response As String = vipWebClient.DownloadString(url)
            Dim antwort = "SendOrderStatus OK. Response: " & response
            WriteLog(antwort)
            Return antwort

        Catch ex As Exception
            ' Failures are not thrown. The caller gets text starting with "SendOrderStatus Fehler"
            ' instead of the "OK" text.
            Dim antwort = "SendOrderStatus Fehler :" & ex.Message
            WriteLog(antwort)
            Return antwort
        End Try
    End Function


    Private Async Function GetOrdersAsync(settings As AppSmartSettings) As Task(Of String)
        Dim client As WebClient = GetWebClient(settings)

        ' The token is part of the URL path, so it is replaced by *** before logging.
        WriteLog("AppSmart call " & settings.OrdersUrl.Replace("/s2api/" & settings.Token & "/", "/s2api/***/"))
        Dim r As String = Await client.DownloadStringTaskAsync(settings.OrdersUrl)
        Return r
    End Function

    ''' <summary>
    ''' Holt Bestellungen als Datei. Extistiert die Datei nicht oder gab es keine Bestellungen, wird NULL zurück gegeben.
    ''' </summary>
    Public Async Function GetOrderAsFileAsync(contentFilter As String) As Task(Of String)
        Dim settings As AppSmartSettings = LoadSettings()
        Dim string_orders = Await GetOrdersAsync(settings)
        ' Contains is an ordinal, case-sensitive substring test, and an empty filter matches any
        ' response.
        If string_orders.Contains(contentFilter) Then
            Dim filename = "appsmart_tmp.xml"
            ' The relative path resolves against the current directory, and each call overwrites
            ' the previous file.
            IO.File.WriteAllText(filename, string_orders)
            Return filename
        End If
        Return Nothing
    End Function
End Class
