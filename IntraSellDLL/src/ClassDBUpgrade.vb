Imports MySql.Data.MySqlClient

''' <summary>
''' Brings the database up to date: runs each SQL file of the folder SQL beside the program once,
''' in the order of their names, and notes it in the table dbupgrade.
''' </summary>
Public Class ClassDBUpgrade

    ''' <summary>
    ''' Throws on the first file that fails; that file and the later ones stay pending.
    ''' </summary>
    Public Shared Sub ProcessAllSQLFilesStatic()
        Dim folder As String = IO.Path.Combine(If(String.IsNullOrEmpty(appPath), AppDomain.CurrentDomain.BaseDirectory, appPath.TrimEnd("\"c)), "SQL")
        RunSQL("create table if not exists dbupgrade (Datei varchar(255) not null primary key, AusgefuehrtAm datetime)")
        Dim files As String() = ModuleDOS.ListFilesInFolder(folder, False, "sql")
        If files Is Nothing Then Exit Sub
        For Each file As String In files
            Dim name As String = IO.Path.GetFileName(file)
            Dim check As New MySqlCommand("select count(*) from dbupgrade where Datei = @Datei")
            check.Parameters.AddWithValue("Datei", name)
            If CInt(FirstRow(check)) > 0 Then Continue For
            WriteLog("DB Upgrade " & name)
            Try
                RunSQL(New MySqlCommand(IO.File.ReadAllText(file)))
            Catch ex As Exception
                Throw New Exception(String.Format("DB Upgrade {0} fehlgeschlagen: {1}", name, ex.Message), ex)
            End Try
            Dim done As New MySqlCommand("insert into dbupgrade (Datei, AusgefuehrtAm) values (@Datei, now())")
            done.Parameters.AddWithValue("Datei", name)
            RunSQL(done)
        Next
    End Sub
End Class
