''' <summary>
''' Appends each line with its time to the log file and hands it, with its line break, to
''' LogEvent. Safe to call from any thread.
''' </summary>
Public Module ModuleLog
    Public Event LogEvent(ByVal line As String)
    Private logFile As String = "IntraSell.log"
    Private ReadOnly schloss As New Object

    Public Sub Init(ByVal fileName As String)
        logFile = fileName
    End Sub

    Public Sub WriteLog(ByVal s As String)
        Dim line As String = Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & s & Environment.NewLine
        SyncLock schloss
            Try
                IO.File.AppendAllText(logFile, line)
            Catch ex As Exception
                ' A locked or missing log file must not stop the program.
            End Try
        End SyncLock
        RaiseEvent LogEvent(line)
    End Sub

    Public Sub WriteLog(ByVal ex As Exception)
        WriteLog(ex.GetType().Name & ": " & ex.Message & Environment.NewLine & ex.StackTrace)
    End Sub
End Module
