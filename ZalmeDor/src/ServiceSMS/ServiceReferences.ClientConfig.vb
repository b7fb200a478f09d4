' WCF contract for calling the remote IServiceSMS endpoint: GetData turns an integer into a
' string, and Send passes a KundenNotifizierung and receives one back. Each call comes as a
' blocking and a Task-returning pair.
Namespace ServiceSMS
''' <summary>
''' ConfigurationName must match the contract named in the client's endpoint configuration, or the
''' channel cannot find its endpoint.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceSMS.IServiceSMS")>  _
Public Interface IServiceSMS
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServiceSMS/GetData", ReplyAction:="http://tempuri.org/IServiceSMS/GetDataResponse")>  _
    Function GetData(ByVal value As Integer) As String
    
    ''' <summary>
    ''' Shares GetData's Action and ReplyAction, so WCF maps both methods to one service operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServiceSMS/GetData", ReplyAction:="http://tempuri.org/IServiceSMS/GetDataResponse")>  _
    Function GetDataAsync(ByVal value As Integer) As System.Threading.Tasks.Task(Of String)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServiceSMS/Send", ReplyAction:="http://tempuri.org/IServiceSMS/SendResponse")>  _
    Function Send(ByVal kundenNoti As KundenNotifizierung) As KundenNotifizierung
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServiceSMS/Send", ReplyAction:="http://tempuri.org/IServiceSMS/SendResponse")>  _
    Function SendAsync(ByVal kundenNoti As KundenNotifizierung) As System.Threading.Tasks.Task(Of KundenNotifizierung)
End Interface
End Namespace
