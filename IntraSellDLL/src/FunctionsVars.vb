Imports MySql.Data.MySqlClient

''' <summary>
''' Single values from the database, and the program's variables kept in the table ofVars
''' (Name, Wert). Names are compared without regard to case.
''' </summary>
Public Module FunctionsVars

    ''' <summary>
    ''' The first column of the first row: Nothing when there is no row, DBNull for NULL.
    ''' </summary>
    Public Function FirstRow(ByVal sql As String) As Object
        Return FirstRow(New MySqlCommand(sql))
    End Function

    Public Function FirstRow(ByVal cmd As MySqlCommand) As Object
        PrepareCommand(cmd)
        Return cmd.ExecuteScalar()
    End Function

    ''' <summary>
    ''' Nothing when the variable does not exist.
    ''' </summary>
    Public Function VarValue(ByVal name As String) As String
        Dim cmd As New MySqlCommand("select Wert from ofVars where lower(Name) = lower(@Name)")
        cmd.Parameters.AddWithValue("Name", name)
        Dim wert As Object = FirstRow(cmd)
        If IsNull(wert) Then Return Nothing
        Return CStr(wert)
    End Function

    Public Function VarValue_Default(ByVal name As String, ByVal def As Object) As String
        If Not ExistsVarValue(name) Then Return CStr(def)
        Return VarValue(name)
    End Function

    Public Function ExistsVarValue(ByVal name As String) As Boolean
        Dim cmd As New MySqlCommand("select count(*) from ofVars where lower(Name) = lower(@Name)")
        cmd.Parameters.AddWithValue("Name", name)
        Return CInt(FirstRow(cmd)) > 0
    End Function

    Public Sub SetVarValue(ByVal name As String, ByVal value As String)
        Dim cmd As MySqlCommand
        If ExistsVarValue(name) Then
            cmd = New MySqlCommand("update ofVars set Wert = @Wert where lower(Name) = lower(@Name)")
        Else
            cmd = New MySqlCommand("insert into ofVars (Name, Wert) values (@Name, @Wert)")
        End If
        cmd.Parameters.AddWithValue("Name", name)
        cmd.Parameters.AddWithValue("Wert", value)
        RunSQL(cmd)
    End Sub
End Module
