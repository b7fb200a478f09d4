Imports CefSharp

Class StringVisitor
    Implements IStringVisitor

    Public Property Path As String
    Dim disposedValue As Boolean

    ''' <summary>
    ''' Only the path value is stored; the caller's variable is never reassigned.
    ''' </summary>
    Sub New(ByRef path As String)
        Me.Path = path
    End Sub

    Public Sub Visit(str As String) Implements IStringVisitor.Visit
        ' Writes the whole string and overwrites any existing file at Path.
        System.IO.File.WriteAllText(Path, str)
    End Sub

    ' Dieser Code wird von Visual Basic hinzugefügt, um das Dispose-Muster richtig zu implementieren.
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then
            If disposing Then
            End If
        End If
        ' Holds no resources, so Dispose only records that it ran.
        disposedValue = True
    End Sub

    ' Dieser Code wird von Visual Basic hinzugefügt, um das Dispose-Muster richtig zu implementieren.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Ändern Sie diesen Code nicht. Fügen Sie Bereinigungscode in die Methode "Dispose(disposing As Boolean)" ein.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
