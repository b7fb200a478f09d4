''' <summary>
''' What a command asks of ZalmeDor (IntraSellCommandListener).
''' </summary>
Public Enum IntraSellCommands
    ChangeOrderStatus
    SendNewOrderInfo
End Enum

''' <summary>
''' A command to ZalmeDor, raised through IntraSell_Net_Base.ModuleGlobal.CommandRequestEvent.
''' </summary>
Public Class IntraSellCommand
    Public command As IntraSellCommands

    ''' <summary>
    ''' The command as JSON, with the fields of its own type, e.g.
    ''' {"Info":"30","Typ":"AU","Nummer":7,"command":1}.
    ''' </summary>
    Public Function Serialize() As String
        Return Newtonsoft.Json.JsonConvert.SerializeObject(Me)
    End Function
End Class

''' <summary>
''' A command about one document (buchVorgang), given by its type and number.
''' </summary>
Public Class IntraSellVorgangCommand
    Inherits IntraSellCommand
    Public Typ As String
    Public Nummer As Integer
End Class

''' <summary>
''' Info for the platform the order came from: the delivery minutes or a free text.
''' </summary>
Public Class IntraSellVorgangInfoCommand
    Inherits IntraSellVorgangCommand
    Public Info As String
End Class

''' <summary>
''' The new status of the document (the VorgangStatus values of IntraSell_DLL).
''' </summary>
Public Class IntraSellVorgangStatusCommand
    Inherits IntraSellVorgangCommand
    Public Status As String
End Class
