' Follows the same capture path as the portal handler, but with a single name filter and no
' content check. Each request whose lowercased URL contains the filter gets a byte-collecting
' response filter. On completion, any body longer than five bytes is saved as a deliveries JSON
' file and passed to the converter. Requests whose URL contains google are left alone by returning
' Nothing.
Imports IntraSell_DLL
Imports CefSharp
Imports CefSharp.Enums
Imports CefSharp.Handler


Public Class MjamRequestHandler
    Inherits RequestHandler

    Public Property Converter As ZalmeDor.IConverter
        Get
            Return _converter
        End Get
        Set(value As ZalmeDor.IConverter)
            _converter = value
        End Set
    End Property

    Private _converter As ZalmeDor.IConverter
    Dim filterJsonRequests As String


    Public Sub New(filterJsonRequests As String, converter As ZalmeDor.IConverter)
        MyBase.New()
        Me.filterJsonRequests = filterJsonRequests
        Me.Converter = converter
    End Sub

    Public Overrides Function GetResourceRequestHandler(chromiumWebBrowser As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, isNavigation As Boolean, isDownload As Boolean, requestInitiator As String, ByRef disableDefaultHandling As Boolean) As IResourceRequestHandler
        Debug.WriteLine("GetResourceRequestHandler for " + request.Url)
        If Skip(request.Url) Then Return Nothing
        ' Only the URL is lowercased, so filterJsonRequests has to be lower case to match.
        If (request.Url.ToLower.Contains(filterJsonRequests)) Then
            Dim mjamResourceRequestHandler = New MjamResourceRequestHandler With {.Converter = Converter}
            Return mjamResourceRequestHandler
        End If

        Return Nothing
    End Function

    Private Function Skip(url As String) As Boolean

        If url.Contains("google") Then Return True

        Return False

    End Function

End Class

Public Class MjamResourceRequestHandler
    Inherits ResourceRequestHandler

    Public Property Converter

    Public Property FilterJsonRequestsByContent As String

    Public Overrides Function GetResourceResponseFilter(browserControl As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, response As IResponse) As IResponseFilter
        Return FilterManager.CreateFilter(request.Identifier.ToString)
    End Function

    Protected Overrides Sub OnResourceLoadComplete(chromiumWebBrowser As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, response As IResponse, status As UrlRequestStatus, receivedContentLength As Long)
        Try
            ' Returns Nothing when no filter was registered for this identifier, for example when
            ' no response filter was requested for it.
            Dim filter = CType(FilterManager.GetFilter(request.Identifier.ToString), TestJsonFilter)
            If filter Is Nothing Then
                Return
            End If
            If filter.DataAll.Count > 5 Then
                Dim filename As String = "deliveries_" & request.Identifier.ToString & ".json"
                Dim content = System.Text.Encoding.UTF8.GetString(filter.DataAll.ToArray)
                System.IO.File.WriteAllText(filename, content)
                Call WriteLog("Convert file " & filename)
                ' The file name passed is relative and was written to the current working
                ' directory just above; the target folder comes from FolderUtil.Pfad.
                Converter.Convert(ZalmeDor.FolderUtil.Pfad("c:\mjam\in"), filename, throwErros:=False)
            End If
        Catch ex As Exception
            Call HandleAppError(ex, NameOf(OnResourceLoadComplete), True)
        End Try

    End Sub

End Class
