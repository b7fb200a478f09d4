Imports IntraSell_DLL

''' <summary>
''' Documents (buchVorgang) through IntraSellConn as the programs join it.
''' </summary>
Public Class VorgangTests
    Private ReadOnly intrasell As New IntraSellConn

    ''' <summary>
    ''' Each test resets the database and joins it through IntraSellConn, as the programs do.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
        intrasell.Init(TestDatabase.ConnectionString)
    End Sub

    ''' <summary>
    ''' Inserts a header with a zero total, then one line per triple in zeilen: quantity, gross
    ''' price and VAT rate. The net price is 0, so any total must come from the gross;
    ''' InvariantCulture keeps a decimal point in the SQL text.
    ''' </summary>
    Private Sub AddVorgang(typ As String, nummer As Integer, kundNr As Integer, ParamArray zeilen As Decimal())
        RunSQL(String.Format("insert into buchVorgang (Nummer, Typ, KundNr, Datum, Summe, Woher, Zustellzeit) values ({0}, '{1}', {2}, now(), 0, 'web', '18:30')", nummer, typ, kundNr))
        For i As Integer = 0 To zeilen.Length - 1 Step 3
            RunSQL(String.Format(Globalization.CultureInfo.InvariantCulture, "insert into [buchVorgang-Artikel] (Nummer, Typ, ArtNr, Stk, Preis_Brutto, Preis_Netto, MWSTSatz, Bezeichnung) values ({0}, '{1}', 1, {2}, {3}, 0, {4}, 'Pizza')", nummer, typ, zeilen(i), zeilen(i + 1), zeilen(i + 2)))
        Next
    End Sub

    <Fact>
    Public Sub PropertiesAreStoredAndReadByName()
        ' Set replaces a stored value, Add stores a further one, and Get looks up by type, number
        ' and name, so the same number under AR has none.
        intrasell.vorgang.SetVorgangEigenschaft("AU", "7", "Zustellzeit", "30")
        intrasell.vorgang.AddVorgangEigenschaft("AU", "7", "Info", "Tür 3")
        Assert.Equal("30", intrasell.vorgang.GetVorgangEigenschaft("AU", "7", "Zustellzeit"))
        Assert.Equal("Tür 3", intrasell.vorgang.GetVorgangEigenschaft("AU", "7", "Info"))
        intrasell.vorgang.SetVorgangEigenschaft("AU", "7", "Zustellzeit", "45")
        Assert.Equal("45", intrasell.vorgang.GetVorgangEigenschaft("AU", "7", "Zustellzeit"))
        Assert.Null(intrasell.vorgang.GetVorgangEigenschaft("AR", "7", "Zustellzeit"))
    End Sub

    <Fact>
    Public Sub NewNumberComesFromTheCounterOrTheGroupRange()
        ' With no documents the counter starts at 1. After two AU documents it gives 3 and stores
        ' that in letzteAuftragNummer; another type counts on its own.
        Assert.Equal(1, intrasell.vorgang.GetNewVorgangNummer("AU", 5))
        AddVorgang("AU", 1, 5)
        AddVorgang("AU", 2, 5)
        Assert.Equal(3, intrasell.vorgang.GetNewVorgangNummer("AU", 5))
        Assert.Equal("3", VarValue("letzteAuftragNummer"))
        Assert.Equal(1, intrasell.vorgang.GetNewVorgangNummer("XY", 5))

        ' Customer 6 belongs to a group with a number range, so its documents start at 5000 and
        ' then follow the highest number in the range: 5123 gives 5124.
        RunSQL("insert into [ofAdressen-KundenGruppen] (Gruppe, VorgangNrKreisVon, VorgangNrKreisBis) values ('Firma', 5000, 5999)")
        RunSQL("insert into [ofadressen-settings] (IDNR, Kundengruppe) values (6, 'Firma')")
        Assert.Equal(5000, intrasell.vorgang.GetNewVorgangNummer("AU", 6))
        AddVorgang("AU", 5123, 6)
        Assert.Equal(5124, intrasell.vorgang.GetNewVorgangNummer("AU", 6))
    End Sub

    <Fact>
    Public Sub TotalsAreDerivedFromTheGrossLines()
        ' Net and VAT are derived from gross and rate: 1 × 119 at 19% is 100 net plus 19 VAT.
        AddVorgang("AU", 1, 5, 1D, 119D, 19D)
        ' 2 × 11 at 10% is 20 + 2, and 1 × 6 at 20% is 5 + 1, giving 25, 3 and 28.
        AddVorgang("AU", 2, 5, 2D, 11D, 10D, 1D, 6D, 20D)
        ' A document without lines totals zero.
        AddVorgang("AU", 3, 5)
        intrasell.vorgang.SetSummeVorgang("AU", 1)
        intrasell.vorgang.SetSummeVorgang("AU", 2)
        intrasell.vorgang.SetSummeVorgang("AU", 3)
        Dim t As DataTable = OpenRecordsetInMemory("select Nummer, Summe, SummeMWST, SummeBrutto from buchVorgang order by Nummer")
        Assert.Equal({100D, 19D, 119D}, {CDec(t.Rows(0)("Summe")), CDec(t.Rows(0)("SummeMWST")), CDec(t.Rows(0)("SummeBrutto"))})
        Assert.Equal({25D, 3D, 28D}, {CDec(t.Rows(1)("Summe")), CDec(t.Rows(1)("SummeMWST")), CDec(t.Rows(1)("SummeBrutto"))})
        Assert.Equal({0D, 0D, 0D}, {CDec(t.Rows(2)("Summe")), CDec(t.Rows(2)("SummeMWST")), CDec(t.Rows(2)("SummeBrutto"))})
    End Sub

    ''' <summary>
    ''' Answers the next rate prompt: types the text and presses OK, or with Nothing cancels it.
    ''' </summary>
    Private Shared Sub Kurs(eingabe As String)
        ' The timer must start before the call that opens the prompt, because that call blocks the
        ' test thread; its ticks run in the prompt's message loop.
        Dim timer As New Windows.Forms.Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each f As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).ToList()
                                       ' Searches all nested controls, so a text box inside a
                                       ' panel is found; forms without a text box are skipped.
                                       Dim box = Alle(f).OfType(Of Windows.Forms.TextBox).FirstOrDefault()
                                       If box Is Nothing Then Continue For
                                       ' Disposing on the first hit makes each Kurs call answer
                                       ' exactly one prompt.
                                       timer.Dispose()
                                       If eingabe Is Nothing Then
                                           f.Close()
                                       Else
                                           box.Text = eingabe
                                           Alle(f).OfType(Of Windows.Forms.Button).First(Function(b) b.Text = "OK").PerformClick()
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Private Shared Function Alle(c As Windows.Forms.Control) As IEnumerable(Of Windows.Forms.Control)
        ' Flattens the control tree depth first, each control before its children.
        Return c.Controls.Cast(Of Windows.Forms.Control).SelectMany(Function(k) {k}.Concat(Alle(k)))
    End Function

    <Fact>
    Public Sub CurrencyTotalsTakeTheEnteredRateAndACancelStoresNone()
        ' With currency conversion on, SetSummeVorgang asks for an exchange rate.
        SetVarValue("WAEHRUNG_UMRECHNUNG", "true")
        AddVorgang("AU", 1, 5, 1D, 119D, 19D)
        Kurs(Nothing)
        intrasell.vorgang.SetSummeVorgang("AU", 1)
        ' Cancelling the prompt stores no currency row.
        Assert.Equal(0L, CLng(FirstRow("select count(*) from buchVorgaengeWaehrung")))
        Kurs("1,5")
        intrasell.vorgang.SetSummeVorgang("AU", 1)
        Dim w As DataRow = OpenRecordsetInMemory("select * from buchVorgaengeWaehrung").Rows(0)
        ' The entered rate 1,5 multiplies the totals: 100 × 1.5 = 150 net and 119 × 1.5 = 178.5
        ' gross.
        Assert.Equal({1.5D, 150D, 178.5D}, {CDec(w("Wechselkurs")), CDec(w("Summe")), CDec(w("SummeBrutto"))})
    End Sub

    <Fact>
    Public Sub ConvertCopiesNegatesLinksAndRefusesASecondConversion()
        RunSQL("insert into ofAdressen (IDNR, Name, Mandant) values (5, 'Huber', 2)")
        AddVorgang("AU", 10, 5, 2D, 11D, 10D)
        RunSQL("update buchVorgang set Summe = 20, SummeBrutto = 22 where Nummer = 10")
        intrasell.vorgang.SetVorgangEigenschaft("AU", "10", "Zustellzeit", "30")
        intrasell.vorgang.SetVorgangEigenschaft("AU", "10", "STORNO", "ja")

        ' Converting into GU negates header totals and line quantities and records the source in
        ' Woher and the target in the source's Wohin. It takes MandantNr from the customer's
        ' Mandant and copies Zustellzeit and the properties except STORNO.
        Dim nummer As Integer = intrasell.vorgang.ConvertFromTo("AU", "GU", 10, 5, silent:=True)

        Dim kopf As DataRow = OpenRecordsetInMemory("select * from buchVorgang where Typ = 'GU' and Nummer = " & nummer).Rows(0)
        Assert.Equal(-20D, CDec(kopf("Summe")))
        Assert.Equal(-22D, CDec(kopf("SummeBrutto")))
        Assert.Equal("AU10", kopf("Woher"))
        Assert.Equal(2, CInt(kopf("MandantNr")))
        Assert.Equal("18:30", kopf("Zustellzeit"))
        Assert.Equal(-2D, CDec(FirstRow("select Stk from [buchVorgang-Artikel] where Typ = 'GU' and Nummer = " & nummer)))
        Assert.Equal("GU" & nummer, FirstRow("select Wohin from buchVorgang where Typ = 'AU' and Nummer = 10"))
        Assert.Equal("30", intrasell.vorgang.GetVorgangEigenschaft("GU", nummer, "Zustellzeit"))
        Assert.Null(intrasell.vorgang.GetVorgangEigenschaft("GU", nummer, "STORNO"))

        ' A second conversion of the same document into GU is refused with a message naming the
        ' existing GU document, while a conversion into AR is still allowed.
        Dim ex = Assert.Throws(Of Exception)(Sub() intrasell.vorgang.ConvertFromToCheck("AU", "GU", 10))
        Assert.Contains("GU-" & nummer, ex.Message)
        intrasell.vorgang.ConvertFromToCheck("AU", "AR", 10)
        ' A source document that does not exist yields 0.
        Assert.Equal(0, intrasell.vorgang.ConvertFromTo("AU", "AR", 99, 5, silent:=True))
        ' MySql.Data refuses a nested transaction, so opening and rolling one back here checks
        ' that the failed conversion left none open on the shared connection.
        CurrentDB.BeginTransaction().Rollback()

        ' Into the supplier order only the quantity changes sign, as the header totals do.
        Dim lau As Integer = intrasell.vorgang.ConvertFromTo("AU", "LAU", 10, 5, silent:=True)
        ' The line is 2 × 11 gross, so the negated quantity gives −22.
        Assert.Equal(-22D, CDec(FirstRow("select sum(Stk*Preis_Brutto) from [buchVorgang-Artikel] where Typ = 'LAU' and Nummer = " & lau)))
    End Sub

    <Fact>
    Public Sub AFailedConversionRollsBack()
        AddVorgang("AU", 10, 5, 1D, 11D, 10D)
        ' Dropping a column that the line copy uses makes the conversion fail.
        RunSQL("alter table [buchVorgang-Artikel] drop column Packung")
        Assert.ThrowsAny(Of Exception)(Sub() intrasell.vorgang.ConvertFromTo("AU", "GU", 10, 5, silent:=True))
        ' No GU header remains, so nothing the failed conversion wrote survives.
        Assert.Equal(0L, CLng(FirstRow("select count(*) from buchVorgang where Typ = 'GU'")))
    End Sub

    <Fact>
    Public Sub TotalsAndNamesThroughEntityFramework()
        AddVorgang("AU", 1, 5)
        ' The Entity Framework path writes the three given totals as they are, and a document that
        ' does not exist ends in a NullReferenceException.
        intrasell.vorgang.SetSummeVorgangUpdateEF("AU", 1, 100D, 120D, 20D)
        Dim t As DataRow = OpenRecordsetInMemory("select Summe, SummeBrutto, SummeMWST from buchVorgang where Nummer = 1").Rows(0)
        Assert.Equal({100D, 120D, 20D}, {CDec(t("Summe")), CDec(t("SummeBrutto")), CDec(t("SummeMWST"))})
        Assert.Throws(Of NullReferenceException)(Sub() intrasell.vorgang.SetSummeVorgangUpdateEF("AU", 2, 1D, 1D, 0D))

        RunSQL("insert into grArtikel (ArtNr, Bezeichnung, MWST) values (17, 'Margherita', 10)")
        Assert.Equal("Margherita", ModuleArtikel.ArtikelBezeichnungEF(17))
        ' A missing article reads as "n/a" through Entity Framework as well.
        Assert.Equal("n/a", ModuleArtikel.ArtikelBezeichnungEF(18))
    End Sub
End Class
