Imports IntraSell_Net_Base

''' <summary>
''' An imported order waiting in FormStart's queue for its pop-up.
''' </summary>
Public Class ExternalOrder
    Public externalFile As String
    Public externalOrderId As String
    Public system As String
    Public intraSellOrder As dsVorgang.buchvorgangRow
    Public interfaceSchnittstelle As InterfaceSchnittstelle
End Class
