''' <summary>
''' A small window for each new order: the platform's icon, where the order comes from, its type
''' and number, and a text such as the transport method and time. "Bestätigen" accepts the order
''' with the delivery minutes: ZalmeDor sends them to the platform.
''' </summary>
Public Class PopUp
    Public Property Typ As String
    Public Property Nummer As Object

    ''' <summary>
    ''' Shows the window on top of the others, without waiting, and returns it.
    ''' </summary>
    Public Shared Function ShowPopUp(sysKey As String, woher As String, typ As String, nummer As Object, text As String, icon As Bitmap) As PopUp
        Dim p As New PopUp With {.Typ = typ, .Nummer = nummer}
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

    Private Sub ButtonBestaetigen_Click(sender As Object, e As EventArgs) Handles ButtonBestaetigen.Click
        ModuleGlobal.CommandRequest(New IntraSell_Net_Web_Data_DLL.IntraSellVorgangInfoCommand With {
            .command = IntraSell_Net_Web_Data_DLL.IntraSellCommands.SendNewOrderInfo, .Typ = Typ, .Nummer = CInt(Nummer),
            .Info = CStr(NumericUpDownMinuten.Value)})
        Close()
    End Sub
End Class
