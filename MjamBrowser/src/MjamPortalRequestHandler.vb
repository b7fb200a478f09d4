' Picks browser requests whose lowercased URL contains a name filter and gives each its own
' resource handler, which installs a byte-collecting response filter registered in FilterManager
' under the request identifier. When that request finishes, the handler takes its filter back out
' of FilterManager and decodes the collected bytes as UTF-8. If the text contains the content
' marker, it saves the text as a JSON file and hands the file name to the converter.
' GetResourceResponseFilter has to run before OnResourceLoadComplete for the same request, because
' the filter is only found again through that shared identifier.
Imports IntraSell_DLL
Imports CefSharp
Imports CefSharp.Enums
Imports CefSharp.Handler

Public Class MjamPortalRequestHandler
    Inherits RequestHandler

    Public Property FilterJsonRequestsByName As String

    Public Property FilterJsonRequestsByContent As String
    Public Property Converter

    Public Sub New(filterJsonRequests As String, filterJsonRequestsByContent As String, converter As ZalmeDor.IConverter)
        MyBase.New()
        Me.FilterJsonRequestsByName = filterJsonRequests
        Me.FilterJsonRequestsByContent = filterJsonRequestsByContent
        Me.Converter = converter
    End Sub

    Public Overrides Function GetResourceRequestHandler(chromiumWebBrowser As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, isNavigation As Boolean, isDownload As Boolean, requestInitiator As String, ByRef disableDefaultHandling As Boolean) As IResourceRequestHandler
        Debug.WriteLine("GetResourceRequestHandler for " + request.Url)
        If Skip(request.Url) Then Return Nothing
        ' The URL is lowercased but the filter string is not, so it only matches when given in
        ' lower case.
        If (request.Url.ToLower.Contains(FilterJsonRequestsByName)) Then
            Dim mjamResourceRequestHandler = New MjamPortalResourceRequestHandler With {.Converter = Converter,
                                                                                        .FilterJsonRequestsByContent = Me.FilterJsonRequestsByContent}
            Return mjamResourceRequestHandler
        End If

        Return Nothing
    End Function

    Private Function Skip(url As String) As Boolean

        If url.Contains("google") Then Return True

        Return False

    End Function

End Class

Public Class MjamPortalResourceRequestHandler
    Inherits ResourceRequestHandler

    Public Property Converter As ZalmeDor.IConverter
    Public Property FilterJsonRequestsByContent As String


    Public Overrides Function GetResourceResponseFilter(browserControl As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, response As IResponse) As IResponseFilter
        Return FilterManager.CreateFilter(request.Identifier.ToString)
    End Function

    Protected Overrides Sub OnResourceLoadComplete(chromiumWebBrowser As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, response As IResponse, status As UrlRequestStatus, receivedContentLength As Long)
        Try
            Dim filter = CType(FilterManager.GetFilter(request.Identifier.ToString), TestJsonFilter)
            If filter Is Nothing Then
                Return
            End If
            ' Bodies of five bytes or fewer are dropped; GetFilter has already removed the entry,
            ' so each request's data is handled once.
            If filter.DataAll.Count > 5 Then
                ' Relative name, so the file lands in the working directory, e.g. orders_42.json
                ' for request identifier 42.
                Dim filename As String = "orders_" & request.Identifier.ToString & ".json"
                Dim content = System.Text.Encoding.UTF8.GetString(filter.DataAll.ToArray)
                If content.Contains(Me.FilterJsonRequestsByContent) Then
                    System.IO.File.WriteAllText(filename, content)
                    Call WriteLog("Convert file " & filename)
                    Converter.Convert("c:\mjam\in", filename, False)
                End If
            End If
        Catch ex As Exception
            Call HandleAppError(ex, NameOf(OnResourceLoadComplete), True)
        End Try

    End Sub

End Class
