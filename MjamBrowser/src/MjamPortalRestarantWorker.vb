' Worker for the order portal: opens today's orders and captures query responses whose body
' contains an order field.
Imports CefSharp

Public Class MjamPortalRestarantWorker
    Implements IWorker

    Private MJAM_LOGIN_URL As String = "https://foodora.portal.restaurant/orders?from=2023-09-27&to=2023-09-27"
    Dim converter As New ZalmeDor.ClassMjamRestaurantPartnerToLieferservice

    Public Function GetLoginURL() As String Implements IWorker.GetLoginURL
        ' The from and to parameters hold the same fixed day, so Replace swaps both for today in
        ' yyyy-MM-dd form.
        Return MJAM_LOGIN_URL.Replace("2023-09-27", Format(Date.Today, "yyyy-MM-dd"))
    End Function

    Public Sub SetFilterTage(tage As Integer) Implements IWorker.SetFilterTage
        converter.FilterTage = tage
    End Sub

    Public Function GetRequestHandler() As IRequestHandler Implements IWorker.GetRequestHandler

        Dim mjamRequestHandler = New MjamPortalRequestHandler("query", """order"":", New OrderOpenWorker)
        Return mjamRequestHandler
    End Function
End Class
