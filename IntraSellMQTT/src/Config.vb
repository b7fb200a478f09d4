' Lets the user view and edit the MQTT broker address, user name and password: loading fills the
' text boxes from the settings, and saving writes all three back and closes the form.
Imports IntraSell_DLL

Public Class Config
    ''' <summary>
    ''' Shares MQTT.settings, so values saved here are what the next CreateClient call reads.
    ''' </summary>
    Public settings As ClassSettings = MQTT.settings

    Private Sub Config_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.txt_BROKER_ADDRESS.Text = settings.Read("MQTT_BROKER_ADDRESS")
            Me.txt_BROKER_USERNAME.Text = settings.Read("MQTT_BROKER_USERNAME")
            Me.txt_BROKER_PASSWORD.Text = settings.Read("MQTT_BROKER_PASSWORD")
        Catch ex As Exception
            HandleAppError(ex, Nothing, False)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            settings.Write("MQTT_BROKER_ADDRESS", Me.txt_BROKER_ADDRESS.Text)
            settings.Write("MQTT_BROKER_USERNAME", Me.txt_BROKER_USERNAME.Text)
            settings.Write("MQTT_BROKER_PASSWORD", Me.txt_BROKER_PASSWORD.Text)
            Me.Close()
        Catch ex As Exception
            HandleAppError(ex, Nothing, False)
        End Try
    End Sub
End Class
