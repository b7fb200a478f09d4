Imports System.IO
Imports System.Xml
Imports IntraSell_DLL

''' <summary>
''' Writes a confirmed-status XML file for one order into the shop's outbound folder, with an extra
''' copy in the working directory.
''' </summary>
Module LieferserviceConfirm


    Private settings As New ClassSettings

    ''' <summary>
    ''' Logs and swallows every exception, so a caller cannot tell whether either file was written.
    ''' </summary>
    Public Sub SendOrderStatus(orderID As String, info As String)
        Try

            WriteLog("SendOrderStatus orderID :" & orderID & " Info: " & info)
            Dim Minuten As Integer = 0
            Try
                ' Non-numeric info throws here and is ignored, leaving Minuten at 0; a clock time
                ' such as "19:30" is taken below, other text gives the current time.
                Minuten = CInt(info)
            Catch ex As Exception
            End Try


            ' Holds only the time of day. At 23:50 with info "20" this gives "00:10", with no
            ' date.
            Dim MinTxt As String = Format(Now.AddMinutes(Minuten), "HH:mm")
            Dim zeit As Date
            If Not IsNumeric(info) AndAlso Date.TryParse(info, zeit) Then MinTxt = Format(zeit, "HH:mm")

            '              < pos_order_ext_state>
            '<order>
            '  <state>[STATUS]</state>
            '  <!--new|confirmed|kitchen|delivery-->
            '  <estimateddeliverytime> [DELIVERY_TIME]</estimateddeliverytime>
            '  <!-- not used now <trackernumber>56</trackernumber>-->
            '  <errors>
            '    <error>
            '      <extids>
            '        <extid>12</extid>
            '        <extid>14a</extid>
            '      </extids>
            '      <message>Productcodes 12 and 14a are unknown</message>
            '      <source>
            '        <deviceid>POS#128</deviceid>
            '        <timestamp>2016-07-21 15:13:10</timestamp>
            '      </source>
            '    </error>
            '  </errors>
            '  <source>
            '    <deviceid>[POS]</deviceid>
            '    <timestamp>[TIMESTAMP]</timestamp>
            '  </source>
            '</order>
            '</pos_order_ext_state>

            Dim X As New XElement("order")
            ' The bracketed tokens are placeholders. The text replacements below fill them whether
            ' the content comes from this element or from a template file.
            X.Add(New XElement("state", "[STATUS]"))
            X.Add(New XComment("new|confirmed|kitchen|delivery"))
            X.Add(New XElement("estimateddeliverytime", "[DELIVERY_TIME]"))
            X.Add(New XComment("not used now <trackernumber>56</trackernumber>"))
            X.Add(New XComment("
                                          <errors>
                                            <error>
                                              <extids>
                                                <extid>12</extid>
                                                <extid>14a</extid>
                                              </extids>
                                              <message>Productcodes 12 and 14a are unknown</message>
                                              <source>
                                                <deviceid>POS#128</deviceid>
                                                <timestamp>2016-07-21 15:13:10</timestamp>
                                              </source>
                                            </error>
                                          </errors>
                                            "))
            X.Add(New XElement("source",
                               New XElement("deviceid", "[POS]"),
                               New XElement("timestamp", "[TIMESTAMP]")))
            ' A template file replaces the built element. The data folder is checked before the
            ' working directory, and both paths are relative to the current directory.
            Dim content As String = X.ToString
            If File.Exists("data\lieferservice\out\template_orderid.xml") Then
                content = File.ReadAllText("data\lieferservice\out\template_orderid.xml")
            ElseIf File.Exists("template_orderid.xml") Then
                content = File.ReadAllText("template_orderid.xml")
            End If

            ' Replace changes every occurrence, so a template may use each token more than once.
            content = content.Replace("[STATUS]", "confirmed")
            content = content.Replace("[DELIVERY_TIME]", MinTxt)
            content = content.Replace("[POS]", FunctionsVars.VarValue_Default("Firma", "Ihre Firma"))
            content = content.Replace("[TIMESTAMP]", Format(Now, "yyyy-MM-dd HH:mm:ss"))
            ' The setting must end with a separator because the order ID is appended directly.
            ' "C:\tc\in\" with order 4711 gives "C:\tc\out\4711.xml".
            Dim fileName = settings.Read("bradavik_in")
            ' Only the last folder "in" of the path is replaced.
            fileName = FolderUtil.Nachbar(fileName, "out")
            fileName = fileName & orderID & ".xml"
            File.WriteAllText(fileName, content)
            ' This second copy sits in the current directory, so a failure in the first write
            ' skips it.
            File.WriteAllText("out_" & orderID & ".xml", content)

        Catch ex As Exception
            WriteLog("SendOrderStatus Fehler :" & ex.Message)
        End Try
    End Sub
End Module

''' <summary>
''' Reports delivery times and status changes to the POS API. The order reference must have the form
''' "id_key".
''' </summary>
Public Class LieferservicePOSAPIConfirm
    Private settings As New ClassSettings

    Private client As New BradavikPOSAPIClient

    ''' <summary>
    ''' Returns the client's reply, or an error text starting with "SendOrderZustellzeit Fehler"
    ''' when anything throws.
    ''' </summary>
    Function SendOrderZustellzeit(orderID_orderKey As String, info As String, instanzNr As String) As String
        Try
            WriteLog($"SendOrderZustellzeit orderID: {orderID_orderKey} Info: {info}")
            Dim Minuten As Integer = 0
            Try
                ' Only whole minute counts move the time. Text such as "19:30" leaves Minuten at
                ' 0.
                If IsNumeric(info) Then
                    Minuten = CInt(info)    'Falls nur Minuten übergeben werden nach heute Zustellzeit berechnnen
                End If
            Catch ex As Exception

            End Try

            ' A reference without an underscore makes index 1 throw, which is caught below. A key
            ' containing further underscores keeps only its first segment.
            Dim bradavikID = Split(orderID_orderKey, "_")(0)
            Dim bradavikOrderKey = Split(orderID_orderKey, "_")(1)

            ' {"id":"nnnnn", “key”:”aaaaa“, “status”:”confirmed_change_delivery_time”, “changedDeliveryTime”:”2019-11-25T01:00:00+00:00”, “text”:”Delivery “+between_15-20_mins+” and “+12>1,30€”}
            'The delivery time is can be calculated with your “leadTime” field. Example: order time 2019-11-24T20:00:00+00:00 and “leadTime”:40 => “deliveryTime”:2019-11-25T01:00:00+00:00

            Dim dtMin = Now.AddMinutes(Minuten)
            ' Converted to UTC and labelled +00:00. 20:15 local at UTC+1 plus 0 minutes gives
            ' "…T19:15:00+00:00".
            Dim changedDeliveryTime = Format(dtMin.ToUniversalTime, "yyyy-MM-ddTHH:mm:ss+00:00")
            Dim msg As New BradaVikOrderStatusMessage With {.id = bradavikID, .key = bradavikOrderKey, .status = BradaVikOrderStatus.confirmed_change_delivery_time, .changedDeliveryTime = changedDeliveryTime, .text = "Zustellzeit bestätigt " & changedDeliveryTime}


            ' For non-numeric info a clock time such as "19:30" is sent as today's time, other text
            ' leaves it at "now"; the caller's text is passed on verbatim, e.g. "Zustellung 19:30".
            If Not IsNumeric(info) Then 'Wenn Minuten dann Zustellzeit ausrechnen, sonst Zeit einfach übergeben
                Dim zeit As Date
                If Date.TryParse(info, zeit) Then changedDeliveryTime = Format(zeit.ToUniversalTime, "yyyy-MM-ddTHH:mm:ss+00:00")
                msg.changedDeliveryTime = changedDeliveryTime
                msg.text = "Zustellung " & info
            End If

            Return Send(msg, instanzNr)
        Catch ex As Exception
            Dim fehler = "SendOrderZustellzeit Fehler :" & ex.Message
            WriteLog(fehler)
            Return fehler
        End Try
    End Function

    Function SendOrderStatus(orderID_orderKey As String, intraSellStatus As String, instanzNr As String) As String
        Try

            WriteLog($"SendOrderStatus orderID: {orderID_orderKey} Status: {intraSellStatus}")
            '{"key":"ebc7kfgt3quqc4st34b80ggjl", “id”:”2785773877232”, “status”:”confirmed_change_delivery_time”, “changedDeliveryTime”:”2019-11-27T22:15:00+00:00”, “text”:”Delivery in 15-20 minutes and 12,70€”}
            'The status change “confirmed_change_delivery_time” for the notification is mandatory because delivery time must be send with “changedDeliveryTime” ev. “pickupTime”.
            Dim bradavikID = Split(orderID_orderKey, "_")(0)
            Dim bradavikOrderKey = Split(orderID_orderKey, "_")(1)
            ' Plain status updates send an empty changedDeliveryTime. Only SendOrderZustellzeit
            ' sets a time.
            Dim msg As New BradaVikOrderStatusMessage With {.id = bradavikID, .key = bradavikOrderKey, .changedDeliveryTime = "", .text = "Order Status " & intraSellStatus}

            'werden von BradaVik übergeben
            'ACKNOWLEDGED, 
            'Mögliche Status:
            'CONFIRMED, CONFIRMED_CHANGE_DELIVERY_TIME, CONFIRMED_PICKUP_IN, CONFIRMED_DELIVERY_IN, PREPARATION_COMPLETED, DRIVER_ON_WAY, DELIVERED, CONFIRMED_CNAGE_PICKUP_TIME 
            'Error, Cancelled, COmpleted 
            'OnHold, InDelivery
            'intrasell:
            'NEU -ausgedruckt
            '(Autoannahme + ausgedruckt bzw. check)
            'KUECHE
            'ANGENOMMEN
            'ZUGESTELLT
            'storniert
            'abgeschlossen

            If intraSellStatus = VorgangStatus.NEU Or intraSellStatus = VorgangStatus.AUSGEDRUCKT Then
                msg.status = BradaVikOrderStatus.printed
            ElseIf intraSellStatus = VorgangStatus.ABGESCHLOSSEN Then
                ' Completed orders report "printed", the same as new and printed ones.
                msg.status = BradaVikOrderStatus.printed
            ElseIf intraSellStatus = VorgangStatus.ANGENOMMEN Then
                msg.status = BradaVikOrderStatus.in_delivery
            ElseIf intraSellStatus = VorgangStatus.KUECHE Then
                msg.status = BradaVikOrderStatus.kitchen
            ElseIf intraSellStatus = VorgangStatus.ZUGESTELLT Then
                msg.status = BradaVikOrderStatus.delivered
            ElseIf intraSellStatus = VorgangStatus.STORNIERT Then
                ' Cancelled orders are reported as "error".
                msg.status = BradaVikOrderStatus.error_
            Else
                ' Any status not listed is not sent. Nothing is returned, which callers must tell
                ' apart from an error text.
                Return Nothing
            End If
            Return Send(msg, instanzNr)

        Catch ex As Exception
            Dim fehler = "SendOrderStatus Fehler: " & ex.Message
            WriteLog(fehler)
            Return fehler
        End Try
    End Function

    Private Function Send(order As BradaVikOrderStatusMessage, instanzNr As String) As String
        ' The sandbox flag is per instance. instanzNr "2" reads "bradavik_POSAPI_sandbox2".
        Dim sandbox = settings.ReadBoolean("bradavik_POSAPI_sandbox" & instanzNr)
        Return client.SetOrderStatus(sandbox, instanzNr, order)
    End Function

End Class
