''' <summary>
''' Plain string fields for one status message; nothing is parsed or validated here.
''' </summary>
Public Class BradaVikOrderStatusMessage
Public Property id As String
Public Property key As String
Public Property status As String
Public Property changedDeliveryTime As String
Public Property text As String
End Class
