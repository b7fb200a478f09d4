' Connects to an MQTT broker through MQTTnet. CreateClient refreshes the broker address and
' credentials from the settings, connects with a unique client id, subscribes to one topic and
' returns the client, or Nothing on failure. SendMessage then publishes on that client
' synchronously and reports errors instead of throwing.
Imports System.Threading
Imports IntraSell_DLL
Imports MQTTnet
Imports MQTTnet.Client

Public Module MQTT
    ''' <summary>
    ''' These are fallbacks for when the settings hold no non-empty entry. A non-empty value read
    ''' later overwrites them for the rest of the process.
    ''' </summary>
    Public MQTT_BROKER_ADDRESS As String = "mqtt.broker.example"
    Public MQTT_BROKER_USERNAME As String = "YOUR_MQTT_USERNAME"
    Public MQTT_BROKER_PASSWORD As String = "YOUR_MQTT_PASSWORD"
    Public settings As New ClassSettings

    Public Sub SendMessage(ByVal client As IMqttClient, ByVal topic As String, ByVal message As String)
        Try
            If client IsNot Nothing Then
                Dim m = New MqttApplicationMessageBuilder().WithTopic(topic).WithPayload(message).Build()
                ' Blocks the calling thread until the publish finishes. With no client, the
                ' message is dropped without an error.
                client.PublishAsync(m).GetAwaiter().GetResult()
            End If
        Catch ex As Exception
            HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Public Async Function CreateClient(ByVal appName As String, ByVal mandant As String, ByVal topic As String) As Task(Of IMqttClient)
        Dim client As IMqttClient = Nothing
        Try
            Dim read As String
            read = settings.Read("MQTT_BROKER_ADDRESS")
            If Not String.IsNullOrEmpty(read) Then MQTT.MQTT_BROKER_ADDRESS = read
            read = settings.Read("MQTT_BROKER_USERNAME")
            If Not String.IsNullOrEmpty(read) Then MQTT.MQTT_BROKER_USERNAME = read
            read = settings.Read("MQTT_BROKER_PASSWORD")
            If Not String.IsNullOrEmpty(read) Then MQTT.MQTT_BROKER_PASSWORD = read

            WriteLog($"MQTT CreateClient {MQTT.MQTT_BROKER_ADDRESS}, {MQTT.MQTT_BROKER_USERNAME}, Topic {topic}")
            ' These null checks come after the settings refresh, so a rejected call still updates
            ' the module fields.
            If appName Is Nothing Then Return Nothing
            If mandant Is Nothing Then Return Nothing
            If topic Is Nothing Then Return Nothing
            Dim factory = New MqttFactory
            client = factory.CreateMqttClient
            mandant = CleanForFilename(mandant)
            ' Each call gets a distinct id. For example, Shop and M1 give Shop_M1_ followed by a
            ' new GUID, if cleaning leaves M1 unchanged.
            Dim clientId As String = appName & "_" & mandant & "_" & Guid.NewGuid.ToString
            Dim options = New MqttClientOptionsBuilder() _
                .WithTcpServer(MQTT_BROKER_ADDRESS) _
                .WithCredentials(MQTT_BROKER_USERNAME, MQTT_BROKER_PASSWORD) _
                .WithClientId(clientId) _
                .Build
            ' Connect and subscribe failures end in the Catch, which logs, disposes the client and
            ' returns Nothing instead of throwing.
            Await client.ConnectAsync(options, CancellationToken.None)
            Dim subscribeOptions As MqttClientSubscribeOptions = New MqttClientSubscribeOptionsBuilder() _
                .WithTopicFilter(topic) _
                .Build
            Await client.SubscribeAsync(subscribeOptions)
            Return client
        Catch ex As Exception
            Debug.WriteLine("Error in CreateClient " & ex.ToString)
            WriteLog(ex)
            ' Frees a client whose connect or subscribe failed, since it is never returned to the
            ' caller.
            If client IsNot Nothing Then client.Dispose()
        End Try
        Return Nothing
    End Function

End Module
