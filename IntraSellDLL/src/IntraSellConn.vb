''' <summary>
''' Holds one connection string and five helper objects that work on the connection CurrentDB. Init
''' stores the string, opens the connection through ConnOpen, and then passes the same string to
''' each helper's Init. MySQLConn returns CurrentDB itself. Dispose only sets the fields to Nothing.
''' CloseConn is the member that calls ConnClose.
''' </summary>
Public Class IntraSellConn
    Implements IDisposable
    Public client As Object
    Public vars As IntraSellVars
    Public kunden As IntraSellKunden
    Public dictionary As IntraSellDictionary
    Public preise As IntraSellPreise
    Public vorgang As IntraSellVorgang
    Private _connString As String
    Private disposedValue As Boolean

    Public Sub New()
        vars = New IntraSellVars()
        kunden = New IntraSellKunden()
        dictionary = New IntraSellDictionary()
        preise = New IntraSellPreise()
        vorgang = New IntraSellVorgang()


    End Sub
    Public Sub Init(ByVal connString As String)
        _connString = connString

        ' The connection is opened before the helpers' Init calls. IntraSellVorgang.Init reopens
        ' only when CurrentDB is not open, so it leaves this connection as it is.
        OpenConn()

        vars.Init(connString)
        kunden.Init(connString)
        dictionary.Init(connString)
        preise.Init(connString)
        vorgang.Init(connString)
    End Sub
    Public Sub OpenConn()
        WriteLog("OpenConn IntraSell")
        ConnOpen(_connString)

    End Sub
    ''' <summary>
    ''' Runs a trivial query on CurrentDB. Any error reaches the caller, whereas CloseConn catches
    ''' and logs its errors.
    ''' </summary>
    Public Sub TestConn()
        WriteLog("TestConn IntraSell")
        Dim sqlStr As String = "select 1 from ofVars"
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(sqlStr)
        MyCommand.Connection = CurrentDB
        MyCommand.ExecuteScalar()
    End Sub
    Public Sub CloseConn()
        WriteLog("CloseConn IntraSell")
        Try
            ConnClose()
        Catch ex As Exception
            WriteLog(ex.Message)
        End Try

    End Sub

    Public Function MySQLConn() As MySql.Data.MySqlClient.MySqlConnection
        Return CurrentDB

    End Function

#Region "IDisposable Support"

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then
            If disposing Then
            End If

            client = Nothing
            vars = Nothing
            kunden = Nothing
            dictionary = Nothing
            preise = Nothing
            vorgang = Nothing

        End If

        ' Set outside the check, so a second Dispose call finds it True and skips the clearing.
        disposedValue = True
    End Sub


    ' Dieser Code wird von Visual Basic hinzugefügt, um das Dispose-Muster richtig zu implementieren.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Ändern Sie diesen Code nicht. Fügen Sie Bereinigungscode in Dispose(disposing As Boolean) ein.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
