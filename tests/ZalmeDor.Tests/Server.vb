Imports System.Net
Imports Newtonsoft.Json.Linq

''' <summary>
''' The replacement of the platforms and the mail service (stubs/PlatformServer), started once for
''' the test run on the address the settings and the .config name.
''' </summary>
Public Module Server
    Public Const Basis As String = "http://127.0.0.1:8089/"
    Private prozess As Process

    ''' <summary>
    ''' Starts the server unless one answers already, and clears its orders and records.
    ''' </summary>
    Public Sub Start()
        If Not Antwortet() Then
            Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PlatformServer.exe")
            prozess = Process.Start(New ProcessStartInfo("mono", """" & exe & """ 8089") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() prozess.Kill()
            For i As Integer = 1 To 100
                If Antwortet() Then Exit For
                Threading.Thread.Sleep(100)
            Next
        End If
        Senden("admin/reset", "")
    End Sub

    Private Function Antwortet() As Boolean
        Try
            Using client As New WebClient
                client.DownloadString(Basis & "admin/calls")
            End Using
            Return True
        Catch ex As WebException
            Return False
        End Try
    End Function

    Public Function Senden(pfad As String, body As String) As String
        Using client As New WebClient With {.Encoding = Text.Encoding.UTF8}
            Return client.UploadString(Basis & pfad, body)
        End Using
    End Function

    ''' <summary>
    ''' The calls the server received from the program for this platform.
    ''' </summary>
    Public Function Calls(platform As String) As JArray
        Using client As New WebClient With {.Encoding = Text.Encoding.UTF8}
            Return JArray.Parse(client.DownloadString(Basis & "admin/calls?platform=" & platform))
        End Using
    End Function
End Module
