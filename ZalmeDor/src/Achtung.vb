''' <summary>
''' A message window with an optional action button; the button raises OnAktion and closes the
''' window.
''' </summary>
Public Class Achtung
    Public Event OnAktion()

    Public Sub ShowMessage(titel As String, nachricht As String, aktion As Aktion)
        Zeige(titel, nachricht, aktion, Color.Black)
    End Sub

    Public Sub ShowError(titel As String, nachricht As String, aktion As Aktion)
        Zeige(titel, nachricht, aktion, Color.Red)
    End Sub

    Private Sub Zeige(titel As String, nachricht As String, aktion As Aktion, farbe As Color)
        Text = titel
        LabelTitel.Text = titel
        LabelTitel.ForeColor = farbe
        TextBoxNachricht.Text = nachricht
        ButtonAktion.Visible = aktion IsNot Nothing
        If aktion IsNot Nothing Then ButtonAktion.Text = aktion.ButtonText
    End Sub

    Private Sub ButtonAktion_Click(sender As Object, e As EventArgs) Handles ButtonAktion.Click
        RaiseEvent OnAktion()
        Close()
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Close()
    End Sub
End Class

''' <summary>
''' The action offered by an Achtung window.
''' </summary>
Public Class Aktion
    Public Property ButtonText As String
End Class
