' Stand-in for the MQTTnet client library (namespaces MQTTnet and MQTTnet.Client, shaped like its
' 4.x versions), which cannot be had for .NET Framework 4.8 here. It holds only what IntraSell_MQTT
' uses: an MQTT 3.1.1 client over TCP that connects with a client id and credentials
' (CONNECT/CONNACK), subscribes to a topic filter (SUBSCRIBE/SUBACK), publishes with QoS 0 and
' keeps the connection alive (PINGREQ) until it is disposed. Messages the broker sends to it are read
' and dropped.
Imports System.Net.Sockets
Imports System.Text
Imports MQTTnet.Client

Namespace MQTTnet

    Public Class MqttFactory
        Public Function CreateMqttClient() As IMqttClient
            Return New MqttClient
        End Function
    End Class

    Public Class MqttApplicationMessage
        Public Property Topic As String
        Public Property Payload As Byte()
    End Class

    Public Class MqttApplicationMessageBuilder
        Private ReadOnly message As New MqttApplicationMessage

        Public Function WithTopic(ByVal topic As String) As MqttApplicationMessageBuilder
            message.Topic = topic
            Return Me
        End Function

        Public Function WithPayload(ByVal payload As String) As MqttApplicationMessageBuilder
            message.Payload = Encoding.UTF8.GetBytes(payload)
            Return Me
        End Function

        Public Function Build() As MqttApplicationMessage
            Return message
        End Function
    End Class

End Namespace

