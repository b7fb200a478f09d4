''' <summary>
''' Reads and writes business transactions, their article lines, their name/value properties and
''' their totals, always addressing a transaction by number and type together. Most members build a
''' MySqlCommand or SQL text and hand it to RunSQL, FirstRow or OpenRecordsetInMemory on CurrentDB,
''' which Init opens. ConvertFromTo copies one transaction into a new one of another type. It takes
''' the new number from GetNewVorgangNummer, copies the head, the lines and the properties, and
''' links source and copy through Wohin and Woher. SetSummeVorgang recomputes the totals from the
''' lines and, when enabled, stores converted totals through SetSummeVorgangWaehrung.
''' </summary>
Public Class IntraSellVorgang

    ''' <summary>
    ''' Sets the connection string and opens the connection only when CurrentDB is not already open.
    ''' A repeated call on an open connection changes nothing.
    ''' </summary>
    Public Sub Init(ByVal connString As String)
        If (CurrentDB.State <> ConnectionState.Open) Then
            CurrentDB.ConnectionString = connString
            ConnOpen(CurrentDB.ConnectionString)
        End If
    End Sub
    ''' <summary>
    ''' Calls ConnClose, the same routine IntraSellConn.CloseConn uses, but without catching errors.
    ''' </summary>
    Public Sub Destroy()
        ConnClose()
    End Sub
    ''' <summary>
    ''' Inserts without removing rows of the same name, so repeated calls leave several rows.
    ''' SetVorgangEigenschaft is the variant that keeps one.
    ''' </summary>
    Public Sub AddVorgangEigenschaft(Vorgangtyp As String, VorgangNummer As String, Eigenschaft As String, Wert As String)
        Dim sqlInsert = "INSERT INTO buchVorgaengeEigenschaften ( VorgangTyp, Nummer, Name, [Value] ) values (@Vorgangtyp , @VorgangNummer, @Eigenschaft, @Wert)"
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(sqlInsert)
        MyCommand.Parameters.AddWithValue("Vorgangtyp", Vorgangtyp)
        MyCommand.Parameters.AddWithValue("VorgangNummer", VorgangNummer)
        MyCommand.Parameters.AddWithValue("Eigenschaft", Eigenschaft)
        MyCommand.Parameters.AddWithValue("Wert", Wert)
        RunSQL(MyCommand)


    End Sub
    ''' <summary>
    ''' Replaces the rows of that name with one new row, so the getter returns the value last set.
    ''' </summary>
    Public Sub SetVorgangEigenschaft(Vorgangtyp As String, VorgangNummer As String, Name As String, Value As String)
        ' Both statements share one command text and one parameter set, so the delete and the
        ' insert go out in a single RunSQL call.
        Dim sqlInsert = "DELETE FROM buchVorgaengeEigenschaften WHERE VorgangTyp = @Vorgangtyp and Nummer = @VorgangNummer and Name = @Name; INSERT INTO buchVorgaengeEigenschaften ( VorgangTyp, Nummer, Name, [Value] ) VALUES(@Vorgangtyp, @VorgangNummer, @Name, @Value) "
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(sqlInsert)
        MyCommand.Parameters.AddWithValue("Vorgangtyp", Vorgangtyp)
        MyCommand.Parameters.AddWithValue("VorgangNummer", VorgangNummer)
        MyCommand.Parameters.AddWithValue("Name", Name)
        MyCommand.Parameters.AddWithValue("Value", Value)
        RunSQL(MyCommand)
    End Sub
    ''' <summary>
    ''' Returns what FirstRow yields. The query has no ORDER BY, so when AddVorgangEigenschaft has
    ''' left several rows of the same name, which one comes first is not fixed.
    ''' </summary>
    Public Function GetVorgangEigenschaft(Vorgangtyp As String, VorgangNummer As String, Name As String)
        Dim sqlInsert = "select [Value] from buchVorgaengeEigenschaften  WHERE VorgangTyp = @Vorgangtyp and Nummer = @VorgangNummer and Name = @Name"
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(sqlInsert)
        MyCommand.Parameters.AddWithValue("Vorgangtyp", Vorgangtyp)
        MyCommand.Parameters.AddWithValue("VorgangNummer", VorgangNummer)
        MyCommand.Parameters.AddWithValue("Name", Name)
        Return FirstRow(MyCommand)
    End Function
    Public Sub SetVorgangDatum(VorgangTyp As String, ByVal VorgangNummer As Integer, Datum As Date)

        ' Addresses the row by number and type together. When no row matches, nothing changes.
        Dim sqlStr As String = "update buchVorgang  set Datum = @Datum  where Nummer = @Nummer and Typ = @Typ"
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(sqlStr)
        MyCommand.Parameters.AddWithValue("Datum", Datum)
        MyCommand.Parameters.AddWithValue("Nummer", VorgangNummer)
        MyCommand.Parameters.AddWithValue("Typ", VorgangTyp)
        RunSQL(MyCommand)
    End Sub

    Public Sub SetVorgangZustellzeitBestaetigt(VorgangTyp As String, ByVal VorgangNummer As Integer, DatumStringMinuten As String)

        ' Stores the given string as passed; no date parsing happens here.
        Dim sqlStr As String = "update buchVorgang  set ZustellzeitBestaetigt = @ZustellzeitBestaetigt  where Nummer = @Nummer and Typ = @Typ"
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(sqlStr)
        MyCommand.Parameters.AddWithValue("ZustellzeitBestaetigt", DatumStringMinuten)
        MyCommand.Parameters.AddWithValue("Nummer", VorgangNummer)
        MyCommand.Parameters.AddWithValue("Typ", VorgangTyp)
        RunSQL(MyCommand)
    End Sub
    Public Sub SetSummeVorgangUpdateEF(ByVal VorgangTyp As String, VorgangNummer As Integer, ByVal Summe As Decimal, ByVal SummeBrutto As Decimal, ByVal SummeMWST As Decimal)

        ' Passes the key values as number, then type. The new totals reach the database only
        ' through SaveChanges on the same context.
        Dim Rechnung As IntraSell_EF.Vorgang = ModuleIntraSellEF.IntraSellContext.Vorgaenge.Find(VorgangNummer, VorgangTyp)

        Rechnung.Summe = Summe
        Rechnung.SummeBrutto = SummeBrutto
        Rechnung.SummeMWST = SummeMWST
        ModuleIntraSellEF.IntraSellContext.SaveChanges()


    End Sub
    Public Sub SetSummeVorgangUpdate(ByVal VorgangTyp As String, VorgangNummer As Integer, ByVal Summe As Decimal, ByVal SummeBrutto As Decimal, ByVal SummeMWST As Decimal)

        ' This is the SQL variant that SetSummeVorgang uses. Parameters are bound by name, so the
        ' order in which they are added does not matter.
        Dim sqlStr As String = "update buchVorgang  set Summe = @Summe , SummeMWST = @SummeMWST , SummeBrutto = @SummeBrutto where Nummer = @Nummer and Typ = @Typ"
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(sqlStr)
        MyCommand.Parameters.AddWithValue("Summe", Summe)
        MyCommand.Parameters.AddWithValue("SummeMWST", SummeMWST)
        MyCommand.Parameters.AddWithValue("SummeBrutto", SummeBrutto)
        MyCommand.Parameters.AddWithValue("Nummer", VorgangNummer)
        MyCommand.Parameters.AddWithValue("Typ", VorgangTyp)
        RunSQL(MyCommand)
    End Sub
    ''' <summary>
    ''' A copy made by ConvertFromTo carries Woher = source type plus number; for example, AU and 17
    ''' give "AU17". A row of the target type with that Woher means the source was already
    ''' converted.
    ''' </summary>
    Public Sub ConvertFromToCheck(ByVal VorgangTypVon As String, ByVal VorgangTypNach As String, ByVal VorgangNummerVon As Integer)
        Dim Woher = VorgangTypVon & VorgangNummerVon
        Dim sqlstr = "SELECT Nummer FROM buchVorgang WHERE Typ=@Typ and woher=@Woher"
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(sqlstr)
        MyCommand.Parameters.AddWithValue("Typ", VorgangTypNach)
        MyCommand.Parameters.AddWithValue("Woher", Woher)
        Dim VorgangNummerVPN = FirstRow(MyCommand)
        ' Any numeric result counts as an existing conversion. The message names that target, and
        ' the exception stops the caller.
        If IsNumeric(VorgangNummerVPN) Then
            Dim Message = String.Format("Vorgang bereits konvertiert nach Vorgang {0}-{1}", VorgangTypNach, VorgangNummerVPN)

            Throw New Exception(Message)
        End If
    End Sub

    ''' <summary>
    ''' Returns the new number, or 0 when the source does not exist. The copy gets type
    ''' VorgangTypNach, customer NewKundNr and the current timestamp, with Bezahlt, Ausgedruckt and
    ''' abgeschlossen set to 0. With isStorno, which defaults to True, sums and quantities are
    ''' negated; for example, Summe 250 becomes -250 and Stk 3 becomes -3. On error a message is
    ''' shown unless silent is set, the transaction is rolled back and the exception is rethrown.
    ''' </summary>
    Public Function ConvertFromTo(ByVal VorgangTypVon As String, ByVal VorgangTypNach As String, ByVal VorgangNummerVon As Integer, ByVal NewKundNr As Integer, Optional silent As Boolean = False, Optional benutzeTransaktion As Boolean = True, Optional isStorno As Boolean = True) As Integer


        Dim tr As MySql.Data.MySqlClient.MySqlTransaction = Nothing
        Try

            ' The connection is closed and reopened before the transaction begins. With
            ' benutzeTransaktion False, tr stays Nothing and neither commit nor rollback runs.
            If benutzeTransaktion Then
                CurrentDB.Close()
                CurrentDB.Open()
                tr = CurrentDB.BeginTransaction()
            End If
            Dim VorgangTableVon As String = GetVorgangTableForType(VorgangTypVon)
            Dim VorgangArtikelTableVon As String = GetVorgangArtikelTableForType(VorgangTypVon)
            Dim VorgangTableNach As String = GetVorgangTableForType(VorgangTypNach)
            Dim VorgangArtikelTableNach As String = GetVorgangArtikelTableForType(VorgangTypNach)
            Dim Woher As String = VorgangTypVon & VorgangNummerVon
            Dim sqlStr As String = "select * from " & VorgangTableVon & " where nummer =" & VorgangNummerVon & " and Typ='" & SqlText(VorgangTypVon) & "'"
            Dim rec As DataTable = OpenRecordsetInMemory(sqlStr)
            Dim KundNr As Integer
            'Kopfdaten kopieren
            If rec.Rows.Count > 0 Then
                ' Kept to compare with NewKundNr once the copy exists.
                KundNr = rec.Rows(0)!Kundnr
            Else
                ' Ends before any insert, so the rollback only closes the empty transaction.
                If benutzeTransaktion Then
                    tr.Rollback()
                End If
                Return 0
            End If

            ' Taken once, before the inserts, which all use it as the new key. Any number range
            ' comes from NewKundNr's group, not from the source customer's group.
            Dim NewNummer As Integer = GetNewVorgangNummer(VorgangTypNach, NewKundNr)
            Dim StornoNegativ As String = ""

            If isStorno Then
                ' Prefix placed before copied column names, so "-1*Summe" negates the value inside
                ' the SQL. An empty prefix copies the values unchanged.
                StornoNegativ = "-1*"
            End If
            ' WHen VorgangNachTyp is LAU
            If VorgangTypNach = "LAU" And VorgangTypVon <> "LAU" Then
                ' For a supplier order made from another type, LieferantNr takes NewKundNr. The
                ' other branch copies the source's LieferantNr, and a LAU-to-LAU copy also takes
                ' that branch.
                sqlStr = "INSERT INTO " & VorgangTableNach & " ( Nummer, Typ, KundNr, Datum, MitarbeiterNr, LieferantNr, Notiz, Summe," _
                & " Bezahlt, Ausgedruckt, abgeschlossen, ZahlungsBedingung," _
                & " TransportMethode, Zahlungsmethode, KundNr2, " _
                & "Woher, SummeMWST, SummeBrutto, System, MandantNr, Zustellzeit, ZustellzeitBestaetigt ) " _
                & " SELECT " & NewNummer & ", '" & SqlText(VorgangTypNach) & "' , " & NewKundNr & ", CURRENT_TIMESTAMP, MitarbeiterNr, " & NewKundNr & ", Notiz, " & StornoNegativ & "Summe, 0, 0, 0, ZahlungsBedingung," _
                & " TransportMethode, Zahlungsmethode, KundNr2, " _
            & "'" & SqlText(Woher) & "', " & StornoNegativ & "SummeMWST, " & StornoNegativ & "SummeBrutto, System, MandantNr, Zustellzeit, ZustellzeitBestaetigt " _
                & " FROM " & VorgangTableVon & " WHERE Typ='" & SqlText(VorgangTypVon) & "' and Nummer = " & VorgangNummerVon


            Else
                sqlStr = "INSERT INTO " & VorgangTableNach & " ( Nummer, Typ, KundNr, Datum, MitarbeiterNr, LieferantNr, Notiz, Summe," _
                & " Bezahlt, Ausgedruckt, abgeschlossen, ZahlungsBedingung," _
                & " TransportMethode, Zahlungsmethode, KundNr2, " _
                & "Woher, SummeMWST, SummeBrutto, System, MandantNr, Zustellzeit, ZustellzeitBestaetigt) " _
                & " SELECT " & NewNummer & ", '" & SqlText(VorgangTypNach) & "' , " & NewKundNr & ", CURRENT_TIMESTAMP, MitarbeiterNr, LieferantNr, Notiz, " & StornoNegativ & "Summe, 0, 0, 0, ZahlungsBedingung," _
                & " TransportMethode, Zahlungsmethode, KundNr2," _
            & " '" & SqlText(Woher) & "', " & StornoNegativ & "SummeMWST, " & StornoNegativ & "SummeBrutto, System, MandantNr, Zustellzeit, ZustellzeitBestaetigt " _
                & " FROM " & VorgangTableVon & " WHERE Typ='" & SqlText(VorgangTypVon) & "' and Nummer = " & VorgangNummerVon
            End If
            RunSQL(sqlStr)


            If VorgangTypNach = "LAU" And VorgangTypVon <> "LAU" Then
                ' In this branch only Stk is negated, as below, and Preis_Netto is copied from
                ' EKpreis.
                sqlStr = "INSERT INTO [" & VorgangArtikelTableNach & "] ( Nummer, Typ, ArtNR, Preis_Netto, Stk, Preis_Brutto, MWST, MWSTSatz, " _
              & "ArtikelIdentifikation, EKpreis, LieferantNr, Bezeichnung, Packung, Herkunft, Incoterm,  Spezifikation ) " _
              & " SELECT " & NewNummer & ", '" & SqlText(VorgangTypNach) & "', ArtNR, EKpreis, " & StornoNegativ & "Stk, Preis_Brutto, MWST, MWSTSatz, " _
                & "ArtikelIdentifikation, EKpreis, LieferantNr, Bezeichnung, Packung, herkunft, Incoterm,  Spezifikation " _
              & "  FROM [" & VorgangArtikelTableVon & "] WHERE  Nummer=" & VorgangNummerVon & " and Typ='" & SqlText(VorgangTypVon) & "'"
            Else
                ' Copies Preis_Netto unchanged; only Stk carries the negating prefix.
                sqlStr = "INSERT INTO [" & VorgangArtikelTableNach & "] ( Nummer, Typ, ArtNR, Preis_Netto, Stk, Preis_Brutto, MWST, MWSTSatz, " _
                & "ArtikelIdentifikation, EKpreis, LieferantNr, Bezeichnung, Packung, herkunft, Incoterm,  Spezifikation ) " _
                & " SELECT " & NewNummer & ", '" & SqlText(VorgangTypNach) & "', ArtNR, Preis_Netto, " & StornoNegativ & "Stk, Preis_Brutto, MWST, MWSTSatz, " _
                 & "ArtikelIdentifikation, EKpreis, LieferantNr, Bezeichnung, Packung, herkunft, Incoterm,  Spezifikation " _
                & "  FROM [" & VorgangArtikelTableVon & "] WHERE  Nummer=" & VorgangNummerVon & " and Typ='" & SqlText(VorgangTypVon) & "'"
            End If


            RunSQL(sqlStr)

            ' Copies every property of the source to the new number and type, except the one named
            ' STORNO.
            sqlStr = "INSERT INTO buchVorgaengeEigenschaften ( VorgangTyp, Nummer, Name, [Value] )" _
                   & " SELECT '" & SqlText(VorgangTypNach) & "', " & NewNummer & ", Name, [Value] " _
                   & " FROM buchVorgaengeEigenschaften " _
                   & " WHERE VorgangTyp='" & SqlText(VorgangTypVon) & "' " _
                   & " AND Nummer=" & VorgangNummerVon & " and name <> 'STORNO';"
            RunSQL(sqlStr)

            ''Neu: Wohin befüllen
            sqlStr = "UPDATE " & VorgangTableVon _
    & " SET Wohin = '" & SqlText(VorgangTypNach) & NewNummer _
    & "' WHERE Typ='" & SqlText(VorgangTypVon) & "' and Nummer = " & VorgangNummerVon
            ' The source records its copy; for example, type AR and number 42 give "AR42",
            ' matching the Woher written on the copy.
            RunSQL(sqlStr)

            ''Neu: Mandant-Bearbeitung
            sqlStr = "UPDATE " & VorgangTableNach _
               & " SET MandantNr = (select Mandant from ofAdressen where IDNR =  " & NewKundNr & ") WHERE Typ='" & SqlText(VorgangTypNach) & "' and Nummer = " & NewNummer
            ' Overrides the MandantNr copied from the source with the Mandant of NewKundNr's
            ' address row.
            RunSQL(sqlStr)
            ' When the copy goes to another customer, the KundNr2 copied from the source is
            ' cleared.
            If NewKundNr <> KundNr Then


                sqlStr = "UPDATE " & VorgangTableNach _
                    & " SET KundNr2 = null " _
                    & " WHERE Typ='" & SqlText(VorgangTypNach) & "' and Nummer = " & NewNummer
                RunSQL(sqlStr)
            End If

            ' Commits only after every statement above has run.
            If benutzeTransaktion Then
                tr.Commit()
            End If
            Return NewNummer

        Catch ex As Exception
            If Not silent Then
                ' The text comes from Err.Description, which holds the same error that was caught.
                MsgBox("Die Transaktion wurde storniert!" & Err.Description, vbCritical)
            End If
            If benutzeTransaktion AndAlso tr IsNot Nothing Then
                tr.Rollback()
            End If
            ' Throw without an argument rethrows the caught exception, so callers see the error
            ' even when silent suppresses the message.
            Throw
        End Try


    End Function
    ''' <summary>
    ''' This method and GetVorgangArtikelTableForType never read Typ and return one fixed name each.
    ''' All types therefore share the same tables and are told apart by their Typ column.
    ''' </summary>
    Public Function GetVorgangTableForType(Typ As String) As String
        Return "buchVorgang"
    End Function
    Public Function GetVorgangArtikelTableForType(Typ As String) As String
        Return "buchVorgang-Artikel"
    End Function
    ''' <summary>
    ''' Names the variable that holds the last used number for a type. Unlisted types get a built
    ''' name; for example, "XY" gives "letzteXYNummer".
    ''' </summary>
    Public Function GetVarNameForType(ByVal Typ As String) As String
        Select Case Typ
            Case "AN"
                Return "letzteAngebotNummer"
            Case "AU"
                Return "letzteAuftragNummer"
            Case "RÜ"
                Return "letzteRüstscheinNummer"
            Case "LI"
                Return "letzteLieferscheinNummer"
            Case "AR"
                Return "letzteRechnungsNummer"
            Case "RE"
                Return "letzteRetourwarenNummer"
            Case "GU"
                Return "letzteGutschriftNummer"
            Case "LAU"
                Return "letzteLieferantAuftragNummer"
            Case Else
                Return "letzte" & Typ & "Nummer"

        End Select

    End Function
    ''' <summary>
    ''' Returns the Druckbezeichnung of the type's row in buchVorgangTyp, as FirstRow yields it.
    ''' </summary>
    Public Function GetDruckForType(Typ As String) As String
        Dim Sql1 As String = "select Druckbezeichnung from buchVorgangTyp where Typ=@Typ"
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(Sql1)
        MyCommand.Parameters.AddWithValue("Typ", Typ)
        Return FirstRow(MyCommand)
    End Function
    ''' <summary>
    ''' With a group range, the result is the highest existing number in that range plus 1, or the
    ''' lower bound if none exists. For example, range 5000–5999 with 5123 as the highest gives
    ''' 5124. Without a range, the stored counter (default 1) is advanced and the call recurses
    ''' until a free number is found. The counter is left on that free number, so it is reserved
    ''' only once a row with it exists. A range whose upper bound is already used throws.
    ''' </summary>
    Public Function GetNewVorgangNummer(Typ As String, IdNr As Integer) As Integer
        Dim VorgangTable As String
        Dim prefix As String

        VorgangTable = GetVorgangTableForType(Typ)
        Dim rec As DataTable = OpenRecordsetInMemory("select VorgangNrKreisVon, VorgangNrKreisBis from [ofAdressen-KundenGruppen] " _
            & " where gruppe in (select kundengruppe from [ofadressen-settings] " _
            & " where idnr = " & IdNr & ")")
        If (rec.Rows.Count) > 0 Then
            ' When the address matches several groups, only the first row's bounds are used.
            Dim lwrBond As Integer = rec.Rows(0)!VorgangNrKreisVon
            Dim uprBond As Integer = rec.Rows(0)!VorgangNrKreisBis
            rec = OpenRecordsetInMemory("select Nummer from " & VorgangTable & " " _
                 & " where typ ='" & SqlText(Typ) & "' and nummer>=" & lwrBond & " AND nummer<= " & uprBond _
            & " order by nummer desc")

            If rec.Rows.Count > 0 Then
                ' The descending sort puts the highest used number in row 0, so that single row
                ' decides.
                If CInt(rec.Rows(0)!Nummer) >= uprBond Then
                    Throw New Exception("Der Nummernkreis " & lwrBond & "-" & uprBond & " hat keine freie Nummern mehr.")
                End If
                Return CInt(rec.Rows(0)!Nummer) + 1
            End If
            Return lwrBond

        Else

            prefix = GetVarNameForType(Typ)
            ' Each recursive step reads the counter that SetVarValue just wrote. For example,
            ' counter 7 with 7 and 8 already taken leads to 9 after two steps.
            Dim LastID As Integer = VarValue_Default(prefix, "1")
            rec = OpenRecordsetInMemory("select Nummer from " & VorgangTable & " " _
                & "where typ ='" & SqlText(Typ) & "' and nummer =" & LastID)
            If rec.Rows.Count > 0 Then

                SetVarValue(prefix, CStr(LastID + 1))
                Return GetNewVorgangNummer(Typ, IdNr)
            End If

            Return LastID
        End If

    End Function

    ''' <summary>
    ''' Doubles backslashes first, then single quotes, for values placed inside '...' literals in
    ''' concatenated SQL. For example, it's becomes it''s and a\b becomes a\\b.
    ''' </summary>
    Private Function SqlText(ByVal Wert As String) As String
        Return Replace(Replace(Wert, "\", "\\"), "'", "''")
    End Function


    Public Sub SetSummeVorgang(VorgangTyp As String, VorgangNummer As Integer)

        ' The inner query derives the net sum per VAT rate as gross*100/(100+rate). For example, 2
        ' × 60 at 20 gives 120 gross and 100 net, and 110 gross at 10 gives 100 net. The outer
        ' query adds these up to 200 net and 230 gross.
        Dim sqlStatement As String = "Select sum(Summe) as Summe, sum(Summe_Brutto) as Summe_Brutto FROM (SELECT sum(Stk*Preis_Brutto) * 100 / (100 + MWSTSatz) as Summe, sum(Stk*Preis_Brutto) as Summe_Brutto  FROM `" & GetVorgangArtikelTableForType(VorgangTyp) & "` where Nummer=@Nummer and Typ=@Typ GROUP BY MWSTSatz) t "
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(sqlStatement)
        MyCommand.Parameters.AddWithValue("Nummer", VorgangNummer)

        MyCommand.Parameters.AddWithValue("Typ", VorgangTyp)
        MyCommand.Connection = CurrentDB

        Dim rec As DataTable = OpenRecordsetInMemory(MyCommand)
        ' The outer sum without GROUP BY returns one row even when there are no lines, but with
        ' NULL values. The null check below sends that case to zeros.
        If rec.Rows.Count > 0 Then
            With rec.Rows(0)
                If Not IsNull(.Item("Summe")) Then
                    ' Both sums are rounded before the subtraction, so the VAT is the difference
                    ' of the stored figures; in the example above, 230 - 200 = 30.
                    Dim Summ As Decimal = Math.Round(CDec(.Item("Summe")), 2)
                    Dim SummBrutto As Decimal = Math.Round(CDec(NVL(.Item("Summe_Brutto"), 0)), 2)
                    Dim SummeMWST As Decimal = SummBrutto - Summ
                    SetSummeVorgangUpdate(VorgangTyp, VorgangNummer, Summ, SummBrutto, SummeMWST)
                    ' Converted totals are written only here. The zero paths leave any currency
                    ' row unchanged.
                    SetSummeVorgangWaehrung(VorgangTyp, VorgangNummer, Summ, SummBrutto, SummeMWST)
                Else
                    SetSummeVorgangUpdate(VorgangTyp, VorgangNummer, 0, 0, 0)
                End If
            End With
        Else
            SetSummeVorgangUpdate(VorgangTyp, VorgangNummer, 0, 0, 0)
        End If
    End Sub
    ''' <summary>
    ''' Only runs when the variable WAEHRUNG_UMRECHNUNG is not "false". On the first call it asks
    ''' for a rate and inserts a row with EUR, the rate and the totals; a cancelled or non-numeric
    ''' entry stores nothing, so the next call asks again. Totals are the rate times the value, for
    ''' example 1.1 * 100 = 110, and later calls update them.
    ''' </summary>
    Private Sub SetSummeVorgangWaehrung(VorgangTyp As String, VorgangNummer As Integer, ByVal Summe As Decimal, ByVal SummeBrutto As Decimal, ByVal SummeMWST As Decimal)
        ' Only the exact text "false", which is also the default, disables the conversion.
        If VarValue_Default("WAEHRUNG_UMRECHNUNG", "false") = "false" Then
            Return
        End If

        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand("select * from buchvorgaengeWaehrung where vorgangTyp = @VorgangTyp and Nummer = @VorgangNummer")
        MyCommand.Parameters.AddWithValue("vorgangTyp", VorgangTyp)
        MyCommand.Parameters.AddWithValue("VorgangNummer", VorgangNummer)
        Dim Wahrungsdaten As DataTable = OpenRecordsetInMemory(MyCommand)

        If Wahrungsdaten.Rows.Count() = 0 Then
            ' The entered text is read in the current culture, for example "1,1" as 1.1.
            Dim Kurs = InputBox("Wechselkurs eingeben:", "Kurs", "1")
            If Not IsNumeric(Kurs) Then Return

            MyCommand = New MySql.Data.MySqlClient.MySqlCommand("Insert into buchVorgaengeWaehrung (VorgangTyp, Nummer, Wechselkurs, Waehrung, Summe, SummeMWST, SummeBrutto) " _
                                                                & " values ( @VorgangTyp, @VorgangNummer, @Kurs, 'EUR', @Kurs * @Summe, @Kurs * @SummeMWST, @Kurs * @SummeBrutto)")
            MyCommand.Parameters.AddWithValue("VorgangTyp", VorgangTyp)
            MyCommand.Parameters.AddWithValue("VorgangNummer", VorgangNummer)
            MyCommand.Parameters.AddWithValue("Kurs", CDec(Kurs))
            MyCommand.Parameters.AddWithValue("Summe", Summe)
            MyCommand.Parameters.AddWithValue("SummeMWST", SummeMWST)
            MyCommand.Parameters.AddWithValue("SummeBrutto", SummeBrutto)

        Else
            ' Reuses the rate stored on insert and the row ID read above, so the rate entered
            ' first stays fixed for the transaction.
            MyCommand = New MySql.Data.MySqlClient.MySqlCommand("Update buchVorgaengeWaehrung a set " _
                                                            & " Summe = Wechselkurs * @Summe , SummeMWST = Wechselkurs * @SummeMWST , SummeBrutto = Wechselkurs * @SummeBrutto  " _
                                                            & " where id  = @ID")
            MyCommand.Parameters.AddWithValue("Summe", Summe)
            MyCommand.Parameters.AddWithValue("SummeMWST", SummeMWST)
            MyCommand.Parameters.AddWithValue("SummeBrutto", SummeBrutto)
            MyCommand.Parameters.AddWithValue("ID", Wahrungsdaten.Rows(0)!ID)
        End If
        RunSQL(MyCommand)
    End Sub

End Class
