Imports IntraSell_DLL
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Converts a JSON file holding an "orders" array into one XML file per order, named after its
''' orderKey, by filling the placeholders of the template with that order's values. Products, fees
''' and discounts all become product elements, and TimestampToDate turns epoch-millisecond or "ASAP"
''' times into local dates. IsInsideFolder guards each file name, and the geladeneDataien list plus
''' a file-exists check keep an order from being written twice. A failure inside one order is logged
''' and only that order is skipped, while a failure reading the file as a whole ends the call.
''' </summary>
Public Class ClassEssenserviceToLieferservice
    ''' <summary>
    ''' Files this instance has already handled; an order found here is skipped silently, without
    ''' logging.
    ''' </summary>
    Dim geladeneDataien As New List(Of String)
    Public Sub Convert(targetFolder As String, inputJSON As String)
        Try
            WriteLog("Essenservice convert JSON to files in " & targetFolder)
            Dim ser As New Newtonsoft.Json.JsonSerializer()
            ' DirectCast throws if the JSON root is not an object; the outer catch logs it and no
            ' file is written.
            Dim theData As JObject = DirectCast(JsonConvert.DeserializeObject(IO.File.ReadAllText(inputJSON)), JObject)
            Dim ordersPayload As JArray = theData.GetValue("orders")
            ' If "orders" is missing or an element is not an object, the exception reaches the
            ' outer catch and the remaining orders of the file are not converted.
            For Each orderItem As JObject In ordersPayload
                ' Read afresh for each order because each order fills its own copy; the relative
                ' path is resolved against the process's working directory.
                Dim xmlLW As String = IO.File.ReadAllText("empty_lieferservice_template.xml")


                Dim auftragsNr As String = orderItem("orderKey")
                Dim fileName As String = targetFolder & FolderUtil.Pfad("\") & auftragsNr & ".xml"

                ' The orderKey becomes part of a path; a key such as "..\x" resolves outside
                ' targetFolder, so that order is skipped and the next one is still converted.
                If Not IsInsideFolder(targetFolder, fileName) Then
                    WriteLog("Mjam ungueltiger orderKey " & auftragsNr)
                    Continue For
                End If

                If Not geladeneDataien.Contains(fileName) Then
                    Try
                        Dim json_order = orderItem

                        xmlLW = xmlLW.Replace("@restaurantid", CStr(orderItem("restaurantId")))
                        xmlLW = xmlLW.Replace("@newcustomer", "true")
                        xmlLW = xmlLW.Replace("@source", CStr(orderItem("platform")))
                        xmlLW = xmlLW.Replace("@paymentreference", "")
                        xmlLW = xmlLW.Replace("@paymentmethod", CStr(orderItem("paymentMethod")))
                        xmlLW = xmlLW.Replace("@paysexact", "true")
                        xmlLW = xmlLW.Replace("@alternativeamount", "0")
                        ' A missing paymentMethod gives Nothing and Contains then throws, so the
                        ' order is logged by the inner catch and not written. The Boolean is
                        ' written as "True" or "False".
                        xmlLW = xmlLW.Replace("@electronicallypaid", CStr(orderItem("paymentMethod")).Contains("Online"))

                        xmlLW = xmlLW.Replace("@customerbusinessname", CStr(orderItem("customer")("company")))
                        xmlLW = xmlLW.Replace("@customername", CStr(orderItem("customer")("name")))
                        xmlLW = xmlLW.Replace("@firstname", "")
                        xmlLW = xmlLW.Replace("@lastname", "")
                        xmlLW = xmlLW.Replace("@customertelephone", CStr(orderItem("customer")("phoneNumber")))
                        xmlLW = xmlLW.Replace("@email", "")
                        xmlLW = xmlLW.Replace("@deliveryarea", CStr(orderItem("customer")("extraAddressInfo")))
                        xmlLW = xmlLW.Replace("@postcode", CStr(orderItem("customer")("postalCode")))
                        xmlLW = xmlLW.Replace("@city", CStr(orderItem("customer")("city")))
                        xmlLW = xmlLW.Replace("@street", CStr(orderItem("customer")("street")))
                        xmlLW = xmlLW.Replace("@housenumber", CStr(orderItem("customer")("streetNumber")))
                        xmlLW = xmlLW.Replace("@entrance", CStr(orderItem("customer")("building")))
                        xmlLW = xmlLW.Replace("@stock", CStr(orderItem("customer")("floor")))
                        xmlLW = xmlLW.Replace("@door", CStr(orderItem("customer")("door")))
                        xmlLW = xmlLW.Replace("@customerremarks", CStr(orderItem("remark")))

                        Dim xmlProducts As String = ""

                        ' An order without products throws here and is not written.
                        For Each prodItem In orderItem("products")
                            Dim xmlProduct As String = "<product>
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
                            xmlProduct = xmlProduct.Replace("@product_productid", CStr(prodItem("name")))
                            ' The count is copied unchanged; a missing count converts to Nothing,
                            ' which removes the placeholder.
                            xmlProduct = xmlProduct.Replace("@product_number", CStr(prodItem("count")))
                            xmlProduct = xmlProduct.Replace("@product_name", CStr(prodItem("name")))
                            xmlProduct = xmlProduct.Replace("@product_price", CStr(prodItem("price")))
                            xmlProduct = xmlProduct.Replace("@product_categoryname", CStr(prodItem("category")))

                            Dim xmlModifier As String = ""
                            If prodItem("sideDishes") IsNot Nothing Then
                                For Each modifierItem In prodItem("sideDishes")
                                    Dim xmlModifierItem As String = "  <sidedish>
    <id></id>
    <name><![CDATA[@sidedish_name]]></name>
    <price>@sidedish_price</price>
  </sidedish>"
                                    xmlModifierItem = xmlModifierItem.Replace("@sidedish_name", CStr(modifierItem("name")))
                                    xmlModifierItem = xmlModifierItem.Replace("@sidedish_price", CStr(modifierItem("price")))
                                    xmlModifier &= xmlModifierItem
                                Next
                            End If
                            xmlProduct = xmlProduct.Replace("@sidedishes", xmlModifier)
                            xmlProducts &= xmlProduct
                        Next


                        Dim fees As JToken = orderItem("fees")


                        'Steht nur bei essend
                        If fees IsNot Nothing Then
                            For Each prodItem In orderItem("fees")
                                'Steht nur bei essend
                                Dim xmlProduct As String = "<product>
<productid>@product_productid</productid>
<number>@product_number</number>
<name><![CDATA[@product_name]]></name>
<price>@product_price</price>
<categoryname><![CDATA[@product_categoryname]]></categoryname>
</product>
"
                                xmlProduct = xmlProduct.Replace("@product_productid", CStr(prodItem("name")))
                                xmlProduct = xmlProduct.Replace("@product_number", 1)
                                xmlProduct = xmlProduct.Replace("@product_name", CStr(prodItem("name")))
                                xmlProduct = xmlProduct.Replace("@product_price", CStr(prodItem("value")))
                                xmlProduct = xmlProduct.Replace("@product_categoryname", Systems.mjam.ToString)
                                xmlProducts &= xmlProduct
                            Next
                        End If


                        Dim discounts As JToken = orderItem("discounts")

                        'Steht nur bei essend
                        If discounts IsNot Nothing Then
                            For Each prodItem In orderItem("discounts")
                                'Steht nur bei essend
                                Dim xmlProduct As String = "<product>
<productid>@product_productid</productid>
<number>@product_number</number>
<name><![CDATA[@product_name]]></name>
<price>@product_price</price>
<categoryname><![CDATA[@product_categoryname]]></categoryname>
</product>
"
                                xmlProduct = xmlProduct.Replace("@product_productid", CStr(prodItem("name")))
                                xmlProduct = xmlProduct.Replace("@product_number", 1)
                                xmlProduct = xmlProduct.Replace("@product_name", CStr(prodItem("name")))
                                xmlProduct = xmlProduct.Replace("@product_price", CStr(prodItem("value")))
                                xmlProduct = xmlProduct.Replace("@product_categoryname", Systems.mjam.ToString)
                                xmlProducts &= xmlProduct
                            Next
                        End If

                        xmlLW = xmlLW.Replace("@products", xmlProducts)


                        ' Subtotal and total are both taken from totalPrice, and the delivery
                        ' costs are always written as 0.
                        xmlLW = xmlLW.Replace("@subtotal", CStr(orderItem("totalPrice")))
                        xmlLW = xmlLW.Replace("@deliverycosts", 0)


                        ' Must come before @total: "@total" is a prefix of "@totalDiscount", so
                        ' replacing it first would leave "Discount" behind the value.
                        xmlLW = xmlLW.Replace("@totalDiscount", CStr(orderItem("totalDiscount")))
                        xmlLW = xmlLW.Replace("@total", CStr(orderItem("totalPrice")))

                        Dim requestedDeliveryTimeIsAsap As JToken = orderItem("requestedDeliveryTime")


                        Dim deliveryTime As DateTime = TimestampToDate(orderItem("requestedDeliveryTime"))
                        ' The DateTime is converted to text with the current culture, so the
                        ' format depends on the machine's regional settings.
                        xmlLW = xmlLW.Replace("@deliverytime", deliveryTime)


                        Dim orderDate As DateTime = TimestampToDate(orderItem("orderDate"))
                        xmlLW = xmlLW.Replace("@orderdate", orderDate)

                        ' Must stay last, because "@delivery" is a prefix of @deliveryarea,
                        ' @deliverycosts and @deliverytime. The value is True only when orderType
                        ' is "lieferung".
                        xmlLW = xmlLW.Replace("@delivery", orderItem("orderType") = "lieferung")


                        ' An existing file is never overwritten, yet the order is still marked as
                        ' handled below.
                        If Not IO.File.Exists(fileName) Then
                            WriteLog("Mjam Create File " & fileName)
                            IO.File.WriteAllText(fileName, xmlLW)
                        Else
                            WriteLog("File exists " & fileName)
                        End If
                        ' Marked only once its file is written, so an order that failed is tried again.
                        geladeneDataien.Add(fileName)
                    Catch ex As Exception
                        ' A failed order is logged; the later orders of the file are still converted.
                        WriteLog("Mjam Fehler bei Bestellung " & auftragsNr & " " & ex.Message)
                    End Try


                End If
            Next

        Catch ex As Exception
            WriteLog("Mjam Fehler beim lesen der Datei " & ex.Message)
            WriteLog("Mjam " & ex.StackTrace)
        End Try


    End Sub
    ''' <summary>
    ''' "ASAP" gives the current time; any other value is read as milliseconds since 1970-01-01 UTC,
    ''' after braces are stripped, and converted to local time. Example: "{86400000}" becomes
    ''' 86400000 ms, one day, so 1970-01-02 00:00 UTC shown in local time. A missing value makes
    ''' Clean throw, so it is logged and the current time is returned, as for any unparsable text.
    ''' </summary>
    Public Shared Function TimestampToDate(jToken As String) As DateTime
        Try
            If jToken = "ASAP" Then
                Return Now
            End If

            Dim startDate As DateTime = DateTime.ParseExact("19700101", "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
            Return DateTime.SpecifyKind(startDate, DateTimeKind.Utc).AddMilliseconds(CDbl(Clean(jToken))).ToLocalTime()
        Catch ex As Exception
            WriteLog("Mjam TimestampToDate  " & ex.Message)
        End Try
        Return Now()
    End Function
    Public Shared Function Clean(ByVal s As String)
        ' Removes every brace, wherever it appears in the text.
        Return s.Replace("{", "").Replace("}", "")

    End Function

    ''' <summary>
    ''' True when the file lies anywhere below folder, subfolders included. Example: folder "C:\out"
    ''' accepts "C:\out\a\1.xml" but rejects "C:\out\..\1.xml", which resolves to "C:\1.xml".
    ''' </summary>
    Private Shared Function IsInsideFolder(folder As String, filePath As String) As Boolean
        Dim basePath As String = IO.Path.GetFullPath(folder & FolderUtil.Pfad("\"))
        ' The trailing separator keeps "C:\out" from accepting a sibling such as "C:\outx\1.xml"
        ' by a plain prefix match.
        If Not basePath.EndsWith(IO.Path.DirectorySeparatorChar) Then
            basePath &= IO.Path.DirectorySeparatorChar
        End If
        Dim fullPath As String = IO.Path.GetFullPath(filePath)
        ' The length check rejects a path equal to the folder itself; the comparison ignores case,
        ' as Windows paths do.
        Return fullPath.Length > basePath.Length AndAlso fullPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase)
    End Function

End Class
