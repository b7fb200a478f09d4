' Drives an embedded WebBrowser through a login page and an order API, saves each order response
' to a per-instance JSON file and passes it to a converter that writes into the configured input
' folder. The login button, or the timer before login, opens the login URL, and DocumentCompleted
' then marks the session as logged in, calling the page's loginNow script at most once. After that
' the timer calls GetOrdersAsFile, which raises isOrderRequest before navigating. The next
' completed document is then written to orders<InstanzNr>.json and parsed, and the flag is
' cleared.
Imports System.IO
Imports System.Security
Imports IntraSell_DLL.ModuleMessages
Imports IntraSell_DLL.ModuleLog

Public Class ucMjamStart
    Private settings = New IntraSell_DLL.ClassSettings()
    ''' <summary>
    ''' Tells DocumentCompleted whether the arriving page is order data or a login page; it is set
    ''' only in GetOrdersAsFile and cleared only after a response has been written and parsed.
    ''' </summary>
    Dim isOrderRequest As Boolean = False
    Private MJAM_LOGIN_URL As String = "https://pos.9cookies.com/login"
    Private MJAM_ORDER_URL As String = "https://pos.9cookies.com/api/v1/delivery/?filter=&from=2018-02-01&to=2018-02-10"
    ''' <summary>
    ''' Number of days back from today that the order query covers; the default of 1 is overwritten
    ''' by the mjam_tage setting when that value is numeric.
    ''' </summary>
    Private CHECK_DAYS As Int16 = 1

    Private converter As New ClassFoodoraPortalToLieferservice


    ''' <summary>
    ''' Appended to every settings key and to the orders file name, so each instance reads its own
    ''' configuration and writes its own file.
    ''' </summary>
    Public Property InstanzNr As String

    Private Function IsMjamAktiv() As Boolean
        ' settings is declared without a type, so Read is late-bound and its result is converted
        ' to Boolean implicitly, whereas the partner check below uses ReadBoolean.
        Return settings.Read("mjam_aktiv" & InstanzNr)
    End Function

    Private Function MjamFolderIn() As String
        Return settings.Read("mjam_in" & InstanzNr)
    End Function

    Private Function IsRestaurantPartnerAktiv() As Boolean
        Return settings.ReadBoolean("mjambrowser_aktiv" & InstanzNr)
    End Function

    ''' <summary>
    ''' Gates the timer: while False a tick opens the login page, and once True a tick fetches
    ''' orders.
    ''' </summary>
    Private InMjamAngemeldet As Boolean = False
    ''' <summary>
    ''' Makes TryLogIn invoke the login script only once for the lifetime of this control.
    ''' </summary>
    Private TryloginDone = False
    Private Sub FormStart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            WriteLog("Mjam: START")
            WebBrowser1.ScriptErrorsSuppressed = True
        Catch ex As Exception
            HandleAppError(ex, Nothing, False)
        End Try
    End Sub

    Private Sub ButtonAnmelden_Click(sender As Object, e As EventArgs) Handles ButtonAnmelden.Click
        Try
            ' Writes a CLSID under the application/json content type in HKEY_CLASSES_ROOT before
            ' the login URL is opened; any failure is only logged.
            SetRegistryKeys()

            WriteLog("Mjam: Öffne " + MJAM_LOGIN_URL)
            WebBrowser1.Navigate(MJAM_LOGIN_URL)

        Catch ex As Exception
            HandleAppError(ex, Nothing, False)
        End Try
    End Sub

    Private Sub ButtonGetOrders_Click(sender As Object, e As EventArgs) Handles ButtonGetOrders.Click
        Try
            GetOrdersAsFile()

        Catch ex As Exception
            HandleAppError(ex, Nothing, False)
        End Try
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Try
            ' The two branches differ only here. When the partner browser is off, an order
            ' response that begins with an HTML doctype is ignored, and isOrderRequest stays True,
            ' so the next completed document is still handled as order data.
            If Not IsRestaurantPartnerAktiv() Then
                If isOrderRequest = True Then
                    If WebBrowser1.DocumentText.StartsWith("<!DOCTYPE HTML PUBLIC") Then
                        'nix
                    Else
                        Dim filenameLocal As String = "orders" & InstanzNr & ".json"
                        File.WriteAllText(filenameLocal, WebBrowser1.DocumentText)
                        ParseFile(MjamFolderIn(), filenameLocal)
                        isOrderRequest = False
                    End If
                Else
                    Dim doc = WebBrowser1.DocumentText
                    ' Snapshot of the last login page in the working directory, overwritten on
                    ' every non-order page.
                    File.WriteAllText("login2.html", WebBrowser1.DocumentText)

                    If doc.Contains("operatorCode") Then
                        InMjamAngemeldet = True
                    Else
                        ' Both outcomes set the login flag, so after the first non-order page the
                        ' timer moves straight on to fetching orders.
                        InMjamAngemeldet = True
                        TryLogIn()
                    End If
                End If
            Else
                If isOrderRequest = True Then
                    Dim filenameLocal As String = "orders" & InstanzNr & ".json"
                    File.WriteAllText(filenameLocal, WebBrowser1.DocumentText)
                    ParseFile(MjamFolderIn(), filenameLocal)
                    isOrderRequest = False
                Else
                    Dim doc = WebBrowser1.DocumentText
                    File.WriteAllText("login2.html", WebBrowser1.DocumentText)

                    If doc.Contains("operatorCode") Then
                        InMjamAngemeldet = True
                    Else
                        InMjamAngemeldet = True
                        TryLogIn()
                    End If
                End If
            End If


        Catch ex As Exception
            WriteLog("Mjam: Fehler in WebBrowser1_DocumentCompleted " + ex.Message)
        End Try
    End Sub

    Private Sub ButtonParse_Click(sender As Object, e As EventArgs) Handles ButtonParse.Click
        Try
            ' Uses the per-instance file written in DocumentCompleted.
            ParseFile(MjamFolderIn(), "orders" & InstanzNr & ".json")
        Catch ex As Exception
            HandleAppError(ex, Nothing, False)
        End Try
    End Sub

    Private Sub TimerRecheck_Tick(sender As Object, e As EventArgs) Handles TimerRecheck.Tick
        Try
            ' When the partner browser is active, the timer does nothing, so login and order
            ' fetching happen only through the buttons.
            If IsRestaurantPartnerAktiv() Then
                Return
            End If

            If IsMjamAktiv() Then
                WriteLog("Mjam: TimerRecheck_Tick")
                Try
                    WriteLog("ScriptErrorsSuppressed for Browser")
                    WebBrowser1.ScriptErrorsSuppressed = True
                Catch ex As Exception
                    HandleAppError(ex, "Error in TimerRecheck_Tick", True)
                End Try
                If InMjamAngemeldet = False Then
                    WriteLog("Mjam: Zuerst bitte einloggen")
                    ButtonAnmelden_Click(Nothing, Nothing)
                Else
                    GetOrdersAsFile()
                End If


            End If
        Catch ex As Exception
            HandleAppError(ex, "Error in TimerRecheck_Tick", True)
        End Try
    End Sub

    Private Sub GetOrdersAsFile()
        Try
            Dim url = MJAM_ORDER_URL
            ' For example, with mjam_tage = 3 the query runs from three days before now to one day
            ' after now, both formatted yyyy-MM-dd; a non-numeric setting keeps the previous
            ' CHECK_DAYS.
            If IsNumeric(settings.read("mjam_tage" & InstanzNr)) Then
                CHECK_DAYS = settings.read("mjam_tage" & InstanzNr)
            End If
            url = url.Replace("2018-02-01", Format(Now.AddDays(-1 * CHECK_DAYS), "yyyy-MM-dd"))
            url = url.Replace("2018-02-10", Format(Now.AddDays(1), "yyyy-MM-dd"))
            WriteLog("Mjam: call " & url)
            ' The flag must be set before Navigate, because DocumentCompleted reads it to route
            ' the response.
            isOrderRequest = True
            WebBrowser1.Navigate(url)
        Catch ex As Exception
            ' Errors are logged and rethrown, so the calling button or timer handler reports them
            ' through HandleAppError.
            WriteLog("Mjam: Fehler in ParseFile " + ex.Message)
            Throw ex
        End Try
    End Sub


    Private Sub ParseFile(ByVal targetFolder As String, Optional filename As String = "orders.json")
        Try
            ' A relative file name resolves against the working directory, and a missing file is
            ' skipped without error.
            If File.Exists(filename) Then
                converter.Convert(targetFolder, filename, True)
            End If
        Catch ex As Exception
            WriteLog("Mjam: Fehler in ParseFile " + ex.Message)
            Throw ex
        End Try
    End Sub

    Private Sub SetRegistryKeys()
        Try
            WriteLog("Set registry keys")
            'IE11
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\MIME\Database\Content Type" &
                                          "\application/json", "CLSID",
    "{25336920-03F9-11cf-8FD0-00AA00686F13}")
        Catch ex As Exception
            WriteLog("Mjam: Fehler in SetRegistryKeys " + ex.Message)
        End Try
    End Sub

    Private Sub TryLogIn()
        WriteLog("Try login")
        ' Logs every attempt but invokes loginNow only on the first; it needs a loaded Document
        ' that defines that script function.
        If TryloginDone = True Then Return
        TryloginDone = True
        WebBrowser1.Document.InvokeScript("loginNow")
    End Sub
End Class
