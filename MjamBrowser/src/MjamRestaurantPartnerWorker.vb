' Worker for the restaurant-partner site: opens a fixed orders page and converts captured
' deliveries responses.
Imports CefSharp

Public Class MjamRestaurantPartnerWorker
    Implements IWorker

    Private MJAM_LOGIN_URL As String = "https://web.eu.restaurant-partners.com/orders"
    Dim converter As New ZalmeDor.ClassMjamRestaurantPartnerToLieferservice

    Public Function GetLoginURL() As String Implements IWorker.GetLoginURL
        Return MJAM_LOGIN_URL

    End Function

    Public Sub SetFilterTage(tage As Integer) Implements IWorker.SetFilterTage
        converter.FilterTage = tage
    End Sub

    Public Function GetRequestHandler() As IRequestHandler Implements IWorker.GetRequestHandler
        ' Passes the same converter instance, so a FilterTage set before or after this call
        ' reaches the handler.
        Dim mjamRequestHandler = New MjamRequestHandler("deliveries", converter)
        Return mjamRequestHandler
    End Function
End Class
