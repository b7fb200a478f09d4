''' <summary>
''' Log writes into the same log as IntraSell_DLL.ModuleLog. The callers write it as Log (this
''' module), as ModuleLog.Log and as IntraSell_Net_Base.ModuleLog.Log (the namespace below).
''' </summary>
Public Module Protokoll
    Public Sub Log(ByVal s As String)
        IntraSell_DLL.ModuleLog.WriteLog(s)
    End Sub

    Public Sub Log(ByVal ex As Exception)
        IntraSell_DLL.ModuleLog.WriteLog(ex)
    End Sub
End Module

''' <summary>
''' ModuleLog is a namespace here, not a module: where a file imports both IntraSell_DLL and
''' IntraSell_Net_Base, ModuleLog then still means IntraSell_DLL.ModuleLog (a second module of that
''' name would make it ambiguous).
''' </summary>
Namespace ModuleLog
    Public Module Protokoll
        Public Sub Log(ByVal s As String)
            IntraSell_DLL.ModuleLog.WriteLog(s)
        End Sub

        Public Sub Log(ByVal ex As Exception)
            IntraSell_DLL.ModuleLog.WriteLog(ex)
        End Sub
    End Module
End Namespace
