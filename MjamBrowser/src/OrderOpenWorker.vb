' Forwards each captured file to the portal converter, using the fixed in-folder and error
' throwing on, whatever arguments arrive.
Imports IntraSell_DLL

Public Class OrderOpenWorker
    Implements ZalmeDor.IConverter

    Public Sub Convert(targetFolder As String, inputJSONFilename As String, throwErros As Boolean) Implements ZalmeDor.IConverter.Convert
        Call WriteLog("Got " & inputJSONFilename)
        Dim portalConverter As New ZalmeDor.ClassFoodoraPortalToLieferservice
        portalConverter.Convert(ZalmeDor.FolderUtil.Pfad("c:\mjam\in"), inputJSONFilename, True)
    End Sub
End Class
