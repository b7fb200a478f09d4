Imports System.IO
Imports System.Windows.Forms
Imports ZalmeDor

''' <summary>
''' The main window as the program starts it.
''' </summary>
Public Class StartTests
    ''' <summary>
    ''' Runs before each test, as xUnit builds a new instance for every test method.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
    End Sub

    ''' <summary>
    ''' Searches the whole control tree; Find(...)(0) throws when no control has the name.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub StartLoadsEveryPluginAndShowsTheLog()
        ' A new FormStart rather than the default instance, so loading runs as at program start.
        Using f As New FormStart
            f.Show()
            Dim log As String = Find(Of TextBox)(f, "txtLog").Text
            ' The vbCrLf marks lines that must end there, so "LADE Lieferservice POSAPI" cannot be
            ' matched by the POSAPI2 line and "LADE Lieferservice" not by either POSAPI line.
            For Each plugin In {"LADE Lieferservice POSAPI" & vbCrLf, "LADE Lieferservice POSAPI2", "LADE DeliveryHero", "Lade VIP Service", "LADE appsmart", "LADE HungryLama",
                                "LADE Lieferservice" & vbCrLf, "LADE Essenservice", "Lade TALNORIO Service", "LADE Mjam"}
                ' vbCrLf is replaced with Environment.NewLine, which is a bare line feed on Linux.
                Assert.Contains(plugin.Replace(vbCrLf, Environment.NewLine), log)
            Next
            Assert.DoesNotContain("Cannot load", log)
            Assert.Contains("SQL Files loaded", log)
            ' The count includes TabPageSettings, which the next test selects in the same
            ' TabControl.
            Assert.Equal(12, Find(Of TabControl)(f, "TabControlPlugins").TabPages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SecondMjamInstanceStartsWithTheSameSettingsFile()
        ' A test run's settings file is "c:\IntraSell_Net\..." in the working folder, which the started
        ' program cannot read by its full path on Linux; here it is a plain file, as with localconfig.
        Dim dateiname As Reflection.FieldInfo = GetType(IntraSell_DLL.ClassSettings).GetField("DEFAULT_FILENAME", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        ' DEFAULT_FILENAME is a shared field, so the change reaches every ClassSettings in the
        ' run; the old value is kept for the Finally below.
        Dim vorher As Object = dateiname.GetValue(Nothing)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "zalmedor_" & Guid.NewGuid().ToString("N"))
        dateiname.SetValue(Nothing, Path.Combine(folder, "IntraSell_Net_Settings.xml"))
        Try
            ' Reset is called again once the file name points into the new folder.
            TestDatabase.Reset()
            Programm.Setting("mjam_in2", Path.Combine(folder, "mjam2", "in"))
            Using f As New FormStart
                f.Show()
                Find(Of TabControl)(f, "TabControlPlugins").SelectedTab = Find(Of TabPage)(f, "TabPageSettings")
                Application.DoEvents()
                Find(Of Button)(f, "ButtonZweiteMjamInstanz").PerformClick()
                ' The second instance loads its Mjam tab as instance 2, which creates the folder of mjam_in2.
                Dim gestartet As Boolean = Programm.WarteBis(Function() Directory.Exists(Path.Combine(folder, "mjam2", "in")), 60)
                ' The started instances are killed before the asserts, so a failing assert leaves
                ' no process running.
                For Each p In Programm.Prozesse(GetType(FormStart).Assembly.Location)
                    p.Kill()
                Next
                Assert.True(gestartet)
                ' The first window must stay open after starting the second instance.
                Assert.True(f.Visible)
            End Using
        Finally
            dateiname.SetValue(Nothing, vorher)
        End Try
    End Sub

    <Fact>
    Public Sub QueuedOrderAndErrorAreShownOnTheTimer()
        ' The window is never shown; the two Check methods are called directly instead of waiting
        ' for its timer.
        Using f As New FormStart
            Dim ds As New IntraSell_Net_Base.dsVorgang
            Dim order As IntraSell_Net_Base.dsVorgang.buchvorgangRow = ds.buchvorgang.NewbuchvorgangRow
            ' Typ with Nummer gives the pop-up's "AU 7", and TransportMethode with Zustellzeit
            ' gives its text "Zustellung 18:30".
            order.Typ = "AU" : order.Nummer = 7 : order.Woher = "VIP:orderid:4711" : order.TransportMethode = "Zustellung" : order.Zustellzeit = "18:30"
            f.ListPopUps.Add(New ExternalOrder With {.intraSellOrder = order, .interfaceSchnittstelle = f.UcVIP1, .externalOrderId = "4711"})
            f.ListErrors.Add("Datei 4711.xml konnte nicht verarbeitet werden.")

            f.CheckAndShowVorgang()
            f.CheckImportErrors()

            ' Each Check method empties its list as it shows the entries.
            Assert.Empty(f.ListPopUps)
            Assert.Empty(f.ListErrors)
            ' Last() picks the most recently opened pop-up, in case earlier tests left one open.
            Dim popUp As Form = Application.OpenForms.OfType(Of IntraSell_Net_Base.PopUp)().Last()
            Assert.Equal("Zustellung 18:30", Find(Of Label)(popUp, "LabelText").Text)
            Assert.Equal("AU 7", Find(Of Label)(popUp, "LabelVorgang").Text)
            Dim achtung As Form = Application.OpenForms.OfType(Of Achtung)().Last()
            Assert.Equal("Datei 4711.xml konnte nicht verarbeitet werden.", Find(Of TextBox)(achtung, "TextBoxNachricht").Text)
            popUp.Close()
            achtung.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PluginStartCreatesTheOkAndNokFoldersBesideIn()
        Dim folder As String = Programm.InFolder("mjam")
        Programm.Setting("mjam_in", folder)
        Using f As New FormStart
            f.Show()
            For Each name In {"ok", "nok"}
                ' Replacing the in segment of the path gives the sibling folder, e.g. .../mjam/in/
                ' becomes .../mjam/ok/.
                Assert.True(Directory.Exists(folder.Replace(Path.DirectorySeparatorChar & "in" & Path.DirectorySeparatorChar, Path.DirectorySeparatorChar & name & Path.DirectorySeparatorChar)))
            Next
        End Using
    End Sub
End Class
