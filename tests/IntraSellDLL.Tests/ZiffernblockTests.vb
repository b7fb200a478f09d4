Imports System.Reflection
Imports System.Windows.Forms
Imports IntraSell_DLL

''' <summary>
''' The Ziffernblock keypad on a form, driven through its buttons and keys, and the
''' PaymentProviderRegistry.
''' </summary>
Public Class ZiffernblockTests
    Implements IDisposable

    ''' <summary>
    ''' The form hosts the keypad and is shown in the constructor, because Button.PerformClick
    ''' raises Click only while the button can be selected, and that needs a visible parent.
    ''' </summary>
    Private ReadOnly form As New Form
    Private ReadOnly block As New Ziffernblock
    ''' <summary>
    ''' Each raised keypad event is recorded here as text, in order, so tests can check either the
    ''' last event or the whole sequence.
    ''' </summary>
    Private ReadOnly ereignisse As New List(Of String)

    Public Sub New()
        form.Controls.Add(block)
        form.Show()
        ' xUnit builds a new instance for each test, so every test starts with an empty event list
        ' and a fresh keypad.
        AddHandler block.AmountChanging, Sub(a) ereignisse.Add("changing " & a)
        AddHandler block.AmountChanged, Sub(a) ereignisse.Add("changed " & a)
        AddHandler block.AmountCleared, Sub() ereignisse.Add("cleared")
    End Sub

    ''' <summary>
    ''' Disposing the form also disposes the keypad, since the form's control collection owns it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Find searches nested children too, and indexing the empty result of an unknown name throws,
    ''' so a renamed control fails the test at once.
    ''' </summary>
    Private Function Ctl(name As String) As Control
        Return block.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Clicks are made in the order given, each one through the button's own Click handler.
    ''' </summary>
    Private Sub Klick(ParamArray namen As String())
        For Each n In namen
            CType(Ctl(n), Button).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Calls the private key handler directly, with Button0 as sender, so no real focus or message
    ''' loop is needed. The method is found by name, so if it is renamed GetMethod returns Nothing
    ''' and Invoke throws.
    ''' </summary>
    Private Sub Taste(key As Keys)
        GetType(Ziffernblock).GetMethod("Button0_PreviewKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(block, {Ctl("Button0"), New PreviewKeyDownEventArgs(key)})
    End Sub

    <Fact>
    Public Sub ButtonsBuildTheAmountAndOkHandsItOver()
        ' The digits 1 and 2, the comma key and 5 build the text "12,5", so the comma is the
        ' decimal separator.
        Klick("Button1", "Button2", "ButtonKomma", "Button5")
        Assert.Equal("12,5", block.Amount)
        Assert.Equal("12,5", Ctl("LabelEingabe").Text)
        ' Every keystroke raises AmountChanging carrying the whole entry so far, not just the new
        ' digit.
        Assert.Equal("changing 12,5", ereignisse.Last())
        Klick("ButtonOK")
        Assert.Equal("changed 12,5", ereignisse.Last())
        ' OK hands the amount over through AmountChanged and then empties the entry.
        Assert.Equal("", block.Amount)

        ' With an empty Mask the label shows four stars while Amount holds "-300". Button00
        ' appends two zeros after the 3.
        block.Mask = ""
        Klick("ButtonMinus", "Button3", "Button00")
        Assert.Equal("-300", block.Amount)
        Assert.Equal("****", Ctl("LabelEingabe").Text)
        block.Reset()
        Assert.False(block.MinusAktiv)
        Assert.Equal("", block.Amount)
    End Sub

    <Fact>
    Public Sub ClearGivesZeroThenClearedAndOkWithoutAmountNothing()
        ' Clearing after "7" reports amount 0 through AmountChanged before it raises
        ' AmountCleared.
        Klick("Button7", "ButtonCL")
        Assert.Equal({"changing 7", "changed 0", "cleared"}, ereignisse)
        Assert.Equal("", Ctl("LabelEingabe").Text)
        ' With nothing entered, OK raises no event, so the count stays at the three from the
        ' clear.
        Klick("ButtonOK")
        Assert.Equal(3, ereignisse.Count)
    End Sub

    <Fact>
    Public Sub KeysPressTheirButtonsAndEnterSwallowsTheNextClick()
        ' The top-row digit key D4 and the keypad key NumPad2 both reach their digit buttons.
        Taste(Keys.D4)
        Taste(Keys.NumPad2)
        Taste(Keys.OemMinus)
        Assert.True(block.MinusAktiv)
        Taste(Keys.Enter)
        ' The amount handed over is "42" even though minus was pressed after the digits, and
        ' MinusAktiv still applies to the next entry, as the later "-8" shows.
        Assert.Equal("changed 42", ereignisse.Last())
        ' The click that follows Enter is swallowed, so Amount stays empty after Button9.
        Klick("Button9")
        Assert.Equal("", block.Amount)
        Taste(Keys.D8)
        Assert.Equal("-8", block.Amount)
        Taste(Keys.Escape)
        Assert.Equal("cleared", ereignisse.Last())
    End Sub

    <Fact>
    Public Sub PaymentProvidersAreRegisteredAndUnregistered()
        ' With the list set to Nothing, unregistering throws, while registering creates the list,
        ' as Single afterwards shows.
        PaymentProviderRegistry.registeredProviders = Nothing
        Assert.Throws(Of NullReferenceException)(Sub() PaymentProviderRegistry.UnregisterPaymentProvider(Nothing))
        Dim anbieter As New Anbieter
        PaymentProviderRegistry.RegisterPaymentProvider(anbieter)
        Assert.Same(anbieter, PaymentProviderRegistry.registeredProviders.Single())
        PaymentProviderRegistry.UnregisterPaymentProvider(anbieter)
        Assert.Empty(PaymentProviderRegistry.registeredProviders)
    End Sub

    ''' <summary>
    ''' Minimal provider whose members do nothing. The registry test needs only its identity.
    ''' </summary>
    Private Class Anbieter
        Implements InterfacePaymentProvider
        Public Event PurchaseOK(amount As Decimal) Implements InterfacePaymentProvider.PurchaseOK
        Public Event PurchaseFailed(reason As String) Implements InterfacePaymentProvider.PurchaseFailed
        Public Event PurchaseTimeout() Implements InterfacePaymentProvider.PurchaseTimeout
        Public Event BalanceOK(merchantReceipt As String) Implements InterfacePaymentProvider.BalanceOK
        Public Event BalanceFailed(reason As String) Implements InterfacePaymentProvider.BalanceFailed
        Public Function GetPaymentButton() As Button Implements InterfacePaymentProvider.GetPaymentButton
            Return Nothing
        End Function
        Public Function GetBalanceButton() As Button Implements InterfacePaymentProvider.GetBalanceButton
            Return Nothing
        End Function
        Public Sub InitProvider() Implements InterfacePaymentProvider.InitProvider : End Sub
        Public Sub SetAmount(amount As Decimal, currency As String) Implements InterfacePaymentProvider.SetAmount : End Sub
        Public Sub Purchase(amount As Decimal, currency As String) Implements InterfacePaymentProvider.Purchase : End Sub
        Public Sub Cancel(amount As Decimal) Implements InterfacePaymentProvider.Cancel : End Sub
        Public Sub Balance() Implements InterfacePaymentProvider.Balance : End Sub
        Public Sub DisposeProvider() Implements InterfacePaymentProvider.DisposeProvider : End Sub
    End Class
End Class
