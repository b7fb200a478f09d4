Imports MySql.Data.MySqlClient

''' <summary>
''' Prices and VAT rates of the articles in grArtikel.
''' </summary>
Public Class IntraSellPreise
    Private connString As String

    Public Sub Init(ByVal connString As String)
        Me.connString = connString
    End Sub

    ''' <summary>
    ''' The article's VAT rate in percent, 0 for an unknown article.
    ''' </summary>
    Public Function GetMWSTArtikel(ByVal ArtNr As Integer, ByVal Land As Object) As Integer
        Dim cmd As New MySqlCommand("select MWST from grArtikel where ArtNr = @ArtNr")
        cmd.Parameters.AddWithValue("ArtNr", ArtNr)
        Return CInt(NVL(FirstRow(cmd), 0))
    End Function

    ''' <summary>
    ''' The article's net price, 0 for an unknown article.
    ''' </summary>
    Public Function GetPreis(ByVal KundNr As Integer, ByVal ArtNr As Integer, ByVal Stk As Decimal, ByVal Waehrung As String, ByVal Datum As Object) As Decimal
        Dim cmd As New MySqlCommand("select PreisATS from grArtikel where ArtNr = @ArtNr")
        cmd.Parameters.AddWithValue("ArtNr", ArtNr)
        Return CDec(NVL(FirstRow(cmd), 0))
    End Function
End Class
