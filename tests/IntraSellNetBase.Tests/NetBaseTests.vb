Imports IntraSell_DLL
Imports IntraSell_Net_Base
Imports IntraSell_Net_Web_Data_DLL

''' <summary>
''' The datasets with their table adapters, the article import and the commands, on the shared
''' connection as ImportVorgang and ImportAdressen use them.
''' </summary>
Public Class NetBaseTests
    ''' <summary>
    ''' The database is reset before any connection opens. intrasell.Init receives the same
    ''' connection string, so intrasell.MySQLConn and the helpers such as Scalar use one database.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
        SetConnection(TestDatabase.ConnectionString)
        intrasell.Init(GetConnString())
    End Sub

    ''' <summary>
    ''' Builds an unsaved AU order with the given number: a header, positions with IDs 1 and 2 (2
    ''' pieces at 5.5 each) and one "Info" property.
    ''' </summary>
    Private Function Auftrag(nummer As Integer) As dsVorgang
        Dim ds As New dsVorgang
        Dim r As dsVorgang.buchvorgangRow = ds.buchvorgang.NewRow
        r.Typ = "AU" : r.Nummer = nummer : r.KundNr = 5 : r.Datum = Now : r.ErstelltAm = Now : r.Zustellzeit = "18:30"
        ds.buchvorgang.AddbuchvorgangRow(r)
        For pos As Integer = 1 To 2
            Dim p As dsVorgang._buchvorgang_artikelRow = ds._buchvorgang_artikel.NewRow
            p.ID = pos : p.Nummer = nummer : p.Typ = "AU" : p.ArtNr = pos : p.Stk = 2 : p.Preis_Brutto = 5.5D : p.Bezeichnung = "Pizza " & pos
            ds._buchvorgang_artikel.Rows.Add(p)
        Next
        ds.buchvorgaengeeigenschaften.AddbuchvorgaengeeigenschaftenRow("AU", nummer, "Info", "Tür 3")
        Return ds
    End Function

    ''' <summary>
    ''' The transaction is started on the shared connection and the adapters are given that same
    ''' connection. The rolled-back order 8 is checked to be absent, so their updates join this
    ''' transaction.
    ''' </summary>
    Private Sub Speichern(ds As dsVorgang, commit As Boolean)
        Dim tr = intrasell.MySQLConn.BeginTransaction
        Dim da1 As New dsVorgangTableAdapters.buchvorgangTableAdapter With {.Connection = intrasell.MySQLConn}
        Dim da2 As New dsVorgangTableAdapters.buchvorgang_artikelTableAdapter With {.Connection = intrasell.MySQLConn}
        Dim da3 As New dsVorgangTableAdapters.buchvorgaengeeigenschaftenTableAdapter With {.Connection = intrasell.MySQLConn}
        ' The header is updated before its positions and properties.
        da1.Update(ds)
        da2.Update(ds)
        da3.Update(ds.buchvorgaengeeigenschaften)
        If commit Then tr.Commit() Else tr.Rollback()
    End Sub

    <Fact>
    Public Sub OrderIsSavedThroughTheAdaptersInsideTheOpenTransaction()
        Speichern(Auftrag(8), False)
        Dim ds As dsVorgang = Auftrag(7)
        ' Preis_BruttoXStk is derived from the position: 5.5 × 2 pieces = 11 for the second
        ' position (index 1).
        Assert.Equal(11D, ds._buchvorgang_artikel(1).Preis_BruttoXStk)
        Speichern(ds, True)
        Assert.Equal("18:30", Scalar("select Zustellzeit from buchVorgang where Typ = 'AU' and Nummer = 7"))
        Dim t As DataTable = OpenRecordsetInMemory("select Bezeichnung, Stk from [buchVorgang-Artikel] where Typ = 'AU' and Nummer = 7 order by ID")
        Assert.Equal({"Pizza 1", "Pizza 2"}, t.Rows.Cast(Of DataRow).Select(Function(x) CStr(x("Bezeichnung"))))
        ' The order number goes in as the string "7", and the property is found by type, number
        ' and name.
        Assert.Equal("Tür 3", intrasell.vorgang.GetVorgangEigenschaft("AU", "7", "Info"))
        Assert.Equal(0L, Scalar("select count(*) from buchVorgang where Nummer = 8"))
        ' Status was never set, so the typed accessor finds DBNull and throws
        ' StrongTypingException.
        Assert.Throws(Of Data.StrongTypingException)(Function() ds.buchvorgang(0).Status)
    End Sub

    <Fact>
    Public Sub CustomerWithSettingsIsSavedAndFoundByIDNR()
        Dim ds As New dsAdressen
        ' A customer row and its settings row are linked by IDNR 12.
        Dim a As dsAdressen.ofadressenRow = ds.ofadressen.NewofadressenRow
        a.IDNR = 12 : a.Status = "Neu" : a.Name = "Huber" : a.Tel = "+43 1 234" : a.AngelegtAn = Now : a.BHReferenz = "appsmart"
        ds.ofadressen.Rows.Add(a)
        Dim s As dsAdressen._ofadressen_settingsRow = ds._ofadressen_settings.New_ofadressen_settingsRow
        s.IDNR = 12 : s.Kundengruppe = "Online"
        ds._ofadressen_settings.Rows.Add(s)
        Dim ta As New dsAdressenTableAdapters.ofadressenTableAdapter With {.Connection = intrasell.MySQLConn}
        ta.Update(ds.ofadressen)
        ' The weitere table is empty, yet its adapter is updated like the others.
        Call New dsAdressenTableAdapters.ofadressen_weitereTableAdapter With {.Connection = intrasell.MySQLConn}.Update(ds._ofadressen_weitere)
        Call New dsAdressenTableAdapters.ofadressen_settingsTableAdapter With {.Connection = intrasell.MySQLConn}.Update(ds._ofadressen_settings)

        Dim t As New dsAdressen.ofadressenDataTable
        ' FillByIDNR returns the number of rows it loaded: 1 for the saved IDNR 12, 0 for 13.
        Assert.Equal(1, ta.FillByIDNR(t, 12))
        Assert.Equal({"Huber", "+43 1 234", "Neu"}, {t(0).Name, t(0).Tel, t(0).Status})
        Assert.Equal(0, ta.FillByIDNR(t, 13))
        Assert.Equal("Online", Scalar("select Kundengruppe from [ofAdressen-Settings] where IDNR = 12"))
    End Sub

    <Fact>
    Public Sub ImportArtikelCreatesTheArticleOnceAndThenFindsIt()
        Dim artNr As Integer = ImportArtikel.ImportArtikel("appsmart", "A1", "Pizza", "Pizzen", 10D, 11D, 10, "", "", False, True, "", True)
        ' The same source and external id "A1" return the existing ArtNr, even with a new name and
        ' prices, and the first row still holds the original values.
        Assert.Equal(artNr, ImportArtikel.ImportArtikel("appsmart", "A1", "Pizza groß", "Pizzen", 12D, 13.2D, 10, "", "", False, True, "", True))
        ' The same external id from another source yields a separate article.
        Dim andere As Integer = ImportArtikel.ImportArtikel("vip", "A1", "Cola", "Pizzen", 2.5D, 3D, 20, "", "", False, True, "", True)
        Assert.NotEqual(artNr, andere)
        ' Each article is joined to its category by ArtKatNr, so the category name passed to the
        ' import has to be stored and linked.
        Dim t As DataTable = OpenRecordsetInMemory("select a.Bezeichnung, a.MWST, a.PreisATS, a.PreisATS_Brutto, k.Name from grArtikel a join [grArtikel-Kategorien] k on k.ArtKatNr = a.ArtKatNr order by a.ArtNr")
        Assert.Equal(New Object() {"Pizza", 10, 10D, 11D, "Pizzen"}, t.Rows(0).ItemArray)
        Assert.Equal(2, t.Rows.Count)
    End Sub

    <Fact>
    Public Sub CommandIsSerializedWithTheFieldsOfItsType()
        Dim cmd As IntraSellCommand = New IntraSellVorgangInfoCommand With {.command = IntraSellCommands.SendNewOrderInfo, .Typ = "AU", .Nummer = 7, .Info = "30"}
        ' Serialize writes the subclass fields (Info) before the base fields, and the command enum
        ' as its number (SendNewOrderInfo = 1).
        Assert.Equal("{""Info"":""30"",""Typ"":""AU"",""Nummer"":7,""command"":1}", cmd.Serialize)
    End Sub
End Class
