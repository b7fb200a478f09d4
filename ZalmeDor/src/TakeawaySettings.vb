''' <summary>
''' Plain string settings: API key, restaurant id, login pair, and orders and status URLs.
''' </summary>
Public Class TakeawaySettings
Public Property API_KEY As String
Public Property restaurantid As String
Public Property username As String
Public Property password As String
Public Property OrdersUrl As String
Public Property StatusUrl As String
End Class
