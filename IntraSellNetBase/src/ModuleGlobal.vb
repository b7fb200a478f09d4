''' <summary>
''' What the programs share: the IntraSell connection and the commands raised for ZalmeDor.
''' </summary>
Public Module ModuleGlobal
    Public intrasell As New IntraSell_DLL.IntraSellConn

    Public Event CommandRequestEvent(ByVal cmd As IntraSell_Net_Web_Data_DLL.IntraSellCommand)

    ''' <summary>
    ''' Hands a command to ZalmeDor: raises CommandRequestEvent, which its IntraSellCommandListener
    ''' handles (a delivery time for the platform, a new status).
    ''' </summary>
    Public Sub CommandRequest(ByVal cmd As IntraSell_Net_Web_Data_DLL.IntraSellCommand)
        RaiseEvent CommandRequestEvent(cmd)
    End Sub

    ''' <summary>
    ''' Sets the connection string the program uses (IntraSell_DLL.FunctionsDB.GetConnString and, while
    ''' it is closed, the shared connection CurrentDB).
    ''' </summary>
    Public Sub SetConnection(ByVal connString As String)
        IntraSell_DLL.FunctionsDB.SetConnString(connString)
    End Sub
End Module
