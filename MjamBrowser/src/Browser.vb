' A Windows Forms window that hosts an embedded Chromium browser for one instance, selected by
' InstanzNr, and drives it through a worker chosen by two checkboxes. SetWorker builds the worker
' and a fresh browser at the worker's login URL, then hands it the day filter and the worker's
' request handler. Each finished frame load passes the page source to a StringVisitor with this
' instance's orders file name. The Navigate button and the refresh timer delete the stored json
' files and reload the login page.
Imports CefSharp
Imports CefSharp.WinForms
Imports System
Imports System.IO
Imports IntraSell_DLL
Imports IntraSell_DLL.ModuleLog
Imports IntraSell_DLL.ModuleMessages


Public Class Browser
    Dim c As ChromiumWebBrowser
    Dim settings As New ClassSettings
    ''' <summary>
    ''' Suffix on every settings key and on the orders file name, so that several instances keep
    ''' separate values. It must be set before Load runs to take effect.
    ''' </summary>
    Property InstanzNr As String = ""
    Private MjamWorker As IWorker
    Private Sub Browser_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            Init("MjamBrowser.log")
            AddHandler LogEvent, AddressOf PushLog
            WriteLog("MjamBrowser:Browser_Load")

            ' The checkboxes are restored before SetWorker, which reads them to pick the worker.
            cbAktivRestaurantPartner.Checked = settings.ReadBoolean("mjam_aktiv_restaurant_partner" + InstanzNr)
            cbAktivMjamPortalRestaurant.Checked = settings.ReadBoolean("mjam_aktiv_mjam.portal.restaurant" + InstanzNr)

            ' This raises TextChanged, which writes the same value back. Its SetFilterTage call
            ' does nothing yet because no worker exists.
            TextBoxTage.Text = settings.Read("mjam_tage" + InstanzNr)
            SetWorker()
            WriteLog("MjamBrowser:cbAktivRestaurantPartner.Checked " & cbAktivRestaurantPartner.Checked)
        Catch ex As Exception
            HandleAppError(ex, "Browser_Load")
        End Try
    End Sub

    Public Sub SetWorker()

        ' If both boxes are checked, the portal worker wins because it is assigned last. If
        ' neither is checked, the previous worker and browser stay as they are.
        If cbAktivRestaurantPartner.Checked = True Then MjamWorker = New MjamRestaurantPartnerWorker
        If cbAktivMjamPortalRestaurant.Checked = True Then MjamWorker = New MjamPortalRestarantWorker

        If MjamWorker Is Nothing Then Exit Sub
        TextBoxURL.Text = MjamWorker.GetLoginURL

        Try
            Dim mySet = New CefSharp.WinForms.CefSettings With {
                .CachePath = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\CEF"
                }
            CefSharp.Cef.Initialize(mySet)
        Catch ex As Exception
            WriteLog("Error in SetWorker " + ex.Message)
        End Try

        ' The old browser is disposed before its replacement is created and the panel is cleared.
        If c IsNot Nothing Then c.Dispose()
        c = New ChromiumWebBrowser(MjamWorker.GetLoginURL) With {.Dock = DockStyle.Fill}
        AddHandler c.FrameLoadEnd, AddressOf Browser_FrameLoadEnd

        PanelBrowser.Controls.Clear()
        PanelBrowser.Controls.Add(c)

        ' Applies the stored day count to the newly created worker.
        SetFilterTage()

        c.RequestHandler = MjamWorker.GetRequestHandler()

    End Sub

    Private Sub Browser_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If c IsNot Nothing Then
            c.Dispose()
        End If


    End Sub


    Public Sub SetFilterTage()
        Try
            ' CInt throws on an empty or non-numeric setting, and the error goes to
            ' HandleAppError. A value like "3.6" rounds to 4.
            If MjamWorker IsNot Nothing Then MjamWorker.SetFilterTage(CInt(settings.Read("mjam_tage" + InstanzNr)))
        Catch ex As Exception
            HandleAppError(ex, "SetFilterTage")
        End Try
    End Sub
    Private Sub ButtonLogin_Click(sender As Object, e As EventArgs) Handles ButtonLogin.Click

        Try
            c.ExecuteScriptAsync("document.body.style.background = 'green';")
            TryLogIn()
        Catch ex As Exception
            HandleAppError(ex, "ButtonLogin_Click")
        End Try

    End Sub

    Private Sub TryLogIn()
        ' The XElement serves only as a multi-line string holder. Its Value is the script text,
        ' with placeholder tokens for the credentials.
        Dim mScript = New XElement("a", "
                        document.getElementById(""username"").value = ""mjam_username""; 
                        document.getElementById(""password"").value = ""mjam_password""; 
                        document.getElementById(""loginForm"").submit();")

        Dim res = mScript.Value

        ' The placeholders sit inside double quotes, so the values are escaped for a JavaScript
        ' string. The password comes from the key "mjam_passwort".
        res = res.Replace("mjam_username", EscapeJs(settings.Read("mjam_username" + InstanzNr)))
        res = res.Replace("mjam_password", EscapeJs(settings.Read("mjam_passwort" + InstanzNr)))


        c.ExecuteScriptAsync(res)
    End Sub

    Private Shared Function EscapeJs(value As String) As String
        If value Is Nothing Then Return ""
        ' Backslashes are escaped first so the ones added later are not doubled. For example, a"b
        ' becomes a\"b.
        Return value.Replace("\", "\\").Replace("""", "\""").Replace(vbCr, "\r").Replace(vbLf, "\n")
    End Function

    Private Sub Browser_FrameLoadEnd(sender As Object, e As FrameLoadEndEventArgs)

        Dim ordersJson = "orders" + InstanzNr + ".json"
        ' Every frame load, including sub-frames, hands its source to a new visitor.
        Dim visitor = New StringVisitor(ordersJson)
        e.Frame.GetSource(visitor)
    End Sub

    Private Sub ButtonDevTools_Click(sender As Object, e As EventArgs) Handles ButtonDevTools.Click
        Try
            c.ShowDevTools()
        Catch ex As Exception
            HandleAppError(ex, "Error in Method ButtonDevTools_Click")
        End Try

    End Sub
    Private Sub DeleteAndLoad()
        Try
            ' Only this InstanzNr's orders file and the captured responses, which were converted
            ' when they arrived; other instances' orders files and other json files stay.
            DeleteAllFiles("orders" + InstanzNr + ".json")
            DeleteAllFiles("deliveries_*.json")
            DeleteAllFiles("orders_*.json")
            c.Load(MjamWorker.GetLoginURL)
        Catch ex As Exception
            HandleAppError(ex, "Error in Method DeleteAndLoad")
        End Try

    End Sub
    Private Sub ButtonNavigate_Click(sender As Object, e As EventArgs) Handles ButtonNavigate.Click
        Try
            DeleteAndLoad()
        Catch ex As Exception
            HandleAppError(ex, "Error in Method DeleteAndLoad")
        End Try

    End Sub
    Private Sub TimerRefresh_Tick(sender As Object, e As EventArgs) Handles TimerRefresh.Tick
        Try
            If cbAktivRestaurantPartner.Checked Then
                ' The timer reloads only in restaurant-partner mode.
                DeleteAndLoad()
            End If
        Catch ex As Exception
            HandleAppError(ex, "TimerRefresh_Tick")
        End Try


    End Sub

    Private Sub DeleteAllFiles(filter As String)

        Try
            WriteLog("Delete " + filter)
            ' Only the current working directory is searched, not subfolders. An error stops the
            ' remaining deletions for this filter.
            For Each _file As String In Directory.GetFiles(Directory.GetCurrentDirectory(), filter, SearchOption.TopDirectoryOnly)
                File.Delete(_file)
            Next
        Catch ex As Exception

            HandleAppError(ex, "DeleteAllFiles")
        End Try

    End Sub
    Private Sub cbAktivRestaurantPartner_Click(sender As Object, e As EventArgs) Handles cbAktivRestaurantPartner.Click
        ' The two click handlers keep the checkboxes mutually exclusive: checking one unchecks the
        ' other, and vice versa.
        cbAktivMjamPortalRestaurant.Checked = Not cbAktivRestaurantPartner.Checked
        SaveSettingsSetWorker()

    End Sub

    Private Sub CheckBoxMjamPortalRestaurant_Click(sender As Object, e As EventArgs) Handles cbAktivMjamPortalRestaurant.Click
        cbAktivRestaurantPartner.Checked = Not cbAktivMjamPortalRestaurant.Checked
        SaveSettingsSetWorker()
    End Sub
    Public Sub SaveSettingsSetWorker()


        settings.Write("mjam_aktiv_restaurant_partner" + InstanzNr, CStr(cbAktivRestaurantPartner.Checked))
        settings.Write("mjam_aktiv_mjam.portal.restaurant" + InstanzNr, CStr(cbAktivMjamPortalRestaurant.Checked))
        SetWorker()

    End Sub

    Private Sub TextBoxTage_TextChanged(sender As Object, e As EventArgs) Handles TextBoxTage.TextChanged
        ' Saved on every keystroke, then read back by SetFilterTage.
        settings.Write("mjam_tage" + InstanzNr, TextBoxTage.Text)
        SetFilterTage()
    End Sub


    Public Sub PushLog(logline As String)

        Try
            ' Invoke runs the update on the thread that owns txtLog.
            txtLog.Invoke(
            Sub()
                ' Trims the log to about 10000 characters. For example, with 10500 characters and
                ' a 100-character line, the last 9900 are kept, then the line is appended, giving
                ' 10000.
                If txtLog.Text.Length > 10000 Then
                    txtLog.Text = Strings.Right(txtLog.Text, 10000 - logline.Length)
                End If
                txtLog.AppendText(logline)

            End Sub)
        Catch ex As Exception

            HandleAppError(ex, "PushLog")
        End Try
    End Sub

End Class
