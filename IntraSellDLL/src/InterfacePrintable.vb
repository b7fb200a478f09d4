''' <summary>
''' Contract for objects that can print themselves, receiving an untyped sender.
''' </summary>
Public Interface InterfacePrintable
    Sub Print(sender As Object)
End Interface
