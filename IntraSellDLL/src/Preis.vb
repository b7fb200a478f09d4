''' <summary>
''' Holds one price in purchase, net and gross form, with Mwst derived as gross minus net.
''' </summary>
Public Class Preis
    Public Property EKPreis As Double
    Public Property NettoPreis As Double
    Public Property BruttoPreis As Double
    Public ReadOnly Property Mwst As Double
        Get
            Return BruttoPreis - NettoPreis
        End Get
    End Property
    Public Property MwstSatz As Integer
End Class
