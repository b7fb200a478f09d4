''' <summary>
''' Single-method contract taking a target folder, an input JSON filename and an error-throwing
''' flag.
''' </summary>
Public Interface IConverter
    Sub Convert(targetFolder As String, inputJSONFilename As String, throwErros As Boolean)

End Interface
