Imports IntraSell_DLL
Imports IntraSell_DLL.ModuleLog
Imports IntraSell_Net_Base

''' <summary>
''' Reports delivery times and status changes of HungryLama orders to the platform.
''' </summary>
Public Class HungryLamaConfirm
    Private settings As New ClassSettings

    Private client As New HungryLamaClient

    ''' <summary>
    ''' The order reference has the form "id_key", as the converter names the order file. Whole
    ''' minutes move the delivery time from now; other text is passed on as it is. Returns the
    ''' client's reply, or an error text.
    ''' </summary>
    Function SendOrderZustellzeit(orderID_orderKey As String, info As String) As String
        Try
            WriteLog($"HungryLama SendOrderZustellzeit orderID: {orderID_orderKey} Info: {info}")
            Dim Minuten As Integer = 0
            If IsNumeric(info) Then
                Minuten = CInt(info)
            End If
            Dim changedDeliveryTime = Format(Now.AddMinutes(Minuten).ToUniversalTime, "yyyy-MM-ddTHH:mm:ss+00:00")
            Dim msg As New HungryLamaOrderStatusMessage With {.id = Split(orderID_orderKey, "_")(0), .key = Split(orderID_orderKey, "_")(1), .status = HungryLamaOrderStatus.confirmed_change_delivery_time, .changedDeliveryTime = changedDeliveryTime, .text = "Zustellzeit bestätigt " & changedDeliveryTime}
            If Not IsNumeric(info) Then
                msg.text = "Zustellung " & info
            End If
            Return Send(msg)
        Catch ex As Exception
            Dim fehler = "SendOrderZustellzeit Fehler :" & ex.Message
            WriteLog(fehler)
            Return fehler
        End Try
    End Function

    ''' <summary>
    ''' Maps the IntraSell status to the platform's; a status without counterpart is not sent and
    ''' gives Nothing.
    ''' </summary>
    Function SendOrderStatus(vorgang As VorgangInBearbeitung, orderID_orderKey As String, intraSellStatus As String) As String
        Try
            WriteLog($"HungryLama SendOrderStatus orderID: {orderID_orderKey} Status: {intraSellStatus}")
            Dim msg As New HungryLamaOrderStatusMessage With {.id = Split(orderID_orderKey, "_")(0), .key = Split(orderID_orderKey, "_")(1), .changedDeliveryTime = "", .text = "Order Status " & intraSellStatus}
            If intraSellStatus = VorgangStatus.NEU Or intraSellStatus = VorgangStatus.AUSGEDRUCKT Or intraSellStatus = VorgangStatus.ABGESCHLOSSEN Then
                msg.status = HungryLamaOrderStatus.printed
            ElseIf intraSellStatus = VorgangStatus.ANGENOMMEN Then
                msg.status = HungryLamaOrderStatus.in_delivery
            ElseIf intraSellStatus = VorgangStatus.KUECHE Then
                msg.status = HungryLamaOrderStatus.kitchen
            ElseIf intraSellStatus = VorgangStatus.ZUGESTELLT Then
                msg.status = HungryLamaOrderStatus.delivered
            ElseIf intraSellStatus = VorgangStatus.STORNIERT Then
                msg.status = HungryLamaOrderStatus.error_
            Else
                Return Nothing
            End If
            Return Send(msg)
        Catch ex As Exception
            Dim fehler = "SendOrderStatus Fehler: " & ex.Message
            WriteLog(fehler)
            Return fehler
        End Try
    End Function

    Private Function Send(msg As HungryLamaOrderStatusMessage) As String
        Return client.SendOrderStatus(settings.ReadBoolean("hungrylama_sandbox"), msg)
    End Function
End Class
