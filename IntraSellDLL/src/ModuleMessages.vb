Public Module ModuleMessages
    ''' <summary>
    ''' Logs the error and, unless silent, shows it to the user.
    ''' </summary>
    Public Sub HandleAppError(ByVal ex As Exception, Optional ByVal where As String = Nothing, Optional ByVal silent As Boolean = False)
        Dim wo As String = If(String.IsNullOrEmpty(where), "", where & ": ")
        WriteLog(wo & ex.Message)
        WriteLog(ex)
        If Not silent Then
            MsgBox(wo & ex.Message, MsgBoxStyle.Critical, "Fehler")
        End If
    End Sub
End Module
