Public Class FolderUtil

    Public Shared Sub CreateWorkingFolders(inFolder)
        If Not IO.Directory.Exists(inFolder) Then System.IO.Directory.CreateDirectory(inFolder)
        ' The sibling path comes from a text replace. Without a match it equals inFolder, so
        ' nothing extra gets created.
        If Not IO.Directory.Exists(inFolder _
            .Replace("\\in", "\\ok")) Then System.IO.Directory.CreateDirectory(inFolder.Replace("\\in", "\\ok"))
        If Not IO.Directory.Exists(inFolder _
            .Replace("\\in", "\\nok")) Then System.IO.Directory.CreateDirectory(inFolder.Replace("\\in", "\\nok"))

    End Sub

    ''' <summary>
    ''' A path part written with Windows separators, such as "\in\", with the separator of the
    ''' system the program runs on.
    ''' </summary>
    Public Shared Function Pfad(ByVal windowsPfad As String) As String
        Return windowsPfad.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Function

End Class
