' Customer helpers built on a MySQL connection shared through FunctionsDB. Init opens that
' connection if it is not already open and sets up an IntraSellVars instance, and Destroy tears
' both down. Instance methods answer questions about one customer: whether MWST applies, total
' revenue and the next free customer number. Shared methods validate postal codes and look up or
' create grPLZ rows. GetPLZMitPrompt and GetPLZCreateIfNeeded both build on GetPLZ, and
' GetPLZCreateIfNeeded calls it again after its insert to return the stored IDNR.
Imports IntraSell_EF
Imports IntraSell_EF.IntraSell
Imports MySql
Imports MySql.Data.MySqlClient
Imports System
Imports System.Runtime

Public Class IntraSellKunden
    Public CurrentDB As MySqlConnection
    Private vars As IntraSellVars
    Public Sub New()
    End Sub
    Sub Init(ByVal connString As String)
        ' The connection is shared, so an already open one keeps its own connection string and is
        ' reused; connString then only reaches vars.
        If FunctionsDB.CurrentDB.State <> ConnectionState.Open Then
            FunctionsDB.CurrentDB.ConnectionString = connString

            FunctionsDB.ConnOpen(FunctionsDB.CurrentDB.ConnectionString)
        End If
        vars = New IntraSellVars()
        vars.Init(connString)
    End Sub
    Sub Destroy()
        ' Init must have run first, because vars is dereferenced here.
        ConnClose()
        vars.Destroy()
        vars = Nothing

    End Sub



    ''' <summary>
    ''' Returns False only when the query finds the customer in a group whose RechungenMitMWST is 0.
    ''' For example, customer 17 in such a group yields IDNR 17, which is numeric, so the result is
    ''' False. Any other result, including no row, gives True.
    ''' </summary>
    Public Function NeedsMWST(ByVal IdNr As Integer) As Boolean
        Dim s = String.Format("select IDNR from [ofAdressen-Settings] where Idnr={0} AND Kundengruppe in  
               (select Gruppe from [ofAdressen-KundenGruppen] Where RechungenMitMWST=0)", IdNr)
        Dim Res = FirstRow(s)
        If IsNumeric(Res) = True Then
            Return False
        End If
        Return True
    End Function
    Public Function CalculateUmsatzKunde(ByVal IdNr As Integer) As Double
        Dim s = String.Format(" SELECT Sum([PreisATS]*[stk]) AS UmsatzKunde 
              FROM buchRechnung LEFT JOIN [buchRech-Artikel] ON buchRechnung.Nummer = [buchRech-Artikel].Nummer 
              WHERE buchRechnung.KundNr = {0}
              GROUP BY buchRechnung.KundNr", IdNr)
        Dim Res = FirstRow(s)
        If IsNumeric(Res) = False Then
            Return 0
        Else
            Return CDbl(Res)
        End If
    End Function

    ''' <summary>
    ''' Only Land 43 (four digits) and Land 49 (five digits) are checked, and any other Land passes.
    ''' Failure throws rather than returning a flag.
    ''' </summary>
    Public Shared Sub ValidierePLZ(ByVal Land As Integer, ByVal PLZ As String)
        If Land = 43 Then
            If PLZ.Length <> 4 Or IsNumeric(PLZ) = False Then
                Throw New Exception(String.Format("Ungültige PLZ {0} für Land {1}", PLZ, Land))
            End If
        ElseIf Land = 49 Then
            ' "DE-" is removed first so that "DE-10115" becomes "10115" rather than "-10115". The
            ' stripped value is used only for this check.
            PLZ = Replace(PLZ, "DE-", "")
            PLZ = Replace(PLZ, "DE", "")
            If PLZ.Length <> 5 Or IsNumeric(PLZ) = False Then
                Throw New Exception(String.Format("Ungültige PLZ {0} für Land {1}", PLZ, Land))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ort is cleaned and PLZ cut to 16 characters just as in GetPLZCreateIfNeeded, so lookups
    ''' match the entries it stores. With ValidePLZ False the PLZ is not checked.
    ''' </summary>
    Public Shared Function GetPLZ(ByVal Land As Integer, ByVal Ort As String, ByVal PLZ As String, Optional ValidePLZ As Boolean = True)
        If ValidePLZ = True Then
            ValidierePLZ(Land, PLZ)
        End If
        Ort = Replace(Ort, "'", "")
        Ort = Replace(Ort, """", "")
        Dim SearchOrt As String = Ort
        PLZ = Left(PLZ, 16)
        Dim Text As String = "SELECT IDNR FROM grPLZ where Land=@Land AND PLZ=@PLZ AND Ort=@ORT"
        Dim SQL As New MySqlCommand(Text)
        SQL.Parameters.AddWithValue("Land", Land)
        SQL.Parameters.AddWithValue("PLZ", PLZ)
        SQL.Parameters.AddWithValue("ORT", SearchOrt)
        ' Returns whatever FirstRow yields for the parameterised lookup, and callers test it for
        ' Nothing or DBNull to detect a missing entry.
        Dim res = FirstRow(SQL)
        Return res

    End Function
    Public Shared Sub GetPLZMitPrompt(ByVal Land As Integer, ByVal Ort As String, ByVal PLZ As String, Optional PromptNeuePLZ As Boolean = False)
        Dim res = GetPLZ(Land, Ort, PLZ)
        ' A value that is neither DBNull nor Nothing counts as found. Otherwise nothing happens
        ' unless PromptNeuePLZ is set, and even then a row is created only after the user answers
        ' Yes.
        If IsDBNull(res) = False And res Is Nothing = False Then Exit Sub
        If PromptNeuePLZ = True Then
            Dim CreatePLZ As String = String.Format("Die PLZ Ort Kombination {0}-{1} ist nicht vorhanden, möchten Sie diese anlegen?", PLZ, Ort)
            If MsgBox(CreatePLZ, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                GetPLZCreateIfNeeded(Land, Ort, PLZ)
            End If
        End If
    End Sub
    Public Shared Function GetPLZCreateIfNeeded(ByVal Land As Integer, ByVal Ort As String, ByVal PLZ As String) As String
        ' This overload always validates the PLZ.
        Return GetPLZCreateIfNeeded(Land, Ort, PLZ, True)
    End Function
    Public Shared Function GetPLZCreateIfNeeded(ByVal Land As Integer, ByVal Ort As String, ByVal PLZ As String, ByVal ValidePLZ As Boolean) As String
        Ort = Replace(Ort, "'", "")
        Ort = Replace(Ort, """", "")
        PLZ = Left(PLZ, 16)
        Dim SQL As String
        ' Ort and PLZ are cleaned before the lookup, so the later insert stores exactly the values
        ' GetPLZ searches for.
        Dim Res = GetPLZ(Land, Ort, PLZ, ValidePLZ)
        Dim res2 As String
        If Res Is Nothing Then
            ' With PLZ_IDNR_AUTONUMBER set, the IDNR is left to the database; otherwise it is
            ' built from the country prefix and the PLZ.
            If VarValue_Default("PLZ_IDNR_AUTONUMBER", "False") Then
                SQL = String.Format("INSERT INTO grPLZ (PLZ, Ort, Land) values ('{0}', '{1}', {2})", MySqlHelper.EscapeString(PLZ), MySqlHelper.EscapeString(Ort), Land)
            Else
                Dim strAdd As String = ""
                Dim strPLZAdd As String
                Dim Praefix As String = ""
                'check if PLZ exists with different ort

                'look up PLZPraefix in grLand 
                Try
                    Dim SQL3 = String.Format("select PLZPraefix from grLand where IDNR={0}", Land)
                    Praefix = FirstRow(SQL3)
                Catch ex As Exception
                    ' If the grLand lookup throws, the numeric Land code serves as the prefix.
                    Praefix = Land
                End Try
                Dim CountSQL As New MySqlCommand("select count(*) as cnt FROM grPLZ where PLZ=@PLZ AND Land=@Land")
                CountSQL.Parameters.AddWithValue("PLZ", PLZ)
                CountSQL.Parameters.AddWithValue("Land", Land)

                strPLZAdd = FirstRow(CountSQL)
                strAdd = Praefix & " " & PLZ
                ' The count of rows with this PLZ in the country is appended to keep the IDNR
                ' distinct. Prefix "A", PLZ "1010" and 2 existing rows give "A 10102", while 0
                ' rows give "A 1010".
                If IsNumeric(strPLZAdd) Then
                    If strPLZAdd = "0" Then
                        strPLZAdd = ""
                    End If
                    strAdd = Praefix & " " & PLZ & strPLZAdd
                End If
                SQL = String.Format("INSERT INTO grPLZ (IDNR, PLZ , Ort, Land) values ('{0}', '{1}', '{2}', {3})", MySqlHelper.EscapeString(strAdd), MySqlHelper.EscapeString(PLZ), MySqlHelper.EscapeString(Ort), Land)
            End If
            RunSQL(SQL)
            ' The row is read back so the caller gets the IDNR as stored, including one the
            ' database numbered.
            res2 = GetPLZ(Land, Ort, PLZ, ValidePLZ)
        Else
            Return Res
        End If
        Return res2
    End Function

    Public Shared Function GetKundenDaten(ByVal KundNr As Integer, ByVal feld As String)
        Dim s As String
        Dim vValue
        ' The 1=0 query returns no rows, only the column list, which serves as a whitelist for
        ' feld.
        Dim spalten As DataTable = OpenRecordsetInMemory("select * from ofAdressen where 1=0")
        If Not spalten.Columns.Contains(feld) Then
            Throw New ArgumentException(String.Format("Unbekanntes Feld {0}", feld), "feld")
        End If
        ' The column name is taken from the schema, and its backticks are doubled for quoting.
        ' KundNr is an Integer, so it is formatted into the query directly.
        Dim spalte As String = spalten.Columns(feld).ColumnName
        s = String.Format("Select `{0}` from ofAdressen where idnr={1}", Replace(spalte, "`", "``"), KundNr)
        vValue = FirstRow(s)
        ' A null result becomes an empty string.
        If IsNull(vValue) Then
            Return ""
        End If
        Return vValue
    End Function
    Function GetNewKundenNummer(ByVal Gruppe As String) As Integer
        Dim MinKunde As Integer = 1
        Dim MaxKunde As Integer = Int32.MaxValue
        Dim NewKunde As Integer
        NewKunde = MinKunde
        Try
            Dim dt As DataTable
            ' If no group matches, the range stays from 1 to Int32.MaxValue.
            dt = OpenRecordsetInMemory("select KundenNrKreisVon, KundenNrKreisBis from [ofAdressen-KundenGruppen]  where gruppe Like '" & MySqlHelper.EscapeString(Gruppe) & "'")
            If dt.Rows.Count > 0 Then
                MinKunde = CInt(dt.Rows(0)("KundenNrKreisVon"))
                MaxKunde = CInt(dt.Rows(0)("KundenNrKreisBis"))
            End If
            dt = OpenRecordsetInMemory("select IDNR from  ofAdressen where IDNR>=" & MinKunde & " AND IDNR<= " & MaxKunde & " order by IDNR desc")
            If dt.Rows.Count <= 0 Then
                NewKunde = MinKunde
            Else
                ' Takes the number after the highest one used in the range. With range 1000–1999
                ' and highest 1042 the result is 1043, while highest 1999 gives 2000 and throws.
                ' An empty range gives its start.
                NewKunde = CInt(dt.Rows(0)("IDNR")) + 1
                If NewKunde > MaxKunde Then
                    Throw New Exception("Die Kundengruppe " & Gruppe & " hat keine freie Nummern mehr. Öffnen Sie die Maske Kundengruppe und konfigurieren Sie die Gruppe entsprechend.")
                End If
            End If
        Catch e As Exception
            Throw e
        End Try

        Return NewKunde
    End Function
End Class
