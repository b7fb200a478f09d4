Imports IntraSell_DLL
Imports MySql.Data.MySqlClient

''' <summary>
''' IntraSell_DLL as a caller uses it: article and VAT calls on the database of the settings, and
''' the Ziffernblock keypad on a form.
''' </summary>
Module Program
    ''' <summary>
    ''' Writes article 1 (net 10, 10 % VAT, gross 11), reads it back after two VAT switches, then
    ''' shows the result above a keypad.
    ''' </summary>
    Sub Main()
        ConnOpen(GetConnString())
        ClassDBUpgrade.ProcessAllSQLFilesStatic()
        ' With "insert ignore", a rerun keeps an existing article 1 rather than failing on the
        ' duplicate key.
        Dim cmd As New MySqlCommand("insert ignore into grArtikel (ArtNr, Bezeichnung, MWST, PreisATS, PreisATS_Brutto) values (@ArtNr, @Bezeichnung, 10, 10, 11)")
        cmd.Parameters.AddWithValue("ArtNr", 1)
        cmd.Parameters.AddWithValue("Bezeichnung", "Pizza Margherita")
        RunSQL(cmd)
        ' Each change to grArtikel is followed by InvalidateCache before ArtikelColumn reads it
        ' again.
        InvalidateCache()

        Dim text As String = ArtikelBezeichnung(1) & ": netto " & ArtikelColumn(1, "PreisATS") & " bei " & ArtikelColumn(1, "MWST") & " %" & vbCrLf
        ArtikelUmstellenAuf5ProzentMWST()
        InvalidateCache()
        text &= "umgestellt: netto " & ArtikelColumn(1, "PreisATS") & " bei " & ArtikelColumn(1, "MWST") & " %" & vbCrLf
        ArtikelUmstellenAuf10ProzentMWST()
        InvalidateCache()
        text &= "wieder: netto " & ArtikelColumn(1, "PreisATS") & " bei " & ArtikelColumn(1, "MWST") & " %"
        Console.WriteLine(text)

        Dim form As New Form With {.Text = "IntraSell_DLL", .Width = 320, .Height = 480}
        Dim anzeige As New Label With {.Dock = DockStyle.Top, .Height = 80, .Text = text}
        Dim block As New Ziffernblock With {.Dock = DockStyle.Fill}
        ' Rebuilds the label from text each time, so the three VAT lines stay above the latest
        ' amount.
        AddHandler block.AmountChanged, Sub(betrag) anzeige.Text = text & vbCrLf & "Betrag: " & betrag
        ' The Fill keypad is added before the Top label, so the label keeps its 80 pixels and the
        ' keypad fills the rest.
        form.Controls.Add(block)
        form.Controls.Add(anzeige)
        Application.Run(form)
    End Sub
End Module
