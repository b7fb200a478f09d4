Imports System.Configuration

''' <summary>
''' Changes the program's own .config file.
''' </summary>
Public Class AppConfigFileSettings

    ''' <summary>
    ''' Sets the connection string of that name, else the appSettings entry of that key (added
    ''' when missing), saves the file and reloads the section.
    ''' </summary>
    Public Shared Sub UpdateAppSettings(ByVal key As String, ByVal value As String)
        Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        Dim connection As ConnectionStringSettings = config.ConnectionStrings.ConnectionStrings(key)
        If connection IsNot Nothing Then
            connection.ConnectionString = value
            config.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("connectionStrings")
        Else
            If config.AppSettings.Settings(key) Is Nothing Then
                config.AppSettings.Settings.Add(key, value)
            Else
                config.AppSettings.Settings(key).Value = value
            End If
            config.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
        End If
    End Sub
End Class
