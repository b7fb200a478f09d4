Imports IntraSell_DLL
Imports MySql.Data.MySqlClient

''' <summary>
''' The data layer of IntraSell_DLL on MariaDB: settings, helpers, upgrade files, logging.
''' </summary>
Public Class DataLayerTests
    ''' <summary>
    ''' Every test starts from a freshly reset database and settings file.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
    End Sub

    <Fact>
    Public Sub SettingsAreWrittenAndReadBack()
        ' Writing the same key twice keeps only the last value.
        Using settings As New ClassSettings
            settings.Write("test_text", "Wert 1")
            settings.Write("test_bool", "True")
            settings.Write("test_text", "Wert 2")
        End Using
        Using settings As New ClassSettings
            Assert.Equal("Wert 2", settings.Read("test_text"))
            ' A missing key reads as Nothing. ReadBoolean is True only for "True", and its default
            ' applies only to a missing key, since the non-boolean test_text still reads False.
            Assert.Null(settings.Read("fehlt"))
            Assert.True(settings.ReadBoolean("test_bool"))
            Assert.False(settings.ReadBoolean("test_text"))
            Assert.False(settings.ReadBoolean("fehlt"))
            Assert.True(settings.ReadBoolean("fehlt", True))
            Assert.False(settings.ReadBoolean("test_text", False))
        End Using
        ' The settings persist as an XML file with a Settings root and Key elements.
        Dim xml As String = IO.File.ReadAllText(ClassSettings.GetFileName())
        Assert.Contains("<Settings>", xml)
        Assert.Contains("<Key>test_text</Key>", xml)
    End Sub

    <Fact>
    Public Sub BracketNamesRunOnMariaDBAndQuotedTextStays()
        ' Square-bracketed names become backtick-quoted, while brackets inside single-quoted text
        ' or backticked names stay as they are.
        Assert.Equal("select `Value` from `buchVorgang-Artikel` where x = '[a]' and y = `[b]`",
                     FunctionsDB.BracketsToBackticks("select [Value] from [buchVorgang-Artikel] where x = '[a]' and y = `[b]`"))
        ' RunSQL and FirstRow apply the same conversion, so bracket syntax runs on MariaDB and the
        ' quoted '[Online]' is stored unchanged.
        RunSQL("insert into [ofAdressen-Settings] (IDNR, Kundengruppe) values (1, '[Online]')")
        Assert.Equal("[Online]", FirstRow("select [Kundengruppe] from [ofadressen-settings] where IDNR = 1"))
    End Sub

    <Fact>
    Public Sub FirstRowTellsNoRowFromNull()
        ' No row gives Nothing, while a row holding SQL NULL gives DBNull, so callers can tell the
        ' two apart.
        Assert.Null(FirstRow("select IDNR from ofAdressen where IDNR = -1"))
        Assert.IsType(Of DBNull)(FirstRow("select null"))
        Dim cmd As New MySqlCommand("select @a + 1")
        cmd.Parameters.AddWithValue("a", 41)
        ' FirstRow also takes a command with parameters: 41 + 1 comes back as 42.
        Assert.Equal(42L, CLng(FirstRow(cmd)))
    End Sub

    <Fact>
    Public Sub ClosedSharedConnectionIsReopened()
        ' After the shared connection is closed, FirstRow and OpenRecordsetInMemory reopen it
        ' themselves.
        ConnClose()
        Assert.Equal(1L, CLng(FirstRow("select 1")))
        ConnClose()
        Assert.Equal(1, OpenRecordsetInMemory("select 1 as x").Rows.Count)
        ' The separate connection reaches the same database that the test connection string names.
        Dim separate As DataTable = OpenRecordsetInMemoryWithNewConnection(New MySqlCommand("select database() as db"))
        Assert.Equal(New MySqlConnectionStringBuilder(TestDatabase.ConnectionString).Database, separate.Rows(0)("db"))
    End Sub

    <Fact>
    Public Sub VarsAreKeptInOfVarsWithoutRegardToCase()
        ' A missing var reports as absent, reads as Nothing and yields the given default.
        Assert.False(ExistsVarValue("FIRMA"))
        Assert.Null(VarValue("FIRMA"))
        Assert.Equal("Ihre Firma", VarValue_Default("Firma", "Ihre Firma"))
        ' Var names ignore case: the second write updates the first row instead of adding one, as
        ' the single row in ofVars shows.
        SetVarValue("FIRMA", "Pizzeria")
        SetVarValue("Firma", "Pizzeria Sole")
        Assert.Equal("Pizzeria Sole", VarValue("firma"))
        Assert.Equal("Pizzeria Sole", VarValue_Default("Firma", "Ihre Firma"))
        Assert.Equal(1L, CLng(FirstRow("select count(*) from ofVars")))
    End Sub

    <Fact>
    Public Sub UpgradeFilesRunOnceAndAFailingFileThrows()
        ' Reset already applied the upgrade files, so at least one is recorded; running them again
        ' records none more.
        Dim applied As Long = CLng(FirstRow("select count(*) from dbupgrade"))
        Assert.True(applied >= 1)
        ClassDBUpgrade.ProcessAllSQLFilesStatic()
        Assert.Equal(applied, CLng(FirstRow("select count(*) from dbupgrade")))

        Dim broken As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SQL", "999_test_broken.sql")
        ' The file holds invalid SQL, so executing it must fail.
        IO.File.WriteAllText(broken, "create tabel kaputt (x int);")
        Try
            ' The failure surfaces as an Exception naming the file. The file is not recorded in
            ' dbupgrade, so it would be tried again on the next run.
            Dim ex = Assert.Throws(Of Exception)(Sub() ClassDBUpgrade.ProcessAllSQLFilesStatic())
            Assert.Contains("999_test_broken.sql", ex.Message)
            Assert.Equal(0L, CLng(FirstRow("select count(*) from dbupgrade where Datei = '999_test_broken.sql'")))
        Finally
            ' Every test's constructor runs all upgrade files through Reset, so a leftover broken
            ' file would make each later test fail.
            IO.File.Delete(broken)
        End Try
    End Sub

    <Fact>
    Public Sub LogLinesCarryTheirLineBreakAndReachTheEvent()
        Dim logFile As String = IO.Path.GetTempFileName()
        Dim lines As New List(Of String)
        Dim handler As ModuleLog.LogEventEventHandler = Sub(line) lines.Add(line)
        ' Init points the log at a temporary file. The handler is removed in Finally so that later
        ' logging does not keep adding to this list.
        ModuleLog.Init(logFile)
        AddHandler ModuleLog.LogEvent, handler
        Try
            ModuleLog.WriteLog("erste Zeile")
            ModuleLog.WriteLog(New InvalidOperationException("kaputt"))
            ModuleMessages.HandleAppError(New Exception("still"), "Test", True)
        Finally
            RemoveHandler ModuleLog.LogEvent, handler
        End Try
        ' Each event line ends with a line break, and an exception is logged as its type name
        ' followed by its message.
        Assert.EndsWith("erste Zeile" & Environment.NewLine, lines(0))
        Assert.Contains("InvalidOperationException: kaputt", lines(1))
        Dim text As String = IO.File.ReadAllText(logFile)
        Assert.Contains("Test: still", text)
        ' Each event line matches one date-prefixed entry in the file, including the one from
        ' HandleAppError.
        Assert.Equal(lines.Count, System.Text.RegularExpressions.Regex.Matches(text, "^\d{4}-\d\d-\d\d ", System.Text.RegularExpressions.RegexOptions.Multiline).Count)
    End Sub

    <Fact>
    Public Sub FilesAreListedWithFullPathsAndAMissingFolderGivesNothing()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "listfiles_" & Guid.NewGuid().ToString("N"))
        ' A missing folder gives Nothing rather than an empty array.
        Assert.Null(ModuleDOS.ListFilesInFolder(folder, False, "xml"))
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "sub"))
        IO.File.WriteAllText(IO.Path.Combine(folder, "b.xml"), "")
        IO.File.WriteAllText(IO.Path.Combine(folder, "a.xml"), "")
        IO.File.WriteAllText(IO.Path.Combine(folder, "c.json"), "")
        IO.File.WriteAllText(IO.Path.Combine(folder, "sub", "d.xml"), "")
        ' Without recursion only the folder's own matching files come back, sorted and with full
        ' paths; with recursion sub's d.xml is added.
        Assert.Equal({IO.Path.Combine(folder, "a.xml"), IO.Path.Combine(folder, "b.xml")}, ModuleDOS.ListFilesInFolder(folder, False, "xml"))
        Assert.Equal(3, ModuleDOS.ListFilesInFolder(folder, True, "xml").Length)
        ' Characters such as ':', '/' and '?' are removed, while spaces stay.
        Assert.Equal("Pizzeria Sole1", ModuleDOS.CleanForFilename("Pizzeria: Sole/1?"))
    End Sub
End Class
