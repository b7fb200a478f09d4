Imports System.Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The shared connection CurrentDB and the helpers that run SQL on it. SQL written with [bracket]
''' names is turned into MySQL's `backtick` names before it runs.
''' </summary>
Public Module FunctionsDB
    Public CurrentDB As New MySqlConnection
    Private connString As String

    ''' <summary>
    ''' Opens CurrentDB unless it is open already. A given string replaces the connection string of
    ''' the closed connection and is kept for GetConnString.
    ''' </summary>
    Public Sub ConnOpen(ByVal conn As String)
        If CurrentDB.State = ConnectionState.Open Then Exit Sub
        If Not String.IsNullOrEmpty(conn) Then
            connString = conn
            CurrentDB.ConnectionString = conn
        ElseIf String.IsNullOrEmpty(CurrentDB.ConnectionString) Then
            CurrentDB.ConnectionString = GetConnString()
        End If
        CurrentDB.Open()
    End Sub

    Public Sub ConnClose()
        CurrentDB.Close()
    End Sub

    ''' <summary>
    ''' The full connection string: the one last opened, else the one CurrentDB holds, else the
    ''' setting intrasell_daten_2_ConnectionString.
    ''' </summary>
    Public Function GetConnString() As String
        If Not String.IsNullOrEmpty(connString) Then Return connString
        If Not String.IsNullOrEmpty(CurrentDB.ConnectionString) Then Return CurrentDB.ConnectionString
        Using settings As New ClassSettings
            Return settings.Read("intrasell_daten_2_ConnectionString")
        End Using
    End Function

    ''' <summary>
    ''' Sets the string GetConnString returns and, while it is closed, the string of CurrentDB.
    ''' </summary>
    Public Sub SetConnString(ByVal conn As String)
        connString = conn
        If CurrentDB.State <> ConnectionState.Open Then CurrentDB.ConnectionString = conn
    End Sub

    Public Function IsNull(ByVal o As Object) As Boolean
        Return o Is Nothing OrElse IsDBNull(o)
    End Function

    Public Function NVL(ByVal o As Object, ByVal def As Object) As Object
        If IsNull(o) Then Return def
        Return o
    End Function

    Public Function RunSQL(ByVal sql As String) As Integer
        Return RunSQL(New MySqlCommand(sql))
    End Function

    Public Function RunSQL(ByVal cmd As MySqlCommand) As Integer
        PrepareCommand(cmd)
        Return cmd.ExecuteNonQuery()
    End Function

    ''' <summary>
    ''' Rewrites the brackets, runs a command without connection on CurrentDB and opens a closed
    ''' connection.
    ''' </summary>
    Friend Sub PrepareCommand(ByVal cmd As MySqlCommand)
        cmd.CommandText = BracketsToBackticks(cmd.CommandText)
        If cmd.Connection Is Nothing Then cmd.Connection = CurrentDB
        If cmd.Connection.State <> ConnectionState.Open Then
            If cmd.Connection Is CurrentDB Then
                ConnOpen(Nothing)
            Else
                If String.IsNullOrEmpty(cmd.Connection.ConnectionString) Then cmd.Connection.ConnectionString = GetConnString()
                cmd.Connection.Open()
            End If
        End If
    End Sub

    ''' <summary>
    ''' [buchVorgang-Artikel] becomes `buchVorgang-Artikel`; text in quotes and names already in
    ''' backticks stay as they are.
    ''' </summary>
    Public Function BracketsToBackticks(ByVal sql As String) As String
        If sql Is Nothing OrElse sql.IndexOf("["c) < 0 Then Return sql
        Dim result As New StringBuilder(sql.Length)
        Dim quote As Char = Nothing
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If quote <> Nothing Then
                result.Append(c)
                If c = "\"c AndAlso quote <> "`"c AndAlso i + 1 < sql.Length Then
                    i += 1
                    result.Append(sql(i))
                ElseIf c = quote Then
                    quote = Nothing
                End If
            ElseIf c = "'"c OrElse c = """"c OrElse c = "`"c Then
                quote = c
                result.Append(c)
            ElseIf c = "["c AndAlso sql.IndexOf("]"c, i) > i Then
                Dim ende As Integer = sql.IndexOf("]"c, i)
                result.Append("`").Append(sql.Substring(i + 1, ende - i - 1).Replace("`", "``")).Append("`")
                i = ende
            Else
                result.Append(c)
            End If
            i += 1
        End While
        Return result.ToString()
    End Function
End Module
