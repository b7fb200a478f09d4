' Defines the message and the channel for sending customer notifications by email or SMS through a
' remote service. KundenNotifizierung carries the sender and recipient addresses and numbers, the
' subject, the message text, request flags, result flags and a debug text. ServiceSMSClient sends
' one such object through Send or SendAsync and returns the object the service replies with. Each
' property setter stores the new value and then raises PropertyChanged, so bound views can follow
' changes to a notification. Option Strict rules out implicit narrowing conversions in this file.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace ServiceSMS
    
    ''' <summary>
    ''' Serializable data contract for one notification; members with DataMember are exchanged with
    ''' the service under their property names, and unknown incoming members are kept in
    ''' ExtensionData.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="KundenNotifizierung", [Namespace]:="http://schemas.datacontract.org/2004/07/IntraSell_Net_WebExt"),  _
     System.SerializableAttribute()>  _
    Public Class KundenNotifizierung
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members the service sends that this class does not declare, so they can be sent
        ''' back on a round trip; excluded from binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of older payloads succeed when this field is
        ''' absent, leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DebugTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailAdresseAbsenderField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailAdresseEmpfaengerField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailBetreffField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MobileNummerAbsenderField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MobileNummerEmpfaengerField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NachrichtField As String
        
        ''' <summary>
        ''' Request flags choosing the channels; with SendSMS the mobile numbers and Nachricht are
        ''' the relevant members, with SendEmail the email addresses, subject and text.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendEmailField As Boolean
        
        ''' <summary>
        ''' Result flags kept apart from the request flags, so a reply from Send can report each
        ''' channel separately; they default to False when no value is set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendEmailOKField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendSMSField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendSMSOKField As Boolean
        
        ''' <summary>
        ''' Hidden from property grids because it holds serializer data rather than a user value.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DebugText() As String
            Get
                Return Me.DebugTextField
            End Get
            Set
                ' Strings are compared by reference, not content: assigning an equal string from
                ' another instance still stores it and raises PropertyChanged, while assigning the
                ' same instance does nothing.
                If (Object.ReferenceEquals(Me.DebugTextField, value) <> true) Then
                    Me.DebugTextField = value
                    Me.RaisePropertyChanged("DebugText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmailAdresseAbsender() As String
            Get
                Return Me.EmailAdresseAbsenderField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailAdresseAbsenderField, value) <> true) Then
                    Me.EmailAdresseAbsenderField = value
                    Me.RaisePropertyChanged("EmailAdresseAbsender")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmailAdresseEmpfaenger() As String
            Get
                Return Me.EmailAdresseEmpfaengerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailAdresseEmpfaengerField, value) <> true) Then
                    Me.EmailAdresseEmpfaengerField = value
                    Me.RaisePropertyChanged("EmailAdresseEmpfaenger")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmailBetreff() As String
            Get
                Return Me.EmailBetreffField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailBetreffField, value) <> true) Then
                    Me.EmailBetreffField = value
                    Me.RaisePropertyChanged("EmailBetreff")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MobileNummerAbsender() As String
            Get
                Return Me.MobileNummerAbsenderField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MobileNummerAbsenderField, value) <> true) Then
                    Me.MobileNummerAbsenderField = value
                    Me.RaisePropertyChanged("MobileNummerAbsender")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MobileNummerEmpfaenger() As String
            Get
                Return Me.MobileNummerEmpfaengerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MobileNummerEmpfaengerField, value) <> true) Then
                    Me.MobileNummerEmpfaengerField = value
                    Me.RaisePropertyChanged("MobileNummerEmpfaenger")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nachricht() As String
            Get
                Return Me.NachrichtField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NachrichtField, value) <> true) Then
                    Me.NachrichtField = value
                    Me.RaisePropertyChanged("Nachricht")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SendEmail() As Boolean
            Get
                Return Me.SendEmailField
            End Get
            Set
                ' Booleans are compared by value, so setting True twice raises PropertyChanged
                ' only the first time.
                If (Me.SendEmailField.Equals(value) <> true) Then
                    Me.SendEmailField = value
                    Me.RaisePropertyChanged("SendEmail")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SendEmailOK() As Boolean
            Get
                Return Me.SendEmailOKField
            End Get
            Set
                If (Me.SendEmailOKField.Equals(value) <> true) Then
                    Me.SendEmailOKField = value
                    Me.RaisePropertyChanged("SendEmailOK")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SendSMS() As Boolean
            Get
                Return Me.SendSMSField
            End Get
            Set
                If (Me.SendSMSField.Equals(value) <> true) Then
                    Me.SendSMSField = value
                    Me.RaisePropertyChanged("SendSMS")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SendSMSOK() As Boolean
            Get
                Return Me.SendSMSOKField
            End Get
            Set
                If (Me.SendSMSOKField.Equals(value) <> true) Then
                    Me.SendSMSOKField = value
                    Me.RaisePropertyChanged("SendSMSOK")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter except ExtensionData, and only when the value changes as
        ''' its setter defines it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes Me as sender and the property name as text; RaiseEvent does nothing when no
        ''' handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Client proxy whose four operations each forward their argument to the channel from
    ''' ClientBase; opening, faulting and closing the connection are handled by ClientBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ServiceSMSClient
        Inherits System.ServiceModel.ClientBase(Of ZalmeDor.ServiceSMS.IServiceSMS)
        Implements ZalmeDor.ServiceSMS.IServiceSMS
        
        ''' <summary>
        ''' Uses the endpoint configured for IServiceSMS in the application configuration; this
        ''' fails if none or several are configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint from the configuration, for example when test and live services
        ''' are both configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding but sends to the given address instead of the configured
        ''' one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: binding and address are fully given in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Synchronous call; it blocks until the service answers or the binding's timeout raises an
        ''' exception.
        ''' </summary>
        Public Function GetData(ByVal value As Integer) As String Implements ZalmeDor.ServiceSMS.IServiceSMS.GetData
            Return MyBase.Channel.GetData(value)
        End Function
        
        Public Function GetDataAsync(ByVal value As Integer) As System.Threading.Tasks.Task(Of String) Implements ZalmeDor.ServiceSMS.IServiceSMS.GetDataAsync
            Return MyBase.Channel.GetDataAsync(value)
        End Function
        
        ''' <summary>
        ''' Returns the service's reply object, not the argument; read result flags such as
        ''' SendSMSOK from the returned instance.
        ''' </summary>
        Public Function Send(ByVal kundenNoti As ZalmeDor.ServiceSMS.KundenNotifizierung) As ZalmeDor.ServiceSMS.KundenNotifizierung Implements ZalmeDor.ServiceSMS.IServiceSMS.Send
            Return MyBase.Channel.Send(kundenNoti)
        End Function
        
        ''' <summary>
        ''' Task-based form of Send; a service fault surfaces when the task is awaited.
        ''' </summary>
        Public Function SendAsync(ByVal kundenNoti As ZalmeDor.ServiceSMS.KundenNotifizierung) As System.Threading.Tasks.Task(Of ZalmeDor.ServiceSMS.KundenNotifizierung) Implements ZalmeDor.ServiceSMS.IServiceSMS.SendAsync
            Return MyBase.Channel.SendAsync(kundenNoti)
        End Function
    End Class
End Namespace
