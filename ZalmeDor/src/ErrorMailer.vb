''' <summary>
''' Sends a notification as e-mail through the ServiceSMS service; the endpoint is the client
''' endpoint of the program's .config.
''' </summary>
Public Class ErrorMailer

    ''' <summary>
    ''' Waits for the service's answer and returns it; a failure reaches the caller.
    ''' </summary>
    Public Shared Function SendSync(ByVal notifizierung As ServiceSMS.KundenNotifizierung) As ServiceSMS.KundenNotifizierung
        notifizierung.SendEmail = True
        Dim client As New ServiceSMS.ServiceSMSClient()
        Try
            Dim antwort As ServiceSMS.KundenNotifizierung = client.Send(notifizierung)
            client.Close()
            Return antwort
        Catch
            client.Abort()
            Throw
        End Try
    End Function
End Class
