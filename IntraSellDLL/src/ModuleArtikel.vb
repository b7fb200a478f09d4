' Caches and looks up product rows, weights, pictures and display colours from MySQL, and
' maintains product pictures, colours, deletions and VAT rates. The module constructor fills the
' product and colour caches on first use, and the lookup functions refill the product cache when
' it is empty. BildLaden and ArtikelBild share the picture folder and ArtikelBilderCache, so a new
' picture is shown on the next lookup. UpdateStyle and ArtikelFarbe share the colour cache, and
' ZusammenVerkaufteArtikel rebuilds its helper table at most once a week before reading it. The
' two VAT switches belong together: the 10 percent switch restores rates from the table that the 5
' percent switch creates.
Imports System.Drawing
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient

Public Module ModuleArtikel
    ''' <summary>
    ''' Full grArtikel rows keyed by ArtNr, filled by BuildArtikelCache and read by ArtikelColumn
    ''' and ArtikelDataRow.
    ''' </summary>
    Private ArtikelDict As New Dictionary(Of Integer, DataRow)
    Private ArtikelGewichtDict As New Dictionary(Of Integer, Decimal)
    ''' <summary>
    ''' A key mapped to Nothing means no picture file was found; ArtikelBild checks the disk again
    ''' for such keys.
    ''' </summary>
    Private ArtikelBilderCache As New Dictionary(Of Integer, Bitmap)
    Private ArtikelFarbeDictionary As New Dictionary(Of Integer, Color)
    Private ArtikelColumnDict As New Dictionary(Of String, Object)

    ''' <summary>
    ''' Usage counts per ArtNr, filled once per key by AnzahlVerwendung; ResetCache leaves it as it
    ''' is.
    ''' </summary>
    Private AnzahlVerwendungDictionary As New Dictionary(Of Integer, Integer)


