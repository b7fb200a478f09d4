''' <summary>
''' Contract for a text sink that takes one line per WriteLine call.
''' </summary>
Public Interface InterfaceLogger
    Sub WriteLine(s As String)
End Interface
