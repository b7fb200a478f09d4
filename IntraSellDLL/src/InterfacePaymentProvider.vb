''' <summary>
''' Contract for a payment terminal: it supplies its own payment and balance buttons, takes amounts
''' with a currency, and reports outcomes through events because Purchase and Balance are Subs with
''' no return value.
''' </summary>
Public Interface InterfacePaymentProvider

    Event PurchaseOK(amount As Decimal)
    Event PurchaseFailed(reason As String)
    Event PurchaseTimeout()
    Event BalanceOK(merchantReceipt As String)
    Event BalanceFailed(reason As String)

    Function GetPaymentButton() As System.Windows.Forms.Button
    Function GetBalanceButton() As System.Windows.Forms.Button
    Sub InitProvider()
    Sub SetAmount(amount As Decimal, currency As String)
    Sub Purchase(amount As Decimal, currency As String)
    Sub Cancel(amount As Decimal)
    Sub Balance()
    Sub DisposeProvider()
End Interface