#Region "Artikel-Methoden"

    ''' <summary>
    ''' A module constructor runs once, before the first member of the module is used, so the first
    ''' caller pays for both database loads.
    ''' </summary>
    Sub New()
        FillCache()
    End Sub

    Private Sub FillCache()
        BuildArtikelCache()
        BuildArtikelFarbeCache()
    End Sub

    ''' <summary>
    ''' After a reset the product cache is rebuilt lazily by ArtikelColumn or ArtikelDataRow, and
    ''' colours are loaded one product at a time by ArtikelFarbe.
    ''' </summary>
    Public Sub ResetCache()
        ArtikelDict.Clear()
        ArtikelGewichtDict.Clear()
        ArtikelBilderCache.Clear()
        ArtikelFarbeDictionary.Clear()
        ArtikelColumnDict.Clear()
    End Sub

    Public Sub BuildArtikelCache()
        Dim t = OpenRecordsetInMemory("select * from grArtikel order by ArtNr")
        ArtikelDict.Clear()
        For Each row In t.Rows
            ' Dictionary.Add throws on a repeated ArtNr, which ends the rebuild part way through.
            ArtikelDict.Add(row("ArtNr"), row)
        Next
    End Sub

    Public Sub BuildArtikelFarbeCache()
        ' The inner join leaves out products whose category is not found, so their colour is
        ' fetched later by ArtikelFarbe. A product's own style wins over its category's
        ' stylesheet.
        Dim cmd As New MySqlCommand("select ArtNr, ifnull(a.style, k.Stylesheet) as stylesheet from `grArtikel-Kategorien` k, grArtikel a where k.artkatnr = a.artkatnr")
        Dim t = OpenRecordsetInMemoryWithNewConnection(cmd)
        ArtikelFarbeDictionary.Clear()
        For Each row In t.Rows
            ArtikelFarbeDictionary.Add(row("ArtNr"), FarbeVonStylesheet(row("stylesheet")))
        Next
    End Sub

    Public Function ArtNrByEAN(ByVal EAN As String) As Integer
        Dim cmd As New MySqlCommand("select ArtNr from grArtikel where EAN=@EAN")
        cmd.Parameters.AddWithValue("EAN", EAN)
        Dim row = FirstRow(cmd)
        ' A missing EAN gives a non-numeric result, so it maps to 0.
        If IsNumeric(row) Then
            Return row
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Reads through the entity context instead of the DataRow cache, so it sees the database row
    ''' even when the cache is stale.
    ''' </summary>
    Function ArtikelBezeichnungEF(ByVal ArtNr As Integer) As String
        Dim art = IntraSellContext.Artikeln.Find(ArtNr)
        If art IsNot Nothing Then
            Return art.Bezeichnung
        End If
        Return "n/a"
    End Function

    Function ArtikelBezeichnung(ByVal ArtNr As Integer) As String
        Return ArtikelColumn(ArtNr, "Bezeichnung")
    End Function

    ''' <summary>
    ''' Returns the string "n/a" for an unknown ArtNr, and ArtikelBezeichnung passes it on as the
    ''' name.
    ''' </summary>
    Function ArtikelColumn(ByVal ArtNr As Integer, columnName As String) As Object
        If ArtikelDict.Count = 0 Then
            BuildArtikelCache()
        End If
        If ArtikelDict.ContainsKey(ArtNr) Then
            Return ArtikelDict(ArtNr)(columnName)
        End If
        Return "n/a"
    End Function

    Function ArtikelDataRow(ByVal ArtNr As Integer) As DataRow
        If ArtikelDict.Count = 0 Then
            BuildArtikelCache()
        End If
        If ArtikelDict.ContainsKey(ArtNr) Then
            Return ArtikelDict(ArtNr)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The first lookup of a non-numeric weight stores 0 and falls through to Return Nothing, which
    ''' for Decimal is also 0. Errors are swallowed and give 0 as well.
    ''' </summary>
    Function ArtikelGewicht(ByVal ArtNr As Integer) As Decimal
        Try
            If ArtikelGewichtDict.ContainsKey(ArtNr) Then
                Return ArtikelGewichtDict(ArtNr)
            End If
            Dim c = ArtikelColumn(ArtNr, "Gewicht")
            If IsNumeric(c) Then
                ArtikelGewichtDict.Add(ArtNr, c)
                Return c
            Else
                ArtikelGewichtDict.Add(ArtNr, 0)
            End If
        Catch ex As Exception 'Gewichts (Decimal) Abfrage abfangen.

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' ASCII encoding turns every non-ASCII character into "?", so such strings can share a hash.
    ''' </summary>
    Function MD5StringHash(strString As String) As String

        Dim iMD5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
        Dim strTemp As String = ""
        Dim arrby() As Byte, arrbyHash() As Byte
        Dim sTemp As String, i As Integer

        'Get byte array for given string
        arrby = System.Text.Encoding.ASCII.GetBytes(strString)

        'Get MD5 hash for byte array
        arrbyHash = iMD5.ComputeHash(arrby)

        'convert byte array to hex string
        For i = 0 To arrbyHash.Length - 1
            ' Hex drops leading zeros and uses upper case, so byte 10 gives "A", padded to "0A".
            ' The result is always 32 hex digits.
            sTemp = Hex(arrbyHash(i))
            If Len(sTemp) = 1 Then
                sTemp = "0" & sTemp
            End If
            strTemp = strTemp & sTemp
        Next

        Return strTemp
    End Function

    Public Function GetARTIKEL_BILDER_VERZEICHNIS() As String
        ' The trailing separator is added so callers can append ArtNr and an extension directly,
        ' for example "produktbilder" plus "\" plus "12.png".
        Dim dir As String = VarValue_Default("ARTIKEL_BILDER_VERZEICHNIS", ClassSettings.GetDataPath() & "produktbilder")
        If Not dir.EndsWith(IO.Path.DirectorySeparatorChar) Then
            dir += IO.Path.DirectorySeparatorChar
        End If
        Return dir
    End Function


    Public Function BildLaden(ByVal ArtNr As Integer, photo As String, ByRef PictureBoxProduktBild As PictureBox) As String
        Try
            ' An empty path returns Nothing without touching the folder or the database.
            If photo <> "" Then
                Dim bmp = New Bitmap(photo)
                PictureBoxProduktBild.BackgroundImage = bmp
                If Not System.IO.Directory.Exists(GetARTIKEL_BILDER_VERZEICHNIS()) Then
                    System.IO.Directory.CreateDirectory(GetARTIKEL_BILDER_VERZEICHNIS())
                End If
                ' The file is named after ArtNr plus the source extension. The old files of the
                ' product, with this name or another picture extension that ArtikelBild would find
                ' first, are deleted first because File.Copy without overwrite fails on an existing
                ' target. Its cached bitmap is dropped, so ArtikelBild loads the new one.
                Dim bildPath As String = GetARTIKEL_BILDER_VERZEICHNIS() & ArtNr & System.IO.Path.GetExtension(photo)
                ArtikelBilderCache.Remove(ArtNr)
                For Each endung In {".jpg", ".jpeg", ".png", ".gif"}
                    System.IO.File.Delete(GetARTIKEL_BILDER_VERZEICHNIS() & ArtNr & endung)
                Next
                System.IO.File.Delete(bildPath)
                System.IO.File.Copy(photo, bildPath)
                ' The full copied path is stored in Picture and also returned, so the caller can
                ' update its own row.
                Dim cmd As New MySqlCommand("update grArtikel set picture = @Picture where artnr = @ArtNr")
                cmd.Parameters.AddWithValue("Picture", bildPath)
                cmd.Parameters.AddWithValue("ArtNr", ArtNr)
                RunSQL(cmd)
                Return bildPath
            Else
                Return Nothing
            End If
        Catch ex As Exception
            ' Every failure is reported and returns Nothing, which BildLadenDialog then writes
            ' into Picture.
            HandleAppError(ex, Nothing, False)
            Return Nothing
        End Try
    End Function

    Public Sub BildLadenDialog(ByRef artikelRow As Object, ByRef PictureBoxProduktBild As PictureBox)
        Try
            Dim ofd As New OpenFileDialog With {
                .Filter = "all files (*.*)|*.*|jpg files (*.jpg)|*.jpg|png files (*.png)|*.png",
                .Title = "Bitte Produkt Bild wählen"}
            ' A cancelled dialog leaves the product and its Picture as they are.
            If ofd.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim photo = ofd.FileName.ToString()
            Dim ArtNr = 0
            Try
                ' artikelRow is late bound; any failure to read ArtNr is taken to mean the product
                ' has not been saved yet.
                ArtNr = artikelRow.ArtNr
            Catch ex As Exception
                MsgBox("Bitte zuerst Artikel speichern!")
                Exit Sub
            End Try
            artikelRow.Picture = BildLaden(ArtNr, photo, PictureBoxProduktBild)
        Catch ex As Exception
            HandleAppError(ex, Nothing, False)
        End Try
    End Sub

    Public Sub ArtikelBild(ByVal ArtNr As Integer, ByRef PictureBoxProduktBild As Control)
        Try
            If ArtikelBilderCache.ContainsKey(ArtNr) Then
                ' Only a stored bitmap counts as a hit, so products without a picture are looked
                ' up on disk every time.
                If ArtikelBilderCache(ArtNr) IsNot Nothing Then
                    PictureBoxProduktBild.BackgroundImage = ArtikelBilderCache(ArtNr)
                    Exit Sub
                End If
            End If
            Dim jpg As String = GetARTIKEL_BILDER_VERZEICHNIS() & ArtNr & ".jpg"
            Dim jpeg As String = GetARTIKEL_BILDER_VERZEICHNIS() & ArtNr & ".jpeg"
            Dim png As String = GetARTIKEL_BILDER_VERZEICHNIS() & ArtNr & ".png"
            Dim gif As String = GetARTIKEL_BILDER_VERZEICHNIS() & ArtNr & ".gif"
            ' The first file found in the order jpg, jpeg, png, gif wins. It is read into memory,
            ' so the cached bitmap keeps no file open and BildLaden can replace the file.
            If IO.File.Exists(jpg) Then
                PictureBoxProduktBild.BackgroundImage = New Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes(jpg)))
            ElseIf IO.File.Exists(jpeg) Then
                PictureBoxProduktBild.BackgroundImage = New Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes(jpeg)))
            ElseIf IO.File.Exists(png) Then
                PictureBoxProduktBild.BackgroundImage = New Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes(png)))
            ElseIf IO.File.Exists(gif) Then
                PictureBoxProduktBild.BackgroundImage = New Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes(gif)))
            Else
                PictureBoxProduktBild.BackgroundImage = Nothing
            End If
            ' Remove before Add replaces an existing entry, including a stored Nothing, without a
            ' duplicate-key exception.
            ArtikelBilderCache.Remove(ArtNr)
            ArtikelBilderCache.Add(ArtNr, PictureBoxProduktBild.BackgroundImage)
        Catch ex As Exception
            ' Errors are reported and leave the control and the cache as they were at the point of
            ' failure.
            HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Public Function VerschiedeneMWSTProKategorie() As String
        ' Lists only categories whose products carry more than one distinct VAT rate.
        Dim sql As String = "select a.artkatnr, k.Name, count(distinct mwst) from  grartikel a , `grartikel-kategorien` k  where a.artkatnr = k.artkatnr  group by artkatnr  having count(distinct mwst)  > 1"
        Dim t As DataTable = OpenRecordsetInMemory(sql)
        Dim Kategorien As String = ""
        For Each r In t.Rows
            ' Each name is followed by ";", so two categories give "A;B;" and a uniform catalogue
            ' gives "".
            Kategorien += r("Name") & ";"
        Next
        Return Kategorien
    End Function

    Public Function ArtikelFarbe(ByVal ArtNr As Integer) As Color
        Dim clr As Color
        Try
            If ArtikelFarbeDictionary.ContainsKey(ArtNr) Then
                ' A cached colour is returned without a query; a miss queries this one product on
                ' its own connection.
                Return ArtikelFarbeDictionary.Item(ArtNr)
            End If
            Dim cmd As New MySqlCommand("select ifnull(a.style, k.Stylesheet) as stylesheet from `grArtikel-Kategorien` k, grArtikel a where k.artkatnr = a.artkatnr and a.artnr=@ArtNr")
            cmd.Parameters.AddWithValue("ArtNr", ArtNr)
            cmd.Connection = New MySqlConnection
            cmd.Connection.ConnectionString = CurrentDB.ConnectionString
            Dim Stylesheet = FirstRow(cmd)
            clr = FarbeVonStylesheet(Stylesheet)
            cmd.Connection.Close()
        Catch ex As Exception
            ' A failed query caches AliceBlue, so the error is not retried for this ArtNr until
            ' the cache is cleared.
            clr = Color.AliceBlue
        End Try
        ArtikelFarbeDictionary.Add(ArtNr, clr)
        Return clr
    End Function

    Public Function FarbeVonStylesheet(style) As Color
        Try
            ' Only numeric styles are read, as an ARGB integer such as the one UpdateStyle writes.
            ' Anything else returns Nothing, which is the empty Color value.
            If IsNumeric(style) Then
                Dim Farbe As Color = Color.FromArgb(CInt(style))
                ' A stored 0 (fully transparent black) is shown as White instead.
                If Farbe.ToArgb() = 0 Then
                    Farbe = Color.White
                End If
                Return Farbe
            End If
        Catch ex As Exception
            Return Color.AliceBlue
        End Try
        Return Nothing
    End Function

    Public Sub UpdateStyle(typ As String, artnr As Integer, clr As Color)
        Dim cmd As MySqlCommand
        ' For "Kategorien" the artnr argument holds an ArtKatNr. Every product may inherit the
        ' category colour, so the whole colour cache is dropped; a product change drops only its
        ' own entry.
        If typ = "Kategorien" Then
            cmd = New MySqlCommand("update `grArtikel-Kategorien` set Stylesheet=@Style where ArtKatNr=@ArtKatNr")
            cmd.Parameters.AddWithValue("Style", clr.ToArgb)
            cmd.Parameters.AddWithValue("ArtKatNr", artnr)
            ArtikelFarbeDictionary.Clear()
        Else
            cmd = New MySqlCommand("update grArtikel set Style=@Style where ArtNr=@ArtNr")
            cmd.Parameters.AddWithValue("Style", clr.ToArgb)
            cmd.Parameters.AddWithValue("ArtNr", artnr)
            ArtikelFarbeDictionary.Remove(artnr)
        End If
        RunSQL(cmd)
    End Sub


    Public Function ZusammenVerkaufteArtikel(ArtNr As Integer) As List(Of Integer)
        Dim VerkaufteArtikel As List(Of Integer) = New List(Of Integer)
        Try
            ' Ensures the scoring table is at most seven days old before reading it.
            TabelleErstellenZusammenVerkaufteArtikel()
            ' Best matches come first. On error the list holds whatever was read before the
            ' failure and may be empty.
            Dim sql = "select artnr2 from vZusammenVerkaufteArtikel where artnr1 = @ArtNr order by punkte desc "
            Dim cmd As New MySqlCommand(sql)
            cmd.Parameters.AddWithValue("ArtNr", ArtNr)

            Dim t = OpenRecordsetInMemoryWithNewConnection(cmd)
            For Each r In t.Rows
                VerkaufteArtikel.Add(r.Item("artnr2"))
            Next
        Catch ex As Exception
            HandleAppError(ex, "ZusammenVerkaufteArtikel", True)
        End Try
        Return VerkaufteArtikel
    End Function

    Private Sub TabelleErstellenZusammenVerkaufteArtikel()
        Dim db As New MySqlConnection
        db.ConnectionString = CurrentDB.ConnectionString
        Dim namAngelegtAM As String = "ZUSAMMENGEKAUFT_TABELLE_ANGELEGT_AM"
        Dim sqlDropTabelle As New MySqlCommand("drop table IF EXISTS vZusammenVerkaufteArtikel", db)
        Dim sqlCreateTabelle As New MySqlCommand("create table vZusammenVerkaufteArtikel as " &
                                                          " select artnr1, artnr2, sum(11-t.abstand) as punkte from " &
                                                          "(select a.Nummer, a.ArtNr as artnr1, b.Artnr as artnr2, b.ID-a.ID  as abstand from  `buchvorgang-artikel` a, `buchvorgang-artikel` b " &
                                                          "        where a.Nummer = b.Nummer And a.typ = b.Typ and a.ID <> b.Id  and a.artnr <> b.artnr and b.ID-a.ID > 0 and b.ID-a.ID < 10) t " &
                                                          "group by t.artnr1, t.artnr2 order by punkte desc", db)

        ' Indexes artnr1, the column ZusammenVerkaufteArtikel filters on.
        Dim sqlIndexArtNr As New MySqlCommand("ALTER TABLE vZusammenVerkaufteArtikel ADD INDEX `IndexArtNr` (`ArtNr1`)", db)

        Dim createBoolean As Boolean = False
        If Not ExistsVarValue(namAngelegtAM) Then
            createBoolean = True
        Else
            Dim ablaufdatum As Date
            ' The stored text of the last build date plus seven days; a build on day 1 is repeated
            ' after day 8.
            ablaufdatum = CDate(VarValue(namAngelegtAM)).AddDays(7.0)
            If ablaufdatum < Now() Then
                createBoolean = True
            End If
        End If
        If createBoolean Then
            RunSQL(sqlDropTabelle)
            RunSQL(sqlCreateTabelle)
            RunSQL(sqlIndexArtNr)
            ' The timestamp is written only after drop, create and index, and the next check reads
            ' it back.
            SetVarValue(namAngelegtAM, CStr(Now()))
        End If
    End Sub

    Public Function DeleteArtikel(ByVal ArtNr As Integer, Optional ByVal silent As Boolean = False) As Boolean
        Try
            ' silent only skips the confirmation; the usage check still blocks the deletion.
            If Not silent Then
                If MessageBox.Show("Artikel löschen?", "Läschen?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                    Return False
                End If
            End If
            ' The count is read afresh, not from the cache of AnzahlVerwendung.
            Dim anz = AnzahlVerwendungNoCache(ArtNr)
            ' Products used in any booking line are never deleted, only reported.
            If IsNumeric(anz) And CInt(anz) > 0 Then
                MsgBox("Artikel bereits in einem Vorgang verwendet. Löschung nicht möglich! Artikel bitte als nicht 'aktiv' setzen.", MsgBoxStyle.Exclamation)
                Return False
            End If
            Dim cmd As New MySqlCommand("delete from grArtikel where ArtNr=@ArtNr")
            cmd.Parameters.AddWithValue("ArtNr", ArtNr)
            RunSQL(cmd)
            Return True
        Catch ex As Exception
            HandleAppError(ex, Nothing, False)
        End Try
        Return False
    End Function


    ''' <summary>
    ''' The first count per ArtNr is kept for the module's lifetime, so later bookings are not
    ''' reflected.
    ''' </summary>
    Function AnzahlVerwendung(ArtNr As Integer)
        If AnzahlVerwendungDictionary.ContainsKey(ArtNr) Then
            Return AnzahlVerwendungDictionary(ArtNr)
        Else
            Dim nr = AnzahlVerwendungNoCache(ArtNr)
            AnzahlVerwendungDictionary.Add(ArtNr, nr)
            Return nr
        End If
    End Function

    Function AnzahlVerwendungNoCache(ArtNr As Integer) As Integer
        ' Counts the lines, so a product sold and returned (quantities adding up to 0) still
        ' counts as used.
        Dim cmd As New MySqlCommand("select count(*) from `buchVorgang-Artikel` where ArtNr=@ArtNr")
        cmd.Parameters.AddWithValue("ArtNr", ArtNr)
        Dim val = FirstRow(cmd)
        If IsNumeric(val) Then
            Return val
        End If
        Return 0
    End Function

    Sub ArtikelUmstellenAuf5ProzentMWST()
        Try
            ' Saves the current rates and prices first. A failed backup is reported, and the
            ' update below still runs.
            RunSQL("CREATE TABLE grArtikel_vor_mwst5 AS SELECT * FROM grartikel;")
        Catch ex As Exception
            HandleAppError(ex, Nothing, True)
        End Try
        ' The net price is derived from the gross price at 5 percent: gross 10.50 gives 10.50 /
        ' 1.05 = 10.0000.
        RunSQL("UPDATE grartikel a SET a.MWST = 5 , a.PreisATS = round(a.PreisATS_Brutto / 1.05,4)")
        SetVarValue("REG_KASSE_MWST_5_PROZENT_AKTIV", CStr(True))
    End Sub

    Sub ArtikelUmstellenAuf10ProzentMWST()
        ' Restores each product's rate from the backup before anything else, so rates other than 5
        ' come back unchanged.
        RunSQL("UPDATE grartikel a, grartikel_vor_mwst5 b SET a.MWST = b.MWST WHERE a.ArtNr = b.artnr")
        ' Rates still at 5, whether restored as 5 or missing from the backup, become 10.
        RunSQL("UPDATE grartikel a set MWST=10 where MWST=5")
        ' Recomputes net prices from gross prices with each product's own rate: gross 11 at 10
        ' percent gives 11 * 100 / 110 = 10.0000. The backup table is left in place.
        RunSQL("UPDATE grartikel a SET a.PreisATS = round(a.PreisATS_Brutto *100/ (100 + a.MWST), 4)")
        SetVarValue("REG_KASSE_MWST_5_PROZENT_AKTIV", CStr(False))
    End Sub


#End Region


End Module
