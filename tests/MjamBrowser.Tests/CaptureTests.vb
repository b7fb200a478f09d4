Imports System.IO
Imports System.Windows.Forms
Imports CefSharp.WinForms
Imports IntraSell_DLL
Imports MjamBrowser
Imports Newtonsoft.Json.Linq
Imports ZalmeDor

''' <summary>
''' A page of the replacement server, loaded in the CefSharp stand-in through a worker's own
''' RequestHandler, ends as order XML in the folder the workers convert into (c:\mjam\in below the
''' working folder).
''' </summary>
Public Class CaptureTests
    ''' <summary>
    ''' The constructor deletes this folder, so each test sees only the order files it produces
    ''' itself.
    ''' </summary>
    Private ReadOnly folder As String = FolderUtil.Pfad("c:\mjam\in\")

    Public Sub New()
        Server.Start()
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' One order as the restaurant partner page lists it, in the DeliveryHero order format.
    ''' </summary>
    Private Shared Function Lieferung(token As String, createdAt As Date) As String
        ' Single quotes keep the JSON literal readable and are swapped for double quotes at the
        ' end. createdAt is written in UTC as "s" plus "Z". Totals: 2 × 9.90 = 19.80, plus the
        ' 2.20 fee gives 22.00.
        Return ("{'token':'" & token & "','createdAt':'" & createdAt.ToUniversalTime().ToString("s") & "Z','expeditionType':'delivery'," &
            "'platformRestaurant':{'id':'r1'},'localInfo':{'platform':'mjam'},'payment':{'type':'paid','status':'paid'}," &
            "'customer':{'firstName':'Anna','lastName':'Huber','mobilePhone':'+43 1 5550100','email':'anna@example.org'}," &
            "'delivery':{'address':{'street':'Hauptstraße','number':'5','postcode':'1010','city':'Wien'},'expectedDeliveryTime':'2026-12-15T18:30:00Z'}," &
            "'comments':{'customerComment':'Bitte läuten'},'products':[{'id':'p1','quantity':2,'name':'Pizza','unitPrice':'9.90','categoryName':'Pizza'}]," &
            "'price':{'subTotal':'19.80','deliveryFees':[{'value':'2.20'}],'grandTotal':'22.00'}}").Replace("'", """")
    End Function

    ''' <summary>
    ''' Loads the page as MjamBrowser does, in a ChromiumWebBrowser on a window with the worker's
    ''' handler, and waits for the order file.
    ''' </summary>
    Private Function Laden(url As String, handler As CefSharp.IRequestHandler, xmlDatei As String) As String
        ' The browser and form are disposed once the file appears, or once WarteBis gives up and
        ' the assertion fails. The file is read only after that.
        Using form As New Form, browser As New ChromiumWebBrowser(url) With {.RequestHandler = handler}
            form.Controls.Add(browser)
            form.Show()
            Assert.True(Programm.WarteBis(Function() File.Exists(folder & xmlDatei)))
        End Using
        Return File.ReadAllText(folder & xmlDatei)
    End Function

    <Fact>
    Public Sub RestaurantPartnerDeliveriesBecomeOrdersThatZalmeDorImports()
        ' The order is posted to the test server first, so the deliveries page the worker loads
        ' later lists it.
        Server.Senden("admin/orders/mjam", Lieferung("A-1", Now))
        Dim worker As New MjamRestaurantPartnerWorker
        ' A one-day filter keeps this order, because its createdAt is the current time.
        worker.SetFilterTage(1)

        ' The order file is named after the order's token.
        Dim xml As String = Laden(Server.Basis & "mjam/deliveries", worker.GetRequestHandler(), "A-1.xml")
        Assert.Contains("<customername><![CDATA[Huber]]></customername>", xml)
        Assert.Contains("<price>9.90</price>", xml)
        Assert.Contains("<total>22.00</total>", xml)

        ' The database is reset only after the capture. Pointing the import settings at the
        ' capture folder then lets one FileImportChecks pass import the file written above.
        TestDatabase.Reset()
        Programm.Setting("mjam_aktiv", "True")
        Programm.Setting("mjam_in", Path.GetFullPath(folder))
        Using f As FormStart = Programm.MainForm()
            f.Show()
            f.FileImportChecks()
        End Using
        Assert.Equal("mjam:orderid:A-1", FirstRow("select Woher from buchVorgang"))
        Assert.Equal(22D, CDec(FirstRow("select SummeBrutto from buchVorgang")))
    End Sub

    <Fact>
    Public Sub PortalQueryBecomesAnOrder()
        ' The server answers with an id, and the query page address is built from it.
        Dim id As String = CStr(JObject.Parse(Server.Senden("admin/orders/mjam",
            ("{'data':{'orders':{'order':{'orderStatuses':[],'billing':{'billingStatus':'PAID'},'order':{'orderId':'P-1','vendorId':'v1','globalEntityId':'MJM_AT'," &
             "'paymentMethod':'online','orderValue':'9.90','placedTimestamp':'2026-12-15T18:00:00Z','items':[{'id':'i1','name':'Salat','parentName':'Salate','shortName':'Salat','quantity':1,'unitPrice':'9.90'}]," &
             "'delivery':{'provider':'vendor_delivery','location':{'AddressText':'Hauptstraße 5','postCode':'1010','city':'Wien'}}}}}}}").Replace("'", """")))("id"))

        Dim xml As String = Laden(Server.Basis & "mjam/query/" & id, New MjamPortalRestarantWorker().GetRequestHandler(), "P-1.xml")
        Assert.Contains("<street><![CDATA[Hauptstraße 5]]></street>", xml)
        Assert.Contains("<categoryname><![CDATA[Salate]]></categoryname>", xml)
        Assert.Contains("<total>9.90</total>", xml)
        ' FilterManager's private static dataList is read by reflection, and it must be empty once
        ' the page has been captured.
        Dim filter = GetType(FilterManager).GetField("dataList", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Assert.Empty(CType(filter.GetValue(Nothing), IDictionary(Of String, CefSharp.IResponseFilter)))
    End Sub

    <Fact>
    Public Sub FilterTageLeavesOutOlderOrders()
        Dim datei As String = Path.GetTempFileName()
        ' With FilterTage = 2, an order three days old is left out, while one from 01:00 two days
        ' before today is kept.
        File.WriteAllText(datei, "[" & Lieferung("B-1", Now.AddDays(-3)) & "," & Lieferung("B-2", Date.Today.AddDays(-2).AddHours(1)) & "]")
        Dim converter As New ClassMjamRestaurantPartnerToLieferservice With {.FilterTage = 2}
        converter.Convert(folder, datei, True)
        Assert.Equal({"B-2.xml"}, Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)).ToArray())
    End Sub

    ''' <summary>
    ''' MjamBrowser's window saves each loaded page as orders.json; its reload deletes that file, not
    ''' another instance's orders2.json.
    ''' </summary>
    <Fact>
    Public Sub BrowserSavesThePageAndReloadKeepsOtherInstancesFiles()
        ' restaurant_partner mode is turned on. orders2.json stands for another instance's file,
        ' and orders.json is deleted first so the wait below sees a newly written file.
        Programm.Setting("mjam_aktiv_restaurant_partner", "True")
        Programm.Setting("mjam_tage", "1")
        File.WriteAllText("orders2.json", "[]")
        File.Delete("orders.json")
        Using form As New Browser
            form.Show()
            Try
                ' The window's browser sits in the private field "c", so the test can load the
                ' page into it directly.
                Dim browser = CType(GetType(Browser).GetField("c", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), ChromiumWebBrowser)
                browser.Load(Server.Basis & "mjam/deliveries")
                Assert.True(Programm.WarteBis(Function() File.Exists("orders.json")))
                ' The navigate button reloads, and the reload deletes this window's orders.json.
                CType(form.Controls.Find("ButtonNavigate", True)(0), Button).PerformClick()
                Assert.False(File.Exists("orders.json"))
                Assert.True(File.Exists("orders2.json"))
            Finally
                ' The window attached PushLog to the shared static LogEvent. Detaching it here
                ' keeps later log lines from reaching a disposed form.
                RemoveHandler ModuleLog.LogEvent, AddressOf form.PushLog
            End Try
        End Using
    End Sub
End Class
