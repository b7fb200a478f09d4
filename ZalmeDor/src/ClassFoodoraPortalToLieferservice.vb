' Converts one portal order JSON file into XML by the same template-placeholder method, under the
' IConverter contract. The order sits under data.orders.order; its billing object is read first,
' and only then is the working object narrowed to the inner order node. Customer fields are fixed
' dashes, the address comes from delivery.location, and each product's category is picked from its
' parent name or a pizza keyword. Handled names are kept per instance, the target folder is
' created when missing, and throwErros decides whether a logged error is rethrown.
Imports IntraSell_DLL
Imports Newtonsoft.Json.Linq
Imports System.Globalization

Public Class ClassFoodoraPortalToLieferservice
    Implements IConverter
    ''' <summary>
    ''' Per-instance record of written file names, matched case-sensitively; a fresh instance starts
    ''' empty and relies on the File.Exists check below to leave earlier output alone.
    ''' </summary>
    Dim geladeneDataien As List(Of String) = New List(Of String)

    ''' <summary>
    ''' With throwErros False every failure is only logged; with True it is logged and then rethrown
    ''' to the caller.
    ''' </summary>
    Public Sub Convert(targetFolder As String, inputJSONFilename As String, throwErros As Boolean) Implements IConverter.Convert
        Try
            ModuleLog.WriteLog("Mjam convert JSON to files in " & targetFolder)
            Dim jsonSerializer = New Newtonsoft.Json.JsonSerializer()
            Dim jsonOfOrder As String = System.IO.File.ReadAllText(inputJSONFilename)

            Dim jsonObject As JObject = DirectCast(Newtonsoft.Json.JsonConvert.DeserializeObject(jsonOfOrder), JObject)
            Dim xmlString As String = System.IO.File.ReadAllText("empty_lieferservice_template.xml")

            Dim adressJson As JToken = jsonObject("data")("orders")("order")("orderStatuses")
            ' Read before the reassignment below, which discards the path from the root to
            ' billing.
            Dim billing As JToken = jsonObject("data")("orders")("order")("billing")

            ' From here on, jsonObject is the inner order node; a node that is not a JSON object
            ' makes this cast throw.
            jsonObject = CType(jsonObject("data")("orders")("order")("order"), JObject)

            Dim orderid As String = CType(jsonObject("orderId"), String)
            Dim xmlfileName As String = targetFolder & FolderUtil.Pfad("\") & orderid & ".xml"
            If Not IsInsideFolder(targetFolder, xmlfileName) Then
                ModuleLog.WriteLog("Mjam Ungueltige Bestellnummer " & orderid)
                Exit Sub
            End If
            If geladeneDataien.Contains(xmlfileName) Then
                Exit Sub
            End If

            With jsonObject
                xmlString = xmlString.Replace("@restaurantid", CType(jsonObject("vendorId"), String))
                xmlString = xmlString.Replace("@newcustomer", "true")

                xmlString = xmlString.Replace("@source", CType(jsonObject("globalEntityId"), String))
                xmlString = xmlString.Replace("@paymentreference", CType(jsonObject("billableStatus"), String))
                xmlString = xmlString.Replace("@paymentmethod", CType(jsonObject("paymentMethod"), String))


                ' No change amount is read here, so paysexact is always false and the alternative
                ' amount is 0.
                xmlString = xmlString.Replace("@paysexact", "false")
                xmlString = xmlString.Replace("@alternativeamount", "0")
                ' A case-sensitive test against uppercase PAID, which writes True or False.
                xmlString = xmlString.Replace("@electronicallypaid", CStr(CType(billing("billingStatus"), String) = "PAID"))

                Dim delivery As JToken = jsonObject("delivery")
                ' A missing delivery object throws here before any address is written, which
                ' aborts the order.
                Dim location As JToken = jsonObject("delivery")("location")

                xmlString = xmlString.Replace("@customerbusinessname", "")
                ' No customer identity is read from this order, so the name and phone slots get a
                ' dash, and the email and business name are blanked.
                xmlString = xmlString.Replace("@customername", "-")
                xmlString = xmlString.Replace("@firstname", "-")
                xmlString = xmlString.Replace("@lastname", "-")
                xmlString = xmlString.Replace("@customertelephone", "-")
                xmlString = xmlString.Replace("@email", "")

                ' JObject lookups are case-sensitive, so the street comes only from a key spelled
                ' AddressText; the house number is left empty.
                xmlString = xmlString.Replace("@street", CType(location("AddressText"), String))
                xmlString = xmlString.Replace("@housenumber", "")
                xmlString = xmlString.Replace("@postcode", CType(location("postCode"), String))
                xmlString = xmlString.Replace("@deliveryarea", CType(location("district"), String))
                xmlString = xmlString.Replace("@city", CType(location("city"), String))
                xmlString = xmlString.Replace("@entrance", "")
                xmlString = xmlString.Replace("@stock", "")
                xmlString = xmlString.Replace("@door", "")

                Dim customerRemark As String = ""
                xmlString = xmlString.Replace("@customerremarks", "")
                Dim products As String = ""
                Dim printXML As String
                For Each item As JToken In jsonObject("items")

                    ' The category starts as the Systems.mjam text and becomes parentName when
                    ' that differs from the item name. It becomes Pizza when the name contains
                    ' pizza in any case, so Pizza Salami under parent Pizzen ends as Pizza. A
                    ' missing name makes ToLower throw.
                    Dim categoryName As String = Systems.mjam.ToString
                    Dim itemName As String = CType(item("name"), String)
                    If itemName <> CType(item("parentName"), String) Then
                        categoryName = CType(item("parentName"), String)
                    End If

                    If itemName.ToLower().Contains("pizza") Then
                        categoryName = "Pizza"
                    End If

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

                    printXML = printXML.Replace("@product_productid", CType(item("id"), String))
                    ' Quantity is copied as is, with no fallback when it is missing or not
                    ' numeric.
                    printXML = printXML.Replace("@product_number", CType(item("quantity"), String))
                    ' The short name is printed as the product name, while the full name drives
                    ' the category checks above.
                    printXML = printXML.Replace("@product_name", CType(item("shortName"), String))
                    printXML = printXML.Replace("@product_price", CType(item("unitPrice"), String))
                    printXML = printXML.Replace("@product_categoryname", categoryName)

                    Dim printXMLBeilagen As String = ""
                    ' Options are optional; each becomes a sidedish element with its id, name and
                    ' unit price, and all are joined with no separator.
                    If item("options") IsNot Nothing Then
                        For Each sidedish As JToken In item("options")
                            Dim sidedishXML As String =
"  <sidedish>
    <id>@sidedish_id</id>
    <name><![CDATA[@sidedish_name]]></name>
    <price>@sidedish_price</price>
  </sidedish>"
                            sidedishXML = sidedishXML.Replace("@sidedish_id", CType(sidedish("id"), String))
                            sidedishXML = sidedishXML.Replace("@sidedish_name", CType(sidedish("name"), String))
                            sidedishXML = sidedishXML.Replace("@sidedish_price", CType(sidedish("unitPrice"), String))
                            printXMLBeilagen &= sidedishXML
                        Next

                    End If
                    printXML = printXML.Replace("@sidedishes", printXMLBeilagen)
                    products &= printXML
                Next

                Dim isGratis As Boolean = False
                Dim viewDiscountStrompreis As Boolean = False

                xmlString = xmlString.Replace("@products", products)


                ' Subtotal and total are both orderValue, and delivery costs are fixed at 0.
                xmlString = xmlString.Replace("@subtotal", CType(jsonObject("orderValue"), String))

                xmlString = xmlString.Replace("@deliverycosts", "0")

                xmlString = xmlString.Replace("@total", CType(jsonObject("orderValue"), String))

                ' Delivery time and order date both come from the placed timestamp, converted to
                ' local time and formatted in the current culture.
                xmlString = xmlString.Replace("@deliverytime", CStr(TimestampToDate(jsonObject("placedTimestamp"))))

                xmlString = xmlString.Replace("@orderdate", CStr(TimestampToDate(jsonObject("placedTimestamp"))))

                ' Provider vendor_delivery writes False to @delivery; any other provider, or none,
                ' writes True. This replace must follow the @deliverytime, @deliverycosts and
                ' @deliveryarea replaces, whose names start with @delivery.
                Dim Nodelivery As Boolean = CType(jsonObject("delivery")("provider"), String) = "vendor_delivery"

                xmlString = xmlString.Replace("@delivery", CType(Not Nodelivery, String))
            End With
            If Not System.IO.File.Exists(xmlfileName) Then
                ' The folder is created only when a file is about to be written.
                If Not System.IO.Directory.Exists(targetFolder) Then
                    System.IO.Directory.CreateDirectory(targetFolder)
                End If
                ModuleLog.WriteLog("Mjam Create File " & xmlfileName)
                System.IO.File.WriteAllText(xmlfileName, xmlString)
            Else
                ModuleLog.WriteLog("File exists " & xmlfileName)
            End If
            ' Marked only once its file is written, so an order that failed is converted again.
            geladeneDataien.Add(xmlfileName)

        Catch ex As Exception
            ModuleLog.WriteLog("Mjam Fehler beim lesen der Datei " & ex.Message)
            ModuleLog.WriteLog("Mjam " & ex.StackTrace)
            ' Throw rethrows after both log lines and keeps the original stack trace.
            If throwErros Then Throw
        End Try

    End Sub

    ''' <summary>
    ''' CDate converts the token, then ToLocalTime shifts it; a value with Unspecified Kind is taken
    ''' as UTC.
    ''' </summary>
    Public Shared Function TimestampToDate(jToken As Object) As DateTime
        Return CDate(jToken).ToLocalTime()
    End Function

    ''' <summary>
    ''' Reads milliseconds since the Unix epoch in UTC after stripping braces, so {86400000} gives
    ''' one day after the epoch, which is then shifted to local time.
    ''' </summary>
    Public Shared Function TimestampToDate1(jToken As String) As DateTime
        Dim startDate As DateTime = DateTime.ParseExact("19700101", "yyyyMMdd", CultureInfo.InvariantCulture)
        Return (DateTime.SpecifyKind(startDate, DateTimeKind.Utc).AddMilliseconds(CDbl(Clean(jToken)))).ToLocalTime()
    End Function

    ''' <summary>
    ''' Parses with CDate in the current culture and applies no time zone shift, unlike the two
    ''' variants above.
    ''' </summary>
    Public Shared Function TimestampToDate2(jToken As String) As DateTime
        Return CDate(jToken)
    End Function

    ''' <summary>
    ''' Removes only { and } characters, so any other non-numeric text left over makes CDbl in
    ''' TimestampToDate1 throw.
    ''' </summary>
    Public Shared Function Clean(s As String) As Object
        Return s.Replace("{", "").Replace("}", "")
    End Function

    ''' <summary>
    ''' Accepts the file only when its resolved direct parent equals the resolved folder, ignoring
    ''' case and trailing separators; a root path yields Nothing and so False.
    ''' </summary>
    Private Shared Function IsInsideFolder(folder As String, fileName As String) As Boolean
        Dim basePath As String = System.IO.Path.GetFullPath(folder & FolderUtil.Pfad("\"))
        Dim fileDirectory As String = System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(fileName))
        If fileDirectory Is Nothing Then
            Return False
        End If
        Return String.Equals(fileDirectory.TrimEnd(FolderUtil.Pfad("\")) & FolderUtil.Pfad("\"), basePath.TrimEnd(FolderUtil.Pfad("\")) & FolderUtil.Pfad("\"), StringComparison.OrdinalIgnoreCase)
    End Function

End Class
