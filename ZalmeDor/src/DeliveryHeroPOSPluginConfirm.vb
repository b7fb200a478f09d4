Imports IntraSell_DLL
Imports IntraSell_DLL.ModuleLog

''' <summary>
''' Accepts DeliveryHero POS plugin orders with their delivery minutes.
''' </summary>
Public Class DeliveryHeroPOSPluginConfirm
    Private settings As New ClassSettings

    Private client As New DeliveryHeroPOSPluginClient

    ''' <summary>
    ''' Returns the client's reply text.
    ''' </summary>
    Function SendOrderZustellzeit(token As String, info As String) As String
        WriteLog($"DeliveryHero SendOrderZustellzeit token: {token} Info: {info}")
        Dim msg As New DeliverHeroPOSPluginStatusMessage With {.id = token, .status = DeliverHeroPOSPluginOrderStatus.ACCEPTED, .minuten = info}
        Return client.SetOrderStatus(settings.ReadBoolean("DeliveryHero_POSPLUGIN_sandbox"), msg)
    End Function
End Class
