Imports MySql.Data.MySqlClient
Imports IntraSell_DLL

''' <summary>
''' The articles (grArtikel) of the products that outside systems send. Which article a product
''' became is kept in [grArtikel-Extern] (System, ExterneId, ArtNr).
''' </summary>
Public Module ImportArtikel

    ''' <summary>
    ''' The ArtNr of the article for the product ExterneId of ExtSystem. A product seen for the first
    ''' time becomes a new article with the name, net and gross price and VAT rate given, in the
    ''' category named Kategorie (created when missing); an article found is returned as it is.
    ''' The last six arguments are taken as the callers pass them and not used here. Runs on the
    ''' shared connection CurrentDB, so inside the caller's open transaction.
    ''' </summary>
    Public Function ImportArtikel(ByVal ExtSystem As String, ByVal ExterneId As String, ByVal Bezeichnung As String, ByVal Kategorie As String,
                                  ByVal PreisNetto As Decimal, ByVal PreisBrutto As Decimal, ByVal MWSTSatz As Decimal,
                                  ByVal Beschreibung As String, ByVal EAN As String, ByVal Lagerartikel As Boolean,
                                  ByVal ProduktAktivOnline As Boolean, ByVal Bild As String, ByVal AnlegenWennNeu As Boolean) As Integer
        Dim cmd As New MySqlCommand("select ArtNr from [grArtikel-Extern] where System = @System and ExterneId = @ExterneId")
        cmd.Parameters.AddWithValue("System", ExtSystem)
        cmd.Parameters.AddWithValue("ExterneId", ExterneId)
        Dim ArtNr As Object = FirstRow(cmd)
        If IsNumeric(ArtNr) Then
            Return ArtNr
        End If

        cmd = New MySqlCommand("insert into grArtikel (ArtKatNr, Bezeichnung, MWST, PreisATS, PreisATS_Brutto) values (@ArtKatNr, @Bezeichnung, @MWST, @PreisATS, @PreisATS_Brutto)")
        cmd.Parameters.AddWithValue("ArtKatNr", KategorieNr(Kategorie))
        cmd.Parameters.AddWithValue("Bezeichnung", Bezeichnung)
        cmd.Parameters.AddWithValue("MWST", MWSTSatz)
        cmd.Parameters.AddWithValue("PreisATS", PreisNetto)
        cmd.Parameters.AddWithValue("PreisATS_Brutto", PreisBrutto)
        RunSQL(cmd)
        ArtNr = CInt(cmd.LastInsertedId)

        cmd = New MySqlCommand("insert into [grArtikel-Extern] (System, ExterneId, ArtNr) values (@System, @ExterneId, @ArtNr)")
        cmd.Parameters.AddWithValue("System", ExtSystem)
        cmd.Parameters.AddWithValue("ExterneId", ExterneId)
        cmd.Parameters.AddWithValue("ArtNr", ArtNr)
        RunSQL(cmd)
        Return ArtNr
    End Function

    ''' <summary>
    ''' The ArtKatNr of the category with this name, a new category when there is none.
    ''' </summary>
    Private Function KategorieNr(ByVal Name As String) As Integer
        Dim cmd As New MySqlCommand("select ArtKatNr from [grArtikel-Kategorien] where Name = @Name")
        cmd.Parameters.AddWithValue("Name", Name)
        Dim ArtKatNr As Object = FirstRow(cmd)
        If IsNumeric(ArtKatNr) Then
            Return ArtKatNr
        End If
        cmd = New MySqlCommand("insert into [grArtikel-Kategorien] (Name) values (@Name)")
        cmd.Parameters.AddWithValue("Name", Name)
        RunSQL(cmd)
        Return CInt(cmd.LastInsertedId)
    End Function
End Module
