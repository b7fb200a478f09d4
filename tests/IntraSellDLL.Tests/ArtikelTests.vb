Imports System.Drawing
Imports System.Windows.Forms
Imports IntraSell_DLL
Imports MySql.Data.MySqlClient

''' <summary>
''' ModuleArtikel and ModuleTableCache on MariaDB: two categories, three articles.
''' </summary>
Public Class ArtikelTests
    ''' <summary>
    ''' Every test starts from a freshly reset database holding two categories and three articles.
    ''' xUnit makes a new instance per test, so each Fact sees these same rows. Category 1 carries a
    ''' Stylesheet and article 102 its own Style, which the colour test relies on.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
        RunSQL("insert into `grArtikel-Kategorien` (ArtKatNr, Name, Stylesheet) values (1, 'Pizza', '-65536'), (2, 'Getränke', null)")
        RunSQL("insert into grArtikel (ArtNr, EAN, ArtKatNr, Bezeichnung, MWST, PreisATS, PreisATS_Brutto, Gewicht, Style) values " &
               "(101, '9001', 1, 'Margherita', 10, 10, 11, 0.35, null), (102, null, 1, 'Salami', 20, 10, 12, null, '-16711936'), (103, null, 2, 'Cola', 20, 2.5, 3, null, null)")
        ' The inserts go straight to the database, so the cache is cleared to keep reads from
        ' serving anything loaded before them.
        ModuleTableCache.InvalidateCache()
    End Sub

    ''' <summary>
    ''' Adds one order line (Typ 'AU', one piece) to document nummer for each given ArtNr. This is
    ''' the sales history that the together-sold ranking and the usage count read.
    ''' </summary>
    Private Shared Sub Zeilen(ByVal nummer As Integer, ParamArray artNr As Integer())
        For Each a In artNr
            RunSQL("insert into `buchVorgang-Artikel` (Nummer, Typ, ArtNr, Stk) values (" & nummer & ", 'AU', " & a & ", 1)")
        Next
    End Sub

    <Fact>
    Public Sub ArticlesAreReadThroughTheCacheUntilItIsInvalidated()
        Assert.Equal("Margherita", ArtikelBezeichnung(101))
        Assert.Equal(20, ArtikelColumn(102, "MWST"))
        ' An unknown article yields the text "n/a" for a column and Nothing for its row. It yields
        ' 0 for an EAN lookup, and a null Gewicht also reads as 0.
        Assert.Equal("n/a", ArtikelColumn(999, "MWST"))
        Assert.Equal("Cola", ArtikelDataRow(103)("Bezeichnung"))
        Assert.Null(ArtikelDataRow(999))
        Assert.Equal(0.35D, ArtikelGewicht(101))
        Assert.Equal(0D, ArtikelGewicht(102))
        Assert.Equal(101, ArtNrByEAN("9001"))
        Assert.Equal(0, ArtNrByEAN("9002"))
        Assert.Equal("Salami", ArtikelBezeichnungEF(102))

        ' The direct update stays unseen until InvalidateCache runs, showing that
        ' ArtikelBezeichnung reads cached rows.
        RunSQL("update grArtikel set Bezeichnung = 'Marinara' where ArtNr = 101")
        Assert.Equal("Margherita", ArtikelBezeichnung(101))
        ModuleTableCache.InvalidateCache()
        Assert.Equal("Marinara", ArtikelBezeichnung(101))
    End Sub

    <Fact>
    Public Sub Md5HashIsUpperCaseHex()
        Assert.Equal("900150983CD24FB0D6963F7D28E17F72", MD5StringHash("abc"))
    End Sub

    <Fact>
    Public Sub TableCacheKeysOnTextAndParameters()
        ' Builds the same command text with a different parameter value, so only the parameter
        ' tells the cache keys apart.
        Dim cmd = Function(nr As Integer)
                      Dim c As New MySqlCommand("select Bezeichnung from grArtikel where ArtKatNr = @Kat")
                      c.Parameters.AddWithValue("Kat", nr)
                      Return c
                  End Function
        Dim pizza As DataTable = TryGetFromCache(cmd(1))
        Assert.Equal(2, pizza.Rows.Count)
        RunSQL("insert into grArtikel (ArtKatNr, Bezeichnung) values (1, 'Funghi')")
        ' Assert.Same requires the very same DataTable instance. The row count stays 2 although
        ' Funghi was inserted, so the second call did not query the database.
        Assert.Same(pizza, TryGetFromCache(cmd(1)))
        Assert.Equal(1, TryGetFromCache(cmd(2)).Rows.Count)
        ModuleTableCache.InvalidateCache()
        ' After invalidation the query runs again and now sees Margherita, Salami and Funghi.
        Assert.Equal(3, TryGetFromCache(cmd(1)).Rows.Count)
    End Sub

    <Fact>
    Public Sub ColoursComeFromTheArticleElseItsCategory()
        ' Article 101 has no Style and takes its category's Stylesheet, while 102 uses its own
        ' Style. Article 103 has neither and gets Color.Empty.
        Assert.Equal(Color.Red.ToArgb(), ArtikelFarbe(101).ToArgb())
        Assert.Equal(Color.Lime.ToArgb(), ArtikelFarbe(102).ToArgb())
        Assert.Equal(Color.Empty, ArtikelFarbe(103))
        Assert.Equal(Color.White, FarbeVonStylesheet("0"))
        ' A stylesheet value beyond the Int32 range yields AliceBlue rather than an exception.
        Assert.Equal(Color.AliceBlue, FarbeVonStylesheet("99999999999"))

        UpdateStyle("Artikel", 101, Color.Blue)
        UpdateStyle("Kategorien", 2, Color.Yellow)
        ' No InvalidateCache runs between the updates and these reads, so UpdateStyle's changes
        ' must reach ArtikelFarbe without it. The category change reaches 103 because that article
        ' has no Style of its own.
        Assert.Equal(Color.Blue.ToArgb(), ArtikelFarbe(101).ToArgb())
        Assert.Equal(Color.Yellow.ToArgb(), ArtikelFarbe(103).ToArgb())
        Assert.Equal(CStr(Color.Blue.ToArgb()), TestDatabase.Scalar("select Style from grArtikel where ArtNr = 101"))
    End Sub

    <Fact>
    Public Sub PictureIsCopiedIntoThePictureFolderAndFound()
        ' A unique folder per run keeps the copied files apart from those of earlier runs.
        Dim ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), "intrasell_bilder_" & Guid.NewGuid().ToString("N"))
        SetVarValue("ARTIKEL_BILDER_VERZEICHNIS", ordner)
        Dim foto As String = IO.Path.GetTempFileName() & ".png"
        Using bmp As New Bitmap(2, 2)
            bmp.Save(foto, Imaging.ImageFormat.Png)
        End Using

        Dim box As New PictureBox
        ' BildLaden copies the file into the picture folder, named by the article number with the
        ' source's extension. It stores that path in grArtikel.Picture and returns it.
        Dim pfad As String = BildLaden(101, foto, box)
        Assert.Equal(IO.Path.Combine(ordner, "101.png"), pfad)
        Assert.True(IO.File.Exists(pfad))
        Assert.Equal(pfad, TestDatabase.Scalar("select Picture from grArtikel where ArtNr = 101"))

        Dim gefunden As Control = New PictureBox
        ArtikelBild(101, gefunden)
        Assert.Equal(2, gefunden.BackgroundImage.Width)
        ' Reusing the same control shows that ArtikelBild clears the background image when an
        ' article has no picture.
        ArtikelBild(102, gefunden)
        Assert.Null(gefunden.BackgroundImage)

        ' A new picture, first a jpg and then a png, replaces the shown one.
        For Each neu In {New With {.Breite = 3, .Format = Imaging.ImageFormat.Jpeg, .Endung = ".jpg"}, New With {.Breite = 4, .Format = Imaging.ImageFormat.Png, .Endung = ".png"}}
            ' Each new image has its own width, so the asserted width proves the latest file was
            ' loaded: first under a different extension, then back under png.
            foto = IO.Path.GetTempFileName() & neu.Endung
            Using bmp As New Bitmap(neu.Breite, 2)
                bmp.Save(foto, neu.Format)
            End Using
            BildLaden(101, foto, box)
            ArtikelBild(101, gefunden)
            Assert.Equal(neu.Breite, gefunden.BackgroundImage.Width)
        Next
    End Sub

    <Fact>
    Public Sub VatSwitchesTo5PercentAndBack()
        ' Only Pizza mixes rates (10 and 20); Getränke holds only 20, so it is not listed.
        Assert.Equal("Pizza;", VerschiedeneMWSTProKategorie())
        ArtikelUmstellenAuf5ProzentMWST()
        Assert.Equal(3L, CLng(TestDatabase.Scalar("select count(*) from grArtikel where MWST = 5")))
        ' The net price is recomputed from the gross one: 11 / 1.05 = 10.47619…, stored as
        ' 10.4762.
        Assert.Equal(10.4762D, CDec(TestDatabase.Scalar("select PreisATS from grArtikel where ArtNr = 101")))
        Assert.Equal("True", VarValue("REG_KASSE_MWST_5_PROZENT_AKTIV"))
        Assert.Equal("", VerschiedeneMWSTProKategorie())

        RunSQL("insert into grArtikel (ArtNr, ArtKatNr, MWST, PreisATS_Brutto) values (104, 2, 5, 5.5)")
        ' The earlier rates come back per article (10, 20, 20), and 104, which was only ever at 5,
        ' ends at 10. Prices again derive from gross: 12 / 1.2 = 10 and 5.5 / 1.1 = 5.
        ArtikelUmstellenAuf10ProzentMWST()
        Assert.Equal("10,20,20,10", String.Join(",", OpenRecordsetInMemory("select MWST from grArtikel order by ArtNr").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        Assert.Equal(10D, CDec(TestDatabase.Scalar("select PreisATS from grArtikel where ArtNr = 102")))
        Assert.Equal(5D, CDec(TestDatabase.Scalar("select PreisATS from grArtikel where ArtNr = 104")))
        Assert.Equal("False", VarValue("REG_KASSE_MWST_5_PROZENT_AKTIV"))
    End Sub

    <Fact>
    Public Sub ArticlesSoldTogetherAreRankedAndRebuiltWeekly()
        Zeilen(1, 101, 102, 103)
        Zeilen(2, 101, 103)
        ' Across orders 1 and 2, 103 was sold with 101 twice and 102 only once, so 103 ranks
        ' first.
        Assert.Equal({103, 102}, ZusammenVerkaufteArtikel(101))

        Zeilen(3, 102, 101)
        ' Order 3 is not yet reflected, because the result still comes from the table built
        ' earlier.
        Assert.Equal({103}, ZusammenVerkaufteArtikel(102))
        ' Backdating the build time by eight days makes the table older than a week, so the next
        ' call rebuilds it and includes order 3. The result is sorted because only membership is
        ' checked here.
        SetVarValue("ZUSAMMENGEKAUFT_TABELLE_ANGELEGT_AM", CStr(Now.AddDays(-8)))
        Assert.Equal({101, 103}, ZusammenVerkaufteArtikel(102).OrderBy(Function(a) a))
    End Sub

    <Fact>
    Public Sub UnusedArticleIsDeletedAndUsedOneRefused()
        Zeilen(1, 101)
        ' The count is read before 102 is sold; the later refusal shows that DeleteArtikel counts
        ' again for itself.
        Assert.Equal(0, AnzahlVerwendung(102))
        Zeilen(2, 102)
        ' Article 104 gets a sale and a return whose quantities cancel out.
        RunSQL("insert into `buchVorgang-Artikel` (Nummer, Typ, ArtNr, Stk) values (3, 'AU', 104, 1), (4, 'AU', 104, -1)")
        RunSQL("insert into grArtikel (ArtNr, Bezeichnung) values (104, 'Fanta')")
        ' Article 103 has no order lines, so it is deleted.
        Assert.True(DeleteArtikel(103, True))
        Assert.Null(TestDatabase.Scalar("select ArtNr from grArtikel where ArtNr = 103"))

        ' The refusal shows a message box; a timer closes it.
        Dim timer As New Timer With {.Interval = 300}
        ' A Windows Forms timer ticks through the message loop, which the modal box keeps running
        ' while the test thread is blocked inside DeleteArtikel.
        AddHandler timer.Tick, Sub() Application.OpenForms.Cast(Of Form).ToList().ForEach(Sub(f) f.Close())
        timer.Start()
        Assert.False(DeleteArtikel(101, True))
        ' Sold after its count was read, and sold and returned: both stay.
        Assert.False(DeleteArtikel(102, True))
        Assert.False(DeleteArtikel(104, True))
        timer.Dispose()
        ' All three refused articles remain.
        Assert.Equal(3L, CLng(TestDatabase.Scalar("select count(*) from grArtikel where ArtNr in (101, 102, 104)")))
    End Sub
End Class
