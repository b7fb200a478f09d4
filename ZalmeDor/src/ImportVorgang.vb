' Imports one external order, given as a DataSet of tables such as order, customer, amounts,
' product and discount, as a new "AU" order with header and position rows.
' buchVorgang_Create_Auftrag reopens the shared global connection and skips the order if its Woher
' key already exists. Otherwise it has Parse build an in-memory dsVorgang, saves it through table
' adapters, calls SetSummeVorgang and commits, rolling back and rethrowing on any error. Parse
' registers customers and articles through the import helpers and adds net, VAT and gross amounts
' to the header as it goes. Both IsImportiert and Parse build the key as
' "<ExtSystem>:orderid:<id>".
Imports MySql.Data.MySqlClient

Public Class ImportVorgang

    ''' <summary>
    ''' Each call builds a new settings object and reads the same key, so the import method and
    ''' Parse always work with the same connection string.
    ''' </summary>
    Public Function GetConnString() As String
        Dim [SET] As New IntraSell_DLL.ClassSettings
        Return [SET].Read("intrasell_daten_2_ConnectionString")
    End Function

    ''' <summary>
    ''' Returns the saved header row, or Nothing when the order was already imported, because r is
    ''' only set inside the import branch.
    ''' </summary>
    Public Function buchVorgang_Create_Auftrag(ByRef dsOrder As DataSet, ByRef ExtSystem As String, ByRef ExtSystemOrderId As String) As IntraSell_Net_Base.dsVorgang.buchvorgangRow
        IntraSell_DLL.ModuleLog.WriteLog("buchVorgang_Create_Auftrag ExtSystem:" & ExtSystem & ", ExtSystemOrderId:" & ExtSystemOrderId)
        ' Both global setup calls get the same connection string, and every step below works on
        ' the connection held by the global intrasell object.
        Call IntraSell_Net_Base.ModuleGlobal.SetConnection(GetConnString())
        IntraSell_Net_Base.ModuleGlobal.intrasell.Init(GetConnString())
        Dim tr As MySqlTransaction = Nothing
        Dim r As IntraSell_Net_Base.dsVorgang.buchvorgangRow = Nothing
        Try
            ' A connection left open by an earlier call is closed first, because calling Open on
            ' an open connection throws.
            If IntraSell_Net_Base.ModuleGlobal.intrasell.MySQLConn.State = ConnectionState.Open Then
                IntraSell_DLL.ModuleLog.WriteLog("intrasell.MySQLConn is OPEN, CLOSING first")
                IntraSell_Net_Base.ModuleGlobal.intrasell.MySQLConn.Close()
            End If
            IntraSell_DLL.ModuleLog.WriteLog("intrasell.MySQLConn.OPEN")
            IntraSell_Net_Base.ModuleGlobal.intrasell.MySQLConn.Open()

            ' The duplicate check runs on the open connection before the transaction starts, so an
            ' already imported order writes nothing and opens no transaction.
            If IsImportiert(ExtSystem, ExtSystemOrderId) = False Then
                tr = IntraSell_Net_Base.ModuleGlobal.intrasell.MySQLConn.BeginTransaction
                ' Parse runs after BeginTransaction. Its lookups and the customer and article
                ' imports it calls all happen before any of the rows it builds are saved.
                Dim ds As IntraSell_Net_Base.dsVorgang = Parse(dsOrder, ExtSystem, ExtSystemOrderId)
                ' Parse adds exactly one header row, so Rows(0) is the new order's header.
                r = ds.Tables("buchVorgang").Rows(0)

                Dim da1 As New IntraSell_Net_Base.dsVorgangTableAdapters.buchvorgangTableAdapter
                Dim da2 As New IntraSell_Net_Base.dsVorgangTableAdapters.buchvorgang_artikelTableAdapter
                Dim da3 As New IntraSell_Net_Base.dsVorgangTableAdapters.buchvorgaengeeigenschaftenTableAdapter
                da1.Connection = IntraSell_Net_Base.ModuleGlobal.intrasell.MySQLConn
                da3.Connection = IntraSell_Net_Base.ModuleGlobal.intrasell.MySQLConn
                da2.Connection = IntraSell_Net_Base.ModuleGlobal.intrasell.MySQLConn

                ' The header is saved before its positions and properties, and all three adapters
                ' share the transaction's connection.
                da1.Update(ds)
                da2.Update(ds)
                da3.Update(ds.buchvorgaengeeigenschaften)
                ' This runs with the new order's Typ and Nummer after all rows are saved and
                ' before the commit, so its work is covered by the same commit or rollback.
                Call IntraSell_Net_Base.ModuleGlobal.intrasell.vorgang.SetSummeVorgang(r.Typ, r.Nummer)
                tr.Commit()
                IntraSell_DLL.ModuleLog.WriteLog("done IntraSell Auftrag for order_id " & ExtSystemOrderId)
            End If
        Catch ex As Exception
            IntraSell_DLL.ModuleLog.WriteLog("error IntraSell Auftrag for order_id " & ExtSystemOrderId)
            IntraSell_DLL.ModuleLog.WriteLog(ex)
            ' tr is still Nothing when the failure came before BeginTransaction, for example in
            ' Open or IsImportiert, and then there is nothing to roll back.
            If Not tr Is Nothing Then
                tr.Rollback()
            End If
            Throw ex
        End Try
        Return r
    End Function


    ''' <summary>
    ''' Matches only type "AU" orders whose Woher equals the key built from system and order id. No
    ''' wildcards are added to the key. The method needs the connection that
    ''' buchVorgang_Create_Auftrag has just opened.
    ''' </summary>
    Function IsImportiert(ByRef ExtSystem As String, ByRef ExtSystemOrderId As String) As Boolean
        Dim Woher As String = ExtSystem & ":orderid:" & ExtSystemOrderId
        Dim cmd As New MySqlCommand("select 'x' from buchVorgang where Typ = @Typ and Woher like @Woher")
        cmd.Connection = IntraSell_Net_Base.ModuleGlobal.intrasell.MySQLConn
        cmd.Parameters.AddWithValue("Typ", "AU")
        cmd.Parameters.AddWithValue("Woher", Woher)
        Dim o As Object = IntraSell_DLL.FunctionsVars.FirstRow(cmd)
        ' If FirstRow yields Nothing, the late-bound comparison treats it as an empty string, so
        ' the result is False.
        If o = "x" Then
            IntraSell_DLL.ModuleLog.WriteLog("Order " & Woher & " bereits importiert.")
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Each of the single-row tables (order, customer, deliveryaddress, amounts, paydetails,
    ''' paymentmethod) must have at least one row, otherwise Rows(0) throws and the whole import is
    ''' rolled back.
    ''' </summary>
    Private Function Parse(ByRef dsOrder As DataSet, ByRef ExtSystem As String, ByRef ExtSystemOrderId As String) As IntraSell_Net_Base.dsVorgang
        Dim DB As New IntraSell_DLL.IntraSellVorgang
        DB.Init(GetConnString())
        Dim orderXML As DataRow = dsOrder.Tables("order").Rows(0)
        Dim customerXML As DataRow = dsOrder.Tables("customer").Rows(0)
        Dim deliveryaddressXML As DataRow = dsOrder.Tables("deliveryaddress").Rows(0)
        Dim amountsXML As DataRow = dsOrder.Tables("amounts").Rows(0)
        Dim paydetailsXML As DataRow = dsOrder.Tables("paydetails").Rows(0)
        Dim paymentMethodXML As DataRow = dsOrder.Tables("paymentmethod").Rows(0)
        Dim productsXML As DataTable = dsOrder.Tables("products")
        Dim productXML As DataTable = dsOrder.Tables("product")
        Dim sidedishXML As DataTable = dsOrder.Tables("sidedish")
        Dim discountXML As DataTable = dsOrder.Tables("discount")


        IntraSell_DLL.ModuleLog.WriteLog("Parse order " & ExtSystem & " order_id " & orderXML("order_Id") & ", date " & orderXML("orderdate"))
        ' The dataset is kept as element 0 of a one-element array, and every later step works on
        ' dsV(0).
        Dim dsV As IntraSell_Net_Base.dsVorgang() = {New IntraSell_Net_Base.dsVorgang}

        Dim Woher As String = ExtSystem & ":orderid:" & ExtSystemOrderId
        ' The customer number returned here is used for the header, for the new order number and
        ' for discount price lookups.
        Dim KundNr As Object = ImportAdressen.ImportCustomer(ExtSystem, customerXML, deliveryaddressXML)
        ' When this flag is true, products, side dishes and delivery costs get rate 5. For a
        ' product, a positive rate stored on an existing article still wins over it.
        Dim REG_KASSE_MWST_5_PROZENT_AKTIV As Boolean = IntraSell_DLL.FunctionsVars.VarValue_Default("REG_KASSE_MWST_5_PROZENT_AKTIV", False)
        With dsV(0)
            Dim bvheader As IntraSell_Net_Base.dsVorgang.buchvorgangRow = .buchvorgang.NewRow
            bvheader.System = ExtSystem
            bvheader.Status = "Neu"
            bvheader.KundNr = KundNr
            bvheader.Typ = "AU"
            ' The number comes from a separate IntraSellVorgang object set up with the same
            ' connection string, and every position row reuses it.
            bvheader.Nummer = DB.GetNewVorgangNummer("AU", KundNr)
            bvheader.Woher = Woher
            bvheader.Datum = orderXML("orderdate")
            bvheader.Bezahlt = False
            bvheader.Ausgedruckt = False
            bvheader.Abgeschlossen = False

            bvheader.ErstelltAm = Now

            ' "true" and "false" are matched case-insensitively; any other value is copied as it
            ' is. If the column is missing or cannot be converted, the error is only logged and
            ' TransportMethode stays unset.
            Try
                If CStr(orderXML("delivery")).ToLower = "true" Then
                    bvheader.TransportMethode = "Zustellung"
                ElseIf CStr(orderXML("delivery")).ToLower = "false" Then
                    bvheader.TransportMethode = "Abholung"
                Else
                    bvheader.TransportMethode = orderXML("delivery")
                End If
            Catch ex As Exception
                IntraSell_DLL.ModuleLog.WriteLog("Ignored Exception2 in buchVorgang_Create_Auftrag " & ex.Message)
            End Try

            bvheader.Zustellzeit = orderXML("deliverytime")

            ' ASCII encoding turns every non-ASCII character into "?", so "Grüße" becomes "Gr??e". An
            ' order without remarks gets an empty note.
            bvheader.Notiz = CleanNotiz(If(orderXML.Table.Columns.Contains("customerremarks"), orderXML("customerremarks"), ""))
            bvheader.Summe = 0
            bvheader.SummeMWST = 0
            ' Dots become commas before parsing with the current culture, which must therefore use
            ' a comma as decimal separator. For example "24.90" becomes "24,90", which parses to
            ' 24.90.
            bvheader.SummeBrutto = Decimal.Parse(Replace(amountsXML.Item("total"), ".", ","))
            Dim deliverycosts As Decimal
            Dim TotalBrutto As Decimal = 0


            Try
                ' Only exact English codes are translated, and any other text is kept. A failure
                ' is logged as a warning and the payment method stays unset.
                bvheader.ZahlungsMethode = Translate(paymentMethodXML("paymentmethod_text"))
            Catch ex As Exception
                IntraSell_DLL.ModuleLog.WriteLog("WARNING: " & ex.Message)
            End Try

            Try
                ' For example, cash paid electronically gives "Bar Elektr.: JA". A "false" value
                ' appends nothing, and any other text is appended as it is.
                Dim electronicPayment As String = TranslateBool(paydetailsXML("electronicallypaid"))
                If electronicPayment <> "NEIN" Then
                    bvheader.ZahlungsMethode &= " Elektr.: " & electronicPayment
                End If
            Catch ex As Exception
                IntraSell_DLL.ModuleLog.WriteLog("WARNING: " & ex.Message)
            End Try

            .buchvorgang.AddbuchvorgangRow(bvheader)

            'Preispos
            Dim V_Pos As Int16 = 1

            'Products
            For Each prodRow As DataRow In productXML.Rows
                Dim bvpos As IntraSell_Net_Base.dsVorgang._buchvorgang_artikelRow
                bvpos = ._buchvorgang_artikel.NewRow
                ' V_Pos numbers all positions, whether products, side dishes, discounts or
                ' delivery costs, in the order they are added. AddPosition advances it by
                ' reference.
                bvpos.ID = V_Pos
                bvpos.Nummer = bvheader.Nummer
                bvpos.Typ = bvheader.Typ
                bvpos.Stk = prodRow("number")


                ' The placeholder is kept only when the name is empty. Otherwise the name is cut
                ' to 255 characters and characters with code 1000 or above are removed.
                Dim ProduktText = "Bitte Bezeichnung von " & ExtSystem & " eintragen für id: " & prodRow("productid")
                If prodRow("name").ToString.Length > 0 Then
                    ProduktText = Left(prodRow("name"), 255)
                    ProduktText = CleanHigherUTFChars(ProduktText)
                End If
                Dim Kategorie = "nicht bekannt"
                If IntraSell_DLL.FunctionsDB.IsNull(prodRow("categoryname")) = False Then
                    If prodRow("categoryname").ToString.Length > 0 Then
                        Kategorie = prodRow("categoryname")
                    End If
                End If


                ' A missing or unparsable amount becomes 0 here, and that 0 decides the branches
                ' below.
                Dim NettoPrice As Decimal = GetDecimal(prodRow, "pricenetto")
                Dim BruttoPrice As Decimal = GetDecimal(prodRow, "price")
                Dim MWSTPrice As Decimal = GetDecimal(prodRow, "salestax")
                ' Both calls read the same "tax" column and differ only in the fallback: 10
                ' normally, 20 for categories containing "Getränk".
                Dim MWSTSatz As Integer = GetInteger(prodRow, "tax", 10)

                If Kategorie.Contains("Getränk") Then
                    MWSTSatz = GetInteger(prodRow, "tax", 20)
                End If

                If REG_KASSE_MWST_5_PROZENT_AKTIV Then
                    MWSTSatz = 5
                End If

                ' An article whose description matches the product text exactly and has a positive
                ' stored rate overrides every rate chosen above, the 5% override included.
                Dim cmd As New MySqlCommand("select MWST from grArtikel where Bezeichnung like @Bezeichnung")
                cmd.Parameters.AddWithValue("Bezeichnung", ProduktText)
                Dim oMwST As Object = IntraSell_DLL.FunctionsVars.FirstRow(cmd)
                '20170906 anscheinend werden in bestimmten Fällen zu "niedrige" Mehrwertsteuersätze gesendet. Drum: wenn es den Artikel schon gibt, nach MWSt in IntraSell fragen.
                If IsNumeric(oMwST) Then
                    If oMwST > 0 Then
                        MWSTSatz = oMwST
                    End If
                End If
                ' The net price is derived only when it is missing and a gross price exists. For
                ' example, gross 11.00 at rate 10 gives net round(1100/110, 2) = 10.00 and VAT
                ' 1.00.
                If NettoPrice = 0 And BruttoPrice <> 0 Then
                    NettoPrice = Math.Round(BruttoPrice * 100 / (100 + MWSTSatz), 2)
                    MWSTPrice = BruttoPrice - NettoPrice
                End If
                ' The hash covers id, name and category together, so the same product id with a
                ' changed name or category becomes a different article.
                Dim ExternalId = IntraSell_DLL.ModuleArtikel.MD5StringHash(prodRow("productid") & ProduktText & Kategorie)
                bvpos.ArtNr = IntraSell_Net_Base.ImportArtikel.ImportArtikel(ExtSystem, ExternalId, ProduktText, Kategorie, NettoPrice, BruttoPrice, MWSTSatz, "", "", False, True, "", True)

                bvpos.Bezeichnung = ProduktText
                bvpos.Stk = prodRow("number")
                bvpos.ErstelltAm = Now

                ' Rate 0 is reached only when "tax" itself gave 0, the flag is off and no positive
                ' stored rate exists. The rate then comes from the article and gross is rebuilt
                ' from net, for example net 10.00 at 20 gives gross 12.00 and VAT 2.00.
                If MWSTSatz = 0 Then
                    MWSTSatz = IntraSell_Net_Base.ModuleGlobal.intrasell.preise.GetMWSTArtikel(bvpos.ArtNr, Nothing)
                    bvpos.Preis_Netto = Math.Round(NettoPrice, 2, MidpointRounding.AwayFromZero)
                    bvpos.Preis_Brutto = Math.Round(NettoPrice * (100 + MWSTSatz) / 100, 2, MidpointRounding.AwayFromZero)
                    bvpos.MWST = bvpos.Preis_Brutto - bvpos.Preis_Netto
                    bvpos.MWSTSatz = MWSTSatz
                Else
                    bvpos.Preis_Netto = NettoPrice
                    bvpos.MWST = MWSTPrice
                    bvpos.Preis_Brutto = BruttoPrice
                    bvpos.MWSTSatz = MWSTSatz
                End If


                ' The product position is added before its side dishes, so its ID is lower than
                ' theirs.
                ._buchvorgang_artikel.Rows.Add(bvpos)
                V_Pos += 1

                Try

                    ' Side dishes are reached through the relations product to sidedishesinfo to
                    ' sidedish. Any error is logged and skips this product's remaining side
                    ' dishes, but the product is still counted below.
                    Dim products_sidedishesinfo As DataRow() = prodRow.GetChildRows("product_sidedishesinfo")
                    For Each sidedishesinfo As DataRow In products_sidedishesinfo

                        'Bestellartikel
                        Dim sidedishesinfo_sidedish As DataRow() = sidedishesinfo.GetChildRows("sidedishesinfo_sidedish")
                        For Each sidedishXMLRow As DataRow In sidedishesinfo_sidedish
                            Dim SideDishName As String = CleanHigherUTFChars(sidedishXMLRow("name"))
                            ' Names that do not start with "mit " get the prefix "extra ", so
                            ' "Käse" becomes "extra Käse".
                            If Not SideDishName.StartsWith("mit ") And Not SideDishName.StartsWith("mit ") Then
                                SideDishName = "extra " & SideDishName
                            End If
                            Dim SideDishMWSTSatz As Integer = 10
                            If REG_KASSE_MWST_5_PROZENT_AKTIV Then
                                SideDishMWSTSatz = 5
                            End If
                            Dim sideDishPrice As Decimal = GetDecimal(sidedishXMLRow, "price")
                            ' The net price is not rounded here, so 3.00 at rate 10 gives 2.7272…
                            ' and is passed on unrounded.
                            Dim sideDishPriceNetto As Decimal = sideDishPrice * 100 / (100 + SideDishMWSTSatz)
                            Dim SideDishNumber As Integer = 1
                            ' Only free side dishes are looked up. If the stored article's rate
                            ' differs, its stored prices are used and its gross is moved out of
                            ' the product. Example: product 12.00 at 10%, stored side dish 3.00 at
                            ' 20%: the product becomes gross 9.00, net 8.18, VAT 0.82.
                            If sideDishPrice = 0 Then
                                Dim rDA As DataRow = LadeArtikel(SideDishName)
                                If rDA IsNot Nothing Then
                                    If rDA("MWST") <> SideDishMWSTSatz Then
                                        sideDishPrice = rDA("PreisATS_Brutto")
                                        SideDishMWSTSatz = rDA("MWST")
                                        sideDishPriceNetto = rDA("PreisATS")
                                        bvpos.Preis_Brutto -= sideDishPrice
                                        BruttoPrice -= sideDishPrice
                                        bvpos.Preis_Netto = Math.Round(bvpos.Preis_Brutto * 100 / (100 + MWSTSatz), 2, MidpointRounding.AwayFromZero)
                                        bvpos.MWST = bvpos.Preis_Brutto - bvpos.Preis_Netto
                                        bvpos.MWSTSatz = MWSTSatz
                                    End If
                                End If
                            End If
                            ' Side-dish quantity follows the product quantity, so three pizzas
                            ' with extra cheese give one cheese position with quantity 3.
                            If bvpos.Stk > 1 Then
                                SideDishNumber = bvpos.Stk
                            End If
                            ' The side dish is filed under the category "<Kategorie> Optionen"
                            ' with its own id. AddPosition adds it to the header sums and to
                            ' TotalBrutto.
                            AddPosition(ExtSystem, dsV(0), bvheader, V_Pos, Kategorie & " Optionen", sidedishXMLRow("id"), SideDishName, SideDishNumber, sideDishPriceNetto, SideDishMWSTSatz, sideDishPrice, TotalBrutto)
                        Next


                    Next

                Catch ex As Exception
                    IntraSell_DLL.ModuleLog.WriteLog("Warning during processing sidedishes for order_id " & ExtSystemOrderId)
                    IntraSell_DLL.ModuleLog.WriteLog(ex)
                End Try

                ' Product totals are added after the side dishes, so they already reflect any
                ' gross moved out above.
                bvheader.Summe += bvpos.Preis_Netto * bvpos.Stk
                bvheader.SummeMWST += bvpos.MWST * bvpos.Stk
                ' This adds the gross price as received, BruttoPrice, less any side dish gross moved
                ' out above, which AddPosition has added already.
                TotalBrutto += BruttoPrice * bvpos.Stk
            Next


            ' The discount table is optional; when it is absent, no discount positions are
            ' created.
            If IntraSell_DLL.FunctionsDB.IsNull(discountXML) = False Then
                For Each disRow As DataRow In discountXML.Rows
                    Dim bvpos As IntraSell_Net_Base.dsVorgang._buchvorgang_artikelRow
                    bvpos = ._buchvorgang_artikel.NewRow
                    bvpos.ID = V_Pos
                    bvpos.Nummer = bvheader.Nummer
                    bvpos.Typ = bvheader.Typ
                    bvpos.Stk = 1

                    Dim DiscountName = "Rabatt "

                    If disRow("discountname").ToString.Length > 0 Then
                        DiscountName &= " " & CleanHigherUTFChars(disRow("discountname"))
                    End If

                    Dim Kategorie = "Rabatt"


                    ' The amount is negated and used as both net and gross with no VAT, so a
                    ' "discountprice" of 5.00 lowers Summe and TotalBrutto by 5.00 each.
                    Dim discountprice As Decimal = GetDecimal(disRow, "discountprice") * -1
                    Dim totaldiscountprice As Decimal = GetDecimal(disRow, "discountprice") * -1
                    Dim totaldiscountpriceMWST As Decimal = 0

                    Dim MWSTSatz As Integer = 0

                    bvheader.Summe += discountprice
                    bvheader.SummeMWST += totaldiscountpriceMWST

                    TotalBrutto += totaldiscountprice * bvpos.Stk

                    ' The discount name serves as the external id, so discounts with the same name
                    ' share one article.
                    bvpos.ArtNr = IntraSell_Net_Base.ImportArtikel.ImportArtikel(ExtSystem, DiscountName, DiscountName, Kategorie, discountprice, totaldiscountprice, MWSTSatz, "", "", False, True, "", True)
                    bvpos.Bezeichnung = DiscountName
                    bvpos.ErstelltAm = Now

                    If discountprice = 0 Then
                        discountprice = IntraSell_Net_Base.ModuleGlobal.intrasell.preise.GetPreis(KundNr, bvpos.ArtNr, bvpos.Stk, "", Nothing)
                    End If
                    If MWSTSatz < 0 Then
                        MWSTSatz = IntraSell_Net_Base.ModuleGlobal.intrasell.preise.GetMWSTArtikel(bvpos.ArtNr, Nothing)
                        bvpos.Preis_Netto = Math.Round(discountprice, 2, MidpointRounding.AwayFromZero)
                        bvpos.Preis_Brutto = Math.Round(discountprice * (100 + MWSTSatz) / 100, 2, MidpointRounding.AwayFromZero)
                        bvpos.MWST = bvpos.Preis_Brutto - bvpos.Preis_Netto
                        bvpos.MWSTSatz = MWSTSatz
                    Else
                        bvpos.Preis_Netto = discountprice
                        bvpos.MWST = totaldiscountpriceMWST
                        bvpos.Preis_Brutto = totaldiscountprice
                        bvpos.MWSTSatz = 0
                    End If
                    ._buchvorgang_artikel.Rows.Add(bvpos)
                    V_Pos += 1
                Next
            End If


            ' Delivery costs become a position only when positive. For example, 2.50 at rate 10
            ' gives an unrounded net of 2.2727… (rate 5 when the flag is set).
            deliverycosts = GetDecimal(amountsXML, "deliverycosts")
            If deliverycosts > 0 Then
                Dim MWSTSatz As Integer = 10
                If REG_KASSE_MWST_5_PROZENT_AKTIV Then
                    MWSTSatz = 5
                End If
                Dim deliverycostsNetto As Decimal = deliverycosts * 100 / (100 + MWSTSatz)
                Call AddPosition(ExtSystem, dsV(0), bvheader, V_Pos, "Zustellgebühr", "deliverycosts", "Zustellgebühr", 1, deliverycostsNetto, MWSTSatz, deliverycosts, TotalBrutto)
            End If

            ' The positions' gross total is compared with the "total" from amounts. Any difference
            ' is only logged, and the order is still saved. For example, 24.50 against 25.00 gives
            ' a warning.
            If Math.Abs(TotalBrutto - bvheader.SummeBrutto) > 0 Then
                Dim msg As String = String.Format("Warnung: Eine der Brutto Summen ist nicht korrekt. Soll={0} <> Ist={1}", TotalBrutto, bvheader.SummeBrutto)
                IntraSell_DLL.ModuleLog.WriteLog(msg)
            End If
        End With

        Return dsV(0)

    End Function

    ''' <summary>
    ''' Only "true" and "false", in any case, are translated; other text comes back unchanged.
    ''' </summary>
    Function TranslateBool(boolStr As String) As String
        If boolStr.ToLower = "true" Then
            Return "JA"
        ElseIf boolStr.ToLower = "false" Then
            Return "NEIN"
        Else
            Return boolStr
        End If
    End Function


    ''' <summary>
    ''' Creates and registers one position, storing VAT as gross minus net. It advances pos by one
    ''' and adds Stk times each amount to the header sums and the gross check. For example, Stk 2,
    ''' gross 3.00 and net 2.7273 add 5.4546, 0.5454 and 6.00.
    ''' </summary>
    Private Sub AddPosition(ExtSystem As String, ByRef auftrag As IntraSell_Net_Base.dsVorgang, ByRef r As IntraSell_Net_Base.dsVorgang.buchvorgangRow,
                            ByRef pos As Integer, Kategorie As String, ExternalId As String, Bezeichnung As String, Stk As Decimal,
                            Preis_Netto As Decimal, MWSTSatz As Decimal, Preis_Brutto As Decimal, ByRef SummeBruttoCheck As Decimal)

        Dim bvpos As IntraSell_Net_Base.dsVorgang._buchvorgang_artikelRow
        bvpos = auftrag._buchvorgang_artikel.NewRow
        bvpos.ID = pos
        bvpos.Nummer = r.Nummer
        bvpos.Typ = r.Typ
        bvpos.ErstelltAm = Now
        bvpos.ArtNr = IntraSell_Net_Base.ImportArtikel.ImportArtikel(ExtSystem, ExternalId, Bezeichnung, Kategorie, Preis_Netto, Preis_Brutto, MWSTSatz, "", "", False, True, "", True)
        bvpos.Bezeichnung = Bezeichnung
        bvpos.Stk = Stk
        bvpos.Preis_Netto = Preis_Netto
        bvpos.Preis_Brutto = Preis_Brutto
        bvpos.MWST = bvpos.Preis_Brutto - bvpos.Preis_Netto
        bvpos.MWSTSatz = MWSTSatz

        With auftrag
            ._buchvorgang_artikel.Rows.Add(bvpos)
            pos += 1

            r.Summe += (Preis_Netto * Stk)
            r.SummeMWST += ((bvpos.Preis_Brutto - bvpos.Preis_Netto) * Stk)

            SummeBruttoCheck += (Preis_Brutto * Stk)
        End With
    End Sub

    ''' <summary>
    ''' The lookup is late-bound, so any object with an Item accessor works. A missing column,
    ''' DBNull or bad text returns 0 instead of throwing.
    ''' </summary>
    Function GetDecimal(prod As Object, propname As String) As Decimal
        Try
            Return Decimal.Parse(Replace(prod.Item(propname), ".", ","))
        Catch ex As Exception
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' The value is converted implicitly to Integer. A missing column or DBNull returns the given
    ''' default.
    ''' </summary>
    Function GetInteger(prod As Object, propname As String, def As Integer) As Integer
        Try
            Return prod.Item(propname)
        Catch ex As Exception
        End Try
        Return def
    End Function

    ''' <summary>
    ''' Matching is exact and case-sensitive, and any other value is returned as it is.
    ''' </summary>
    Private Function Translate(english As Object) As String
        If english = "ASAP" Then Return "SOFORT"
        If english = "CASH" Then Return "Bar"
        If english = "PIN AT DOORSTEP" Then Return "BANKOMAT"
        Return english
    End Function

    ''' <summary>
    ''' Only articles active online are considered. When several share the name, the one with the
    ''' highest gross price is returned, and Nothing when none match.
    ''' </summary>
    Private Function LadeArtikel(sideDishName As String) As DataRow
        Dim cmd As New MySqlCommand("select artnr, Bezeichnung, MWST, PreisATS, PreisATS_Brutto" &
                                    " from grArtikel " &
                                    " where Bezeichnung like @Bezeichnung and ProduktAktivOnline<>0" &
                                    " order by PreisATS_Brutto desc limit 1")
        cmd.Parameters.AddWithValue("Bezeichnung", sideDishName)
        Dim dt As DataTable = IntraSell_DLL.ModuleCommons.OpenRecordsetInMemory(cmd)
        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)
        End If
        Return Nothing
    End Function

    Private Function CleanNotiz(kundenNotizMitUTF As Object) As String
        Dim x As New System.Text.ASCIIEncoding
        ' DBNull becomes an empty string, and the ASCII round trip then replaces every non-ASCII
        ' character.
        Dim bytes As Byte() = x.GetBytes(If(IsDBNull(kundenNotizMitUTF), "", kundenNotizMitUTF))
        Return x.GetString(bytes)
    End Function

    ''' <summary>
    ''' Keeps each character whose code is below 1000, so umlauts such as "ü" (252) stay, while
    ''' emoji surrogate halves (from 0xD800) are dropped, and "Pizza 🍕" becomes "Pizza ".
    ''' </summary>
    Private Function CleanHigherUTFChars(source As String) As String
        Dim Cleaned As String = ""
        For Each c As Char In source
            If AscW(c) < 1000 Then
                Cleaned &= c
            End If
        Next
        Return Cleaned
    End Function

End Class
