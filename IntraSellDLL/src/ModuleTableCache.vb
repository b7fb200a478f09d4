' Memoizes query results as DataTables keyed by command text plus each parameter's name and value.
' Repeated identical queries skip the database until InvalidateCache clears both this cache and
' ModuleArtikel's.
Imports MySql.Data.MySqlClient

Public Module ModuleTableCache

    Private tableCache As New Dictionary(Of String, DataTable)

    Public Sub InvalidateCache()
        tableCache.Clear()
        ModuleArtikel.ResetCache()
    End Sub

    Public Function TryGetFromCache(cmd As MySqlCommand) As DataTable

        Dim cacheName As String = GetCacheName(cmd)
        If tableCache.ContainsKey(cacheName) Then
            Return tableCache(cacheName)
        Else
            Dim tab As DataTable = ModuleCommons.OpenRecordsetInMemoryWithNewConnection(cmd)
            ' Every later hit returns this same DataTable instance, so changes made by one caller
            ' are seen by the next.
            tableCache.Add(cacheName, tab)
            Return tab
        End If
    End Function

    Public Function GetCacheName(cmd As MySqlCommand) As String
        Dim cacheName As String = cmd.CommandText

        For Each param As MySqlParameter In cmd.Parameters
            ' Example: text "SELECT x" with @id=5 yields "SELECT x@id_5".
            cacheName = cacheName & param.ParameterName & "_" & param.Value.ToString
        Next

        Return cacheName
    End Function

End Module
