' Turns one order JSON file into an XML file by filling @-placeholders in a template read from the
' working directory. Convert parses the order and names the output after its token. It rejects
' names that resolve outside the target folder and skips names this instance has already handled.
' It then replaces placeholders in sequence, builds one product block per product and per
' discount, and writes the file unless it already exists. The only state is the per-instance list
' of handled names; errors are logged and swallowed, and @delivery is replaced last because
' placeholder order matters.
Imports IntraSell_DLL
Imports Newtonsoft.Json.Linq

Public Class ClassDeliveryHeroToLieferservice

    ''' <summary>
    ''' Files this instance has already handled. A name is added once its file is written, so an
    ''' order that fails part-way is converted again on the next call.
    ''' </summary>
    Dim geladeneDataien As List(Of String) = New List(Of String)

    ''' <summary>
    ''' targetFolder must already exist, because this method never creates it; a missing folder
    ''' makes the write fail, and the error lands in the Catch.
    ''' </summary>
    Public Sub Convert(targetFolder As String, inputJSONFilename As String)

        Try
            ModuleLog.WriteLog("DeliveryHero: Convert JSON to files in " & targetFolder)
            Dim jsonSerializer = New Newtonsoft.Json.JsonSerializer()
            Dim jsonOfOrder As String = System.IO.File.ReadAllText(inputJSONFilename)

            ' DirectCast needs the top-level JSON to be an object; an array or a scalar throws
            ' InvalidCastException, which the Catch below logs.
            Dim jsonObject As JObject = DirectCast(Newtonsoft.Json.JsonConvert.DeserializeObject(jsonOfOrder), JObject)
            ' The path is relative, so the template is looked up in the process's current
            ' directory, not in targetFolder, and it is read again on every call.
            Dim xmlString As String = System.IO.File.ReadAllText("empty_lieferservice_template.xml")

            ' The token becomes the file name between targetFolder and .xml, so a token holding
            ' separators or .. segments could resolve elsewhere, which the check below rejects; a
            ' missing token gives Nothing and a file named just .xml.
            Dim orderid As String = CType(jsonObject("token"), String)
            Dim xmlfileName As String = targetFolder & FolderUtil.Pfad("\") & orderid & ".xml"
            ' Only an exact match of the resolved directory passes, so a token that lands in a
            ' subfolder is refused just like one that climbs out of the folder.
            If Not IsInsideFolder(targetFolder, xmlfileName) Then
                ModuleLog.WriteLog("DeliveryHero: Ungueltige Bestellnummer " & orderid)
                Exit Sub
            End If
            ' The match is ordinal and case-sensitive on the full built path, so a repeated call
            ' for the same order returns here before any template work.
            If geladeneDataien.Contains(xmlfileName) Then
                Exit Sub
            End If

            With jsonObject
                ' String.Replace swaps every occurrence and treats a Nothing value as empty. A
                ' missing leaf field such as id therefore just removes the placeholder, while a
                ' missing parent object such as platformRestaurant throws and aborts the whole
                ' order.
                xmlString = xmlString.Replace("@restaurantid", CType(jsonObject("platformRestaurant")("id"), String))
                xmlString = xmlString.Replace("@newcustomer", "true")

                'localInfo.platform
                xmlString = xmlString.Replace("@source", CType(jsonObject("localInfo")("platform"), String))
                'payment.type
                xmlString = xmlString.Replace("@paymentreference", CType(jsonObject("payment")("type"), String))
                'payment.status
                xmlString = xmlString.Replace("@paymentmethod", CType(jsonObject("payment")("status"), String))

                ' VB treats Nothing as an empty string in this comparison, so a missing or null
                ' requiredMoneyChange gives paysexact true, and a value such as 20 gives false.
                If CType(jsonObject("payment")("requiredMoneyChange"), String) <> "" Then
                    xmlString = xmlString.Replace("@paysexact", "false")
                Else
                    xmlString = xmlString.Replace("@paysexact", "true")
                End If

                xmlString = xmlString.Replace("@alternativeamount", "0")
                'payment.type paid
                xmlString = xmlString.Replace("@electronicallypaid", CStr(CType(jsonObject("payment")("type"), String) = "paid"))
                xmlString = xmlString.Replace("@customerbusinessname", "-")
                ' The customer name slot carries only the last name; the first name has its own
                ' placeholder.
                xmlString = xmlString.Replace("@customername", CType(jsonObject("customer")("lastName"), String))

                xmlString = xmlString.Replace("@firstname", CType(jsonObject("customer")("firstName"), String))
                xmlString = xmlString.Replace("@lastname", CType(jsonObject("customer")("lastName"), String))
                xmlString = xmlString.Replace("@customertelephone", CType(jsonObject("customer")("mobilePhone"), String))
                xmlString = xmlString.Replace("@email", CType(jsonObject("customer")("email"), String))

                'Adresse nur uebernehmen wenn es keine Abholung ist
                Dim addDress = False
                ' Three guarded steps keep any index from running on Nothing: no delivery object,
                ' no address key, or an address with no children (an empty object or a JSON null)
                ' all count as no address, as for a pickup.
                If jsonObject("delivery") IsNot Nothing Then
                    addDress = jsonObject("delivery")("address") IsNot Nothing
                End If
                If addDress Then
                    addDress = jsonObject("delivery")("address").Children.Count > 0
                End If
                ' Holds the delivery instructions, which are set only when an address is taken and
                ' are later appended to the customer remarks.
                Dim anmerkung As String = ""

                If addDress Then
                    Dim addressjson As JToken = jsonObject("delivery")("address")
                    xmlString = xmlString.Replace("@street", CType(addressjson("street"), String))
                    xmlString = xmlString.Replace("@housenumber", CType(addressjson("number"), String))
                    xmlString = xmlString.Replace("@postcode", CType(addressjson("postcode"), String))
                    xmlString = xmlString.Replace("@deliveryarea", CType(addressjson("district"), String))
                    xmlString = xmlString.Replace("@city", CType(addressjson("city"), String))
                    xmlString = xmlString.Replace("@entrance", CType(addressjson("entrance"), String))
                    xmlString = xmlString.Replace("@stock", CType(addressjson("floor"), String))
                    ' No door field is read from the order, so the door placeholder is always
                    ' blanked.
                    xmlString = xmlString.Replace("@door", "")
                    anmerkung = CType(addressjson("deliveryInstructions"), String)

                Else
                    ' Every address placeholder is blanked so none survives in the output as
                    ' literal @ text.
                    xmlString = xmlString.Replace("@street", "")
                    xmlString = xmlString.Replace("@housenumber", "")
                    xmlString = xmlString.Replace("@postcode", "")
                    xmlString = xmlString.Replace("@deliveryarea", "")
                    xmlString = xmlString.Replace("@city", "")
                    xmlString = xmlString.Replace("@entrance", "")
                    xmlString = xmlString.Replace("@stock", "")
                    xmlString = xmlString.Replace("@door", "")
                End If
                ' A missing comments object throws here; a null customerComment leaves Nothing,
                ' which the concatenation below treats as empty.
                Dim customerRemark As String = CType(jsonObject("comments")("customerComment"), String)
                If Not String.IsNullOrEmpty(anmerkung) Then

                    ' Appended with no separator: the remark Ring twice and the instructions Back
                    ' door yield Ring twiceBack door.
                    customerRemark &= anmerkung
                End If
                xmlString = xmlString.Replace("@customerremarks", customerRemark)
                Dim products As String = ""
                Dim printXML As String
                ' A missing products array makes For Each throw and aborts the order; an empty
                ' array leaves the products placeholder empty.
                For Each item As JToken In jsonObject("products")
                    printXML =
"<product>
<productid>@product_productid</productid>
<number>@product_number</number>
<name><![CDATA[@product_name]]></name>
<price>@product_price</price>
<categoryname><![CDATA[@product_categoryname]]></categoryname>
<sidedishesinfo>
@sidedishes
</sidedishesinfo>
</product>
"
                    Dim commentOrder As String = CType(item("comment"), String)
                    printXML = printXML.Replace("@product_productid", CType(item("id"), String))
                    ' A quantity that is missing or not numeric falls back to 1.
                    If IsNumeric(item("quantity")) = True Then
                        printXML = printXML.Replace("@product_number", CType(item("quantity"), String))
                    Else
                        printXML = printXML.Replace("@product_number", "1")
                    End If

                    If commentOrder <> "" Then
                        ' A per-item comment is added in parentheses, so the name Pizza with the
                        ' comment no onions becomes Pizza (no onions); a missing comment compares
                        ' equal to empty and is skipped.
                        printXML = printXML.Replace("@product_name", CType(item("name"), String) & " (" & commentOrder & ")")
                    Else
                        printXML = printXML.Replace("@product_name", CType(item("name"), String))
                    End If

                    printXML = printXML.Replace("@product_price", CType(item("unitPrice"), String))
                    printXML = printXML.Replace("@product_categoryname", CType(item("categoryName"), String))

                    Dim printXMLBeilagen As String = ""
                    ' Choices are optional; each becomes a sidedish element with an empty id, and
                    ' all are joined with no separator into the sidedishes slot.
                    If item("selectedChoices") IsNot Nothing Then
                        For Each selectedChoice As JToken In item("selectedChoices")
                            Dim sidedishXML As String =
"  <sidedish>
    <id></id>
    <name><![CDATA[@sidedish_name]]></name>
    <price>@sidedish_price</price>
  </sidedish>"
                            sidedishXML = sidedishXML.Replace("@sidedish_name", CType(selectedChoice("name"), String))
                            sidedishXML = sidedishXML.Replace("@sidedish_price", CType(selectedChoice("price"), String))

                            printXMLBeilagen &= sidedishXML
                        Next

                    End If
                    printXML = printXML.Replace("@sidedishes", printXMLBeilagen)
                    products &= printXML
                Next
                ' Each discount is written as an extra product line with quantity 1, its name as
                ' both id and name, and its amount as price; with no discounts key, no extra lines
                ' are added.
                Dim jtokens As JToken = jsonObject("discounts")
                If jtokens IsNot Nothing Then
                    For Each ditem As JToken In jtokens

                        printXML =
"<product>
<productid>@product_productid</productid>
<number>@product_number</number>
<name><![CDATA[@product_name]]></name>
<price>@product_price</price>
<categoryname><![CDATA[@product_categoryname]]></categoryname>
</product>
"

                        printXML = printXML.Replace("@product_productid", CType(ditem("name"), String))
                        printXML = printXML.Replace("@product_number", "1")
                        printXML = printXML.Replace("@product_name", CType(ditem("name"), String))
                        printXML = printXML.Replace("@product_price", CType(ditem("amount"), String))
                        ' Discount lines carry the text of Systems.mjam as their category.
                        printXML = printXML.Replace("@product_categoryname", Systems.mjam.ToString)
                        products &= printXML

                    Next
                End If
                ' Product blocks are inserted only after their own placeholders have been filled,
                ' so the template receives finished element text.
                xmlString = xmlString.Replace("@products", products)


                xmlString = xmlString.Replace("@subtotal", CType(jsonObject("price")("subTotal"), String))

                Dim deliveryFees As JToken = jsonObject("price")("deliveryFees")
                ' The first pass replaces every @deliverycosts, so later fees find nothing to
                ' replace: fees 2.50 and 1.00 write 2.50. A missing deliveryFees throws when
                ' iterated.
                For Each deliveryFee As JToken In deliveryFees
                    xmlString = xmlString.Replace("@deliverycosts", CType(deliveryFee("value"), String))
                Next

                xmlString = xmlString.Replace("@total", CType(jsonObject("price")("grandTotal"), String))

                ' Without a delivery object, as for a pickup order, the delivery time is now.
                Dim deliverytime As DateTime = If(jsonObject("delivery") Is Nothing, Now, TimestampToDate(jsonObject("delivery")("expectedDeliveryTime")))
                ' CStr formats the date with the current culture, so the written text depends on
                ' the machine's regional settings.
                xmlString = xmlString.Replace("@deliverytime", CStr(deliverytime))
                Dim orderDate As DateTime = TimestampToDate(jsonObject("createdAt"))

                xmlString = xmlString.Replace("@orderdate", CStr(orderDate))

                ' A missing expeditionType compares unequal to pickup, so such an order is treated
                ' as a delivery.
                Dim delivery As Boolean = CType(jsonObject("expeditionType"), String) <> "pickup"
                ' Must stay after @deliverytime, @deliverycosts and @deliveryarea have been
                ' replaced. "@delivery" is a prefix of those placeholders and would corrupt them.
                ' The value written is False when expeditionType is "pickup".
                xmlString = xmlString.Replace("@delivery", CType(delivery, String))
            End With
            ' An existing file is never overwritten, yet its name is still recorded below so later
            ' calls skip it.
            If Not System.IO.File.Exists(xmlfileName) Then
                ModuleLog.WriteLog("DeliveryHero: Create File " & xmlfileName)
                System.IO.File.WriteAllText(xmlfileName, xmlString)
            Else
                ModuleLog.WriteLog("DeliveryHero: File exists " & xmlfileName)
            End If
            geladeneDataien.Add(xmlfileName)

        Catch ex As Exception
            ' Catches every exception and only logs its message and stack trace; nothing reaches
            ' the caller.
            ModuleLog.WriteLog("DeliveryHero: Fehler beim lesen der Datei " & ex.Message)
            ModuleLog.WriteLog("DeliveryHero: " & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' CDate turns the token into a DateTime, and ToLocalTime shifts it to local time; a value
    ''' whose Kind is Unspecified is taken as UTC, and one already Local is returned unchanged.
    ''' </summary>
    Public Shared Function TimestampToDate(jToken As Object) As DateTime
        Return CDate(jToken).ToLocalTime()
    End Function

    ''' <summary>
    ''' Both paths are resolved with GetFullPath, which collapses . and .. segments, and the file's
    ''' directory is compared to the folder ignoring case. Only the file's direct parent counts, so
    ''' nested names and escaping names both return False.
    ''' </summary>
    Private Shared Function IsInsideFolder(folder As String, fileName As String) As Boolean
        Dim basePath As String = System.IO.Path.GetFullPath(folder & FolderUtil.Pfad("\"))
        Dim fileDirectory As String = System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(fileName))
        ' GetDirectoryName gives Nothing for a root path, which is treated as outside the folder.
        If fileDirectory Is Nothing Then
            Return False
        End If
        ' Trailing separators are trimmed and one is added back on both sides, so a folder given
        ' with or without a final separator matches the same way.
        Return String.Equals(fileDirectory.TrimEnd(FolderUtil.Pfad("\")) & FolderUtil.Pfad("\"), basePath.TrimEnd(FolderUtil.Pfad("\")) & FolderUtil.Pfad("\"), StringComparison.OrdinalIgnoreCase)
    End Function

End Class
