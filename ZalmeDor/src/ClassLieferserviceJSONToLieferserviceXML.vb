Imports System.IO
Imports IntraSell_DLL.ModuleLog
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


''' <summary>
''' Converts order JSON from the delivery platforms into XML files built from a template, keeps
''' track of the files this instance has written, and hands converted files to the Vorgang loader.
''' </summary>
Public Class ClassLieferserviceJSONToLieferserviceXML
    ''' <summary>
    ''' Lives as long as the instance; once a target file name is here, a later ConvertOrder for the
    ''' same id and key returns Nothing instead of a path.
    ''' </summary>
    Dim geladeneDataien As List(Of String) = New List(Of String)
    Dim extractVorgangBradaVik As ExtractVorgangBradaVik = New ExtractVorgangBradaVik


    ' This Call Returns a list of converted files to xml in destination folder
    Function Convert(ByVal targetFolder As String, ByVal inputJSONFile As String, ByVal system As Systems) As List(Of String)

        Dim resultList As List(Of String) = New List(Of String)

        Try
            WriteLog($"{system} convert JSON to file in {targetFolder}")

            Dim serializer = New JsonSerializer
            Dim JSONRead As String = File.ReadAllText(inputJSONFile)

            'the hungrylama may provide an array of orders, we will try to extract an ordersarray and if its possible we are done quickly
            'and just add each order to our conversion and return it
            'otherwise we ain not dealing with an orders list but with a single order object
            'besides that the hungrylama may provide an orders array for all existing orders, for delivery orders and for pickup orders
            'this is not suitable for this order and has to be dealt with when writing the xml 

            Dim files As Object
            Try
                ' Three input shapes are handled: a top-level array of orders, an object with an
                ' "orders" member, or a single order object.
                files = JsonConvert.DeserializeObject(JSONRead)
                If TypeOf files Is JArray Then
                    ' Each array element must be a JObject; if an element is not, the inner Catch
                    ' logs it, the Else branch below then fails to cast the array and the outer
                    ' Catch returns only the orders converted so far.
                    For Each order As JObject In CType(files, JArray)
                        resultList.Add(ConvertOrder(targetFolder, order, system))
                    Next
                    Return resultList
                End If
            Catch ex As Exception
                ' If parsing itself failed, files stays Nothing, the test below is false, and the
                ' Else branch parses again, throws, and ends in the outer Catch with an empty
                ' list.
                WriteLog($"{system} Fehler beim lesen der HungryLama Datei: {ex.Message}")
            End Try

            If TypeOf files Is JObject AndAlso CType(files, JObject)("orders") IsNot Nothing Then
                ' The text is parsed again instead of reusing files, and each element under
                ' "orders" is converted separately.
                Dim jsonorders As JObject = CType(JsonConvert.DeserializeObject(JSONRead), JObject)
                Dim orders As JToken = jsonorders("orders")
                For Each order As JObject In orders
                    resultList.Add(ConvertOrder(targetFolder, order, system))
                Next
            Else
                Dim orders As JObject
                orders = CType(JsonConvert.DeserializeObject(JSONRead), JObject)
                resultList.Add(ConvertOrder(targetFolder, orders, system))
            End If

        Catch ex As Exception
            WriteLog($"{system} Fehler beim lesen der Datei: {ex.Message}")
            WriteLog($"{system} " & ex.StackTrace)
        End Try
        ' Entries can be Nothing where ConvertOrder rejected or skipped an order, so callers must
        ' check each one.
        Return resultList
    End Function

    'converts an order object into an xml file according to the established POSapi Lieferservice Template
    'the created xml file name will be orderid_orderkey.xml to avoid collisions
    Function ConvertOrder(ByVal targetFolder As String, ByVal order As JObject, ByVal system As Systems) As String
        Try
            WriteLog($"{system} convert JSON to file in {targetFolder}")

            'avoid th elast slash being present as if a file name is to be appended, it ist just done with casting the name.
            If Not targetFolder.EndsWith(FolderUtil.Pfad("\")) Then
                targetFolder = targetFolder + FolderUtil.Pfad("\")
            End If

            Dim orderId As String = order("id")
            Dim orderKey As String = order("orderKey")
            ' File names combine id and order key; for id "42" and key "ab" the targets are
            ' "42_ab.xml" and "42_ab.json.debug".
            orderId = orderId & "_" & orderKey
            Dim targetFilename As String = targetFolder & orderId & ".xml"

            Dim jsonDebugFile As String = targetFolder & orderId & ".json.debug"
            ' Rejects ids or keys that would resolve outside the target folder or into a
            ' subfolder, for example ones containing "..\" or a separator.
            If Not IsInsideFolder(targetFolder, targetFilename) OrElse Not IsInsideFolder(targetFolder, jsonDebugFile) Then
                WriteLog(CInt(system) & " Ungültige Bestell-ID für Dateinamen: " & orderId)
                Return Nothing
            End If
            Try
                ' The debug copy is optional: a failure is logged and conversion continues.
                File.WriteAllText(jsonDebugFile, JsonConvert.SerializeObject(order))
            Catch ex As Exception
                WriteLog(CInt(system) & " Fehler beim Erstellen der Debug Datei " & ex.Message)
            End Try

            ' An empty Then makes repeats fall through to Return Nothing at the end.
            If geladeneDataien.Contains(targetFilename) Then

            Else

                Dim jobj As JObject
                jobj = order

                ' The template is read relative to the current directory, and placeholders are
                ' replaced as plain text, so replacement order matters wherever one placeholder is
                ' a prefix of another.
                Dim XMLContent As String = File.ReadAllText("empty_lieferservice_template.xml")
                XMLContent = XMLContent.Replace("@restaurantid", CStr(order("restaurantId")))
                XMLContent = XMLContent.Replace("@newcustomer", "true")
                '<facebook/hungrylama/bradavik/yippie/foodpanda/...>
                XMLContent = XMLContent.Replace("@source", CStr(order("platform")))
                XMLContent = XMLContent.Replace("@paymentmethod", MapPaymentMethod(order("paymentMethod")))
                XMLContent = XMLContent.Replace("@alternativeamount", "0")
                ' The comparison yields a Boolean, which Replace receives as the text "True" or
                ' "False".
                XMLContent = XMLContent.Replace("@electronicallypaid", LCase(CType(order("isPaid"), String)) = "true")

                XMLContent = XMLContent.Replace("@customerbusinessname", CStr(order("customer")("companyName")))
                XMLContent = XMLContent.Replace("@customername", CStr(order("customer")("name")))
                XMLContent = XMLContent.Replace("@firstname", "")
                ' The whole customer name goes into the last name, and the first name stays empty.
                XMLContent = XMLContent.Replace("@lastname", CStr(order("customer")("name")))
                XMLContent = XMLContent.Replace("@customertelephone", CStr(order("customer")("phoneNumber")))
                XMLContent = XMLContent.Replace("@email", CStr(order("customer")("email")))
                XMLContent = XMLContent.Replace("@street", CStr(order("customer")("street")))
                XMLContent = XMLContent.Replace("@housenumber", CStr(order("customer")("streetNumber")))
                XMLContent = XMLContent.Replace("@postcode", CStr(order("customer")("postalCode")))
                XMLContent = XMLContent.Replace("@deliveryarea", "")
                XMLContent = XMLContent.Replace("@city", CStr(order("customer")("city")))
                XMLContent = XMLContent.Replace("@entrance", CStr(order("customer")("extraAddressInfo")))
                XMLContent = XMLContent.Replace("@stock", "")
                XMLContent = XMLContent.Replace("@door", "")
                XMLContent = XMLContent.Replace("@customerremarks", CStr(order("remark")))
                Dim productscontent As String = ""
                For Each product In order("products")
                    Dim product_categoryname As String = product("category")
                    Dim product_name As String = product("name")

                    Dim current_xml_lieferservice_template As String =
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

                    'ID may be null!
                    current_xml_lieferservice_template = current_xml_lieferservice_template.Replace("@product_productid", CStr(product("id")))
                    current_xml_lieferservice_template = current_xml_lieferservice_template.Replace("@product_number", CStr(product("count")))
                    Dim remark As String = ""
                    Try
                        ' A missing or empty remark leaves the name unchanged; otherwise "Pizza"
                        ' with remark "ohne Zwiebeln" becomes "Pizza Wunsch: ohne Zwiebeln".
                        remark = product("remark")
                        If remark <> "" Then
                            remark = " Wunsch: " & remark
                        End If
                    Catch ex As Exception
                    End Try

                    current_xml_lieferservice_template = current_xml_lieferservice_template.Replace("@product_name", CStr(product("name")) & remark)
                    ' FixPrice returns the unit price as it is, not multiplied by the count; a
                    ' price of 7.5 with a count of 2 still writes 7.5.
                    current_xml_lieferservice_template = current_xml_lieferservice_template.Replace("@product_price", FixPrice(product("price"), product("count"), system))
                    current_xml_lieferservice_template = current_xml_lieferservice_template.Replace("@product_categoryname", product_categoryname)
                    Dim sidedbishescontent As String = ""
                    ' Side dishes are optional; without them the sidedishesinfo element stays
                    ' empty.
                    If product("sideDishes") IsNot Nothing Then
                        For Each sidedish In product("sideDishes")
                            Dim sidedish_template As String = "  <sidedish>
    <id>@sidedish_id</id>
    <count>@sidedish_count</count>
    <name><![CDATA[@sidedish_name]]></name>
    <price>@sidedish_price</price>
  </sidedish>"
                            sidedish_template = sidedish_template.Replace("@sidedish_id", CStr(sidedish("id")))
                            sidedish_template = sidedish_template.Replace("@sidedish_count", CStr(sidedish("count")))
                            sidedish_template = sidedish_template.Replace("@sidedish_name", CStr(sidedish("name")))
                            ' Only hungrylama side dishes keep their price; for every other system
                            ' they are written with price 0, so they add nothing to the product
                            ' lines.
                            If system = Systems.hungrylama Then
                                sidedish_template = sidedish_template.Replace("@sidedish_price", CStr(sidedish("price")))
                            Else
                                'By request from bradavik to revert change from v1.10.10
                                'Sidedishes from bradavik aren't priced correctly. Therefore we will assume that they have no character.
                                'compare discussion with BradaVik on 02.04.2020 (Slack)
                                sidedish_template = sidedish_template.Replace("@sidedish_price", "0")
                            End If
                            sidedbishescontent = sidedbishescontent & sidedish_template
                        Next
                    End If
                    current_xml_lieferservice_template = current_xml_lieferservice_template.Replace("@sidedishes", sidedbishescontent)


                    productscontent = productscontent & current_xml_lieferservice_template
                Next
                ' Each discount becomes an extra product line with productid "Rabatt" and category
                ' "Gebühren".
                Dim discounts As JToken = order("discounts")
                If discounts IsNot Nothing Then
                    For Each discount In order("discounts")
                        Dim discount_name As JToken = discount("name")
                        Dim discount_price As JToken = discount("price")

                        ' A discount without a name or price member makes ToString throw, which
                        ' the outer Catch turns into a Nothing result for the whole order; the
                        ' non-short-circuit And evaluates both sides.
                        If discount_name.ToString <> "" And discount_price.ToString <> "" Then
                            Dim discount_temaplte_string As String =
                                "<product>
                                                        <productid>@product_productid</productid>
                                                        <number>@product_number</number>
                                                        <name><![CDATA[@product_name]]></name>
                                                        <price>@product_price</price>
                                                        <categoryname><![CDATA[@product_categoryname]]></categoryname>
                                                        </product>
"
                            discount_temaplte_string = discount_temaplte_string.Replace("@product_productid", "Rabatt")
                            discount_temaplte_string = discount_temaplte_string.Replace("@product_number", CStr(discount("count")))
                            discount_temaplte_string = discount_temaplte_string.Replace("@product_name", CStr(discount("name")))
                            discount_temaplte_string = discount_temaplte_string.Replace("@product_price", CStr(discount("price")))
                            discount_temaplte_string = discount_temaplte_string.Replace("@product_categoryname", "Gebühren")
                            productscontent = productscontent & discount_temaplte_string
                        End If
                    Next
                End If

                XMLContent = XMLContent.Replace("@products", productscontent)
                ' The JSON "total" field feeds the XML subtotal, and "totalPrice" feeds the XML
                ' total.
                XMLContent = XMLContent.Replace("@subtotal", CType(order("total"), String))
                XMLContent = XMLContent.Replace("@deliverycosts", CType(order("deliveryCosts"), String))
                XMLContent = XMLContent.Replace("@total", CType(order("totalPrice"), String))

                ' Starts from the current time as the fallback: a non-empty requestedPickupTime
                ' wins, otherwise requestedDeliveryTime is used, and any conversion error keeps
                ' the fallback.
                Dim deliverytime As DateTime = DateTime.Now
                Try
                    If IntraSell_DLL.FunctionsDB.IsNull(order("requestedPickupTime")) = False Then
                        If Not String.IsNullOrEmpty(order("requestedPickupTime").ToString) Then
                            deliverytime = order("requestedPickupTime")
                        Else
                            deliverytime = order("requestedDeliveryTime")
                        End If
                    Else
                        deliverytime = order("requestedDeliveryTime")
                    End If
                Catch ex As Exception
                Finally
                    ' Finally substitutes the time even after an error; a parsed UTC time is
                    ' shifted to local time, while DateTime.Now is already local and stays the
                    ' same.
                    XMLContent = XMLContent.Replace("@deliverytime", deliverytime.ToLocalTime())
                End Try

                Dim orderdate As DateTime = DateTime.Now
                Try
                    ' A missing or unparsable orderDate keeps the current time.
                    orderdate = order("orderDate")
                Catch ex As Exception
                Finally
                    XMLContent = XMLContent.Replace("@orderdate", orderdate.ToLocalTime())
                End Try
                Try
                    ' Only the exact lowercase "pickup" counts as pickup. "@delivery" is replaced
                    ' last because "@deliveryarea", "@deliverycosts" and "@deliverytime" begin
                    ' with it and would otherwise be damaged.
                    Dim isPickUp As Boolean = (CType(order("orderType"), String)) = "pickup"
                    XMLContent = XMLContent.Replace("@delivery", Not isPickUp)

                Catch ex As Exception
                End Try


                ' An existing file is left as it is, but its name is still recorded and returned,
                ' so the caller loads the earlier file.
                If Not File.Exists(targetFilename) Then
                    WriteLog("Lieferservice POSAPI Create File " & targetFilename)
                    File.WriteAllText(targetFilename, XMLContent)
                Else
                    WriteLog("File exists " & targetFilename)
                End If
                ' Marked only once its file is written, so an order that failed is converted again.
                geladeneDataien.Add(targetFilename)

                Return targetFilename
            End If

        Catch ex As Exception
            ' Any failure, such as a missing template or missing customer data, is logged and
            ' results in Nothing.
            WriteLog(CInt(system) & " Fehler beim Lesen der Datei " & ex.Message)
            WriteLog(CInt(system) & " " & ex.StackTrace)
        End Try
        Return Nothing
    End Function

    'as all payments are expected by cash
    'By request from hungrylama we want to send "cash" instead of cash as Hungrylama might expand to other payment methods.
    'We therefore map any other technical name to the slang [cash, Bar or Barzahlung etc.]
    Private Function MapPaymentMethod(ByVal paymentMethod As String) As Object
        ' The comparison ignores case, so "cash" or "CASH" becomes "Bar"; any other method name is
        ' passed through unchanged.
        If LCase(paymentMethod) = "cash" Then
            Return "Bar"
        Else
            Return paymentMethod
        End If
    End Function

    Private Function IsInsideFolder(ByVal folder As String, ByVal fileName As String) As Boolean
        ' Both paths are resolved to full form, so "..\" segments are applied before the
        ' comparison.
        Dim baseFull As String = Path.GetFullPath(folder)
        ' The trailing separator stops a sibling folder from matching; "C:\out" must not accept
        ' "C:\output\x.xml".
        If Not baseFull.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
            baseFull &= Path.DirectorySeparatorChar
        End If
        Dim fileFull As String = Path.GetFullPath(fileName)
        ' The file must start with the folder and have no further separator after it, so only
        ' files directly inside the folder pass; "C:\out\..\x.xml" resolves to "C:\x.xml" and
        ' fails.
        Return fileFull.StartsWith(baseFull, StringComparison.OrdinalIgnoreCase) AndAlso
            fileFull.IndexOf(Path.DirectorySeparatorChar, baseFull.Length) < 0
    End Function

    Private Function FixPrice(ByVal price As JToken, ByVal count As JToken, ByVal system As Systems) As Decimal
        Try
            ' Any value that cannot convert to Decimal, including a null price, makes the function
            ' return 0.
            Dim p As Decimal = CType(price, Decimal)
            Dim c As Decimal = CType(count, Decimal)
            Return p
        Catch ex As Exception
            Return 0
        End Try
    End Function


    Public Shared Function UTCStringToDate(ByVal jToken As String) As Date
        ' DateTime.Parse uses the current culture and throws on text it cannot read.
        Return DateTime.Parse(jToken)
    End Function


    ''' <summary>
    ''' Converts each JSON order in the folder to XML in the same folder, loads the result through
    ''' the Vorgang loader, then renames the source so it is not processed again.
    ''' </summary>
    Sub ConvertAndLoadAllFilesInFolder(ByVal sourceFolder As String, ByVal system As String, interfaceSchnittstelle As InterfaceSchnittstelle)
        Dim listOfFiles() As String = IntraSell_DLL.ModuleDOS.ListFilesInFolder(sourceFolder, False, "json")
        For Each filePath In listOfFiles
            If File.Exists(filePath) Then
                ' If reading, parsing or the Systems lookup throws before ConvertOrder returns,
                ' this stays an empty string, which is not Nothing, so the source is still renamed
                ' below.
                Dim convertedFile As String = ""
                Try
                    Dim JSONContent As String = File.ReadAllText(filePath)
                    Dim order As JObject = CType(JsonConvert.DeserializeObject(JSONContent), JObject)
                    ' The system name is matched to Systems ignoring case; an unknown name throws
                    ' and is handled by the Catch.
                    convertedFile = ConvertOrder(sourceFolder, order, CType([Enum].Parse(GetType(Systems), system, True), Systems))
                    If convertedFile IsNot Nothing Then
                        extractVorgangBradaVik.LoadFile(convertedFile, system, interfaceSchnittstelle, True)
                    End If
                Catch ex As Exception
                    IntraSell_DLL.ModuleLog.WriteLog(ex)
                    IntraSell_DLL.ModuleMessages.HandleAppError(ex)
                End Try

                ' Nothing when ConvertOrder wrote no file: the order file stays for the next check.
                If convertedFile IsNot Nothing Then
                    ' File.Move throws when the destination exists, so any earlier ".converted"
                    ' copy is deleted first; deleting a file that does not exist does not throw.
                    File.Delete(filePath & ".converted")

                    File.Move(filePath, filePath & ".converted")
                End If
            End If
        Next
    End Sub
End Class
