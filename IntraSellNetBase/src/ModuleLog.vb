Namespace ModuleLog
    ''' <summary>
    ''' ModuleLog.Log writes into the same log as IntraSell_DLL.ModuleLog. ModuleLog is a namespace
    ''' here, not a module: files that import both IntraSell_DLL and IntraSell_Net_Base then still
    ''' reach IntraSell_DLL.ModuleLog as ModuleLog (a module of the same name would make it ambiguous).
    ''' </summary>
    Public Module Protokoll
        Public Sub Log(ByVal s As String)
            IntraSell_DLL.ModuleLog.WriteLog(s)
        End Sub

        Public Sub Log(ByVal ex As Exception)
            IntraSell_DLL.ModuleLog.WriteLog(ex)
        End Sub
    End Module
End Namespace
