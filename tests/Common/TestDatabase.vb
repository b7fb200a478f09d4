Imports MySql.Data.MySqlClient
Imports IntraSell_DLL

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh test database, set up the way the program sets up its own: the connection string in the
''' settings file, the schema applied by ClassDBUpgrade.
''' </summary>
Public Module TestDatabase
    Public ReadOnly Property ConnectionString As String
        Get
            Dim conn As String = Environment.GetEnvironmentVariable("INTRASELL_TEST_DB")
            If String.IsNullOrEmpty(conn) Then
                conn = "Server=localhost;Port=3306;Database=intrasell_test;Uid=intrasell;Pwd=intrasell;Persist Security Info=true;SslMode=None;CharSet=utf8mb4"
            End If
            Return conn
        End Get
    End Property

    ''' <summary>
    ''' Drops and creates the database, writes the settings file and applies the schema.
    ''' </summary>
    Public Sub Reset()
        ConnClose()
        MySqlConnection.ClearAllPools()
        Dim builder As New MySqlConnectionStringBuilder(ConnectionString)
        Dim database As String = builder.Database
        builder.Database = ""
        Using conn As New MySqlConnection(builder.ConnectionString)
            conn.Open()
            Dim cmd As New MySqlCommand("drop database if exists `" & database & "`; create database `" & database & "` character set utf8mb4", conn)
            cmd.ExecuteNonQuery()
        End Using
        Dim settingsFile As String = ClassSettings.GetFileName()
        Dim folder As String = IO.Path.GetDirectoryName(IO.Path.GetFullPath(settingsFile))
        IO.Directory.CreateDirectory(folder)
        IO.File.Delete(settingsFile)
        Using settings As New ClassSettings
            settings.Write("intrasell_daten_2_ConnectionString", ConnectionString)
        End Using
        ConnOpen(ConnectionString)
        ' The upgrade files lie beside the test assembly, as beside the program.
        ModuleCommons.appPath = AppDomain.CurrentDomain.BaseDirectory
        ClassDBUpgrade.ProcessAllSQLFilesStatic()
        ModuleTableCache.InvalidateCache()
    End Sub

    Public Function Scalar(ByVal sql As String) As Object
        Return FunctionsVars.FirstRow(sql)
    End Function
End Module
