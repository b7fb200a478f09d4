Public Class FolderUtil

    Public Shared Sub CreateWorkingFolders(inFolder)
        If Not IO.Directory.Exists(inFolder) Then System.IO.Directory.CreateDirectory(inFolder)
        ' The siblings "ok" and "nok" replace the last folder "in". Without such a folder the path
        ' equals inFolder, so nothing extra gets created.
        If Not IO.Directory.Exists(Nachbar(inFolder, "ok")) Then System.IO.Directory.CreateDirectory(Nachbar(inFolder, "ok"))
        If Not IO.Directory.Exists(Nachbar(inFolder, "nok")) Then System.IO.Directory.CreateDirectory(Nachbar(inFolder, "nok"))

    End Sub

    ''' <summary>
    ''' A path part written with Windows separators, such as "\in\", with the separator of the
    ''' system the program runs on.
    ''' </summary>
    Public Shared Function Pfad(ByVal windowsPfad As String) As String
        Return windowsPfad.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Function

    ''' <summary>
    ''' The path with its last folder "in" (or von) swapped for the folder ordner, the other
    ''' folders left as they are: for "nok", C:\sync\in, C:\sync\in\ and C:\sync\in\4711.xml give
    ''' C:\sync\nok, C:\sync\nok\ and C:\sync\nok\4711.xml, and C:\inbox\in\ gives C:\inbox\nok\.
    ''' Without such a folder the path comes back unchanged.
    ''' </summary>
    Public Shared Function Nachbar(ByVal inPfad As String, ByVal ordner As String, Optional ByVal von As String = "in") As String
        Dim i As Integer = (Pfad("\") & inPfad & Pfad("\")).LastIndexOf(Pfad("\" & von & "\"))
        If i < 0 Then Return inPfad
        Return inPfad.Substring(0, i) & ordner & inPfad.Substring(i + von.Length)
    End Function

End Class
