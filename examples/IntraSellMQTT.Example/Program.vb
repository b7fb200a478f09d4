Imports IntraSell_MQTT

''' <summary>
''' Shows the broker settings dialog, then connects with CreateClient and publishes one message
''' with SendMessage. Start it with "localconfig" to use IntraSell_Net_Settings.xml beside it;
''' with "autosave" the dialog presses "Speichern" by itself after two seconds (for xvfb-run).
''' </summary>
Module Program
    Public Const Topic As String = "intrasell/example"

    Sub Main(ByVal args As String())
        Dim dialog As New Config
        If args.Contains("autosave") Then
            Dim timer As New Timer With {.Interval = 2000}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       CType(dialog.Controls("btnSave"), Button).PerformClick()
                                   End Sub
            timer.Start()
        End If
        dialog.ShowDialog()

        ' Task.Run: the dialog left a WinForms synchronization context on this thread with no
        ' message loop to finish CreateClient's awaits.
        Dim client = Task.Run(Function() MQTT.CreateClient("IntraSellMQTT.Example", "Mandant 1", Topic)).Result
        If client Is Nothing Then
            Console.WriteLine("CreateClient failed, see IntraSell.log")
            Environment.Exit(1)
        End If
        MQTT.SendMessage(client, Topic, "Hallo von IntraSellMQTT.Example")
        Console.WriteLine("sent to " & MQTT.MQTT_BROKER_ADDRESS & ", topic " & Topic)
        ' The client has no disconnect: give the broker a moment before the socket closes.
        Threading.Thread.Sleep(500)
    End Sub
End Module
