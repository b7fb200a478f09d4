' Turns an AppSmart order XML file into one file per order in a target folder by filling
' placeholders in a template file with values from each order element. Payment codes, customer
' fields, items with side dishes, an optional discount line and the computed total are all written
' into the template text. geladeneDataien remembers every target path this instance has handled,
' across Convert calls, so an order is converted at most once per instance. Existing files are
' never overwritten. ToDecimal and TimestampToDate turn the raw amounts and times into values.
Imports System.IO
Imports System.Xml
Imports IntraSell_DLL.ModuleLog

Public Class ClassAppSmartToLieferservice
    Implements IConverter
    ''' <summary>
    ''' This list holds the full target paths already handled by this instance. Entries are only
    ''' ever added, so it grows for the life of the object.
    ''' </summary>
    Public geladeneDataien As List(Of String)
    Public Sub New()
        geladeneDataien = New List(Of String)
    End Sub

    Public Sub Convert(targetFolder As String, inputXMLFilename As String, throwErros As Boolean) Implements IConverter.Convert
        Try
            WriteLog("AppSmart convert XML to files in " & targetFolder & " from file " & inputXMLFilename)
            Directory.CreateDirectory(targetFolder)
            Dim doc = New XmlDocument()
            ' Without a resolver, loading does not fetch external DTDs or entities that the XML
            ' refers to.
            doc.XmlResolver = Nothing
            doc.Load(inputXMLFilename)
            ' GetElementsByTagName finds order elements at any depth, not only direct children of
            ' the root.
            Dim orderslist = doc.GetElementsByTagName("order")
            For Each order As XmlElement In orderslist
                'Lieferservice template
                Dim big_template = File.ReadAllText("empty_lieferservice_template.xml")
                Dim orderid = order.Item("id").InnerText
                Dim filename = targetFolder & FolderUtil.Pfad("\") & orderid & ".xml"
                ' An id containing path parts such as "..\x" would resolve outside targetFolder,
                ' so such orders are logged and skipped.
                If Not IsInsideFolder(targetFolder, filename) Then
                    WriteLog("AppSmart ungueltige Bestellnummer " & orderid)
                    Continue For
                End If
                ' A repeated id, in the same file or a later call, is skipped before any work is
                ' done.
                If geladeneDataien.Contains(filename) = True Then
                    Continue For
                End If
                geladeneDataien.Add(filename)
                Dim kommentar As String = ""

                Dim ordernode As XmlElement = order


                big_template = big_template.Replace("@restaurantid", "0")
                big_template = big_template.Replace("@newcustomer", "true")


                big_template = big_template.Replace("@source", order.Item("broker").InnerText)



                Dim ordernode_payment = ordernode("payment")
                big_template = big_template.Replace("@paymentreference", "")
                Dim payment As String = ordernode_payment.Item("type").InnerText
                ' Code 0 maps to cash, 1 to card on site and 3 to online payment. Any other code
                ' is written through as its raw digits.
                If payment = "0" Then
                    payment = "Barzahlung"
                Else
                    If payment = "1" Then
                        payment = "EC Karte (vor Ort)"
                    Else
                        If payment = "3" Then
                            payment = "Onlinezahlung"
                        End If
                    End If
                End If
                big_template = big_template.Replace("@paymentmethod", payment)
                big_template = big_template.Replace("@paysexact", "true")
                big_template = big_template.Replace("@alternativeamount", "0")
                ' The Boolean is converted implicitly to the text "True" or "False".
                big_template = big_template.Replace("@electronicallypaid", (payment = "Onlinezahlung"))

                Dim ordernode_customer = ordernode("customer")
                big_template = big_template.Replace("@customerbusinessname", ordernode_customer.Item("companyname").InnerText)
                big_template = big_template.Replace("@customername", ordernode_customer.Item("firstname").InnerText & " " & ordernode_customer.Item("lastname").InnerText)
                big_template = big_template.Replace("@firstname", ordernode_customer.Item("firstname").InnerText)
                big_template = big_template.Replace("@lastname", ordernode_customer.Item("lastname").InnerText)
                big_template = big_template.Replace("@customertelephone", ordernode_customer.Item("phone").InnerText)
                big_template = big_template.Replace("@email", "")
                big_template = big_template.Replace("@deliveryarea", ordernode_customer.Item("department").InnerText)
                big_template = big_template.Replace("@postcode", ordernode_customer.Item("zip").InnerText)
                big_template = big_template.Replace("@city", ordernode_customer.Item("location").InnerText)
                big_template = big_template.Replace("@street", ordernode_customer.Item("street").InnerText)
                big_template = big_template.Replace("@housenumber", ordernode_customer.Item("house").InnerText)
                big_template = big_template.Replace("@entrance", "")
                big_template = big_template.Replace("@stock", "")
                big_template = big_template.Replace("@door", "")


                ' Item returns Nothing for a missing child, so these optional fields are checked
                ' first. A missing required field above throws and ends the run.
                If IsNothing(ordernode_customer.Item("addressinfo")) = False Then
                    If ordernode_customer.Item("addressinfo").InnerText.Trim().ToString().Length > 0 Then
                        ' Remarks collect as CRLF-terminated lines in kommentar and end up in
                        ' @customerremarks.
                        kommentar += "Adressenbemerkung: " & ordernode_customer.Item("addressinfo").InnerText & Chr(13) & Chr(10)
                    End If
                End If

                If IsNothing(ordernode_customer.Item("customerinfo")) = False Then
                    If ordernode_customer.Item("customerinfo").InnerText.Trim().ToString().Length > 0 Then
                        kommentar += "Kundenbemerkung: " & ordernode_customer.Item("customerinfo").InnerText & Chr(13) & Chr(10)
                    End If
                End If


                Dim products As String = ""

                For Each itm As XmlElement In order.Item("itemlist")
                    ' Name and category go into CDATA, so characters like & or < in them need no
                    ' escaping. The price and id fields are inserted raw.
                    Dim curproduct As String = "<product>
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
                    curproduct = curproduct.Replace("@product_productid", itm.Item("articleno").InnerText)
                    curproduct = curproduct.Replace("@product_number", itm.Item("count").InnerText)
                    curproduct = curproduct.Replace("@product_name", itm.Item("name").InnerText)
                    curproduct = curproduct.Replace("@product_price", itm.Item("price").InnerText)
                    curproduct = curproduct.Replace("@product_categoryname", "")

                    If IsNothing(itm.Item("info")) = False Then
                        Dim info As String = itm.Item("info").InnerText

                        If info IsNot Nothing Then
                            ' Info of one character or less is ignored. For example, "x" adds
                            ' nothing, while "ohne Zwiebeln" adds a wish line.
                            If info.Length > 1 Then
                                kommentar += "Wunsch: " & itm.Item("name").InnerText & "***" & info & "***" & Chr(13) & Chr(10)
                            End If
                        End If

                    End If


                    Dim beilagen As String = ""
                    ' The test looks only at a direct child, but GetElementsByTagName then
                    ' collects item elements at any depth below this item.
                    If itm.Item("item") IsNot Nothing Then
                        For Each option1 As XmlElement In itm.GetElementsByTagName("item")
                            If option1.Item("name").InnerText <> "" Then
                                Dim beilage As String = "  <sidedish>
    <id></id>
    <name><![CDATA[@sidedish_name]]></name>
    <price>@sidedish_price</price>
  </sidedish>"
                                ' For example, count 2 and name "Käse" give "mit 2x Käse".
                                beilage = beilage.Replace("@sidedish_name", "mit " & option1("count").InnerText & "x " & option1("name").InnerText)
                                beilage = beilage.Replace("@sidedish_price", option1("price").InnerText)
                                beilagen &= beilage
                            End If
                        Next
                    End If
                    curproduct = curproduct.Replace("@sidedishes", beilagen)

                    products &= curproduct
                Next

                Dim orderdiscount As XmlElement = order.Item("orderdiscount")
                If orderdiscount IsNot Nothing Then
                    If order.Item("orderdiscount").InnerText <> "" Then
                        ' This adds one discount product per child node of the element. A plain
                        ' text value has one child, so it gives a single line priced at the whole
                        ' discount.
                        For Each option2 As Object In order.Item("orderdiscount")
                            Dim curproduct As String = "<product>
<productid>@product_productid</productid>
<number>@product_number</number>
<name><![CDATA[@product_name]]></name>
<price>@product_price</price>
<categoryname><![CDATA[@product_categoryname]]></categoryname>
</product>
"
                            curproduct = curproduct.Replace("@product_productid", "Rabatt")
                            curproduct = curproduct.Replace("@product_number", 1)
                            curproduct = curproduct.Replace("@product_name", "Rabatt")
                            curproduct = curproduct.Replace("@product_price", order.Item("orderdiscount").InnerText)
                            curproduct = curproduct.Replace("@product_categoryname", "")

                            products &= curproduct
                        Next
                    End If

                End If


                big_template = big_template.Replace("@products", products)
                big_template = big_template.Replace("@subtotal", order.Item("orderprice").InnerText)
                big_template = big_template.Replace("@deliverycosts", order.Item("deliverycosts").InnerText)
                ' When the discount element is absent, the new value is Nothing, and
                ' String.Replace then simply removes the placeholder.
                big_template = big_template.Replace("@totalDiscount", orderdiscount?.InnerText)

                Dim total = order.Item("orderprice").InnerText

                Try
                    ' The discount is added as given, so 20.50 + 2.00 + -3.00 gives 19.5.
                    ' Unparseable parts count as 0 in ToDecimal, and on any other failure total
                    ' stays the raw order price.
                    total = CDec(ToDecimal(order.Item("orderprice").InnerText) + ToDecimal(order.Item("deliverycosts").InnerText) + ToDecimal(orderdiscount?.InnerText))
                Catch ex As Exception
                    ' nix
                End Try

                ' This must run after @totalDiscount is replaced, or its "@total" prefix would be
                ' overwritten with the total.
                big_template = big_template.Replace("@total", total)
                big_template = big_template.Replace("@deliverytime", TimestampToDate(order.Item("deliverytime").InnerText))
                big_template = big_template.Replace("@orderdate", TimestampToDate(order.Item("ordertime").InnerText))
                'abholung oder lieferung
                big_template = big_template.Replace("@delivery", order.Item("notification").InnerText = "0") ' 0 = anliefern 1 = abholen
                big_template = big_template.Replace("@customerremarks", kommentar)

                ' An existing file is left untouched, but its path is still marked as handled
                ' above.
                If File.Exists(filename) = False Then
                    WriteLog("AppSmart Create File " & filename)
                    File.WriteAllText(filename, big_template)
                Else
                    WriteLog("File exists " & filename)
                End If
            Next
        Catch e As Exception
            ' Any exception ends processing of the remaining orders in the file. It is
            ' logged, and thrown on when the caller asks for it.
            WriteLog("AppSmart Fehler beim lesen der Datei " & e.Message)
            WriteLog("AppSmart " & e.StackTrace)
            If throwErros Then Throw
        End Try
    End Sub

    Private Shared Function IsInsideFolder(folder As String, filePath As String) As Boolean
        ' The trailing separator keeps "C:\out" from matching a sibling such as
        ' "C:\outside\1.xml". The comparison ignores case.
        Dim baseFull As String = Path.GetFullPath(folder).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        Return Path.GetFullPath(filePath).StartsWith(baseFull, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Shared Function ToDecimal(ByVal dblStr As String) As Decimal
        Dim ergebnis As Decimal = New Decimal()
        ' The parse uses the invariant culture with a point as decimal separator. Empty, Nothing
        ' or unparseable text leaves the result at 0.
        Double.TryParse(dblStr, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, ergebnis)
        Return ergebnis
    End Function
    Public Shared Function TimestampToDate(dateStr As String) As Date
        Dim d As Date
        Try

            ' "ASAP" and any text that fails DateTime.Parse, which uses the current culture, both
            ' yield the current time, and only the failure is logged.
            If dateStr = "ASAP" Then
                Return Now()
            End If

            d = DateTime.Parse(dateStr)
        Catch ex As Exception
            WriteLog("appsmart TimestampToDate  " & ex.Message)
            d = Now()
        End Try

        Return d
    End Function
    Public Shared Function Clean(ByVal s As String)
        ' This removes every curly brace. A Nothing argument throws NullReferenceException.
        Return s.Replace("{", "").Replace("}", "")
    End Function

End Class
