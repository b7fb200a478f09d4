Imports System.IO
Imports System.Windows.Forms
Imports ZalmeDor

''' <summary>
''' The Mjam tab's own panel (ucMjamStart): its "Importiere" button turns the saved orders file into
''' an order file in the Mjam in-folder. Its WebBrowser has no engine under Mono and is not used.
''' </summary>
Public Class MjamTests
    <Fact>
    Public Sub SavedOrdersFileBecomesAnOrderFile()
        TestDatabase.Reset()
        ' Each test uses its own in-folder, stored as "mjam_in", which is where the panel writes
        ' the order file.
        Dim folder As String = Programm.InFolder("mjam")
        Programm.Setting("mjam_in", folder)
        ' The JSON is written with single quotes and changed to double quotes before writing. The
        ' relative file name puts it in the current directory, which is where the parse button is
        ' expected to read it from.
        File.WriteAllText("orders.json", ("{'data':{'orders':{'order':{'orderStatuses':[],'billing':{'billingStatus':'PAID'},'order':{'orderId':'P-7','vendorId':'v1'," &
            "'globalEntityId':'MJM_AT','paymentMethod':'online','orderValue':'14.40','placedTimestamp':'2026-12-15T18:00:00Z','delivery':{'provider':'platform_delivery'," &
            "'location':{'AddressText':'Hauptstraße 5','postCode':'1010','city':'Wien'}},'items':[{'id':'i1','name':'Pizza Salami','parentName':'Pizza Salami'," &
            "'shortName':'Salami','quantity':1,'unitPrice':'9.90','options':[{'id':'o1','name':'Oliven','unitPrice':'1.10'}]},{'id':'i2','name':'Cola'," &
            "'parentName':'Getränke','shortName':'Cola','quantity':1,'unitPrice':'3.40'}]}}}}}").Replace("'", """"))

        ' The panel is hosted in a plain shown Form because Button.PerformClick only raises Click
        ' when the button can be selected, which needs it to be visible.
        Using form As New Form, start As New ucMjamStart
            form.Controls.Add(start)
            form.Show()
            Application.DoEvents()
            CType(start.Controls.Find("ButtonParse", True)(0), Button).PerformClick()
        End Using

        ' The order file is named by the order's orderId, so "P-7" becomes "P-7.xml".
        Dim xml As String = File.ReadAllText(folder & "P-7.xml")
        ' Among the expected fragments: the vendorId as restaurant id, shortName "Salami" as the
        ' item name, "Getränke" as a category, the "online" payment as electronicallypaid True, an
        ' empty email and the order value 14.40 as the total.
        For Each teil In {"<restaurant restaurantid=""v1"" />", "<street><![CDATA[Hauptstraße 5]]></street>", "<electronicallypaid>True</electronicallypaid>",
                          "<name><![CDATA[Salami]]></name>", "<email><![CDATA[]]></email>", "<categoryname><![CDATA[Pizza]]></categoryname>", "<name><![CDATA[Oliven]]></name>",
                          "<categoryname><![CDATA[Getränke]]></categoryname>", "<total>14.40</total>", "<delivery>True</delivery>"}
            Assert.Contains(teil, xml)
        Next
    End Sub

    <Fact>
    Public Sub MjamBrowserStartedHereIsEndedBeforeARestartAndWhenSwitchedOff()
        TestDatabase.Reset()
        ' Goes four directories up from the test output to the main project's debug build, where
        ' the browser executable is expected to be.
        Dim exe As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "ZalmeDor", "src", "bin", "Debug", "MjamBrowser", "MjamBrowser.exe"))
        ' The program reads the executable's path from this variable, so the test can start and
        ' count processes by that exact path.
        IntraSell_DLL.FunctionsVars.SetVarValue("MJAM_BROWSER_EXE", exe)
        Programm.Setting("mjambrowser_aktiv", "True")
        Using mjam As New ucMjam
            ' The first call starts the browser; the wait passes once exactly one process runs
            ' from that path.
            mjam.StartEndRestaurantPartner()
            Assert.True(Programm.WarteBis(Function() Programm.Prozesse(exe).Length = 1))
            Dim erster As Process = Programm.Prozesse(exe)(0)
            ' Calling it again must end the running process and start another: the assertion
            ' requires a single process with a different Id.
            mjam.StartEndRestaurantPartner()
            Assert.True(Programm.WarteBis(Function() Programm.Prozesse(exe).Length = 1 AndAlso Programm.Prozesse(exe)(0).Id <> erster.Id))
            ' Switching off ends it.
            mjam.KillMjamBrowser()
            ' Checked without waiting, so KillMjamBrowser must have ended the process by the time
            ' it returns.
            Assert.Empty(Programm.Prozesse(exe))
        End Using
    End Sub

    <Fact>
    Public Sub TickingTheBrowserBoxStartsMjamBrowserAndUntickingEndsIt()
        TestDatabase.Reset()
        Dim exe As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "ZalmeDor", "src", "bin", "Debug", "MjamBrowser", "MjamBrowser.exe"))
        IntraSell_DLL.FunctionsVars.SetVarValue("MJAM_BROWSER_EXE", exe)
        Using mjam As New ucMjam
            Dim box As CheckBox = CType(mjam.Controls.Find("cbAktivMjamBrowser", True)(0), CheckBox)
            ' A CheckBox has no public PerformClick, so the protected OnClick is called by
            ' reflection. With AutoCheck on, it toggles Checked and raises the click handling.
            Dim klick As Reflection.MethodInfo = GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            klick.Invoke(box, {EventArgs.Empty})
            ' The first click must both tick the box and start exactly one browser process.
            Assert.True(Programm.WarteBis(Function() box.Checked AndAlso Programm.Prozesse(exe).Length = 1))
            klick.Invoke(box, {EventArgs.Empty})
            ' The second click unticks the box, and the process must be gone at once, without
            ' waiting.
            Assert.Empty(Programm.Prozesse(exe))
        End Using
    End Sub
End Class
