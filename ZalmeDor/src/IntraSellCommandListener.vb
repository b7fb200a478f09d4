' Forwards IntraSell order commands to the external ordering system that each order came from.
' Init attaches CommandRequestHandler to the global CommandRequestEvent, and Destroy detaches it.
' The handler accepts only info and status commands that carry ChangeOrderStatus or
' SendNewOrderInfo. It passes them to HandleInfoCommand or HandleStatusCommand. Each of these
' reads the order's woher value, stores the serialized command, chooses a client by the system
' prefix in woher, and saves any reply as an order property.
Imports IntraSell_DLL
Imports IntraSell_Net_Base
Imports IntraSell_Net_Web_Data_DLL

Public Class IntraSellCommandListener
    Private vorgang As New IntraSellVorgang
    ''' <summary>
    ''' Because this flag is Shared, only the first instance to call Init initialises its vorgang
    ''' and attaches a handler; a later instance's Init returns at once.
    ''' </summary>
    Private Shared InitDone As Boolean = False



    Public Sub Init()
        If InitDone Then Exit Sub
        vorgang.Init(FunctionsDB.GetConnString)

        AddHandler ModuleGlobal.CommandRequestEvent, AddressOf CommandRequestHandler
        InitDone = True
    End Sub

    Public Sub Destroy()
        ' InitDone is not reset here, so calling Init after Destroy returns early and leaves the
        ' handler detached.
        RemoveHandler ModuleGlobal.CommandRequestEvent, AddressOf CommandRequestHandler
    End Sub


    ''' <summary>
    ''' Every exception from the filters, the database read or a client call is logged here, so none
    ''' reaches the code that raised the event.
    ''' </summary>
    Sub CommandRequestHandler(cmd As IntraSellCommand)
        Try
            ModuleLog.WriteLog("CommandRequestHandler cmd: " + cmd.Serialize)


            If TypeOf cmd Is IntraSellVorgangInfoCommand Or TypeOf cmd Is IntraSellVorgangStatusCommand Then


            Else
                Exit Sub

            End If

            ' Both filters must pass. For example, a status command carrying SendNewOrderInfo
            ' still reaches HandleStatusCommand, which records it but sends only for
            ' ChangeOrderStatus.
            If cmd.command = IntraSellCommands.ChangeOrderStatus Or cmd.command = IntraSellCommands.SendNewOrderInfo Then


            Else
                Exit Sub
            End If
            
            If TypeOf cmd Is IntraSellVorgangInfoCommand Then

                HandleInfoCommand(cmd)
            End If

            If TypeOf cmd Is IntraSellVorgangStatusCommand Then

                HandleStatusCommand(cmd)
            End If


        Catch ex As Exception
            ModuleLog.WriteLog("CommandRequestHandler Fehler: " + ex.Message)
            ModuleLog.WriteLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the stored "ZalmeDor:InstanzNr" property only when it is exactly "2". Any other
    ''' value, such as "1", or a failed lookup gives an empty string.
    ''' </summary>
    Private Function GetInstanzNr(cmd As IntraSellVorgangCommand) As String
        GetInstanzNr = ""

        Try
            GetInstanzNr = vorgang.GetVorgangEigenschaft(cmd.Typ, cmd.Nummer, "ZalmeDor:InstanzNr")

            If GetInstanzNr <> "2" Then
                GetInstanzNr = ""
            End If
        Catch ex As Exception

        End Try
    End Function

    Private Sub HandleInfoCommand(cmd As IntraSellVorgangInfoCommand)
        Dim StrSQL As String
        Dim rw As Object
        Dim woher As String

        ' Single quotes in Typ are doubled so the value stays inside the SQL literal, while Nummer
        ' is inserted as it is.
        StrSQL = String.Format("Select woher from buchVorgang where Nummer={0} and Typ='{1}'",
                           cmd.Nummer, Replace(cmd.Typ, "'", "''"))

        rw = FunctionsVars.FirstRow(StrSQL)

        ' An order whose woher is DBNull has no source system, so nothing is recorded or sent.
        If IsDBNull(rw) Then Exit Sub

        woher = rw

        If woher Is Nothing Then

            Exit Sub

        End If


        If Not woher Is Nothing Then


            ' The command is stored before any client is called, so it is recorded even when woher
            ' matches none of the prefixes below.
            vorgang.SetVorgangEigenschaft(cmd.Typ, cmd.Nummer,
                                              "ZalmeDor:CommandRequestHandler",
                                              cmd.Serialize)

        End If

        If Not woher Is Nothing Then
            Dim Info As String = Nothing
            Dim vorgangInBearbeitung As New VorgangInBearbeitung(cmd.Typ, cmd.Nummer)
            Dim typ As String
            ' typ is the text before the first colon and names the reply property. For example,
            ' "hungrylama:orderid:123" gives typ "hungrylama", and after the Replace below woher
            ' becomes "123".
            typ = woher.Split(":")(0)
            If woher.Contains(Systems.bradavik.ToString + ":orderid:") Then


                woher = woher.Replace(Systems.bradavik.ToString + ":orderid:", "")

                LieferserviceConfirm.SendOrderStatus(woher, cmd.Info)

            ElseIf woher.Contains(Systems.bradavikposapi.ToString + ":orderid:") Then


                woher = woher.Replace(Systems.bradavikposapi.ToString + ":orderid:", "")

                Dim LieferservicePOSAPIConfirm As New LieferservicePOSAPIConfirm

                ' This is the only info branch that also passes the instance number from
                ' GetInstanzNr.
                Info = LieferservicePOSAPIConfirm.SendOrderZustellzeit(woher, cmd.Info, GetInstanzNr(cmd))

            ElseIf woher.Contains(Systems.hungrylama.ToString + ":orderid:") Then

                woher = woher.Replace(Systems.hungrylama.ToString + ":orderid:", "")

                Dim HungryLamaConfirm As New HungryLamaConfirm
                Info = HungryLamaConfirm.SendOrderZustellzeit(woher, cmd.Info)

            ElseIf woher.Contains(Systems.VIP.ToString + ":orderid:") Then

                woher = woher.Replace(Systems.VIP.ToString + ":orderid:", "")

                ' For a new-order info message, VIP and appsmart both receive the fixed status
                ' "NEU" together with the info text.
                VIPClient.SendOrderStatus(woher, cmd.Info, "NEU")

            ElseIf woher.Contains(Systems.appsmart.ToString + ":orderid:") Then

                woher = woher.Replace(Systems.appsmart.ToString + ":orderid:", "")
                Info = AppSmartClient.SendOrderStatus(woher, cmd.Info, "NEU")

            ElseIf woher.Contains(Systems.mjam.ToString + ":orderid:") Then
                woher = woher.Replace(Systems.mjam.ToString + ":orderid:", "")
                Dim DeliveryHeroPOSPluginConfirm As New DeliveryHeroPOSPluginConfirm
                Info = DeliveryHeroPOSPluginConfirm.SendOrderZustellzeit(woher, cmd.Info)

            End If


            ' Replies are saved only from branches that assign Info. The bradavik and VIP calls
            ' return nothing here, so their results are not recorded.
            If Not Info Is Nothing Then


                vorgang.SetVorgangEigenschaft(cmd.Typ, cmd.Nummer,
                                              "Send order info " + typ.ToString,
                                              Info)


            End If
        End If
    End Sub

    Private Sub HandleStatusCommand(cmd As IntraSellVorgangStatusCommand)
        Dim StrSQL As String
        Dim rw As Object
        Dim woher As String
        Dim vorgangInBearbeitung As VorgangInBearbeitung
        Dim typ As String
        StrSQL = String.Format("Select woher from buchVorgang where Nummer={0} and Typ='{1}'",
                           cmd.Nummer, Replace(cmd.Typ, "'", "''"))

        ' The same woher lookup as in HandleInfoCommand, with the same quoting of Typ.
        rw = FunctionsVars.FirstRow(StrSQL)

        If IsDBNull(rw) Then Exit Sub

        woher = rw
        If woher Is Nothing Then Exit Sub

        If IsDBNull(woher) Then Exit Sub


        If Not woher Is Nothing Then

           
            ' As in HandleInfoCommand, the serialized command is saved before the command type is
            ' checked, so SendNewOrderInfo status commands are recorded too.
            vorgang.SetVorgangEigenschaft(cmd.Typ, cmd.Nummer,
                                              "ZalmeDor:CommandRequestHandler",
                                              cmd.Serialize)

        End If
        ' Of the status branches, only HungryLama receives this object.
        vorgangInBearbeitung = New VorgangInBearbeitung(cmd.Typ, cmd.Nummer)

        typ = woher.Split(":")(0)

        If cmd.command = IntraSellCommands.ChangeOrderStatus Then


            If Not woher Is Nothing Then

                Dim Info As String = Nothing
                If woher.Contains(Systems.bradavik.ToString + ":orderid:") Then


                ElseIf woher.Contains(Systems.bradavikposapi.ToString + ":orderid:") Then


                    woher = woher.Replace(Systems.bradavikposapi.ToString + ":orderid:", "")

                    Dim LieferservicePOSAPIConfirm As New LieferservicePOSAPIConfirm
                    ' As with info messages, only the bradavikposapi client gets the instance
                    ' number.
                    Info = LieferservicePOSAPIConfirm.SendOrderStatus(woher, cmd.Status, GetInstanzNr(cmd))


                ElseIf woher.Contains(Systems.hungrylama.ToString + ":orderid:") Then

                    woher = woher.Replace(Systems.hungrylama.ToString + ":orderid:", "")

                    Dim HungryLamaConfirm As New HungryLamaConfirm
                    Info = HungryLamaConfirm.SendOrderStatus(vorgangInBearbeitung, woher, cmd.Status)

                ElseIf woher.Contains(Systems.VIP.ToString + ":orderid:") Then
                    woher = woher.Replace(Systems.VIP.ToString + ":orderid:", "")
                    ' For status changes, VIP and appsmart get "0" in the slot that carries the
                    ' info text for new orders.
                    VIPClient.SendOrderStatus(woher, "0", cmd.Status)

                ElseIf woher.Contains(Systems.appsmart.ToString + ":orderid:") Then
                    woher = woher.Replace(Systems.appsmart.ToString + ":orderid:", "")
                    Info = AppSmartClient.SendOrderStatus(woher, "0", cmd.Status)

                End If


                ' A reply is stored under "Send order status " plus the source prefix, for example
                ' "Send order status appsmart". The VIP call assigns no reply, so nothing is
                ' stored for it.
                If Not Info Is Nothing Then

                    vorgang.SetVorgangEigenschaft(cmd.Typ, cmd.Nummer,
                                                              "Send order status " + typ.ToString,
                                                              Info)


                End If

            End If
        End If

    End Sub


End Class
