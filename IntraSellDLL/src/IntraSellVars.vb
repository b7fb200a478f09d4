Imports MySql.Data.MySqlClient

''' <summary>
''' Values and new keys from the database for the members of IntraSellConn.
''' </summary>
Public Class IntraSellVars
    Private connString As String

    Public Sub Init(ByVal connString As String)
        Me.connString = connString
    End Sub

    Public Sub Destroy()
        connString = Nothing
    End Sub

    Public Function FirstRow(ByVal cmd As MySqlCommand) As Object
        Return FunctionsVars.FirstRow(cmd)
    End Function

    ''' <summary>
    ''' One above the highest value of the column (1 for an empty table), among the rows that the
    ''' where clause, if given, selects. With aktuelleVerbindung it reads on CurrentDB, so rows
    ''' written in the caller's open transaction count; otherwise on a connection of its own.
    ''' </summary>
    Public Function NextId(ByVal table As String, ByVal column As String, ByVal where As String, ByVal aktuelleVerbindung As Boolean) As Integer
        Dim sql As String = "select max([" & column & "]) from [" & table & "]"
        If Not String.IsNullOrEmpty(where) Then sql &= " where " & where
        Dim cmd As New MySqlCommand(sql)
        Dim max As Object
        If aktuelleVerbindung Then
            max = FunctionsVars.FirstRow(cmd)
        Else
            Using conn As New MySqlConnection(If(connString, GetConnString()))
                cmd.Connection = conn
                max = FunctionsVars.FirstRow(cmd)
            End Using
        End If
        If IsNull(max) Then Return 1
        Return CInt(max) + 1
    End Function
End Class
