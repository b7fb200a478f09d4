' Provides the settings panel and polling logic for one instance of an online ordering interface.
' LoadConfig fills the controls from settings keyed by the instance number, and ButtonSave writes
' them back before reloading through Lade. A timer tick downloads orders through the client and
' hands the JSON result to the converter together with the stored in folder. FileImportCheck later
' passes XML files from that same folder to the extractor, and OrderImportiert tags each imported
' order with the instance number. The stored active flag drives the timer, while the checkbox
' decides whether a download or import actually runs.
Imports IntraSell_DLL
Imports System.IO
Imports IntraSell_Net_Base

''' <summary>
''' Settings panel for one ordering-service instance. Every setting key gets InstanzNr appended, so
''' several instances keep separate values. For example, instance "2" uses "bradavik_POSAPI_in2".
''' </summary>
Public Class ucLieferservice_POSAPI
    Implements InterfaceSchnittstelle

    Dim settings As New ClassSettings
    Private extractVorgangBradaVik As New ExtractVorgangBradaVik
    Private converter As New ClassLieferserviceJSONToLieferserviceXML
    Private client As New BradavikPOSAPIClient
    ''' <summary>
    ''' Counts downloads in progress so that only the outermost call saves and restores the timer
    ''' state; wasEnabled holds the state seen when the count was zero.
    ''' </summary>
    Private laufendeDownloads As Integer
    Private wasEnabled As Boolean

    ''' <summary>
    ''' With the default empty value the setting keys are the bare names, such as
    ''' "bradavik_POSAPI_aktiv".
    ''' </summary>
    Public Property InstanzNr As String = ""

    Public Function PopUpIcon() As Bitmap Implements InterfaceSchnittstelle.PopUpIcon
        Return My.Resources.Lieferservice
    End Function

    ''' <summary>
    ''' Reads the stored flag rather than the checkbox, so it can be true while LoadConfig has
    ''' unchecked the box because credentials are missing.
    ''' </summary>
    Public Function IsAktiv() As Boolean Implements InterfaceSchnittstelle.IsAktiv
        Return settings.ReadBoolean("bradavik_POSAPI_aktiv" & InstanzNr)
    End Function

    Public Sub Lade() Implements InterfaceSchnittstelle.Lade
        Try
            ModuleLog.WriteLog("LADE Lieferservice POSAPI" & InstanzNr)
            LoadConfig()
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
        End Try
    End Sub

    Public Sub LoadConfig()
        Try
            ' Each flag is read in its own Try, so a failed read unchecks only that box and the
            ' rest of the settings still load.
            Dim a As Boolean
            Try
                a = settings.ReadBoolean("bradavik_POSAPI_aktiv" & InstanzNr)
                CheckBoxAktiv.Checked = a
            Catch ex As Exception
                CheckBoxAktiv.Checked = False
            End Try
            Try
                a = settings.ReadBoolean("bradavik_POSAPI_sandbox" & InstanzNr)
                CheckBoxSandbox.Checked = a
                ' The test panel's visibility is set only when the read succeeds; in the Catch it
                ' keeps its previous state.
                TableLayoutPanelTests.Visible = CheckBoxSandbox.Checked
            Catch ex As Exception
                CheckBoxSandbox.Checked = False
            End Try
            ' When no folder is stored, the text box's current content is used instead, so working
            ' folders can still be created from it.
            Dim sFolder As String = settings.Read("bradavik_POSAPI_in" & InstanzNr)
            If sFolder IsNot Nothing Then
                TextBoxFolderIn.Text = sFolder
            Else
                sFolder = TextBoxFolderIn.Text
            End If
            Dim sId = settings.Read("bradavik_POSAPI_restaurant_id" & InstanzNr)
            TextBoxRestaurantId.Text = sId
            ' A missing ID shows a hint text in red and unchecks the box on screen only; the
            ' stored active flag is left as it was.
            If sId Is Nothing Then
                TextBoxRestaurantId.BackColor = Color.Red
                TextBoxRestaurantId.Text = "Ihre BradaVik Restaurant ID hier ..."
                CheckBoxAktiv.Checked = False
            End If
            Dim sUsername = settings.Read("bradavik_POSAPI_restaurant_username" & InstanzNr)
            TextBoxUsername.Text = sUsername
            ' The username defaults to the restaurant ID and is written back and shown on first
            ' load, so later loads read it directly.
            If sUsername Is Nothing And sId IsNot Nothing Then
                settings.Write("bradavik_POSAPI_restaurant_username" & InstanzNr, sId)
                sUsername = sId
                TextBoxUsername.Text = sId
            End If
            If sUsername Is Nothing Then
                TextBoxUsername.BackColor = Color.Red
                TextBoxUsername.Text = "Ihre BradaVik Username hier ..."
                CheckBoxAktiv.Checked = False
            End If
            Dim sPassword = settings.Read("bradavik_POSAPI_restaurant_password" & InstanzNr)
            TextBoxPassword.Text = sPassword
            If sPassword Is Nothing Then
                TextBoxPassword.BackColor = Color.Red
                TextBoxPassword.Text = "Ihre BradaVik Passwort hier ..."
                CheckBoxAktiv.Checked = False
            End If
            Dim sApiKey = settings.Read("bradavik_POSAPI_api_key" & InstanzNr)
            ' As with the URL below, an empty or missing stored value keeps whatever the text box
            ' already shows.
            If sApiKey Is Nothing Or sApiKey = "" Then
                sApiKey = TextBoxAPIKEY.Text
            Else
                TextBoxAPIKEY.Text = sApiKey
            End If
            Dim apiURL = settings.Read("bradavik_POSAPI_api_url" & InstanzNr)
            If apiURL Is Nothing Or apiURL = "" Then
                apiURL = TextBoxAPIURL.Text
            Else
                TextBoxAPIURL.Text = apiURL
            End If
            If CheckBoxAktiv.Checked Then
                FolderUtil.CreateWorkingFolders(sFolder)
            End If
            ' The timer follows the stored flag, not the checkbox. Each tick's download then
            ' checks the box again, so a missing credential stops downloads without stopping the
            ' timer.
            TimerOnlineCheck.Enabled = IsAktiv()
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Values are written straight from the text boxes with no checks; Lade then reloads them so
    ''' the panel shows what was stored.
    ''' </summary>
    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Try
            settings.Write("bradavik_POSAPI_in" & InstanzNr, TextBoxFolderIn.Text)
            settings.Write("bradavik_POSAPI_api_key" & InstanzNr, TextBoxAPIKEY.Text)
            settings.Write("bradavik_POSAPI_api_url" & InstanzNr, TextBoxAPIURL.Text)
            ' The hint texts LoadConfig shows for missing values are not stored.
            If TextBoxRestaurantId.Text <> "Ihre BradaVik Restaurant ID hier ..." Then settings.Write("bradavik_POSAPI_restaurant_id" & InstanzNr, TextBoxRestaurantId.Text)
            If TextBoxUsername.Text <> "Ihre BradaVik Username hier ..." Then settings.Write("bradavik_POSAPI_restaurant_username" & InstanzNr, TextBoxUsername.Text)
            If TextBoxPassword.Text <> "Ihre BradaVik Passwort hier ..." Then settings.Write("bradavik_POSAPI_restaurant_password" & InstanzNr, TextBoxPassword.Text)
            Lade()
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub FileImportCheck() Implements InterfaceSchnittstelle.FileImportCheck
        Try
            If CheckBoxAktiv.Checked Then
                LabelLastCheck.Text = "File Prüfung um " & Now()
                LabelLastCheck.ForeColor = Color.Green
                ' The folder comes from the stored setting, so an edited but unsaved path in the
                ' text box has no effect here.
                Dim strInFolder As String = settings.Read("bradavik_POSAPI_in" & InstanzNr)
                Dim FileList = ModuleDOS.ListFilesInFolder(strInFolder, False, "xml")
                If FileList IsNot Nothing Then
                    For Each fileName In FileList
                        ' A failure on one file is logged and reported without a dialog, and the
                        ' outer handler is not reached.
                        If File.Exists(fileName) Then
                            Try
                                extractVorgangBradaVik.LoadFile(fileName, Systems.bradavikposapi.ToString(), Me, True)
                            Catch ex As Exception
                                ModuleLog.WriteLog(ex)
                                ModuleMessages.HandleAppError(ex, Nothing, False)
                            End Try
                        End If
                        ' The loop leaves after its first entry, so each call handles at most one
                        ' file, even when that file no longer exists.
                        Exit For
                    Next
                End If
            Else
                LabelLastCheck.Text = "Keine File Prüfungen"
                LabelLastCheck.ForeColor = Color.Gray
            End If
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Private Sub CheckBoxLieferservice_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAktiv.Click
        Try
            ' The stored flag is written before Lade, so the timer follows the new value even if
            ' LoadConfig then unchecks the box for missing credentials.
            settings.Write("bradavik_POSAPI_aktiv" & InstanzNr, CheckBoxAktiv.Checked)
            If CheckBoxAktiv.Checked Then
                FunctionsVars.SetVarValue("Online Bestellungen Lieferservice.at_autostart", "true")
            End If
            Lade()
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try

    End Sub

    Private Sub CheckBoxSandbox_Click(sender As Object, e As EventArgs) Handles CheckBoxSandbox.Click
        Try
            settings.Write("bradavik_POSAPI_sandbox" & InstanzNr, CheckBoxSandbox.Checked)
            TableLayoutPanelTests.Visible = CheckBoxSandbox.Checked
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Private Sub TimerOnlineCheck_Tick(sender As Object, e As EventArgs) Handles TimerOnlineCheck.Tick
        DownloadAndConvertJSONOrders()
    End Sub

    Private Sub HandleError(ex As Exception)
        ModuleLog.WriteLog("Lieferservice POSAPI" & InstanzNr)
        ModuleLog.WriteLog(ex)
        LabelLastCheck.Text = "Fehler " & ex.Message
        LabelLastCheck.ForeColor = Color.Red
        LabelErrors.Text = ex.Message
        LabelErrors.ForeColor = Color.Red
    End Sub

    Public Sub FileNOKCheck() Implements InterfaceSchnittstelle.FileNOKCheck
        ' The handler gets the stored in folder, the same folder that FileImportCheck reads.
        Dim nok As NOKHandler = New NOKHandler(settings.Read("bradavik_POSAPI_in" & InstanzNr))
        nok.FileNOKCheck()
    End Sub

    Private Sub ButtonTestDownload_Click(sender As Object, e As EventArgs) Handles ButtonTestDownload.Click
        Try
            ' Setting Checked in code does not raise Click, so the sandbox setting is not written;
            ' the test runs in sandbox mode only for this session of the panel.
            CheckBoxSandbox.Checked = True
            DownloadAndConvertJSONOrders()
            TableLayoutPanelTests.Visible = CheckBoxSandbox.Checked
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Private Sub ButtonConfirm_Click(sender As Object, e As EventArgs) Handles ButtonConfirm.Click
        Try
            Dim msg As New BradaVikOrderStatusMessage()
            ' The message is sent with its defaults as created, and sandbox mode is forced on
            ' before the call.
            CheckBoxSandbox.Checked = True
            client.SetOrderStatus(CheckBoxSandbox.Checked, InstanzNr, msg)
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Public Sub OrderImportiert(letzteNeueBestellung As dsVorgang.buchvorgangRow) Implements InterfaceSchnittstelle.OrderImportiert
        Try
            ' Orders from the default instance with an empty number get no instance property.
            If Not InstanzNr = "" Then
                Dim vorg As New IntraSell_DLL.IntraSellVorgang
                vorg.Init(FunctionsDB.GetConnString())
                vorg.SetVorgangEigenschaft(letzteNeueBestellung.Typ, letzteNeueBestellung.Nummer, "ZalmeDor:InstanzNr", InstanzNr)
            End If
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Private Async Sub DownloadAndConvertJSONOrders()
        ' The timer is switched off while the download is awaited so a tick cannot start a second
        ' overlapping poll. The Finally of the last of overlapping downloads restores the state it
        ' had on entry of the first, not the stored flag.
        If laufendeDownloads = 0 Then wasEnabled = TimerOnlineCheck.Enabled
        ' Example: the timer is on and a tick starts a poll, so wasEnabled becomes True, the count
        ' is 1 and the timer goes off. A test click during that await raises the count to 2 and
        ' leaves wasEnabled alone. The first poll to finish drops the count to 1 and does nothing;
        ' the second drops it to 0 and turns the timer back on.
        laufendeDownloads += 1
        Try
            ' When the box is unchecked nothing is downloaded, but the Finally still restores the
            ' saved timer state.
            If CheckBoxAktiv.Checked Then
                TimerOnlineCheck.Enabled = False
                LabelLastCheck.Text = "Online Prüfung um " & Now()
                LabelLastCheck.ForeColor = Color.Green
                Dim strAPIURLs As String = settings.Read("bradavik_POSAPI_api_url" & InstanzNr)
                Dim strInFolder As String = settings.Read("bradavik_POSAPI_in" & InstanzNr)

                Dim resultString As String = Await client.GetOrderAsFileAsync(CheckBoxSandbox.Checked, InstanzNr)
                ' A Nothing result means there is nothing to convert, and the label keeps the time
                ' of this check.
                If resultString IsNot Nothing Then
                    Dim confirms = converter.Convert(strInFolder, resultString, Systems.bradavikposapi)
                    ' With no confirmations the label keeps the check time set above instead of a
                    ' count.
                    If confirms.Count > 0 Then
                        LabelLastCheck.Text = confirms.Count & " Order(s) konvertiert."
                        LabelLastCheck.ForeColor = Color.Blue
                    End If
                End If
            End If
        Catch ex As Exception
            ' Because this is an Async Sub, errors must be caught here; an exception that left the
            ' method would not return to the timer or button handler that called it.
            HandleError(ex)
        Finally
            laufendeDownloads -= 1
            If laufendeDownloads = 0 Then TimerOnlineCheck.Enabled = wasEnabled
        End Try
    End Sub
End Class
