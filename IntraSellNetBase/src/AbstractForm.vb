''' <summary>
''' Base of the program's main windows: a close button that raises Verlassen, and a binding
''' navigator for forms that page through records.
''' </summary>
Public Class AbstractForm
    Public Event Verlassen()

    Private Sub ButtonSchliessen_Click(sender As Object, e As EventArgs) Handles ButtonSchliessen.Click
        RaiseEvent Verlassen()
    End Sub
End Class
