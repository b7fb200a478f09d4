''' <summary>
''' Member of IntraSellConn; it keeps the connection string it was given.
''' </summary>
Public Class IntraSellDictionary
    Private connString As String

    Public Sub Init(ByVal connString As String)
        Me.connString = connString
    End Sub
End Class
