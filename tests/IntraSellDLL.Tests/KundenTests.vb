Imports IntraSell_DLL

''' <summary>
''' Customers and postcodes (IntraSellKunden).
''' </summary>
Public Class KundenTests
    ''' <summary>
    ''' Each test instance owns its connection object, which is initialised after the database
    ''' reset.
    ''' </summary>
    Private ReadOnly intrasell As New IntraSellConn

    Public Sub New()
        TestDatabase.Reset()
        intrasell.Init(TestDatabase.ConnectionString)
    End Sub

    <Fact>
    Public Sub PostcodesAreNumberedByPrefixOrByTheDatabase()
        ' Austrian codes take the "A " prefix, and asking again for the same town and code returns
        ' the existing entry.
        Assert.Equal("A 1010", IntraSellKunden.GetPLZCreateIfNeeded(43, "Wien", "1010"))
        Assert.Equal("A 1010", IntraSellKunden.GetPLZCreateIfNeeded(43, "Wien", "1010"))
        ' Another town with the same code gets a suffixed key: "A 1010" followed by "1".
        Assert.Equal("A 10101", IntraSellKunden.GetPLZCreateIfNeeded(43, "Wien Innere Stadt", "1010"))
        ' The final True asks for the German five-digit code to be validated.
        Assert.Equal("D 10115", IntraSellKunden.GetPLZCreateIfNeeded(49, "Berlin", "10115", True))

        ' With PLZ_IDNR_AUTONUMBER set, keys are numbers the database assigns, 1 then 2. GetPLZ
        ' finds an existing entry without creating one.
        SetVarValue("PLZ_IDNR_AUTONUMBER", "True")
        Assert.Equal("1", IntraSellKunden.GetPLZCreateIfNeeded(43, "Graz", "8010"))
        Assert.Equal("2", IntraSellKunden.GetPLZCreateIfNeeded(43, "Linz", "4020"))
        Assert.Equal("1", IntraSellKunden.GetPLZ(43, "Graz", "8010"))
    End Sub

    <Fact>
    Public Sub PostcodesOfAustriaAndGermanyAreChecked()
        ' Austria accepts four digits and Germany five, even behind a "DE-" prefix. A code for
        ' country 44 passes unchecked.
        IntraSellKunden.ValidierePLZ(43, "1010")
        IntraSellKunden.ValidierePLZ(49, "DE-10115")
        IntraSellKunden.ValidierePLZ(44, "SW1A 1AA")
        Assert.Contains("Ungültige PLZ 101 für Land 43", Assert.Throws(Of Exception)(Sub() IntraSellKunden.ValidierePLZ(43, "101")).Message)
        Assert.Throws(Of Exception)(Sub() IntraSellKunden.ValidierePLZ(43, "10a0"))
        Assert.Throws(Of Exception)(Sub() IntraSellKunden.ValidierePLZ(49, "1011"))
        ' With True, validation rejects a five-digit Austrian code; with False, the same entry is
        ' created.
        Assert.Throws(Of Exception)(Sub() IntraSellKunden.GetPLZCreateIfNeeded(43, "Wien", "10100", True))
        Assert.Equal("A 10100", IntraSellKunden.GetPLZCreateIfNeeded(43, "Wien", "10100", False))
        ' GetPLZ only looks up, and this test created no entry for Wien 1010, so it returns
        ' Nothing.
        Assert.Null(IntraSellKunden.GetPLZ(43, "Wien", "1010"))
    End Sub

    <Fact>
    Public Sub CustomerNumbersComeFromTheGroupRange()
        RunSQL("insert into [ofAdressen-KundenGruppen] (Gruppe, KundenNrKreisVon, KundenNrKreisBis) values ('Online', 1000, 1002)")
        ' A group without a range numbers after the highest existing IDNR, starting at 1 on an
        ' empty table.
        Assert.Equal(1, intrasell.kunden.GetNewKundenNummer("Unbekannt"))
        Assert.Equal(1000, intrasell.kunden.GetNewKundenNummer("Online"))
        RunSQL("insert into ofAdressen (IDNR, Name) values (1001, 'A'), (5000, 'B')")
        ' Within a group range the next number follows the highest one already in it, so 1001
        ' gives 1002 although 1000 is free. Outside any range, 5000 gives 5001.
        Assert.Equal(1002, intrasell.kunden.GetNewKundenNummer("Online"))
        Assert.Equal(5001, intrasell.kunden.GetNewKundenNummer("Unbekannt"))
        RunSQL("insert into ofAdressen (IDNR, Name) values (1002, 'C')")
        ' With 1002 taken, the range 1000 to 1002 is exhausted and an exception is thrown.
        Assert.Contains("keine freie Nummern", Assert.Throws(Of Exception)(Sub() intrasell.kunden.GetNewKundenNummer("Online")).Message)
    End Sub

    <Fact>
    Public Sub VatDependsOnTheCustomersGroup()
        RunSQL("insert into [ofAdressen-KundenGruppen] (Gruppe, RechungenMitMWST) values ('Export', 0), ('Inland', 1)")
        RunSQL("insert into [ofAdressen-Settings] (IDNR, Kundengruppe) values (1, 'Export'), (2, 'Inland')")
        ' The group's RechungenMitMWST decides. A customer with no settings row, like 3, needs
        ' VAT.
        Assert.False(intrasell.kunden.NeedsMWST(1))
        Assert.True(intrasell.kunden.NeedsMWST(2))
        Assert.True(intrasell.kunden.NeedsMWST(3))
    End Sub

    <Fact>
    Public Sub TurnoverSumsTheInvoiceLines()
        RunSQL("insert into buchRechnung (Nummer, KundNr) values (1, 7), (2, 7), (3, 8)")
        RunSQL("insert into [buchRech-Artikel] (Nummer, PreisATS, Stk) values (1, 10, 2), (2, 5.5, 1)")
        ' Customer 7 totals 10 × 2 + 5.5 × 1 = 25.5. An invoice without lines, or no invoice at
        ' all, sums to 0.
        Assert.Equal(25.5, intrasell.kunden.CalculateUmsatzKunde(7))
        Assert.Equal(0.0, intrasell.kunden.CalculateUmsatzKunde(8))
        Assert.Equal(0.0, intrasell.kunden.CalculateUmsatzKunde(9))
    End Sub

    <Fact>
    Public Sub CustomerDataByColumnName()
        RunSQL("insert into ofAdressen (IDNR, Name, Ort) values (7, 'Huber', null)")
        ' The column name matches regardless of case, and a NULL value comes back as an empty
        ' string.
        Assert.Equal("Huber", IntraSellKunden.GetKundenDaten(7, "name"))
        Assert.Equal("", IntraSellKunden.GetKundenDaten(7, "Ort"))
        ' A name that is not a plain column is refused with an ArgumentException on the parameter
        ' feld.
        Dim ex = Assert.Throws(Of ArgumentException)(Sub() IntraSellKunden.GetKundenDaten(7, "Name` from ofVars; --"))
        Assert.Equal("feld", ex.ParamName)
    End Sub
End Class
