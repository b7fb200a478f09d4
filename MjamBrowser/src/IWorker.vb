' Contract for site workers: start URL, request handler and day filter.
Imports CefSharp

Public Interface IWorker
    Function GetRequestHandler() As IRequestHandler
    Function GetLoginURL() As String

    Sub SetFilterTage(v As Integer)
End Interface
