Imports MySql.Data.MySqlClient

Public Module ModuleCommons
    ''' <summary>
    ''' The program's folder, with a closing backslash; the program sets it at start.
    ''' </summary>
    Public appPath As String

    Public Function OpenRecordsetInMemory(ByVal sql As String) As DataTable
        Return OpenRecordsetInMemory(New MySqlCommand(sql))
    End Function

    ''' <summary>
    ''' Reads the whole result into a DataTable, on CurrentDB unless the command has a connection.
    ''' </summary>
    Public Function OpenRecordsetInMemory(ByVal cmd As MySqlCommand) As DataTable
        PrepareCommand(cmd)
        Dim table As New DataTable
        Using adapter As New MySqlDataAdapter(cmd)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>
    ''' Runs on a connection of its own, opened from GetConnString and closed again, so it neither
    ''' waits for nor joins a transaction on CurrentDB.
    ''' </summary>
    Public Function OpenRecordsetInMemoryWithNewConnection(ByVal cmd As MySqlCommand) As DataTable
        Using conn As New MySqlConnection(GetConnString())
            cmd.Connection = conn
            Return OpenRecordsetInMemory(cmd)
        End Using
    End Function
End Module
