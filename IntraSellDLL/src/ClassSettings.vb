''' <summary>
''' Stores key/value settings in an XML file that is read into a typed dataset table. The file's
''' path comes from a command-line argument (configfile=..., or localconfig for a bare file name) or
''' else from a fixed default. Read loads the file once and then answers from memory. Write always
''' reloads the file, changes or appends the row, writes the whole table back and clears the loaded
''' flag so the next Read goes to the file again. ReadBoolean converts what Read returns.
''' </summary>
Public Class ClassSettings

    Implements IDisposable

    Private Shared DEFAULT_FILENAME As String = "c:\IntraSell_Net\IntraSell_Net_Settings.xml"
    Private Shared DEFAULT_DATA_PATH As String = "c:\IntraSell_Net\"

    Public Shared Function GetFileName() As String

        ' Every argument is checked, including the program path that GetCommandLineArgs puts
        ' first. The first one beginning with configfile wins, and the path is its text after the
        ' first '=' (up to any second '='), e.g. configfile=d:\cfg.xml gives d:\cfg.xml.
        Dim args As String() = Environment.GetCommandLineArgs.ToArray()
        For Each p As String In args
            If p.StartsWith("configfile") Then
                Return p.Split("="c)(1)
            End If
        Next

        'with parameter 'localconfig' read the file in the installation-folder
        If args.Contains("localconfig") Then
            Return "IntraSell_Net_Settings.xml"
        Else
            Return DEFAULT_FILENAME
        End If
    End Function

    Public Shared Function GetDataPath() As String

        Dim args As String() = Environment.GetCommandLineArgs.ToArray()
        For Each p As String In args
            ' Any argument that starts with data matches, e.g. data=d:\store\ gives d:\store\.
            If p.StartsWith("data") Then
                Return p.Split("="c)(1)
            End If
        Next

        Return DEFAULT_DATA_PATH
    End Function

    Private data As dsSettings.SettingsDataTable
    ''' <summary>
    ''' Set by the first Read and cleared by Write, so Read reuses the table in memory until a Write
    ''' has changed the file.
    ''' </summary>
    Private loadedForReading As Boolean = False
    Private disposedValue As Boolean

    Private Sub Load()

        Dim dataFileName As String = GetFileName()

        data = New dsSettings.SettingsDataTable

        ' With no file the table stays empty, so Read gives Nothing for every key.
        If System.IO.File.Exists(dataFileName) Then
            data.ReadXml(dataFileName)
        End If
    End Sub

    ''' <summary>
    ''' A missing key or a value CBool cannot convert gives False. CBool accepts True/False and
    ''' numbers, so "1" gives True.
    ''' </summary>
    Public Function ReadBoolean(key As String) As Boolean
        Try
            Return CBool(Read(key))
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Unlike the one-argument form, a missing key or an unconvertible value gives defaultWert
    ''' rather than False.
    ''' </summary>
    Public Function ReadBoolean(key As String, defaultWert As Boolean) As Boolean
        Try
            Dim zeichenkette As String = Read(key)
            If Not IsNothing(zeichenkette) Then
                Return CBool(zeichenkette)
            Else
                Return defaultWert
            End If
        Catch ex As Exception
            Return defaultWert
        End Try
    End Function

    ''' <summary>
    ''' Any error while loading or searching gives Nothing, the same as a missing key. The first row
    ''' with a matching key is returned.
    ''' </summary>
    Public Function Read(key As String) As String
        Try

            If Not loadedForReading Then
                Load()
                loadedForReading = True
            End If

            Dim found As Boolean = False
            For Each row As dsSettings.SettingsRow In data
                If row.Key = key Then
                    Return row.Value
                End If
            Next

            Return Nothing
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Sub Write(key As String, value As String)

        loadedForReading = False

        Load()
        Dim found As Boolean = False
        ' Every row with the key is updated, so duplicate keys all get the new value.
        For Each row As dsSettings.SettingsRow In data
            If row.Key = key Then
                row.Value = value
                found = True
            End If
        Next

        If Not found Then
            Dim newrow As dsSettings.SettingsRow = data.NewSettingsRow()
            newrow.Key = key
            newrow.Value = value
            data.Rows.Add(newrow)
        End If

        ' The whole table is written, replacing the file's earlier content.
        data.WriteXml(GetFileName)

    End Sub

#Region "IDisposable Support"
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then
            If disposing Then
            End If

            data = Nothing
        End If
        disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
