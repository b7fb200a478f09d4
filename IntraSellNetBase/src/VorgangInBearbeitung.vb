''' <summary>
''' The document (buchVorgang) a platform call is made for.
''' </summary>
Public Class VorgangInBearbeitung
    Public Typ As String
    Public Nummer As Integer

    Public Sub New(ByVal Typ As String, ByVal Nummer As Integer)
        Me.Typ = Typ
        Me.Nummer = Nummer
    End Sub
End Class
