Imports System.Windows.Forms
Imports IntraSell_DLL
Imports IntraSell_MQTT

''' <summary>
''' IntraSell_MQTT against the local mosquitto that .ci/services starts (127.0.0.1:1883, user
''' intrasell/intrasell, no anonymous clients). The broker settings go through the settings file.
''' </summary>
Public Class MQTTTests
    ''' <summary>
    ''' The client publishes and the command-line subscriber listens on this same topic.
    ''' </summary>
    Private Const Topic As String = "intrasell/tests"

    ''' <summary>
    ''' CreateClient reads the broker address, user and password from the settings file, so tests
    ''' change only the password between runs.
    ''' </summary>
    Private Sub Einstellen(ByVal passwort As String)
        MQTT.settings.Write("MQTT_BROKER_ADDRESS", "127.0.0.1")
        MQTT.settings.Write("MQTT_BROKER_USERNAME", "intrasell")
        MQTT.settings.Write("MQTT_BROKER_PASSWORD", passwort)
    End Sub

    ''' <summary>
    ''' CreateClient on another thread: a form leaves a WinForms synchronization context on the test
    ''' thread, with no message loop to finish CreateClient's awaits.
    ''' </summary>
    Private Function Verbinden(ByVal appName As String, ByVal mandant As String, ByVal topic As String) As MQTTnet.Client.IMqttClient
        ' Result blocks the test thread until CreateClient finishes on the pool thread, where its
        ' awaits can resume.
        Return Task.Run(Function() MQTT.CreateClient(appName, mandant, topic)).Result
    End Function

    <Fact>
    Public Sub SentMessageArrivesAtSubscriber()
        Einstellen("intrasell")
        Dim client = Verbinden("Tests", "Mandant: 1", Topic)
        Assert.NotNull(client)
        ' stdbuf -oL line-buffers the subscriber's output so its lines can be read while it runs.
        ' -d prints the subscribe acknowledgement, -v prints the topic before the payload, -C 1
        ' exits after one message, and -W 10 ends it after 10 seconds.
        Dim info As New ProcessStartInfo("stdbuf", "-oL mosquitto_sub -h 127.0.0.1 -u intrasell -P intrasell -t " & Topic & " -v -d -C 1 -W 10") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using abonnent As Process = Process.Start(info)
            ' The message is published only after the subscription is confirmed, since an earlier
            ' publish would not reach it. A null line means the subscriber ended first, so the
            ' test fails instead of looping.
            Do
                Dim line As String = abonnent.StandardOutput.ReadLine()
                Assert.NotNull(line)
                If line.StartsWith("Subscribed") Then Exit Do
            Loop
            MQTT.SendMessage(client, Topic, "Bestellung 4711 fertig")
            Assert.Contains(Topic & " Bestellung 4711 fertig", abonnent.StandardOutput.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Public Sub ConfigDialogSavesWhatCreateClientUses()
        ' With the wrong password CreateClient returns Nothing and logs the failed connect. In
        ' MQTT, CONNACK return code 5 means not authorized.
        Einstellen("falsch")
        Dim log As New Text.StringBuilder
        ' The delegate is kept in a variable so RemoveHandler detaches the same instance that
        ' AddHandler attached.
        Dim mitschreiben As ModuleLog.LogEventEventHandler = Sub(line) log.Append(line)
        AddHandler ModuleLog.LogEvent, mitschreiben
        Assert.Null(Verbinden("Tests", "1", Topic))
        RemoveHandler ModuleLog.LogEvent, mitschreiben
        Assert.Contains("MQTT CreateClient 127.0.0.1, intrasell, Topic " & Topic, log.ToString())
        Assert.Contains("return code 5", log.ToString())

        ' Showing the dialog fills its fields from the settings file. Saving writes them back and
        ' hides the dialog, and a fresh ClassSettings reads the new password from the file.
        Dim dialog As New Config
        dialog.Show()
        Assert.Equal("127.0.0.1", dialog.Controls("txt_BROKER_ADDRESS").Text)
        Assert.Equal("falsch", dialog.Controls("txt_BROKER_PASSWORD").Text)
        dialog.Controls("txt_BROKER_PASSWORD").Text = "intrasell"
        CType(dialog.Controls("btnSave"), Button).PerformClick()
        Assert.False(dialog.Visible)
        Using settings As New ClassSettings
            Assert.Equal("intrasell", settings.Read("MQTT_BROKER_PASSWORD"))
        End Using
        Assert.NotNull(Verbinden("Tests", "1", Topic))
    End Sub

    <Fact>
    Public Sub MissingArgumentGivesNothing()
        ' The credentials are valid here, so Nothing comes only from the missing argument in each
        ' of the three calls.
        Einstellen("intrasell")
        Assert.Null(Verbinden(Nothing, "1", Topic))
        Assert.Null(Verbinden("Tests", Nothing, Topic))
        Assert.Null(Verbinden("Tests", "1", Nothing))
    End Sub
End Class
