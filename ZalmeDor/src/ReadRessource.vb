' Reads a named embedded manifest resource into one string, from this instance's runtime assembly
' or a given assembly.
Imports System.IO

Public Class ReadRessource

    Function GetEmbeddedResource(ByVal name As String) As String
        ' Me.GetType is the runtime type, so a subclass declared in another assembly reads that
        ' assembly's resources.
        Dim mycurrentAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetAssembly(Me.GetType)
        Using myfile As New StreamReader(mycurrentAssembly.GetManifestResourceStream(name))
            Dim myStr As String
            myStr = myfile.ReadToEnd
            Return myStr
        End Using
    End Function

    Function GetEmbeddedResource2(ByVal name As String) As String

        ' GetExecutingAssembly is the assembly holding this class's code, whatever the runtime
        ' type.
        Return GetEmbeddedResource(System.Reflection.Assembly.GetExecutingAssembly, name)
    End Function

    Function GetEmbeddedResource(ByVal assembly As System.Reflection.Assembly, ByVal name As String) As String

        Dim myStr As String = ""
        ' An unknown name yields Nothing, and the StreamReader constructor then throws
        ' ArgumentNullException.
        Using sr As Stream = assembly.GetManifestResourceStream(name)
            Using r As StreamReader = New StreamReader(sr)

                myStr = r.ReadToEnd()
                r.Close()
            End Using
            sr.Close()
        End Using
        Return myStr

    End Function

End Class
