Imports CefSharp

Public Class FilterManager
    ''' <summary>
    ''' Shared across all handlers and keyed by request identifier. GetFilter takes an entry out when
    ''' its load completes.
    ''' </summary>
    Private Shared dataList As New Dictionary(Of String, IResponseFilter)

    Public Shared Function CreateFilter(guid As String) As IResponseFilter
        Dim filter As New TestJsonFilter
        ' Add throws on a duplicate key, so each identifier can get only one filter.
        dataList.Add(guid, filter)
        Return filter
    End Function

    Public Shared Function GetFilter(guid As String) As IResponseFilter
        If dataList.ContainsKey(guid) Then
            Dim filter = dataList(guid)
            dataList.Remove(guid)
            Return filter
        End If
        ' Requests that never got a filter, such as unmatched URLs, return Nothing here.
        Return Nothing
    End Function

End Class
