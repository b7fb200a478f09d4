' Sends order status updates to a second restaurant API through a WebClient whose x-api-key header
' comes from the VIP_restaurant_id setting. SendOrderStatus maps a free-text status and a minute
' count to a numeric code and posts it as JSON to the confirmorder route. It logs the outcome
' instead of throwing. GetVIPOrderNr reduces a file-style order name to the leading order number
' sent in that body.
Imports System.Net
Imports IntraSell_DLL

Module VIPClient
    Dim settings As New IntraSell_DLL.ClassSettings
    ''' <summary>
    ''' No protocol or text encoding is set on this client; a process-wide TLS setting applies only
    ''' if another client already set it.
    ''' </summary>
    Function GetVIPClient() As WebClient
        Dim xClient As WebClient = New WebClient()
        xClient.Headers.Add("x-api-key:" & settings.Read("VIP_restaurant_id"))

        Return xClient
    End Function

    ''' <summary>
    ''' Fetches synchronously, and exceptions propagate to the caller.
    ''' </summary>
    Public Function DownloadString(client As WebClient, url As String) As String

        ModuleLog.WriteLog("Call URL " & url)
        Return client.DownloadString(url)

    End Function

    '{status: 1} Choose this if order is NEW.
    '{status: 2} Choose this if order is ACCEPTED.
    '{status: 3} Choose this if order is DELIVERED.
    '{status: 4} Choose this if order is CANCELED
    Public Sub SendOrderStatus(orderID As String, minuten As String, Optional Status As String = "NEU")
        ' The code is 1 by default, 2 once minuten converts to a Short, 3 for ZUGESTELLT and 4 for
        ' NICHT ZUGESTELLT. A numeric value out of Short range keeps 1 because the inner Catch
        ' swallows the overflow.
        Try
            ModuleLog.WriteLog("SendOrderStatus orderID :" & orderID & " Info: " & minuten & " Status: " & Status)
            'order/acknowledge is an alias for POST route confirmorder
            'API-Definition VIP POS l.984
            Dim statuscode As String = "1"
            Dim min As Short = 0
            If IsNumeric(minuten) Then
                Try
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

            ' Using disposes the client after the single POST. Failures land in the outer Catch
            ' and are only logged.
            Using xClient As WebClient = GetVIPClient()
                Dim uri As String = settings.Read("VIP_api_url") & "confirmorder"
                Dim PostData As String = "{""order_id"": """ & GetVIPOrderNr(orderID) & """,""status"": """ & statuscode & """}"
                xClient.Headers("content-type") = "application/json"
                ModuleLog.WriteLog("Call " & uri & " , " & PostData)
                Dim response = xClient.UploadString(uri, "post", PostData)
                ModuleLog.WriteLog("SendOrderStatus OK. Response: " & response)
            End Using
        Catch ex As Exception
            ModuleLog.WriteLog("SendOrderStatus Fehler :" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' FoodraumClient also calls this. "3_20190906_205325.xml" gives "3", and a name without an
    ''' underscore is returned whole.
    ''' </summary>
    Public Function GetVIPOrderNr(oNr As String) As String
        Return oNr.Replace("</order", "").Split("_")(0)
    End Function

    Public Sub TestSendOrderStatus()
        SendOrderStatus("3_20190906_205325.xml", "15", "ZUGESTELLT")
    End Sub

End Module
