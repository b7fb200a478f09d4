' Stand-in for CefSharp.WinForms.ChromiumWebBrowser, the Chromium browser control. It renders
' nothing and runs no scripts: it fetches the page's URL with an HTTP GET, passes that request through
' the attached RequestHandler as CEF does (GetResourceRequestHandler, GetResourceResponseFilter, the
' response filter chunk by chunk, OnResourceLoadComplete), shows the text the page delivered and
' raises FrameLoadEnd. Requests the page itself would make are not made.
Imports System.Net
Imports System.Threading
Imports System.Threading.Tasks
Imports CefSharp.Enums

Namespace CefSharp.WinForms

    Public Class ChromiumWebBrowser
        Inherits Control
        Implements IWebBrowser

        ''' <summary>
        ''' Size of the chunks the response filter gets, and of its output buffer.
        ''' </summary>
        Private Const BufferSize As Integer = 65536
        Private Shared lastIdentifier As Long

        Private ReadOnly textBoxSource As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
        Private ReadOnly browser As New BrowserStandIn
        Private address As String
        Private source As String = ""

        Public Property RequestHandler As IRequestHandler

        Public Event FrameLoadEnd As EventHandler(Of FrameLoadEndEventArgs)

        Public Sub New(address As String)
            Me.address = address
            Controls.Add(textBoxSource)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ' Starts after the code that made the control has run, so its RequestHandler is set.
            BeginInvoke(New Action(Sub() Load(address)))
        End Sub

        Public Sub Load(url As String)
            address = url
            ' Without a window the load starts once the window is made (OnHandleCreated).
            If IsHandleCreated Then Task.Run(Sub() Fetch(url))
        End Sub

        ''' <summary>
        ''' A stand-in cannot run scripts: it says so (not what the script holds) and leaves the page.
        ''' </summary>
        Public Sub ExecuteScriptAsync(script As String)
            Console.Error.WriteLine("CefSharp stand-in: a script of " & script.Length & " characters was not run.")
        End Sub

        ''' <summary>
        ''' In place of the developer tools, a window with the page's source text.
        ''' </summary>
        Public Sub ShowDevTools()
            Dim tools As New Form With {.Text = "DevTools " & address}
            Dim sourceBox As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
            tools.Controls.Add(sourceBox)
            tools.Show()
            ' Mono lays out a long text in a shown TextBox far faster than in one not yet shown.
            sourceBox.Text = source
        End Sub

        Private Sub Fetch(url As String)
            Dim request As New RequestStandIn With {.Url = url, .Identifier = CULng(Interlocked.Increment(lastIdentifier))}
            Dim frame As New FrameStandIn
            Dim response As New ResponseStandIn
            Dim disableDefaultHandling As Boolean
            Dim handler As IResourceRequestHandler = Nothing
            If RequestHandler IsNot Nothing Then handler = RequestHandler.GetResourceRequestHandler(Me, browser, frame, request, True, False, "", disableDefaultHandling)

            Dim page As New MemoryStream
            Dim received As Long
            Dim status = UrlRequestStatus.Success
            Try
                Dim webResponse As WebResponse
                Try
                    webResponse = WebRequest.Create(url).GetResponse()
                Catch ex As WebException When ex.Response IsNot Nothing
                    ' An HTTP error page is still a page, as in a browser.
                    webResponse = ex.Response
                End Try
                Using webResponse
                    Dim filter As IResponseFilter = Nothing
                    If handler IsNot Nothing Then filter = handler.GetResourceResponseFilter(Me, browser, frame, request, response)
                    If filter IsNot Nothing AndAlso Not filter.InitFilter() Then filter = Nothing
                    Dim filterStatus = CefSharp.FilterStatus.NeedMoreData
                    Dim buffer(BufferSize - 1) As Byte
                    Dim body = webResponse.GetResponseStream()
                    Dim count As Integer
                    Do
                        count = body.Read(buffer, 0, BufferSize)
                        received += count
                        If filter Is Nothing Then
                            page.Write(buffer, 0, count)
                        ElseIf filterStatus = CefSharp.FilterStatus.NeedMoreData Then
                            filterStatus = RunFilter(filter, buffer, count, page)
                        End If
                    Loop While count > 0
                    If filterStatus = CefSharp.FilterStatus.Error Then status = UrlRequestStatus.Failed
                End Using
            Catch ex As Exception
                status = UrlRequestStatus.Failed
                page = New MemoryStream(System.Text.Encoding.UTF8.GetBytes(ex.Message))
            End Try
            If handler IsNot Nothing Then handler.OnResourceLoadComplete(Me, browser, frame, request, response, status, received)

            source = System.Text.Encoding.UTF8.GetString(page.ToArray())
            frame.Source = source
            BeginInvoke(New Action(Sub() textBoxSource.Text = source))
            If status = UrlRequestStatus.Success Then RaiseEvent FrameLoadEnd(Me, New FrameLoadEndEventArgs(frame))
        End Sub

        ''' <summary>
        ''' Hands one chunk to the filter as CEF does: again with what it left unread, and at the end
        ''' (count 0) with no input until it is done. What it writes goes to page.
        ''' </summary>
        Private Shared Function RunFilter(filter As IResponseFilter, buffer As Byte(), count As Integer, page As Stream) As FilterStatus
            Dim output(BufferSize - 1) As Byte
            Dim offset As Integer
            Dim status As FilterStatus
            Dim dataInRead, dataOutWritten As Long
            Do
                Dim dataIn = If(count = 0, Nothing, New MemoryStream(buffer, offset, count - offset, False))
                dataInRead = 0
                dataOutWritten = 0
                status = filter.Filter(dataIn, dataInRead, New MemoryStream(output), dataOutWritten)
                page.Write(output, 0, CInt(dataOutWritten))
                offset += CInt(dataInRead)
            Loop While status = FilterStatus.NeedMoreData AndAlso (dataInRead > 0 OrElse dataOutWritten > 0) AndAlso (count = 0 OrElse offset < count)
            Return status
        End Function

        Private Class BrowserStandIn
            Implements IBrowser
        End Class

        Private Class ResponseStandIn
            Implements IResponse
        End Class

        Private Class RequestStandIn
            Implements IRequest
            Public Property Url As String Implements IRequest.Url
            Public Property Identifier As ULong Implements IRequest.Identifier
        End Class

        Private Class FrameStandIn
            Implements IFrame
            Public Property Source As String

            Public Sub GetSource(visitor As IStringVisitor) Implements IFrame.GetSource
                visitor.Visit(Source)
            End Sub
        End Class

    End Class

End Namespace
