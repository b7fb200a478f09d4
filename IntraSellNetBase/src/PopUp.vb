''' <summary>
''' A small window for each new order: the platform's icon, where the order comes from, its type
''' and number, and a text such as the transport method and time.
''' </summary>
Public Class PopUp
    Public Property SysKey As String
    Public Property Typ As String
    Public Property Nummer As Object

    ''' <summary>
    ''' Shows the window on top of the others, without waiting, and returns it.
    ''' </summary>
    Public Shared Function ShowPopUp(sysKey As String, woher As String, typ As String, nummer As Object, text As String, icon As Bitmap) As PopUp
        Dim p As New PopUp With {.SysKey = sysKey, .Typ = typ, .Nummer = nummer}
        p.Text = "Neue Bestellung " & typ & " " & nummer
        p.PictureBoxIcon.Image = icon
        p.LabelWoher.Text = woher
        p.LabelVorgang.Text = typ & " " & nummer
        p.LabelText.Text = text
        p.TopMost = True
        p.Show()
        Return p
    End Function

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Close()
    End Sub
End Class
