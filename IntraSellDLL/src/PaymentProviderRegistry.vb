''' <summary>
''' Holds one list of payment providers shared across all callers. The list is created on first
''' registration, and unregistering removes the first matching entry.
''' </summary>
Public Class PaymentProviderRegistry
    Public Shared registeredProviders As List(Of InterfacePaymentProvider)

    Public Shared Sub RegisterPaymentProvider(paymentProvider As InterfacePaymentProvider)
        If registeredProviders Is Nothing = True Then registeredProviders = New List(Of InterfacePaymentProvider)
        registeredProviders.Add(paymentProvider)
    End Sub
    Public Shared Sub UnregisterPaymentProvider(paymentProvider As InterfacePaymentProvider)
        registeredProviders.Remove(paymentProvider)
    End Sub

End Class
