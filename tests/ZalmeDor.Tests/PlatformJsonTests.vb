Imports System.Reflection
Imports System.Windows.Forms
Imports IntraSell_DLL
Imports Newtonsoft.Json.Linq
Imports ZalmeDor

''' <summary>
''' An order posted to a platform's replacement server is fetched by its plugin's own timer, written
''' by the plugin's converter into its in-folder and imported as a document with its pop-up.
''' </summary>
Public Class PlatformJsonTests
    Public Sub New()
        ' xUnit creates a new instance for each test, so each test starts with an empty database
        ' and a running replacement server.
        TestDatabase.Reset()
        Server.Start()
    End Sub

    ' The tests write the orders with single quotes.
    Private Shared Function Json(order As String) As String
        ' JObject.Parse accepts the single-quoted, unquoted-key notation; ToString writes it back
        ' as standard JSON with double quotes.
        Return JObject.Parse(order).ToString()
    End Function

    ' Lets the plugin's own polling timer tick every second instead of every 30 or 50.
    Private Shared Sub Takt(f As FormStart, plugin As String)
        ' The plugin's control is found by its name anywhere in the form; indexing with (0) throws
        ' if no control has that name.
        Dim uc As Control = f.Controls.Find(plugin, True)(0)
        ' TimerOnlineCheck is a non-public property, so it is read by reflection and only the
        ' returned timer's Interval (in milliseconds) is changed.
        CType(uc.GetType().GetProperty("TimerOnlineCheck", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(uc), Timer).Interval = 1000
    End Sub

    ' Runs the program until it holds that many documents; their headers by Woher.
    Private Shared Function Dokumente(anzahl As Integer) As Dictionary(Of String, DataRow)
        ' The assertion fails if WarteBis gives up before the document count equals anzahl.
        Assert.True(Programm.WarteBis(Function() CLng(FirstRow("select count(*) from buchVorgang")) = anzahl, 20))
        ' The headers are keyed by Woher, so two documents with the same Woher make ToDictionary
        ' throw.
        Return OpenRecordsetInMemory("select * from buchVorgang").Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r("Woher")))
    End Function

    ' The document's lines as "name count gross rate".
    Private Shared Function Zeilen(kopf As DataRow) As String()
        ' Lines are kept in insertion order by ID and filtered to this header's Nummer. "0.##"
        ' drops trailing zeros and uses the current culture, so a price of 8.90 reads "8,9" in the
        ' assertions below.
        Return OpenRecordsetInMemory("select Nummer, Bezeichnung, Stk, Preis_Brutto, MWSTSatz from [buchVorgang-Artikel] order by ID").Rows.Cast(Of DataRow)().
            Where(Function(r) CLng(r("Nummer")) = CLng(kopf("Nummer"))).Select(Function(r) String.Format("{0} {1:0.##} {2:0.##} {3:0.##}", r(1), r(2), r(3), r(4))).ToArray()
    End Function

    Private Shared Function Kunde(kopf As DataRow) As String
        ' Single requires exactly one address whose IDNR is the header's KundNr; no match or
        ' several matches throw.
        Dim k As DataRow = OpenRecordsetInMemory("select * from ofAdressen").Rows.Cast(Of DataRow)().Single(Function(r) CLng(r("IDNR")) = CLng(kopf("KundNr")))
        ' Empty fields still keep their place, so a missing company or email shows as ", ," in the
        ' expected strings.
        Return String.Join(", ", k("Name"), k("Firma"), k("Tel"), k("Email"), k("Adresse"), k("PLZ") & " " & k("Ort"))
    End Function

    ' Shows what is still queued; the text of the pop-up of that order, which is then closed.
    Private Shared Function PopUp(f As FormStart, woher As String) As String
        ' CheckAndShowVorgang is called once for each entry queued at the start; ToList copies the
        ' list, so the loop is not disturbed if the call removes entries.
        For Each wartend In f.ListPopUps.ToList()
            f.CheckAndShowVorgang()
        Next
        ' The most recently opened pop-up whose LabelWoher equals woher; Last throws if none is
        ' open.
        Dim p As Form = Application.OpenForms.OfType(Of IntraSell_Net_Base.PopUp)().Last(Function(x) x.Controls.Find("LabelWoher", True)(0).Text = woher)
        Dim text As String = p.Controls.Find("LabelText", True)(0).Text
        ' The pop-up is closed so later calls, and other tests, do not find it again.
        p.Close()
        Return text
    End Function

    Private Shared Function Um(stunde As Integer, minute As Integer) As String
        ' The order times are sent in UTC, and the pop-up shows them as local time, so the
        ' expected text is built the same way with CStr.
        Return CStr(New Date(2026, 12, 15, stunde, minute, 0, DateTimeKind.Utc).ToLocalTime())
    End Function

    <Fact>
    Public Sub LieferservicePosApiInstancesFetchWithTheirOwnSettings()
        Server.Senden("admin/orders/posapi1", Json("{id:'5001', orderKey:'K1', restaurantId:'r1', platform:'lieferservice', paymentMethod:'online', isPaid:true, remark:'Bitte läuten',
            total:'20.80', deliveryCosts:'2.50', totalPrice:'23.30', requestedDeliveryTime:'2026-12-15T18:30:00Z', orderDate:'2026-12-15T18:00:00Z', orderType:'delivery',
            customer:{companyName:'', name:'Eva Huber', phoneNumber:'+43 1 5550100', email:'eva@example.org', street:'Hauptstraße', streetNumber:'5', postalCode:'1010', city:'Wien', extraAddressInfo:'Stiege 2'},
            products:[{id:'p1', count:2, name:'Pizza', remark:'scharf', price:'8.90', category:'Pizza', sideDishes:[{id:'s1', count:1, name:'Oliven', price:'1.00'}]},
                      {id:'p2', count:1, name:'Cola', price:'3.00', category:'Getränke'}]}"))
        ' The second instance's order has no restaurant id, remark or email, so the expected
        ' customer text has empty fields.
        Server.Senden("admin/orders/posapi2", Json("{id:'5002', orderKey:'K2', paymentMethod:'cash', isPaid:false, deliveryCosts:'0', totalPrice:'9.90', orderType:'delivery',
            customer:{name:'Otto Lang', phoneNumber:'1', street:'Ring', streetNumber:'1', postalCode:'1010', city:'Wien'}, products:[{id:'p3', count:1, name:'Salat', price:'9.90', category:'Salate'}]}"))
        For Each i In {1, 2}
            ' The first instance's settings have no suffix and the second's end in "2", for
            ' example "bradavik_POSAPI_aktiv" and "bradavik_POSAPI_aktiv2".
            Dim n As String = If(i = 1, "", "2")
            Programm.Setting("bradavik_POSAPI_aktiv" & n, "True")
            Programm.Setting("bradavik_POSAPI_in" & n, Programm.InFolder("posapi" & i))
            ' The placeholder in the URL is filled with the restaurant id: the server sees
            ' "/posapi1/orders/r1".
            Programm.Setting("bradavik_POSAPI_api_url" & n, Server.Basis & "posapi" & i & "/orders/<RestaurantId>")
            Programm.Setting("bradavik_POSAPI_api_key" & n, "key" & i)
            Programm.Setting("bradavik_POSAPI_restaurant_id" & n, "r" & i)
            Programm.Setting("bradavik_POSAPI_restaurant_password" & n, "pw" & i)
        Next
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Takt(f, "UcLieferservice_POSAPI1")
            Takt(f, "UcLieferservice_POSAPI2")
            ' Both instances poll at the one-second interval; the wait ends once both orders are
            ' documents.
            Dim docs = Dokumente(2)

            ' The Woher key has the form "system:orderid:" followed by the order id and key joined
            ' by an underscore.
            Dim kopf As DataRow = docs("bradavikposapi:orderid:5001_K1")
            Assert.Equal({"Zustellung", "online Elektr.: JA"}, {kopf("TransportMethode"), kopf("ZahlungsMethode")})
            ' The remark is added to the product name after "Wunsch:". The side dish takes the
            ' product's count 2 and price 0. Food lines get rate 10, the "Getränke" drink gets 20,
            ' and the delivery costs become a "Zustellgebühr" line at 10.
            Assert.Equal({"Pizza Wunsch: scharf 2 8,9 10", "extra Oliven 2 0 10", "Cola 1 3 20", "Zustellgebühr 1 2,5 10"}, Zeilen(kopf))
            ' The extra address info is added to the address after "Eingang:".
            Assert.Equal("Eva Huber, , +43 1 5550100, eva@example.org, Hauptstraße 5, Eingang: Stiege 2, 1010 Wien", Kunde(kopf))
            Assert.Equal("Zustellung " & Um(18, 30), PopUp(f, "bradavikposapi:orderid:5001_K1"))
            Dim abruf As JToken = Server.Calls("posapi1")(0)
            ' No username is set, so the Basic credentials are built from restaurant id and
            ' password, here "r1:pw1" in Base64.
            Assert.Equal({"/posapi1/orders/r1", "key1", "Basic " & Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("r1:pw1"))},
                         {CStr(abruf("path")), CStr(abruf("headers")("Apikey")), CStr(abruf("headers")("Authorization"))})

            kopf = docs("bradavikposapi:orderid:5002_K2")
            Assert.Equal({"Bar", "Salat 1 9,9 10", "Otto Lang, , 1, , Ring 1, 1010 Wien"}, {kopf("ZahlungsMethode"), Zeilen(kopf).Single(), Kunde(kopf)})
            Dim eigenschaft As DataRow = OpenRecordsetInMemory("select * from buchVorgaengeEigenschaften").Rows.Cast(Of DataRow)().Single()
            ' Only the second instance marks its document, with InstanzNr "2"; Single also shows
            ' that the first instance's document got no property.
            Assert.Equal({kopf("Nummer").ToString(), "ZalmeDor:InstanzNr", "2"}, {eigenschaft("Nummer").ToString(), eigenschaft("Name"), eigenschaft("Value")})
            abruf = Server.Calls("posapi2")(0)
            Assert.Equal({"/posapi2/orders/r2", "key2"}, {CStr(abruf("path")), CStr(abruf("headers")("Apikey"))})
            PopUp(f, "bradavikposapi:orderid:5002_K2")
        End Using
    End Sub

    <Fact>
    Public Sub HungryLamaPickupOrderWithSideDishPriceAndDiscount()
        ' A pickup order whose requested pickup time replaces the null delivery time and whose
        ' discount is a negative line.
        Server.Senden("admin/orders/hungrylama", Json("{id:'7001', orderKey:'L1', restaurantId:'lama1', platform:'hungrylama', paymentMethod:'cash', isPaid:false, remark:'',
            total:'17.50', deliveryCosts:'0', totalPrice:'15.50', requestedPickupTime:'2026-12-15T19:00:00Z', requestedDeliveryTime:null, orderDate:'2026-12-15T18:10:00Z', orderType:'pickup',
            customer:{companyName:'Firma Lang', name:'Otto Lang', phoneNumber:'0650 1112223', email:'otto@example.org', street:'Ringstraße', streetNumber:'1', postalCode:'1010', city:'Wien', extraAddressInfo:''},
            products:[{id:'h1', count:1, name:'Burger', price:'12.50', category:'Burger', sideDishes:[{id:'k', count:1, name:'Käse', price:'1.00'}]},
                      {id:'h2', count:2, name:'Wasser', price:'2.00', category:'Getränke'}],
            discounts:[{name:'Abholrabatt', price:'-2.00', count:1}]}"))
        Programm.Setting("hungrylama_aktiv", "True")
        Programm.Setting("hungrylama_in", Programm.InFolder("hungrylama"))
        Programm.Setting("hungrylama_api_url", Server.Basis & "hungrylama")
        Programm.Setting("hungrylama_restaurant_id", "lama1")
        Programm.Setting("hungrylama_restaurant_username", "lama")
        Programm.Setting("hungrylama_restaurant_password", "pw")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Takt(f, "UcHungryLama1")
            ' The key again joins the order id and key, here "7001_L1".
            Dim kopf As DataRow = Dokumente(1)("hungrylama:orderid:7001_L1")

            Assert.Equal({"Abholung", "Bar"}, {kopf("TransportMethode"), kopf("ZahlungsMethode")})
            ' Unlike the POS API instances, this plugin keeps the side dish price of 1, and the
            ' discount becomes a line of -2.
            Assert.Equal({"Burger 1 12,5 10", "extra Käse 1 1 10", "Wasser 2 2 20", "Abholrabatt 1 -2 10"}, Zeilen(kopf))
            Assert.Equal("Otto Lang, Firma Lang, 0650 1112223, otto@example.org, Ringstraße 1, 1010 Wien", Kunde(kopf))
            Assert.Equal("Abholung " & Um(19, 0), PopUp(f, "hungrylama:orderid:7001_L1"))
            Dim abruf As JToken = Server.Calls("hungrylama")(0)
            ' The path ends in the restaurant id, and the Basic credentials use the configured
            ' username "lama", not the restaurant id.
            Assert.Equal({"/hungrylama/lama1", "Basic " & Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("lama:pw"))}, {CStr(abruf("path")), CStr(abruf("headers")("Authorization"))})
        End Using
    End Sub

    <Fact>
    Public Sub TalnorioOrderIsFetchedByItsIdAndImportedFromItsJsonFile()
        Server.Senden("admin/orders/talnorio", Json("{id:'8001', orderKey:'T1', restaurantId:'7', platform:'foodraum', paymentMethod:'cash', isPaid:false, remark:'',
            total:'9.00', deliveryCosts:'1.50', totalPrice:'10.50', requestedDeliveryTime:'2026-12-15T19:30:00Z', orderDate:'2026-12-15T18:45:00Z', orderType:'delivery',
            customer:{companyName:'', name:'Maria Wolf', phoneNumber:'01 2345678', email:'maria@example.org', street:'Wiedner Hauptstraße', streetNumber:'20', postalCode:'1040', city:'Wien', extraAddressInfo:'Tür 5'},
            products:[{id:'t1', count:1, name:'Gulasch', price:'9.00', category:'Hauptspeisen', sideDishes:[]}]}"))
        Programm.Setting("Talnorio_aktiv", "True")
        Programm.Setting("Talnorio_in", Programm.InFolder("talnorio"))
        Programm.Setting("Talnorio_api_url", Server.Basis & "talnorio/")
        Programm.Setting("Talnorio_api_key", "tk")
        Programm.Setting("Talnorio_restaurant_id", "7")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Takt(f, "UcTalnorio1")
            ' The document's Woher takes its prefix from the order's platform field, capitalised
            ' as in "Foodraum", not from the plugin name.
            Dim kopf As DataRow = Dokumente(1)("Foodraum:orderid:8001_T1")

            Assert.Equal({"Zustellung", "Bar"}, {kopf("TransportMethode"), kopf("ZahlungsMethode")})
            ' The empty sideDishes array adds no line; the 1.50 delivery costs become the
            ' "Zustellgebühr" line.
            Assert.Equal({"Gulasch 1 9 10", "Zustellgebühr 1 1,5 10"}, Zeilen(kopf))
            Assert.Equal("Maria Wolf, , 01 2345678, maria@example.org, Wiedner Hauptstraße 20, Eingang: Tür 5, 1040 Wien", Kunde(kopf))
            Assert.Equal("Zustellung " & Um(19, 30), PopUp(f, "Foodraum:orderid:8001_T1"))
            Dim abrufe As JArray = Server.Calls("talnorio")
            ' The plugin first lists the merchant's orders and then fetches each one's details by
            ' its id.
            Assert.Equal({"/talnorio/getMerchantOrders?api_key=tk&merchant_id=7", "/talnorio/getAdminOrderDetails?api_key=tk&order_id=8001"}, abrufe.Take(2).Select(Function(c) CStr(c("path"))))
            ' The first call also carries the restaurant id, not the API key, in the "x-api-key"
            ' header.
            Assert.Equal("7", CStr(abrufe(0)("headers")("x-api-key")))
        End Using
    End Sub

    <Fact>
    Public Sub EssenserviceOrderWithFeesAndDiscount()
        ' This platform sends fees and discounts as separate lists of values, and building, floor
        ' and door as separate fields.
        Server.Senden("admin/orders/essenservice", Json("{orderKey:'E1', restaurantId:'essen1', platform:'essenservice', paymentMethod:'Bar', remark:'Kein Zwiebel',
            customer:{company:'', name:'Karl Berger', phoneNumber:'0664 1234567', extraAddressInfo:'', postalCode:'1020', city:'Wien', street:'Praterstraße', streetNumber:'12', building:'1', floor:'3', door:'14'},
            products:[{name:'Schnitzel', count:1, price:'12.50', category:'Hauptspeisen', modifiers:[], sideDishes:[{name:'Pommes', price:'2.00'}]},
                      {name:'Almdudler', count:2, price:'3.00', category:'Getränke'}],
            fees:[{name:'Lieferung', value:'2.00'}], discounts:[{name:'Gutschein', value:'-1.00'}],
            totalPrice:'21.50', totalDiscount:'1.00', requestedDeliveryTime:'1797357600000', orderDate:'1797355800000', orderType:'lieferung'}"))
        Programm.Setting("essenservice_aktiv", "True")
        Programm.Setting("essenservice_in", Programm.InFolder("essenservice"))
        Programm.Setting("essenservice_api_url", Server.Basis & "essenservice/Order/Get?Id=")
        Programm.Setting("essenservice_restaurant_id", "essen1")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Takt(f, "UcEssenservice1")
            Dim kopf As DataRow = Dokumente(1)("essenservice:orderid:E1")

            Assert.Equal({"Zustellung", "Bar"}, {kopf("TransportMethode"), kopf("ZahlungsMethode")})
            ' Each fee and each discount becomes its own line at rate 10, after the product lines.
            Assert.Equal({"Schnitzel 1 12,5 10", "extra Pommes 1 2 10", "Almdudler 2 3 20", "Lieferung 1 2 10", "Gutschein 1 -1 10"}, Zeilen(kopf))
            ' The converter gives the name only as customername, which the import does not read.
            Assert.Equal(", , 0664 1234567, , Praterstraße 12, Eingang: 1, Stock: 3, Tür: 14, 1020 Wien", Kunde(kopf))
            Assert.Equal("Zustellung " & Um(18, 0), PopUp(f, "essenservice:orderid:E1"))
            ' The restaurant id is appended directly to the configured URL, which ends in "Id=".
            Assert.Equal("/essenservice/Order/Get?Id=essen1", CStr(Server.Calls("essenservice")(0)("path")))
        End Using
    End Sub

    <Fact>
    Public Sub LieferservicePosApiAsksWithTheRestaurantIdAndConvertsAnOrderAgainThatCouldNotBeWritten()
        Server.Senden("admin/orders/posapi1", Json("{id:'5003', orderKey:'K3', paymentMethod:'cash', isPaid:false, deliveryCosts:'0', totalPrice:'9.90', orderType:'delivery',
            customer:{name:'Otto Lang', phoneNumber:'1', street:'Ring', streetNumber:'1', postalCode:'1010', city:'Wien'}, products:[{id:'p3', count:1, name:'Salat', price:'9.90', category:'Salate'}]}"))
        ' The same in-folder the plugin writes to, so the test can block the order's file name
        ' there.
        Dim folder As String = Programm.InFolder("posapi1")
        ' A folder of the order file's name makes the first writing fail.
        IO.Directory.CreateDirectory(folder & "5003_K3.xml")
        Programm.Setting("bradavik_POSAPI_aktiv", "True")
        Programm.Setting("bradavik_POSAPI_in", folder)
        Programm.Setting("bradavik_POSAPI_api_url", Server.Basis & "posapi1/orders/<RestaurantId>")
        Programm.Setting("bradavik_POSAPI_restaurant_id", "r1")
        Programm.Setting("bradavik_POSAPI_restaurant_username", "benutzer1")
        Programm.Setting("bradavik_POSAPI_restaurant_password", "pw1")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Takt(f, "UcLieferservice_POSAPI1")
            ' A ".json.debug" file for the order shows that the plugin fetched and converted it
            ' even though writing the XML failed.
            Assert.True(Programm.WarteBis(Function() IO.File.Exists(folder & "5003_K3.json.debug")))
            Dim abruf As JToken = Server.Calls("posapi1")(0)
            Assert.Equal({"/posapi1/orders/r1", "Basic " & Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("benutzer1:pw1"))},
                         {CStr(abruf("path")), CStr(abruf("headers")("Authorization"))})

            ' Once the blocking folder is gone, a later tick must write the order again;
            ' Dokumente(1) waits until it has been imported.
            IO.Directory.Delete(folder & "5003_K3.xml")
            Assert.Equal({"Salat 1 9,9 10"}, Zeilen(Dokumente(1)("bradavikposapi:orderid:5003_K3")))
            PopUp(f, "bradavikposapi:orderid:5003_K3")
        End Using
    End Sub

    <Fact>
    Public Sub EssenserviceOrderThatCouldNotBeWrittenLetsTheNextThroughAndIsConvertedAgain()
        Dim folder As String = Programm.InFolder("essenservice")
        ' A folder of the first order's file name makes its writing fail.
        IO.Directory.CreateDirectory(folder & "E2.xml")
        ' The shared customer part is inserted into both orders, so they differ only in their key
        ' and products.
        Dim kunde As String = "customer:{company:'', name:'Karl Berger', phoneNumber:'0664 1234567', extraAddressInfo:'', postalCode:'1020', city:'Wien', street:'Praterstraße', streetNumber:'12'},
            requestedDeliveryTime:'1797357600000', orderDate:'1797355800000', orderType:'lieferung'"
        Server.Senden("admin/orders/essenservice", Json("{orderKey:'E2', restaurantId:'essen1', platform:'essenservice', paymentMethod:'Bar', " & kunde & ",
            products:[{name:'Almdudler', count:1, price:'3.00', category:'Getränke'}], totalPrice:'3.00'}"))
        ' Modifiers without side dishes, side dishes without modifiers.
        Server.Senden("admin/orders/essenservice", Json("{orderKey:'E3', restaurantId:'essen1', platform:'essenservice', paymentMethod:'Bar', " & kunde & ",
            products:[{name:'Pizza', count:1, price:'9.00', category:'Pizza', modifiers:[]}, {name:'Schnitzel', count:1, price:'12.50', category:'Hauptspeisen', sideDishes:[{name:'Pommes', price:'2.00'}]}],
            totalPrice:'23.50'}"))
        Programm.Setting("essenservice_aktiv", "True")
        Programm.Setting("essenservice_in", folder)
        Programm.Setting("essenservice_api_url", Server.Basis & "essenservice/Order/Get?Id=")
        Programm.Setting("essenservice_restaurant_id", "essen1")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Takt(f, "UcEssenservice1")
            ' The blocked first order does not hold up the next one: E3 is imported while E2 still
            ' cannot be written. The empty modifiers array adds no line, and the side dish does.
            Assert.Equal({"Pizza 1 9 10", "Schnitzel 1 12,5 10", "extra Pommes 1 2 10"}, Zeilen(Dokumente(1)("essenservice:orderid:E3")))

            IO.Directory.Delete(folder & "E2.xml")
            ' After the blocking folder is removed, E2 is converted again, which makes two
            ' documents in all.
            Assert.Equal({"Almdudler 1 3 20"}, Zeilen(Dokumente(2)("essenservice:orderid:E2")))
            ' Both pop-ups are shown and closed so none stays open after the test.
            PopUp(f, "essenservice:orderid:E3")
            PopUp(f, "essenservice:orderid:E2")
        End Using
    End Sub

    <Fact>
    Public Sub PosApiSaveKeepsTheUsernameThatDefaultsToTheRestaurantId()
        ' Only the restaurant id is set, so the username field is left to take its default from
        ' it.
        Programm.Setting("bradavik_POSAPI_restaurant_id", "r1")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Dim uc As Control = f.Controls.Find("UcLieferservice_POSAPI1", True)(0)
            ' The panel's tab is selected so its controls are visible; otherwise PerformClick
            ' would not raise Click on the save button.
            CType(uc.Parent.Parent, TabControl).SelectedTab = CType(uc.Parent, TabPage)
            Application.DoEvents()
            CType(uc.Controls.Find("ButtonSave", True)(0), Button).PerformClick()
            ' A new ClassSettings reads the stored value, which shows that saving wrote the
            ' defaulted username "r1".
            Assert.Equal("r1", New ClassSettings().Read("bradavik_POSAPI_restaurant_username"))
        End Using
    End Sub
End Class