Namespace MQTTnet.Client

    Public Interface IMqttClient
        Inherits IDisposable
        Function ConnectAsync(ByVal options As MqttClientOptions, ByVal cancellationToken As CancellationToken) As Task
        Function SubscribeAsync(ByVal options As MqttClientSubscribeOptions) As Task
        Function PublishAsync(ByVal applicationMessage As MqttApplicationMessage) As Task
    End Interface

    Public Class MqttClientOptions
        Public Property Server As String
        Public Property Port As Integer = 1883
        ''' <summary>
        ''' The client id defaults to empty in this stub, while MQTTnet's options default to a newly
        ''' generated id.
        ''' </summary>
        Public Property ClientId As String = ""
        Public Property UserName As String
        Public Property Password As String
        Public Property KeepAlivePeriod As TimeSpan = TimeSpan.FromSeconds(15)
    End Class

    Public Class MqttClientOptionsBuilder
        Private ReadOnly options As New MqttClientOptions

        Public Function WithTcpServer(ByVal server As String) As MqttClientOptionsBuilder
            options.Server = server
            Return Me
        End Function

        Public Function WithCredentials(ByVal username As String, ByVal password As String) As MqttClientOptionsBuilder
            options.UserName = username
            options.Password = password
            Return Me
        End Function

        Public Function WithClientId(ByVal value As String) As MqttClientOptionsBuilder
            options.ClientId = value
            Return Me
        End Function

        Public Function Build() As MqttClientOptions
            Return options
        End Function
    End Class

    Public Class MqttClientSubscribeOptions
        Public Property TopicFilters As New List(Of String)
    End Class

    Public Class MqttClientSubscribeOptionsBuilder
        Private ReadOnly options As New MqttClientSubscribeOptions

        Public Function WithTopicFilter(ByVal topic As String) As MqttClientSubscribeOptionsBuilder
            options.TopicFilters.Add(topic)
            Return Me
        End Function

        Public Function Build() As MqttClientSubscribeOptions
            Return options
        End Function
    End Class

    ''' <summary>
    ''' One TCP connection to the broker. A background thread reads what the broker sends and hands
    ''' CONNACK and SUBACK to the call waiting for them; a timer sends PINGREQ every keep-alive period.
    ''' </summary>
    Friend Class MqttClient
        Implements IMqttClient

        Private tcp As TcpClient
        Private stream As NetworkStream
        Private ReadOnly schreibSperre As New Object
        Private ReadOnly wartend As New Dictionary(Of Integer, TaskCompletionSource(Of Byte()))
        Private letztePaketId As Integer
        Private pingTimer As Timer

        Public Async Function ConnectAsync(ByVal options As MqttClientOptions, ByVal cancellationToken As CancellationToken) As Task Implements IMqttClient.ConnectAsync
            tcp = New TcpClient
            ' The cancellation token is not passed to the TCP connect and only cancels the wait
            ' for CONNACK, while MQTTnet observes it for the whole connect.
            Await tcp.ConnectAsync(options.Server, options.Port)
            stream = tcp.GetStream
            Dim connAck = Warten(&H20)
            Dim leser As New Thread(AddressOf Lesen) With {.IsBackground = True, .Name = "MQTT " & options.ClientId}
            leser.Start()

            Dim flags As Byte = &H2 ' clean session
            Dim payload As New List(Of Byte)(Text(options.ClientId))
            If options.UserName IsNot Nothing Then flags = flags Or CByte(&H80) : payload.AddRange(Text(options.UserName))
            If options.Password IsNot Nothing Then flags = flags Or CByte(&H40) : payload.AddRange(Text(options.Password))
            Dim keepAlive As Integer = CInt(options.KeepAlivePeriod.TotalSeconds)
            Dim body As New List(Of Byte)(Text("MQTT"))
            body.AddRange({CByte(4), flags, CByte(keepAlive >> 8), CByte(keepAlive And &HFF)})
            body.AddRange(payload)
            Senden(&H10, body)

            Using cancellationToken.Register(Sub() connAck.TrySetCanceled())
                Dim antwort As Byte() = Await connAck.Task
                If antwort(1) <> 0 Then
                    tcp.Close()
                    ' A refused connection surfaces here as a plain Exception, where MQTTnet 4.x
                    ' throws MqttConnectingFailedException carrying the connect result.
                    Throw New Exception("Connecting with MQTT server failed (CONNACK return code " & antwort(1) & ").")
                End If
            End Using
            pingTimer = New Timer(AddressOf Ping, Nothing, options.KeepAlivePeriod, options.KeepAlivePeriod)
        End Function

        Public Async Function SubscribeAsync(ByVal options As MqttClientSubscribeOptions) As Task Implements IMqttClient.SubscribeAsync
            Dim paketId As Integer = Interlocked.Increment(letztePaketId) And &HFFFF
            Dim subAck = Warten(&H90 << 16 Or paketId)
            Dim body As New List(Of Byte) From {CByte(paketId >> 8), CByte(paketId And &HFF)}
            For Each topic As String In options.TopicFilters
                body.AddRange(Text(topic))
                body.Add(0) ' QoS 0
            Next
            Senden(&H82, body)
            ' The return codes in SUBACK are neither checked nor returned, while MQTTnet's
            ' SubscribeAsync hands them back in its result.
            Await subAck.Task
        End Function

        Public Function PublishAsync(ByVal applicationMessage As MqttApplicationMessage) As Task Implements IMqttClient.PublishAsync
            Dim body As New List(Of Byte)(Text(applicationMessage.Topic))
            If applicationMessage.Payload IsNot Nothing Then body.AddRange(applicationMessage.Payload)
            ' Publishing always uses QoS 0 and writes before returning; on a client that never
            ' connected this fails with NullReferenceException rather than MQTTnet's
            ' MqttClientNotConnectedException.
            Senden(&H30, body)
            Return Task.CompletedTask
        End Function

        ''' <summary>
        ''' Closes the connection; the reading thread then ends and stops the pings.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            If tcp IsNot Nothing Then tcp.Close()
        End Sub

        Private Sub Ping(ByVal state As Object)
            Try
                Senden(&HC0, New List(Of Byte))
            Catch ex As Exception
                ' A closed connection ends the reading thread, which stops the timer.
            End Try
        End Sub

        Private Function Warten(ByVal schluessel As Integer) As TaskCompletionSource(Of Byte())
            Dim tcs As New TaskCompletionSource(Of Byte())(TaskCreationOptions.RunContinuationsAsynchronously)
            SyncLock wartend
                wartend(schluessel) = tcs
            End SyncLock
            Return tcs
        End Function

        Private Shared Function Text(ByVal s As String) As Byte()
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(s)
            Dim result As New List(Of Byte) From {CByte(bytes.Length >> 8), CByte(bytes.Length And &HFF)}
            result.AddRange(bytes)
            Return result.ToArray
        End Function

        ''' <summary>
        ''' Writes one packet: type byte, remaining length (7 bits a byte), body.
        ''' </summary>
        Private Sub Senden(ByVal typ As Byte, ByVal body As List(Of Byte))
            Dim paket As New List(Of Byte) From {typ}
            Dim laenge As Integer = body.Count
            Do
                Dim b As Byte = CByte(laenge And &H7F)
                laenge >>= 7
                If laenge > 0 Then b = b Or CByte(&H80)
                paket.Add(b)
            Loop While laenge > 0
            paket.AddRange(body)
            SyncLock schreibSperre
                stream.Write(paket.ToArray, 0, paket.Count)
            End SyncLock
        End Sub

        Private Sub Lesen()
            Try
                Do
                    Dim typ As Integer = LesenByte()
                    Dim laenge As Integer = 0, faktor As Integer = 1, b As Integer
                    Do
                        b = LesenByte()
                        laenge += (b And &H7F) * faktor
                        faktor *= 128
                    Loop While (b And &H80) <> 0
                    Dim body(laenge - 1) As Byte
                    Dim gelesen As Integer = 0
                    While gelesen < laenge
                        Dim n As Integer = stream.Read(body, gelesen, laenge - gelesen)
                        If n <= 0 Then Throw New SocketException(CInt(SocketError.ConnectionReset))
                        gelesen += n
                    End While
                    Dim schluessel As Integer = typ And &HF0
                    If schluessel = &H90 Then schluessel = schluessel << 16 Or CInt(body(0)) << 8 Or body(1)
                    Dim tcs As TaskCompletionSource(Of Byte()) = Nothing
                    SyncLock wartend
                        If wartend.TryGetValue(schluessel, tcs) Then wartend.Remove(schluessel)
                    End SyncLock
                    If tcs IsNot Nothing Then tcs.TrySetResult(body)
                Loop
            Catch ex As Exception
                ' The connection is gone: every waiting call fails and the pings stop.
                If pingTimer IsNot Nothing Then pingTimer.Dispose()
                SyncLock wartend
                    For Each tcs In wartend.Values
                        tcs.TrySetException(New Exception("MQTT connection closed.", ex))
                    Next
                    wartend.Clear()
                End SyncLock
            End Try
        End Sub

        Private Function LesenByte() As Integer
            Dim b As Integer = stream.ReadByte
            If b < 0 Then Throw New SocketException(CInt(SocketError.ConnectionReset))
            Return b
        End Function
    End Class

End Namespace
