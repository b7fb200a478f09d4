' Response filter that passes each body chunk through unchanged while appending a copy to DataAll,
' which the resource handlers read when the load completes.
Imports CefSharp

Public Class TestJsonFilter
    Implements IResponseFilter

    Public DataAll As New List(Of Byte)

    Public Function Filter(dataIn As IO.Stream, ByRef dataInRead As Long, dataOut As IO.Stream, ByRef dataOutWritten As Long) As FilterStatus Implements IResponseFilter.Filter

        Try
            'If we've some data send it out to the stream
            If (dataIn Is Nothing) Then
                dataInRead = 0
                dataOutWritten = 0
                Return FilterStatus.Done
            End If

            dataInRead = dataIn.Length
            dataOutWritten = Math.Min(dataInRead, dataOut.Length)
            dataIn.CopyTo(dataOut)

            dataIn.Seek(0, IO.SeekOrigin.Begin)
            ' The bound is inclusive, so b has Length+1 bytes. A 3-byte chunk yields 4 bytes, the
            ' last staying 0 and being removed below; an empty chunk adds a single 0 that is
            ' removed too.
            Dim b(dataIn.Length) As Byte
            dataIn.Read(b, 0, b.Length)
            DataAll.AddRange(b)
            ' removing last 0 chars - was needed although array.length was correct
            If DataAll.ElementAt(DataAll.Count - 1) = 0 Then
                DataAll.RemoveAt(DataAll.Count - 1)
            End If


            'STREAM_FIXED_SIZE_HEADER makes this fail
            dataInRead = dataIn.Length
            dataOutWritten = dataIn.Length
            ' NeedMoreData keeps CefSharp calling until dataIn is Nothing, so DataAll collects the
            ' whole body.
            Return FilterStatus.NeedMoreData
        Catch ex As Exception
            Call IntraSell_DLL.ModuleMessages.HandleAppError(ex, NameOf(Filter), True)
            dataInRead = dataIn.Length
            dataOutWritten = dataIn.Length
            Return FilterStatus.Done
        End Try

    End Function

    Private Sub DumpToFile()
        Dim filename = "dump" & DataAll.Count & ".json"
        System.IO.File.WriteAllBytes(filename, DataAll.ToArray)
    End Sub

    Public Function InitFilter() As Boolean Implements IResponseFilter.InitFilter
        ' True enables the filter for this response.
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

End Class
