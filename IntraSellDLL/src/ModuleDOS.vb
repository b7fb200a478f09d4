Public Module ModuleDOS
    ''' <summary>
    ''' The full paths of the files with this extension, sorted by name; Nothing when the folder
    ''' does not exist.
    ''' </summary>
    Public Function ListFilesInFolder(ByVal folder As String, ByVal recursive As Boolean, ByVal ext As String) As String()
        If String.IsNullOrEmpty(folder) OrElse Not IO.Directory.Exists(folder) Then Return Nothing
        Dim searchOption As IO.SearchOption = If(recursive, IO.SearchOption.AllDirectories, IO.SearchOption.TopDirectoryOnly)
        Dim files As String() = IO.Directory.GetFiles(folder, "*." & ext.TrimStart("."c), searchOption)
        For i As Integer = 0 To files.Length - 1
            files(i) = IO.Path.GetFullPath(files(i))
        Next
        Array.Sort(files, StringComparer.OrdinalIgnoreCase)
        Return files
    End Function

    ''' <summary>
    ''' Drops the characters a Windows file name cannot hold, e.g. "a/b:c" gives "abc".
    ''' </summary>
    Public Function CleanForFilename(ByVal s As String) As String
        Dim verboten As String = "\/:*?""<>|" & New String(IO.Path.GetInvalidFileNameChars())
        Dim result As New Text.StringBuilder
        For Each c As Char In s
            If verboten.IndexOf(c) < 0 AndAlso Not Char.IsControl(c) Then result.Append(c)
        Next
        Return result.ToString()
    End Function
End Module
