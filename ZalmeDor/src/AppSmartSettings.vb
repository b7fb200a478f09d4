''' <summary>
''' Holds the AppSmart connection values and derives both endpoint URLs from ApiUrl each time they
''' are read. OrdersUrl puts Token in the path and BranchID_Optional in the query, which is left
''' empty when unset.
''' </summary>
Public Class AppSmartSettings
    Public Property Benutzer As String
    Public Property Passwort As String
    Public Property ApiUrl As String
    Public Property Token As String

    Public Property BranchID_Optional As String

    Public ReadOnly Property OrdersUrl() As String
        Get
            Return ApiUrl & "/s2api/" & Token & "/ordersmart-pos-api-xml/get-orders?branch_id=" & BranchID_Optional
        End Get
    End Property

    Public ReadOnly Property OrderUrl() As String
        Get
            Return ApiUrl & "/order/order.php"
        End Get
    End Property
End Class
