''' <summary>
''' Status values kept as string constants so comparisons and messages share one exact spelling,
''' lowercase with underscores.
''' </summary>
Public Class BradaVikOrderStatus

    Public Const printed As String = "printed"
    Public Const confirmed_change_delivery_time As String = "confirmed_change_delivery_time"
    Public Const error_ As String = "error"
    Public Const kitchen As String = "kitchen"
    Public Const in_delivery As String = "in_delivery"
    Public Const delivered As String = "delivered"


End Class
