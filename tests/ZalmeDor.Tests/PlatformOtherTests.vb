Imports System.IO
Imports System.Windows.Forms
Imports IntraSell_DLL
Imports ZalmeDor

''' <summary>
''' An order of the DeliveryHero POS plugin, AppSmart and VIP ends as an AU document with its
''' pop-up, through the plugin's own polling and converter.
''' </summary>
Public Class PlatformOtherTests
    ''' <summary>
    ''' xUnit creates a new instance of the class for every test method, so TestDatabase.Reset runs
    ''' before each test and the first import below is expected as document 1.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
    End Sub

    ''' <summary>
    ''' Writes each key/value pair under the prefix through Programm.Setting, one settings object
    ''' per pair; e.g. prefix "VIP_" with "aktiv", "True" writes VIP_aktiv = True. The pairs must
    ''' come in twos: an odd count makes paare(i + 1) run past the end and throw.
    ''' </summary>
    Private Shared Sub Einstellungen(prefix As String, ParamArray paare As String())
        For i As Integer = 0 To paare.Length - 1 Step 2
            Programm.Setting(prefix & paare(i), paare(i + 1))
        Next
    End Sub

    ''' <summary>
    ''' Counts only rows of type AU, so the WarteBis loops below can poll it until the import timer
    ''' has stored the expected number of orders.
    ''' </summary>
    Private Shared Function Auftraege() As Long
        Return CLng(FirstRow("select count(*) from buchVorgang where Typ = 'AU'"))
    End Function

    ''' <summary>
    ''' Head, customer and lines of document n as "Woher|TransportMethode|ZahlungsMethode|SummeBrutto|Name|Adresse",
    ''' then each line as "Bezeichnung Stk Preis_Brutto MWSTSatz".
    ''' </summary>
    Private Shared Function Dokument(nummer As Integer) As String()
        ' Joining ofAdressen by KundNr brings the customer's name and address into the head; First
        ' throws if no document carries the number, so a missing import becomes a test error.
        Dim k As DataRow = OpenRecordsetInMemory("select v.*, a.Name, a.Adresse from buchVorgang v join ofAdressen a on a.IDNR = v.KundNr").Rows.Cast(Of DataRow).First(Function(r) CInt(r("Nummer")) = nummer)
        Dim kopf As String = String.Format("{0}|{1}|{2}|{3:0.##}|{4}|{5}", k("Woher"), k("TransportMethode"), k("ZahlungsMethode"), k("SummeBrutto"), k("Name"), k("Adresse"))
        ' All lines are read, ordered by ID so they keep their insert order, and filtered in
        ' memory on column 0 (Nummer); the 0.## formats drop trailing zeros, so 8.50 appears as
        ' 8,5 in the expected strings.
        Return {kopf}.Concat(OpenRecordsetInMemory("select Nummer, Bezeichnung, Stk, Preis_Brutto, MWSTSatz from [buchVorgang-Artikel] order by ID").Rows.Cast(Of DataRow).
            Where(Function(r) CInt(r(0)) = nummer).Select(Function(r) String.Format("{0} {1:0.##} {2:0.##} {3:0.##}", r(1), r(2), r(3), r(4)))).ToArray()
    End Function

    ''' <summary>
    ''' Waits for the pop-up of the document, as the refresh timer shows it from the queue, and closes it.
    ''' </summary>
    Private Shared Function PopUpText(vorgang As String) As String
        Dim popUp As Form = Nothing
        ' WarteBis pumps the message loop so the refresh timer can open the pop-up meanwhile; the
        ' closure keeps the found form in popUp, and the assert fails if no pop-up titled "Neue
        ' Bestellung " plus the document appears within the default 30 seconds.
        Assert.True(Programm.WarteBis(Function()
                                          popUp = Application.OpenForms.OfType(Of IntraSell_Net_Base.PopUp)().FirstOrDefault(Function(p) p.Text = "Neue Bestellung " & vorgang)
                                          Return popUp IsNot Nothing
                                      End Function))
        ' Find(...)(0) throws if the pop-up has no LabelText; the text is read before Close ends
        ' the form.
        Dim text As String = popUp.Controls.Find("LabelText", True)(0).Text
        popUp.Close()
        Return text
    End Function

    ''' <summary>
    ''' Opens the plugin's tab, as the user does, and presses the button.
    ''' </summary>
    Private Shared Sub Klick(f As FormStart, plugin As String, button As String)
        ' The user control sits on a TabPage of a TabControl, so its parent and grandparent are
        ' the page to select and the control that switches to it.
        Dim uc As Control = f.Controls.Find(plugin, True)(0)
        CType(uc.Parent.Parent, TabControl).SelectedTab = CType(uc.Parent, TabPage)
        ' Lets the tab switch be processed first; PerformClick only raises Click when the button
        ' can be selected, which a button on a hidden page cannot.
        Application.DoEvents()
        CType(uc.Controls.Find(button, True)(0), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub DeliveryHeroOrdersComeByTimerAndButtonAsDeliveryAndPickup()
        Server.Start()
        Dim folder As String = Programm.InFolder("deliveryhero")
        Einstellungen("DeliveryHero_POSPLUGIN_", "aktiv", "True", "in", folder, "api_url", Server.Basis & "deliveryhero/", "api_key", "key",
                      "restaurant_id", "remote1", "restaurant_username", "restaurant", "restaurant_password", "passwort")
        Server.Senden("admin/orders/deliveryhero", ("{'token':'dh-1001','platformRestaurant':{'id':'remote1'},'localInfo':{'platform':'Mjam'}," &
            "'payment':{'type':'paid','status':'Online bezahlt','requiredMoneyChange':''},'customer':{'firstName':'Eva','lastName':'Gruber','mobilePhone':'+43 660 1234567','email':'eva@example.org'}," &
            "'delivery':{'address':{'street':'Ringstraße','number':'12','postcode':'1010','district':'Innere Stadt','city':'Wien','entrance':'2','floor':'3','deliveryInstructions':' Bitte klingeln'},'expectedDeliveryTime':'2026-12-15T18:45:00Z'}," &
            "'comments':{'customerComment':'Ohne Zwiebel.'},'products':[{'id':'p1','quantity':'2','name':'Pizza Margherita','comment':'scharf','unitPrice':'8.50','categoryName':'Pizza','selectedChoices':[{'name':'Oliven','price':'1.00'}]}," &
            "{'id':'p2','quantity':'1','name':'Cola','unitPrice':'3.20','categoryName':'Getränke'}],'discounts':[{'name':'Gutschein','amount':'-2.00'}]," &
            "'price':{'subTotal':'22.20','deliveryFees':[{'value':'2.50'}],'grandTotal':'22.70'},'createdAt':'2026-12-15T18:00:00Z','expeditionType':'delivery'}").Replace("'", """"))
        Using f As FormStart = Programm.MainForm()
            f.Show()
            ' The plugin's 11-second timer downloads and converts, FormStart's import timer imports.
            Assert.True(Programm.WarteBis(Function() Auftraege() = 1))
            ' The head total 22,7 equals the lines' sum: 2 × 8.50 + 2 × 1.00 for the Oliven
            ' choice, which takes the pizza's quantity, + 3.20 − 2.00 voucher + 2.50 fee = 22.70,
            ' the grandTotal sent; Cola, in category Getränke, is expected at 20 and the other
            ' lines at 10.
            Assert.Equal({"mjam:orderid:dh-1001|Zustellung|Online bezahlt Elektr.: JA|22,7|Gruber|Ringstraße 12, Eingang: 2, Stock: 3",
                          "Pizza Margherita (scharf) 2 8,5 10", "extra Oliven 2 1 10", "Cola 1 3,2 20", "Gutschein 1 -2 10", "Zustellgebühr 1 2,5 10"}, Dokument(1))
            ' Only the start of the pop-up text, the transport method, is compared.
            Assert.StartsWith("Zustellung ", PopUpText("AU 1"))

            ' The second order, a pickup with a null address and cash payment, is queued only
            ' after the first one has been imported.
            Server.Senden("admin/orders/deliveryhero", ("{'token':'dh-1002','platformRestaurant':{'id':'remote1'},'localInfo':{'platform':'Mjam'}," &
                "'payment':{'type':'pending','status':'Barzahlung','requiredMoneyChange':'50.00'},'customer':{'firstName':'Karl','lastName':'Bauer','mobilePhone':'0664 7654321'}," &
                "'delivery':{'address':null,'expectedDeliveryTime':'2026-12-15T19:15:00Z'},'comments':{'customerComment':''},'products':[{'id':'p3','quantity':'1','name':'Lasagne','unitPrice':'11.90','categoryName':'Nudeln'}]," &
                "'price':{'subTotal':'11.90','deliveryFees':[],'grandTotal':'11.90'},'createdAt':'2026-12-15T18:50:00Z','expeditionType':'pickup'}").Replace("'", """"))
            ' The plugin's download button fetches at once instead of waiting for the timer.
            Klick(f, "UcDeliveryHeroPOSPlugin1", "ButtonTestDownload")
            ' The limit of 6 seconds stays below the 11-second timer period noted above.
            Assert.True(Programm.WarteBis(Function() Auftraege() = 2, 6))
            ' With no address the head ends in a single space after the last name, and the pending
            ' cash payment gives only its status, where the paid order got "Elektr.: JA" appended.
            Assert.Equal({"mjam:orderid:dh-1002|Abholung|Barzahlung|11,9|Bauer| ", "Lasagne 1 11,9 10"}, Dokument(2))
            Assert.StartsWith("Abholung ", PopUpText("AU 2"))
        End Using
    End Sub

    <Fact>
    Public Sub AppSmartOrderComesByCallNowWithTheBranch()
        ' Start clears the stub server's orders and records, so Calls("appsmart") below holds only
        ' this test's requests.
        Server.Start()
        ' The settings are in the file, as the licence question leaves them to the installer; its save is never pressed.
        Einstellungen("appsmart_", "aktiv", "True", "in", Programm.InFolder("appsmart"), "api_url", Server.Basis & "appsmart", "token", "token",
                      "benutzer", "restaurant", "passwort", "passwort", "branch_id", "7")
        ' The Käse item is nested inside the Burger item; the payment type sent here, 1, is
        ' expected in the head as "EC Karte (vor Ort)".
        Server.Senden("admin/orders/appsmart", "<order><id>5001</id><broker>appsmart</broker><payment><type>1</type></payment><customer><companyname></companyname>" &
            "<firstname>Lisa</firstname><lastname>Wagner</lastname><phone>0664 1112223</phone><department>Wieden</department><zip>1040</zip><location>Wien</location>" &
            "<street>Favoritenstraße</street><house>22</house><addressinfo>Hinterhof</addressinfo></customer><itemlist><item><articleno>101</articleno><count>2</count>" &
            "<name>Burger</name><price>9.50</price><info>medium</info><item><name>Käse</name><count>1</count><price>0.80</price></item></item><item><articleno>205</articleno>" &
            "<count>1</count><name>Wasser</name><price>2.50</price></item></itemlist><orderdiscount>-1.00</orderdiscount><orderprice>23.10</orderprice>" &
            "<deliverycosts>2.00</deliverycosts><deliverytime>ASAP</deliverytime><ordertime>2026-12-15 18:05:00</ordertime><notification>0</notification></order>")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            ' The convert button fetches and converts at once; WarteBis then waits for the import
            ' timer to store the order.
            Klick(f, "UcAppSmart1", "ButtonConvert")
            Assert.True(Programm.WarteBis(Function() Auftraege() = 1))
            ' 2 × 9.50 + 2 × 0.80 for the nested Käse, which takes the burger's count, + 2.50 −
            ' 1.00 discount + 2.00 delivery = 24.10, the expected head total.
            Assert.Equal({"appsmart:orderid:5001|Zustellung|EC Karte (vor Ort)|24,1|Wagner|Favoritenstraße 22",
                          "Burger 2 9,5 10", "mit 1x Käse 2 0,8 10", "Wasser 1 2,5 10", "Rabatt 1 -1 10", "Zustellgebühr 1 2 10"}, Dokument(1))
            ' The addressinfo Hinterhof stays out of the address in the head and is expected in
            ' the document's note.
            Assert.Contains("Adressenbemerkung: Hinterhof", CStr(FirstRow("select Notiz from buchVorgang")))
            ' The order carries no email element, so the customer's Email is expected empty;
            ' ToString also turns a DBNull value into an empty string.
            Assert.Equal("", FirstRow("select Email from ofAdressen").ToString())
            Assert.StartsWith("Zustellung ", PopUpText("AU 1"))
            ' Call 0 is the first request of this platform after the reset, and its path must
            ' carry branch_id 7 from the settings.
            Assert.EndsWith("/get-orders?branch_id=7", CStr(Server.Calls("appsmart")(0)("path")))
        End Using
    End Sub

    <Fact>
    Public Sub TalnorioImportsTheChosenFileAndSendsTheTestConfirm()
        Server.Start()
        ' Only the VIP api_url is set, so the confirm goes to the stub's vip route.
        Programm.Setting("VIP_api_url", Server.Basis & "vip/")
        ' The file name without its extension becomes the order id 9001_T9 in Woher.
        Dim datei As String = Programm.InFolder("talnorio") & "9001_T9.xml"
        ' Nothing for the discount means OrderXml writes no discounts element.
        File.WriteAllText(datei, Programm.OrderXml("Wolf", "01 2345678", Nothing, "0", "9.00", "Gulasch;1;9.00;Hauptspeisen"))
        Using f As FormStart = Programm.MainForm()
            f.Show()
            ' Must come before the click: the dialog opens modally inside PerformClick, and
            ' DateiWaehlen's timer answers it from within that modal loop, so the import has run
            ' when Klick returns and no WarteBis is needed.
            Programm.DateiWaehlen(datei)
            Klick(f, "UcTalnorio1", "ButtonImportfile")
            ' The address is built from the template's street, house number, stock and door.
            Assert.Equal({"Foodraum:orderid:9001_T9|Zustellung|Bar|9|Wolf|Hauptstraße 5, Stock: 2, Tür: 7", "Gulasch 1 9 10"}, Dokument(1))
            Klick(f, "UcTalnorio1", "ButtonConfirm")
            ' Last() takes the most recent vip call, the confirm just sent, and compares its body
            ' as sent.
            Assert.Equal("{""order_id"": ""3"",""status"": ""3""}", CStr(Server.Calls("vip").Last()("body")))
        End Using
    End Sub

    <Fact>
    Public Sub VipOrderFileIsImportedAsPickup()
        ' No Server.Start here: the order arrives as a file in the folder that VIP_in names.
        Dim folder As String = Programm.InFolder("vip")
        Einstellungen("VIP_", "aktiv", "True", "in", folder, "restaurant_id", "vip1")
        ' Replacing the delivery flag and payment method turns the template into a pickup paid by
        ' card; "Pommes;2.00" becomes a side dish of the Schnitzel.
        File.WriteAllText(folder & "3_20261215_181000.xml", Programm.OrderXml("Huber", "0676 5556667", Nothing, "0", "19.60", "Schnitzel;1;13.50;Hauptspeisen|Pommes;2.00", "Almdudler;1;4.10;Getränke").
                          Replace("<delivery>true", "<delivery>false").Replace(">CASH<", ">Kreditkarte<"))
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Assert.True(Programm.WarteBis(Function() Auftraege() = 1))
            ' Pommes takes the Schnitzel's count of 1, and 13.50 + 2.00 + 4.10 = 19.60 matches the
            ' file's total; the drink in Getränke is expected at 20.
            Assert.Equal({"VIP:orderid:3_20261215_181000|Abholung|Kreditkarte|19,6|Huber|Hauptstraße 5, Stock: 2, Tür: 7",
                          "Schnitzel 1 13,5 10", "extra Pommes 1 2 10", "Almdudler 1 4,1 20"}, Dokument(1))
            ' A pickup shows Abholung with the template's deliverytime 18:30, compared in full
            ' here.
            Assert.Equal("Abholung 18:30", PopUpText("AU 1"))
            ' After the import the file is expected in the ok folder beside in, found by swapping
            ' the in segment of the path.
            Assert.True(File.Exists(folder.Replace(Path.DirectorySeparatorChar & "in" & Path.DirectorySeparatorChar, Path.DirectorySeparatorChar & "ok" & Path.DirectorySeparatorChar) & "3_20261215_181000.xml"))
        End Using
    End Sub

    <Fact>
    Public Sub AppSmartOrderWithoutDiscountKeepsItsTotalAndAFailedConvertIsThrownWhenAsked()
        Server.Start()
        Dim folder As String = Programm.InFolder("appsmart")
        Einstellungen("appsmart_", "aktiv", "True", "in", folder, "api_url", Server.Basis & "appsmart", "token", "token",
                      "benutzer", "restaurant", "passwort", "passwort", "branch_id", "7")
        ' Payment type 0, no discount and no addressinfo; orderprice 2.50 equals the single item
        ' alone.
        Server.Senden("admin/orders/appsmart", "<order><id>5002</id><broker>appsmart</broker><payment><type>0</type></payment><customer><companyname></companyname>" &
            "<firstname>Lisa</firstname><lastname>Wagner</lastname><phone>0664 1112223</phone><department>Wieden</department><zip>1040</zip><location>Wien</location>" &
            "<street>Favoritenstraße</street><house>22</house></customer><itemlist><item><articleno>205</articleno><count>1</count><name>Wasser</name><price>2.50</price></item>" &
            "</itemlist><orderprice>2.50</orderprice><deliverycosts>2.00</deliverycosts><deliverytime>ASAP</deliverytime><ordertime>2026-12-15 18:05:00</ordertime><notification>0</notification></order>")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Klick(f, "UcAppSmart1", "ButtonConvert")
            Assert.True(Programm.WarteBis(Function() Auftraege() = 1))
            ' The head total is 2.50 + 2.00 delivery = 4,5, not the orderprice sent.
            Assert.Equal({"appsmart:orderid:5002|Zustellung|Barzahlung|4,5|Wagner|Favoritenstraße 22", "Wasser 1 2,5 10", "Zustellgebühr 1 2 10"}, Dokument(1))
            ' The converted file moved to ok carries the same total 4,5.
            Assert.Contains("<total>4,5</total>", File.ReadAllText(folder.Replace(Path.DirectorySeparatorChar & "in" & Path.DirectorySeparatorChar, Path.DirectorySeparatorChar & "ok" & Path.DirectorySeparatorChar) & "5002.xml"))
            Assert.StartsWith("Zustellung ", PopUpText("AU 1"))
        End Using
        ' An order without its payment, for a caller that asks for errors.
        Dim datei As String = folder & "ohne_zahlung.xml.debug"
        ' The .debug file holds an order with neither payment nor customer.
        File.WriteAllText(datei, "<orders><order><id>5003</id><broker>appsmart</broker></order></orders>")
        ' The third argument True asks Convert to throw when it fails; any exception type passes.
        Assert.ThrowsAny(Of Exception)(Sub() Call New ClassAppSmartToLieferservice().Convert(folder, datei, True))
    End Sub

    <Fact>
    Public Sub DeliveryHeroPickupOrderWithoutDeliveryIsImportedAsPickup()
        Server.Start()
        Einstellungen("DeliveryHero_POSPLUGIN_", "aktiv", "True", "in", Programm.InFolder("deliveryhero"), "api_url", Server.Basis & "deliveryhero/", "api_key", "key",
                      "restaurant_id", "remote1", "restaurant_username", "restaurant", "restaurant_password", "passwort")
        ' Unlike the pickup in the first test, this order has no delivery key at all rather than a
        ' null address.
        Server.Senden("admin/orders/deliveryhero", ("{'token':'dh-2001','platformRestaurant':{'id':'remote1'},'localInfo':{'platform':'Mjam'}," &
            "'payment':{'type':'pending','status':'Barzahlung','requiredMoneyChange':''},'customer':{'firstName':'Karl','lastName':'Bauer','mobilePhone':'0664 7654321'}," &
            "'comments':{'customerComment':''},'products':[{'id':'p3','quantity':'1','name':'Lasagne','unitPrice':'11.90','categoryName':'Nudeln'}]," &
            "'price':{'subTotal':'11.90','deliveryFees':[],'grandTotal':'11.90'},'createdAt':'2026-12-15T18:50:00Z','expeditionType':'pickup'}").Replace("'", """"))
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Klick(f, "UcDeliveryHeroPOSPlugin1", "ButtonTestDownload")
            Assert.True(Programm.WarteBis(Function() Auftraege() = 1))
            ' Without delivery data the address is again a single space.
            Assert.Equal({"mjam:orderid:dh-2001|Abholung|Barzahlung|11,9|Bauer| ", "Lasagne 1 11,9 10"}, Dokument(1))
            Assert.StartsWith("Abholung ", PopUpText("AU 1"))
        End Using
    End Sub

    <Fact>
    Public Sub DeliveryHeroTestDownloadWhileATickDownloadsLeavesPollingOn()
        Server.Start()
        ' No api_key or restaurant credentials are set here, unlike the other tests of this
        ' plugin.
        Einstellungen("DeliveryHero_POSPLUGIN_", "aktiv", "True", "in", Programm.InFolder("deliveryhero"), "api_url", Server.Basis & "deliveryhero/", "restaurant_id", "remote1")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Dim uc As Control = f.Controls.Find("UcDeliveryHeroPOSPlugin1", True)(0)
            CType(uc.Parent.Parent, TabControl).SelectedTab = CType(uc.Parent, TabPage)
            Application.DoEvents()
            ' TimerOnlineCheck is a non-public instance property of the plugin control, so it is
            ' read by reflection.
            Dim timer As Timer = CType(uc.GetType().GetProperty("TimerOnlineCheck", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(uc), Timer)
            ' The timer's tick starts a download; the button is pressed while it awaits the answer.
            GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
            ' The click comes while the tick's download awaits its answer, as no messages are
            ' pumped between the two calls.
            CType(uc.Controls.Find("ButtonTestDownload", True)(0), Button).PerformClick()
            ' The condition is always False, so this only pumps messages for 3 seconds, letting
            ' both downloads finish; its result is ignored.
            Programm.WarteBis(Function() False, 3)
            ' Polling must still be enabled once both downloads have completed.
            Assert.True(timer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PortalOrderThatCouldNotBeWrittenIsThrownAndConvertedAgain()
        ' InFolder gives a fresh folder for the converter's output.
        Dim folder As String = Programm.InFolder("mjam")
        ' The input JSON lives in its own temp file, outside the output folder.
        Dim datei As String = Path.GetTempFileName()
        File.WriteAllText(datei, ("{'data':{'orders':{'order':{'orderStatuses':[],'billing':{'billingStatus':'PAID'},'order':{'orderId':'P-8','vendorId':'v1'," &
            "'globalEntityId':'MJM_AT','paymentMethod':'online','orderValue':'3.40','placedTimestamp':'2026-12-15T18:00:00Z','delivery':{'provider':'platform_delivery'," &
            "'location':{'AddressText':'Hauptstraße 5','postCode':'1010','city':'Wien'}},'items':[{'id':'i2','name':'Cola','parentName':'Getränke','shortName':'Cola'," &
            "'quantity':1,'unitPrice':'3.40'}]}}}}}").Replace("'", """"))
        ' A folder of the order file's name makes the first writing fail.
        Directory.CreateDirectory(folder & "P-8.xml")
        ' One converter instance serves both calls, so the second run follows the failed first on
        ' the same object.
        Dim converter As New ClassFoodoraPortalToLieferservice
        ' With a directory in the way, writing P-8.xml fails, and True lets the failure surface as
        ' an exception.
        Assert.ThrowsAny(Of Exception)(Sub() converter.Convert(folder, datei, True))

        ' The same input is converted again once the path is free.
        Directory.Delete(folder & "P-8.xml")
        converter.Convert(folder, datei, True)
        ' The item name is expected written as CDATA.
        Assert.Contains("<name><![CDATA[Cola]]></name>", File.ReadAllText(folder & "P-8.xml"))
    End Sub

    <Fact>
    Public Sub EssenserviceShowsTheSavedIdAndTheErrorsOfTestAndImport()
        ' The id saved before start is essen1; the text box is then changed to essen2.
        Programm.Setting("essenservice_restaurant_id", "essen1")
        Dim datei As String = Programm.InFolder("essenservice") & "keine_order.xml"
        ' "{}" is valid JSON that holds no order.
        File.WriteAllText(datei, "{}")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Dim id As Control = f.Controls.Find("UcEssenservice1", True)(0).Controls.Find("TextBoxRestaurantId", True)(0)
            id.Text = "essen2"
            ' After saving, the box must still show essen2 rather than the value read at start.
            Klick(f, "UcEssenservice1", "ButtonSave")
            Assert.Equal("essen2", id.Text)

            ' The developer's test file is missing here and the chosen file is no order: both are shown and closed.
            Dim meldungen As New List(Of String)
            ' This timer runs inside the message boxes' modal loops, records each title and closes
            ' the box so the clicks below return; boxes are matched by type name.
            Dim timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each meldung In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                           meldungen.Add(meldung.Text)
                                           meldung.Close()
                                       Next
                                   End Sub
            timer.Start()
            ' The convert button looks for the developer's test file and reports it missing.
            Klick(f, "UcEssenservice1", "ButtonConvert")
            ' Set up before the import click, so the dialog opened inside it is answered.
            Programm.DateiWaehlen(datei)
            Klick(f, "UcEssenservice1", "ButtonImportfile")
            ' Disposed before the count so no later box is added; exactly two messages, one per
            ' click, are expected.
            timer.Dispose()
            Assert.Equal(2, meldungen.Count)
        End Using
    End Sub
End Class
