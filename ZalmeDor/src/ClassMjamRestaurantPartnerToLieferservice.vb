Imports IntraSell_DLL
Imports Newtonsoft.Json.Linq

''' <summary>
''' Converts the deliveries JSON the restaurant partner page loads, a JSON array of orders in the
''' DeliveryHero order format, into one XML file per order through the DeliveryHero converter.
''' Orders older than FilterTage days are left out.
''' </summary>
Public Class ClassMjamRestaurantPartnerToLieferservice
    Implements IConverter

    ''' <summary>
    ''' One instance for every load, so an order already converted is not converted again.
    ''' </summary>
    Dim deliveryHeroConverter As New ClassDeliveryHeroToLieferservice

    ''' <summary>
    ''' Days back from today whose orders are converted: 0 only today's, 1 also yesterday's.
    ''' </summary>
    Public Property FilterTage As Integer

    Public Sub Convert(targetFolder As String, inputJSONFilename As String, throwErros As Boolean) Implements IConverter.Convert
        Try
            ModuleLog.WriteLog("Mjam RestaurantPartner: Convert JSON to files in " & targetFolder)
            Dim deliveries As JArray = JArray.Parse(System.IO.File.ReadAllText(inputJSONFilename))
            If Not System.IO.Directory.Exists(targetFolder) Then
                System.IO.Directory.CreateDirectory(targetFolder)
            End If

            Dim nr As Integer = 0
            For Each delivery As JToken In deliveries
                If ClassDeliveryHeroToLieferservice.TimestampToDate(delivery("createdAt")) < Date.Today.AddDays(-FilterTage) Then
                    ModuleLog.WriteLog("Mjam RestaurantPartner: aelter als " & FilterTage & " Tage " & CType(delivery("token"), String))
                    Continue For
                End If
                ' The DeliveryHero converter reads one order from a file.
                nr += 1
                Dim orderFilename As String = System.IO.Path.ChangeExtension(inputJSONFilename, nr & ".json")
                System.IO.File.WriteAllText(orderFilename, delivery.ToString())
                deliveryHeroConverter.Convert(targetFolder, orderFilename)
            Next

        Catch ex As Exception
            ModuleLog.WriteLog("Mjam RestaurantPartner: Fehler beim lesen der Datei " & ex.Message)
            ModuleLog.WriteLog("Mjam RestaurantPartner: " & ex.StackTrace)
            If throwErros Then Throw
        End Try
    End Sub

End Class
