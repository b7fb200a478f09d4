''' <summary>
''' A numeric keypad control that builds an amount as text from digit buttons or keyboard keys and
''' reports it through events. Each digit appends to Amount, refreshes the label and raises
''' AmountChanging with the parsed value. OK raises AmountChanged and empties Amount, while CL
''' raises AmountChanged(0) and then AmountCleared. Keys are mapped in PreviewKeyDown onto the same
''' click handlers, and EnterKeyPressed links Enter handling to the Click that a focused digit
''' button then raises.
''' </summary>
Public Class Ziffernblock
    Public Event AmountChanging(amount As Decimal) 'Calculate every  time the amount changes
    Public Event AmountChanged(amount As Decimal)
    Public Event AmountCleared()
    ''' <summary>
    ''' Holds the typed characters as text and is parsed to Decimal only when an event is raised.
    ''' </summary>
    Public Property Amount As String = ""
    ''' <summary>
    ''' Any value that isn't Nothing, even an empty string, turns on masking; its content is never
    ''' read.
    ''' </summary>
    Public Property Mask As String = Nothing
    ''' <summary>
    ''' While True, the next digit adds "-" in front if Amount has none yet. Turning it off leaves
    ''' an existing "-" in place.
    ''' </summary>
    Public Property MinusAktiv As Boolean = False
    ''' <summary>
    ''' Set after Enter triggers OK while a digit button has focus. That button also raises Click
    ''' for Enter, and this click is swallowed once instead of appending to the cleared amount.
    ''' </summary>
    Private EnterKeyPressed As Boolean = False
    ''' <summary>
    ''' Button one - button zero clicked
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button5.Click, Button4.Click, Button3.Click, Button2.Click, Button1.Click, Button0.Click, ButtonKomma.Click, Button00.Click
        If EnterKeyPressed = True Then
            EnterKeyPressed = False
            Exit Sub
        End If

        Dim btn As Button
        btn = sender
        Debug.Print("Button1_Click " & btn.Text)
        ' Appends the button caption, so Button00 adds two characters: "12" becomes "1200".
        Amount = Amount & btn.Text

        If MinusAktiv Then
            ' The Contains check keeps the sign single: with MinusAktiv, pressing 5 and then 3
            ' gives "-5" and then "-53".
            If Not Amount.Contains("-") Then
                Amount = "-" & Amount
            End If

        End If


        If Mask IsNot Nothing Then 'Mask Amount with *
            Dim MaskString As String = ""
            ' One asterisk per character, so "-" and the comma are masked too.
            For i As Integer = 1 To Len(Amount)
                MaskString = MaskString & "*"
            Next
            LabelEingabe.Text = MaskString
        Else
            LabelEingabe.Text = Amount
        End If

        Try
            ' If the text can't be converted, AmountChanging is not raised, but the label above
            ' already shows the text.
            RaiseEvent AmountChanging(CType(Amount, Decimal))
        Catch ex As Exception
            '2 Komma
        End Try


    End Sub

    Private Sub ButtonCL_Click(sender As Object, e As EventArgs) Handles ButtonCL.Click
        Amount = ""
        ' Listeners receive zero through AmountChanged before AmountCleared is raised.
        RaiseEvent AmountChanged(0)
        RaiseEvent AmountCleared()
        LabelEingabe.Text = Amount
    End Sub

    Public Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Try
            ' Amount is emptied whether or not the conversion succeeds; only a successful
            ' conversion reaches listeners.
            RaiseEvent AmountChanged(CType(Amount, Decimal))
            Amount = ""
        Catch ex As Exception

            Amount = ""

        End Try
    End Sub

    ''' <summary>
    ''' Nach der Abbuchung den Ziffernblock zurücksetzen
    ''' </summary>
    Public Sub ResetAmount()
        Amount = ""
    End Sub
    ''' <summary>
    ''' Einträge und MinusAktiv zurückstellen
    ''' </summary>
    Public Sub Reset()
        ResetAmount()
        MinusAktiv = False
        ' Copying Button0's color gives the same off look that ButtonMinus_Click uses.
        ButtonMinus.BackColor = Button0.BackColor
    End Sub


    Private Sub ButtonMinus_Click(sender As Object, e As EventArgs) Handles ButtonMinus.Click
        ' Only the flag and the color change here; the sign is applied later by Button1_Click.
        MinusAktiv = Not MinusAktiv
        If MinusAktiv Then
            ButtonMinus.BackColor = Color.Red
        Else
            ButtonMinus.BackColor = Button0.BackColor
        End If


    End Sub

    Private Sub Button0_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown, ButtonMinus.PreviewKeyDown, ButtonOK.PreviewKeyDown, ButtonKomma.PreviewKeyDown, Button0.PreviewKeyDown, Button00.PreviewKeyDown, Button9.PreviewKeyDown, Button8.PreviewKeyDown, Button7.PreviewKeyDown, Button6.PreviewKeyDown, Button5.PreviewKeyDown, Button4.PreviewKeyDown, Button3.PreviewKeyDown, Button2.PreviewKeyDown, Button1.PreviewKeyDown, ButtonCL.PreviewKeyDown
        Debug.Print("Button0_PreviewKeyDown " & e.KeyCode.ToString)
        ' Do something based on the key press.
        Try
            Dim BTN As Button

            ' The user control itself can have focus too; each key below chooses its button.
            BTN = TryCast(sender, Button)
            ' Each match jumps to Weiter, where the chosen button is focused and its click handler
            ' runs, so typed keys take the same path as mouse clicks.
            If e.KeyCode = Keys.D0 Or e.KeyCode = Keys.NumPad0 Then BTN = Button0 : GoTo Weiter
            If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then BTN = Button1 : GoTo Weiter
            If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then BTN = Button2 : GoTo Weiter
            If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then BTN = Button3 : GoTo Weiter
            If e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then BTN = Button4 : GoTo Weiter
            If e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then BTN = Button5 : GoTo Weiter
            If e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then BTN = Button6 : GoTo Weiter
            If e.KeyCode = Keys.D7 Or e.KeyCode = Keys.NumPad7 Then BTN = Button7 : GoTo Weiter
            If e.KeyCode = Keys.D8 Or e.KeyCode = Keys.NumPad8 Then BTN = Button8 : GoTo Weiter
            If e.KeyCode = Keys.D9 Or e.KeyCode = Keys.NumPad9 Then BTN = Button9 : GoTo Weiter
            If e.KeyCode = Keys.Oemcomma Or e.KeyCode = Keys.Decimal Or e.KeyCode.ToString = "," Then BTN = ButtonKomma : GoTo Weiter
            If e.KeyCode = Keys.OemMinus Or e.KeyCode.ToString = "-" Then BTN = ButtonMinus : ButtonMinus_Click(BTN, Nothing) : Exit Sub
            ' Only a focused digit button's Click for Enter reaches Button1_Click and resets the flag.
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then BTN = ButtonOK : ButtonOk_Click(BTN, Nothing) : EnterKeyPressed = TypeOf sender Is Button AndAlso sender IsNot ButtonOK AndAlso sender IsNot ButtonCL AndAlso sender IsNot ButtonMinus : Exit Sub
            ' Backspace and Escape both clear the whole amount, not only the last character.
            If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Escape Then BTN = ButtonCL : ButtonCL_Click(BTN, Nothing) : Exit Sub
            ' Any other key is ignored.
            Exit Sub
' Moving focus to the digit button means that a later Enter comes from a digit button and sets
' EnterKeyPressed.
Weiter:     BTN.Select()
            Button1_Click(BTN, Nothing)
        Catch

        End Try
    End Sub

    Public Sub Select0()
        ' Gives the keypad focus so that key presses reach the PreviewKeyDown handler.
        Button0.Select()
    End Sub
End Class
