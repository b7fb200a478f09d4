Imports System.IO
Imports System.Windows.Forms
Imports IntraSell_DLL
Imports IntraSell_Net_Base
Imports IntraSell_Net_Web_Data_DLL
Imports ZalmeDor

''' <summary>
''' Delivery times and status changes reach the platforms: commands raised through ModuleGlobal
''' are handled by the listener that FormStart's start registers.
''' </summary>
Public Class ListenerTests
    ''' <summary>
    ''' The in-folder for this class's orders; the constructor also stores it as the "bradavik_in"
    ''' setting, and Importiere writes its order files here.
    ''' </summary>
    Private ReadOnly folder As String = Programm.InFolder("lieferservice")
    ''' <summary>
    ''' Used only to read back the properties that the command handlers store on a document.
    ''' </summary>
    Private ReadOnly vorgang As New IntraSellVorgang

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with a reset database, a
    ''' running replacement server and the same platform settings.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
        Server.Start()
        ' The flat array holds key/value pairs: each element is tagged with its index, and integer
        ' division i \ 2 puts indexes 0 and 1 into group 0, 2 and 3 into group 1, and so on. For
        ' example, "bradavik_in" at index 0 and folder at index 1 form one pair. An odd element
        ' count would leave a last group of one, and s(1) would then throw.
        For Each s In {"bradavik_in", folder, "bradavik_POSAPI_api_url", Server.Basis & "posapi1/orders/x", "bradavik_POSAPI_api_url2", Server.Basis & "posapi2/orders/x", "bradavik_POSAPI_status_url", Server.Basis & "posapi1/status", "bradavik_POSAPI_status_url2", Server.Basis & "posapi2/status",
                       "hungrylama_api_url", Server.Basis & "hungrylama", "DeliveryHero_POSPLUGIN_api_url", Server.Basis & "deliveryhero/",
                       "DeliveryHero_POSPLUGIN_restaurant_id", "remote1", "DeliveryHero_POSPLUGIN_restaurant_username", "dh", "DeliveryHero_POSPLUGIN_restaurant_password", "geheim",
                       "VIP_api_url", Server.Basis & "vip/", "appsmart_api_url", Server.Basis & "appsmart", "appsmart_token", "tok"}.Select(Function(x, i) New With {x, i}).GroupBy(Function(p) p.i \ 2)
            ' Within a group the elements keep their source order, so s(0) is always the key and
            ' s(1) its value.
            Programm.Setting(s(0).x, s(1).x)
        Next
    End Sub

    ''' <summary>
    ''' An order of that platform, imported as the plugins import it; the file name is its id.
    ''' </summary>
    Private Function Importiere(system As String, orderId As String) As dsVorgang.buchvorgangRow
        ' Every order gets the same customer and a single line; only the file name differs. The
        ' tests below use names like "101_k1" and expect the platform replies to carry "101" as
        ' the id and "k1" as the key.
        File.WriteAllText(folder & orderId & ".xml", Programm.OrderXml("Huber", "1", Nothing, "0", "9.90", "Pizza;1;9.90;Pizza"))
        ' The system string chooses the platform the document is recorded under, and later
        ' commands for that document are sent to that platform.
        Return ModuleImportVorgang.ImportFile(folder & orderId & ".xml", system)
    End Function

    ''' <summary>
    ''' Info takes precedence: when info is given, status is ignored and an info command is raised.
    ''' Otherwise a status command is raised, even when status is Nothing.
    ''' </summary>
    Private Sub Sende(auftrag As dsVorgang.buchvorgangRow, Optional info As String = Nothing, Optional status As String = Nothing)
        If info IsNot Nothing Then
            ModuleGlobal.CommandRequest(New IntraSellVorgangInfoCommand With {.command = IntraSellCommands.SendNewOrderInfo, .Typ = auftrag.Typ, .Nummer = auftrag.Nummer, .Info = info})
        Else
            ModuleGlobal.CommandRequest(New IntraSellVorgangStatusCommand With {.command = IntraSellCommands.ChangeOrderStatus, .Typ = auftrag.Typ, .Nummer = auftrag.Nummer, .Status = status})
        End If
    End Sub

    Private Function Body(platform As String) As String
        ' Reads the most recent call the server recorded for that platform; Last throws if the
        ' platform was never called.
        Return CStr(Server.Calls(platform).Last()("body"))
    End Function

    <Fact>
    Public Sub DeliveryMinutesReachThePlatformTheOrderCameFrom()
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Dim posapi = Importiere("bradavikposapi", "101_k1")
            Dim posapi2 = Importiere("bradavikposapi", "102_k2")
            ' Tells the second POS API panel that it imported this order, so its info goes to the
            ' "posapi2" URL; the assertion on Body("posapi2") depends on this.
            CType(f.Controls.Find("UcLieferservice_POSAPI2", True)(0), ucLieferservice_POSAPI).OrderImportiert(posapi2)
            Dim lama = Importiere("hungrylama", "103_k3")
            Dim dh = Importiere("mjam", "t104")
            Dim vip = Importiere("VIP", "105_20261215")
            Dim app = Importiere("appsmart", "106")
            Dim datei = Importiere("bradavik", "107")
            ' Where folder has an "in" path segment, it becomes "out", for example ".../in/"
            ' becomes ".../out/"; the file platform writes its reply file there, so the directory
            ' must exist first.
            Dim out As String = folder.Replace(Path.DirectorySeparatorChar & "in" & Path.DirectorySeparatorChar, Path.DirectorySeparatorChar & "out" & Path.DirectorySeparatorChar)
            Directory.CreateDirectory(out)
            ' The VIP order is left out here because it is confirmed through its pop-up below.
            For Each auftrag In {posapi, posapi2, lama, dh, app, datei}
                Sende(auftrag, info:="25")
            Next
            ' The VIP order is accepted where the user does it: on its pop-up.
            f.ListPopUps.Add(New ExternalOrder With {.intraSellOrder = vip, .interfaceSchnittstelle = f.UcVIP1})
            f.CheckAndShowVorgang()
            ' The pop-up opened last is taken to be the one CheckAndShowVorgang just showed for
            ' the VIP order.
            Dim popUp As Form = Application.OpenForms.OfType(Of PopUp)().Last()
            CType(popUp.Controls.Find("NumericUpDownMinuten", True)(0), NumericUpDown).Value = 25
            ' Lets the pop-up process the changed minute value before the click confirms it.
            Application.DoEvents()
            CType(popUp.Controls.Find("ButtonBestaetigen", True)(0), Button).PerformClick()

            ' The single-line regex requires the id, then the status, then the key, in that order
            ' within the body.
            Assert.Matches("""id"":""101"".*""status"":""confirmed_change_delivery_time"".*""key"":""k1""", Body("posapi1"))
            Assert.Contains("""text"":""Zustellzeit bestätigt ", Body("posapi1"))
            Assert.Contains("""id"":""102""", Body("posapi2"))
            Assert.Matches("""id"":""103"".*""status"":""confirmed_change_delivery_time"".*""key"":""k3""", Body("hungrylama"))
            ' This platform gets no body: credentials, order id, status and minutes are all
            ' segments of the request path.
            Assert.EndsWith("remote1/username/dh/password/geheim/remoteOrder/t104/status/ACCEPTED/deliveryTime/25", CStr(Server.Calls("deliveryhero").Last()("path")))
            ' The body must match exactly, including the spacing after the colons.
            Assert.Equal("{""order_id"": ""105"",""status"": ""2""}", Body("vip"))
            Assert.Contains("/appsmart/order/order.php?a=tok&o=106&ak=Accepted&m=25%20Minuten", CStr(Server.Calls("appsmart").Last()("path")))
            Assert.Contains("<state>confirmed</state>", File.ReadAllText(out & "107.xml"))

            ' The handler logs the whole command on the document as a JSON property, so the info
            ' value 25 appears in it.
            Assert.Contains("""Info"":""25""", CStr(vorgang.GetVorgangEigenschaft("AU", posapi.Nummer, "ZalmeDor:CommandRequestHandler")))
            Assert.NotNull(vorgang.GetVorgangEigenschaft("AU", lama.Nummer, "Send order info hungrylama"))
            Assert.Contains("OK", CStr(vorgang.GetVorgangEigenschaft("AU", dh.Nummer, "Send order info mjam")))
        End Using
    End Sub

    <Fact>
    Public Sub StatusChangesAreMappedForThePosApiAndAnUnknownDocumentOnlyLogs()
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Dim auftrag = Importiere("bradavikposapi", "201_k")
            ' Each entry is "program status:expected platform status"; an empty right side, as for
            ' "Geparkt", means the status must not reach the platform at all.
            For Each pair In {"NEU:printed", "ausgedruckt:printed", "KUECHE:kitchen", "ZUGESTELLT:delivered", "storniert:error", "Geparkt:", "ANGENOMMEN:in_delivery"}
                ' The call count before sending lets an unmapped status be checked as "no new
                ' call".
                Dim vorher As Integer = Server.Calls("posapi1").Count
                Sende(auftrag, status:=pair.Split(":"c)(0))
                If pair.EndsWith(":") Then
                    Assert.Equal(vorher, Server.Calls("posapi1").Count)
                Else
                    Assert.Contains("""status"":""" & pair.Split(":"c)(1) & """", Body("posapi1"))
                End If
            Next

            ' A row that is never saved: no document exists with this number, so the handlers find
            ' nothing to act on.
            Dim unbekannt As dsVorgang.buchvorgangRow = New dsVorgang().buchvorgang.NewbuchvorgangRow()
            unbekannt.Typ = "AU"
            unbekannt.Nummer = 999
            ' Counting document properties before and after shows that neither command stored
            ' anything for the unknown document.
            Dim eigenschaften As Object = FirstRow("select count(*) from buchVorgaengeEigenschaften")
            ' The call count for the empty platform name is compared after both commands, so it
            ' must stay the same.
            Dim aufrufe As Integer = Server.Calls("").Count
            Sende(unbekannt, status:="NEU")
            Sende(unbekannt, info:="10")
            Assert.Equal(eigenschaften, FirstRow("select count(*) from buchVorgaengeEigenschaften"))
            Assert.Equal(aufrufe, Server.Calls("").Count)
            ' An unknown document is logged without an error entry in the form's log box.
            Assert.DoesNotContain("CommandRequestHandler Fehler", f.Controls.Find("txtLog", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AClockTimeAsInfoIsSentAsThatTime()
        ' The reply file module keeps the settings it read first; here it reads this test's folder.
        GetType(FormStart).Assembly.GetType("ZalmeDor.LieferserviceConfirm").GetField("settings", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, New ClassSettings)
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Dim posapi = Importiere("bradavikposapi", "301_k")
            Dim datei = Importiere("bradavik", "302")
            Dim out As String = folder.Replace(Path.DirectorySeparatorChar & "in" & Path.DirectorySeparatorChar, Path.DirectorySeparatorChar & "out" & Path.DirectorySeparatorChar)
            Directory.CreateDirectory(out)
            ' A clock time instead of a number of minutes: the POS API gets today's 19:30 as a UTC
            ' timestamp, and the reply file keeps "19:30" as written.
            Sende(posapi, info:="19:30")
            Sende(datei, info:="19:30")
            ' Date.Today.AddHours(19.5) is today's 19:30 local time; after ToUniversalTime it is
            ' formatted with a literal "+00:00" offset.
            Assert.Contains(Format(Date.Today.AddHours(19.5).ToUniversalTime, "yyyy-MM-ddTHH:mm:ss+00:00"), Body("posapi1"))
            Assert.Contains("<estimateddeliverytime>19:30</estimateddeliverytime>", File.ReadAllText(out & "302.xml"))
        End Using
    End Sub
End Class
