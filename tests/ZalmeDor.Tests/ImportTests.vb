Imports System.IO
Imports System.Windows.Forms
Imports IntraSell_DLL
Imports ZalmeDor

''' <summary>
''' Order files in a plugin's in-folder become AU documents, as FormStart's import timer runs them.
''' </summary>
Public Class ImportTests
    ''' <summary>
    ''' The in-folder of the "lieferservice" plugin, which the two settings in the constructor turn
    ''' on for FormStart's import.
    ''' </summary>
    Private ReadOnly folder As String

    Public Sub New()
        TestDatabase.Reset()
        folder = Programm.InFolder("lieferservice")
        Programm.Setting("bradavik_aktiv", "True")
        Programm.Setting("bradavik_in", folder)
    End Sub

    ''' <summary>
    ''' Maps a file in the in-folder to the same name in its sibling ok-folder by swapping the "in"
    ''' path segment. A path without that segment is left unchanged.
    ''' </summary>
    Private Function Ok(name As String) As String
        Return folder.Replace(Path.DirectorySeparatorChar & "in" & Path.DirectorySeparatorChar, Path.DirectorySeparatorChar & "ok" & Path.DirectorySeparatorChar) & name
    End Function

    <Fact>
    Public Sub OrderFileBecomesAnOrderAndIsNotImportedTwice()
        ' The arguments give a discount of 2.00, a fee of 2.20 and a gross total of 25.20, with an
        ' Oliven topping on the pizza.
        File.WriteAllText(folder & "4711.xml", Programm.OrderXml("Huber", "+43 (1) 555-0100", "2.00", "2.20", "25.20",
                                                             "Pizza;2;9.90;Pizza|Oliven;1.10", "Cola;1;3.00;Getränke"))
        Using f As FormStart = Programm.MainForm()
            f.Show()
            f.FileImportChecks()

            Dim kopf As DataRow = OpenRecordsetInMemory("select * from buchVorgang where Typ = 'AU'").Rows(0)
            Assert.Equal("bradavik:orderid:4711", kopf("Woher"))
            Assert.Equal("Zustellung", kopf("TransportMethode"))
            Assert.Equal("Bar", kopf("ZahlungsMethode"))
            Assert.Equal("18:30", kopf("Zustellzeit"))
            ' Gross 19.80 + 2.20 (topping) + 2.20 (fee) at 10% gives net 22, VAT 2.2. Cola 3.00 at
            ' 20% gives net 2.5, VAT 0.5. The -2 discount at 0% has no VAT. Summe = 22 + 2.5 - 2 =
            ' 22.5, and SummeMWST = 2.7.
            Assert.Equal({22.5D, 2.7D, 25.2D}, {CDec(kopf("Summe")), CDec(kopf("SummeMWST")), CDec(kopf("SummeBrutto"))})
            Dim zeilen As DataTable = OpenRecordsetInMemory("select Bezeichnung, Stk, Preis_Brutto, MWSTSatz from [buchVorgang-Artikel] order by ID")
            ' The topping becomes its own "extra" row with the pizza's quantity of 2. The drinks
            ' category gets 20%, and the discount row gets 0%.
            Assert.Equal({"Pizza 2 9,9 10", "extra Oliven 2 1,1 10", "Cola 1 3 20", "Rabatt  Neukunde 1 -2 0", "Zustellgebühr 1 2,2 10"},
                         zeilen.Rows.Cast(Of DataRow).Select(Function(r) String.Format("{0} {1:0.##} {2:0.##} {3:0.##}", r(0), r(1), r(2), r(3))).ToArray())
            Dim kunde As DataRow = OpenRecordsetInMemory("select a.*, s.Kundengruppe from ofAdressen a join [ofadressen-settings] s on s.IDNR = a.IDNR").Rows(0)
            Assert.Equal(kopf("KundNr"), kunde("IDNR"))
            ' The phone is stored without parentheses or hyphens, and the address is stored with
            ' its floor and door appended.
            Assert.Equal({"Huber", "+43 1 5550100", "Hauptstraße 5, Stock: 2, Tür: 7", "Online"}, {kunde("Name"), kunde("Tel"), kunde("Adresse"), kunde("Kundengruppe")})
            ' An imported file is moved out of the in-folder into the ok-folder, and the import
            ' raises one popup.
            Assert.False(File.Exists(folder & "4711.xml"))
            Assert.True(File.Exists(Ok("4711.xml")))
            Assert.Single(f.ListPopUps)

            ' The same order again, and a second order of the same customer.
            File.Copy(Ok("4711.xml"), folder & "4711.xml")
            File.WriteAllText(folder & "4712.xml", Programm.OrderXml("Huber", "+43 1 5550100", Nothing, "0", "9.90", "Pizza;1;9.90;Pizza"))
            ' The copy repeats order 4711 and 4712 comes from the same customer. After two passes
            ' there are just two orders and one address, and the duplicate file has left the
            ' in-folder too.
            f.FileImportChecks()
            f.FileImportChecks()
            Assert.Equal(2L, CLng(FirstRow("select count(*) from buchVorgang where Typ = 'AU'")))
            Assert.Equal(1L, CLng(FirstRow("select count(distinct KundNr) from buchVorgang")))
            Assert.Equal(1L, CLng(FirstRow("select count(*) from ofAdressen")))
            Assert.Empty(Directory.GetFiles(folder))
        End Using
    End Sub

    <Fact>
    Public Sub VatRatesFollowCategorySwitchAndExistingArticle()
        Dim datei As String = folder & "1.xml"
        File.WriteAllText(datei, Programm.OrderXml("Maier", "1", Nothing, "2.10", "0", "Salat;1;8.80;Salate", "Wein;1;6.00;Getränke"))
        IntraSell_Net_Web_Data_DLL.ModuleImportVorgang.ImportFile(datei, "VIP")
        ' The third row is the 2.10 fee at 10%. The salad gets 10% and the drinks category 20%.
        Assert.Equal({10D, 20D, 10D}, OpenRecordsetInMemory("select MWSTSatz from [buchVorgang-Artikel] order by ID").Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0))).ToArray())

        ' The positions are deleted so the next check sees only the second import's rows.
        RunSQL("delete from [buchVorgang-Artikel]")
        RunSQL("insert into grArtikel (Bezeichnung, MWST, PreisATS, PreisATS_Brutto) values ('Suppe', 20, 5, 6)")
        SetVarValue("REG_KASSE_MWST_5_PROZENT_AKTIV", "True")
        File.WriteAllText(folder & "2.xml", Programm.OrderXml("Maier", "1", Nothing, "2.10", "0", "Salat;1;8.80;Salate", "Suppe;1;6.00;Suppen", "Nudeln;1;9.00;Nudeln"))
        IntraSell_Net_Web_Data_DLL.ModuleImportVorgang.ImportFile(folder & "2.xml", "VIP")
        ' The soup keeps the 20% of its existing article despite its own category. With the 5%
        ' switch on, the pasta and the fee row get 5%, while the salad stays at 10%.
        Assert.Equal({10D, 20D, 5D, 5D}, OpenRecordsetInMemory("select MWSTSatz from [buchVorgang-Artikel] order by ID").Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0))).ToArray())
        Assert.Null(IntraSell_Net_Web_Data_DLL.ModuleImportVorgang.ImportFile(folder & "2.xml", "VIP"))
    End Sub

    <Fact>
    Public Sub FilesLeftInNokAreOfferedAndMovedBackForTheNextTick()
        ' A file left in the nok-folder is offered at startup in an Achtung dialog. Its button
        ' moves the file back to the in-folder, and the next import pass picks it up.
        Dim nok As String = folder.Replace(Path.DirectorySeparatorChar & "in" & Path.DirectorySeparatorChar, Path.DirectorySeparatorChar & "nok" & Path.DirectorySeparatorChar)
        Directory.CreateDirectory(nok)
        File.WriteAllText(nok & "4713.xml", Programm.OrderXml("Berger", "2", Nothing, "0", "9.90", "Pizza;1;9.90;Pizza"))
        Using f As FormStart = Programm.MainForm()
            f.Show()
            Dim achtung As Form = Application.OpenForms.OfType(Of Achtung)().Last()
            Dim button As Button = CType(achtung.Controls.Find("ButtonAktion", True)(0), Button)
            Assert.Equal("Noch einmal versuchen", button.Text)
            Application.DoEvents()
            button.PerformClick()
            Assert.True(File.Exists(folder & "4713.xml"))
            f.FileImportChecks()
            Assert.Equal("bradavik:orderid:4713", FirstRow("select Woher from buchVorgang"))
            Assert.True(File.Exists(Ok("4713.xml")))
            achtung.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BrokenFileGoesToNokItsErrorIsShownOnceAndMailed()
        ' A file with broken XML goes to the nok-folder and leaves exactly one entry in
        ' ListErrors. CheckImportErrors is run twice, and the last Achtung dialog shows that text.
        Server.Start()
        Dim mjam As String = Programm.InFolder("mjam")
        Programm.Setting("mjam_aktiv", "True")
        Programm.Setting("mjam_in", mjam)
        File.WriteAllText(mjam & "99.xml", "<order><customer>kaputt</order>")
        Using f As FormStart = Programm.MainForm()
            f.Show()
            f.FileImportChecks()
            Assert.Empty(Directory.GetFiles(mjam))
            Assert.True(File.Exists(mjam.Replace(Path.DirectorySeparatorChar & "in" & Path.DirectorySeparatorChar, Path.DirectorySeparatorChar & "nok" & Path.DirectorySeparatorChar) & "99.xml"))
            Dim fehler As String = Assert.Single(f.ListErrors)
            Assert.Contains("99.xml vom System mjam konnte nicht verarbeitet werden", fehler)

            f.CheckImportErrors()
            f.CheckImportErrors()
            Dim achtung As Form = Application.OpenForms.OfType(Of Achtung)().Last()
            Assert.Equal(fehler, CType(achtung.Controls.Find("TextBoxNachricht", True)(0), TextBox).Text)
            achtung.Close()
            ' The test server records the notification requests: by this point there are two, both
            ' asking for an email, the first with the file name in its subject and the second
            ' carrying the error text.
            Dim mails = Server.Calls("servicesms").Select(Function(c) c("notification")).ToList()
            Assert.Equal(2, mails.Count)
            Assert.All(mails, Sub(m) Assert.Equal("true", CStr(m("SendEmail"))))
            Assert.Contains("99.xml", CStr(mails(0)("EmailBetreff")))
            Assert.Equal(fehler, CStr(mails(1)("Nachricht")))
        End Using
    End Sub

    <Fact>
    Public Sub FileBelowAnInboxIsFiledBesideItsInFolderAndAMissingFileOnlyListsItsError()
        Server.Start()
        Dim inbox As String = Programm.InFolder("inbox")
        File.WriteAllText(inbox & "4714.xml", Programm.OrderXml("Berger", "2", Nothing, "0", "9.90", "Pizza;1;9.90;Pizza"))
        Using f As FormStart = Programm.MainForm()
            Dim extract As New ExtractVorgangBradaVik
            ' A file loaded straight from an in-folder is filed into the ok-folder beside it, and
            ' no error is listed.
            extract.LoadFile(inbox & "4714.xml", "bradavik", f.UcVIP1, False)
            Assert.True(File.Exists(inbox.Replace(Path.DirectorySeparatorChar & "in" & Path.DirectorySeparatorChar, Path.DirectorySeparatorChar & "ok" & Path.DirectorySeparatorChar) & "4714.xml"))
            Assert.Empty(f.ListErrors)

            ' A file that does not exist adds one error entry instead of throwing.
            extract.LoadFile(inbox & "4715.xml", "bradavik", f.UcVIP1, False)
            Assert.Contains("4715.xml vom System bradavik konnte nicht verarbeitet werden", Assert.Single(f.ListErrors))
        End Using
    End Sub

    <Fact>
    Public Sub OrderWithoutCustomerRemarksIsImported()
        File.WriteAllText(folder & "4716.xml", Programm.OrderXml("Huber", "1", Nothing, "0", "9.90", "Pizza;1;9.90;Pizza").Replace("<customerremarks>Bitte läuten</customerremarks>", ""))
        ' Without the remarks element the order's Notiz is empty. The source name passed to
        ' ImportFile becomes the prefix of Woher.
        Dim auftrag = IntraSell_Net_Web_Data_DLL.ModuleImportVorgang.ImportFile(folder & "4716.xml", "VIP")
        Assert.Equal("", auftrag.Notiz)
        Assert.Equal("VIP:orderid:4716", FirstRow("select Woher from buchVorgang"))
    End Sub
End Class
