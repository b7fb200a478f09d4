Imports System.IO
Imports IntraSell_DLL

Public Class NOKHandler

    Private inFolder As String
    Public Sub New(inFolder As String)
        Me.inFolder = inFolder
    End Sub
    Public Sub FileNOKCheck()
        If inFolder Is Nothing Then Exit Sub

        Dim NOKFolder As String
        NOKFolder = inFolder
        ' Derives the failed-files folder by text, so C:\sync\in becomes C:\sync\nok; only the last
        ' folder "in" of the path is replaced.
        NOKFolder = FolderUtil.Nachbar(NOKFolder, "nok")

        If Not Directory.Exists(NOKFolder) Then Exit Sub

        Dim FileList = ModuleDOS.ListFilesInFolder(NOKFolder, False, "xml")
        If FileList Is Nothing Then Exit Sub
        If FileList.Count <= 0 Then Exit Sub

        Dim Message As String
        Message = String.Format("Es gibt {0} nicht importierte Dateien in Verzeichnis {1}. Wollen Sie noch einmal versuchen?", FileList.Count, NOKFolder)

        Dim du As New Achtung
        AddHandler du.OnAktion, AddressOf NOKFilesReprocess
        Dim Aktion As New Aktion
        Aktion.ButtonText = "Noch einmal versuchen"
        du.ShowMessage("Import Fehler", Message, Aktion)
        du.Show()
        du.TopMost = True
    End Sub
    Private Function NOKFilesReprocess() As Object
        Dim NOKFolder As String
        NOKFolder = inFolder
        NOKFolder = FolderUtil.Nachbar(NOKFolder, "nok")

        ' Listed again on confirmation, so the count may differ from the message.
        Dim FileList = ModuleDOS.ListFilesInFolder(NOKFolder, False, "xml")
        If FileList IsNot Nothing Then
            For Each File In FileList
                Dim newFile As String
                ' A file whose name the incoming folder already holds stays in "nok" for a later
                ' try; the loop goes on with the next.
                newFile = FolderUtil.Nachbar(File, "in", "nok")
                If IO.File.Exists(newFile) Then Continue For
                IO.File.Move(File, newFile)
            Next
        End If
        Return Nothing
    End Function
End Class
