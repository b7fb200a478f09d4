' Stand-in for CefSharp (v75 or later shapes), the embedded Chromium browser, which cannot be had for
' .NET Framework 4.8 here. It holds only the types MjamBrowser uses: the request and response
' interfaces, the response filter, the RequestHandler and ResourceRequestHandler base classes of
' CefSharp.Handler, and Cef.Initialize. The browser control itself is in ChromiumWebBrowser.vb.

Namespace CefSharp

    Public Enum FilterStatus
        NeedMoreData = 0
        Done = 1
        [Error] = 2
    End Enum

    Public Interface IWebBrowser
    End Interface

    Public Interface IBrowser
    End Interface

    Public Interface IStringVisitor
        Inherits IDisposable
        Sub Visit(str As String)
    End Interface

    Public Interface IFrame
        Sub GetSource(visitor As IStringVisitor)
    End Interface

    Public Interface IRequest
        ReadOnly Property Url As String
        ReadOnly Property Identifier As ULong
    End Interface

    Public Interface IResponse
    End Interface

    Public Interface IResponseFilter
        Inherits IDisposable
        Function InitFilter() As Boolean
        Function Filter(dataIn As Stream, ByRef dataInRead As Long, dataOut As Stream, ByRef dataOutWritten As Long) As FilterStatus
    End Interface

    Public Interface IResourceRequestHandler
        Function GetResourceResponseFilter(chromiumWebBrowser As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, response As IResponse) As IResponseFilter
        Sub OnResourceLoadComplete(chromiumWebBrowser As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, response As IResponse, status As Enums.UrlRequestStatus, receivedContentLength As Long)
    End Interface

    Public Interface IRequestHandler
        Function GetResourceRequestHandler(chromiumWebBrowser As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, isNavigation As Boolean, isDownload As Boolean, requestInitiator As String, ByRef disableDefaultHandling As Boolean) As IResourceRequestHandler
    End Interface

    Public Class FrameLoadEndEventArgs
        Inherits EventArgs

        Public ReadOnly Property Frame As IFrame

        Public Sub New(frame As IFrame)
            Me.Frame = frame
        End Sub
    End Class

    Public NotInheritable Class Cef
        Private Shared initialized As Boolean

        ''' <summary>
        ''' Like CEF, it can be initialized once per process; a second call throws.
        ''' </summary>
        Public Shared Function Initialize(settings As WinForms.CefSettings) As Boolean
            If initialized Then Throw New Exception("CEF can only be initialized once per process.")
            initialized = True
            Return True
        End Function
    End Class

End Namespace

Namespace CefSharp.Enums

    Public Enum UrlRequestStatus
        Success = 1
        Failed = 4
    End Enum

End Namespace

Namespace CefSharp.WinForms

    Public Class CefSettings
        ''' <summary>
        ''' Kept only: the stand-in caches nothing.
        ''' </summary>
        Public Property CachePath As String
    End Class

End Namespace

Namespace CefSharp.Handler

    ''' <summary>
    ''' Base class whose members do what CEF does by default: no handler for any request.
    ''' </summary>
    Public Class RequestHandler
        Implements IRequestHandler

        Public Overridable Function GetResourceRequestHandler(chromiumWebBrowser As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, isNavigation As Boolean, isDownload As Boolean, requestInitiator As String, ByRef disableDefaultHandling As Boolean) As IResourceRequestHandler Implements IRequestHandler.GetResourceRequestHandler
            Return Nothing
        End Function
    End Class

    ''' <summary>
    ''' Base class whose members do what CEF does by default: no filter, nothing on completion.
    ''' </summary>
    Public Class ResourceRequestHandler
        Implements IResourceRequestHandler

        Public Overridable Function GetResourceResponseFilter(browserControl As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, response As IResponse) As IResponseFilter Implements IResourceRequestHandler.GetResourceResponseFilter
            Return Nothing
        End Function

        Protected Overridable Sub OnResourceLoadComplete(chromiumWebBrowser As IWebBrowser, browser As IBrowser, frame As IFrame, request As IRequest, response As IResponse, status As Enums.UrlRequestStatus, receivedContentLength As Long) Implements IResourceRequestHandler.OnResourceLoadComplete
        End Sub
    End Class

End Namespace
