' This user control sets up and runs an order import for one delivery service, keeping every
' setting in a shared ClassSettings under keys prefixed "hungrylama_". Lade and LoadConfig copy
' the stored values into the form, mark missing credentials and turn the online timer on only when
' the import is active. ButtonSave writes the values back and reloads. Each timer tick asks the
' client for orders as a JSON file and has the converter write them into the in-folder.
' FileImportCheck later hands XML files from that folder to extractVorgangBradaVik.LoadFile. Two
' fields coordinate overlapping downloads so the timer is restored only after the last one ends.
Imports IntraSell_DLL
Imports IntraSell_Net_Base
Imports IntraSell_Net_Web_Data_DLL

Public Class ucHungryLama
    Implements InterfaceSchnittstelle

    ''' <summary>
    ''' Every method reads and writes settings through this one instance, so a value saved by one
    ''' handler is the one the next LoadConfig or download uses.
    ''' </summary>
    Private settings As New ClassSettings
    Private extractVorgangBradaVik As New ExtractVorgangBradaVik
    Private converter As New ClassLieferserviceJSONToLieferserviceXML
    Private client As New HungryLamaClient
    ''' <summary>
    ''' Counts download calls whose Finally has not run yet; only when it drops back to 0 is the
    ''' timer state restored.
    ''' </summary>
    Private laufendeDownloads As Integer
    ''' <summary>
    ''' Holds the timer's Enabled state from the moment laufendeDownloads went from 0 to 1.
    ''' </summary>
    Private timerEnabled As Boolean


    Public Function PopUpIcon() As Bitmap Implements InterfaceSchnittstelle.PopUpIcon
        Return My.Resources.hungry_lama_3
    End Function

    ''' <summary>
    ''' This reads the stored flag, not the checkbox, so it can report true while LoadConfig has
    ''' unchecked the box because a restaurant id, username or password is missing.
    ''' </summary>
    Public Function IsAktiv() As Boolean Implements InterfaceSchnittstelle.IsAktiv
        Return settings.ReadBoolean("hungrylama_aktiv")
    End Function

    Private Sub ucHungryLama_Load(sender As Object, e As EventArgs) Handles Me.Load
        Lade()
    End Sub

    Public Sub Lade() Implements InterfaceSchnittstelle.Lade
        Try
            ModuleLog.WriteLog("LADE HungryLama")
            LoadConfig()
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each missing required value gets a red box and a hint text, and CheckBoxAktiv is unchecked.
    ''' That keeps the timer off and skips folder creation, but the stored active flag is left as it
    ''' was.
    ''' </summary>
    Public Sub LoadConfig()
        Try
            Dim einstellungenFolderIn As String
            Dim einstellungenUsername As String
            Dim einstellungenPassword As String
            Dim einstellungenAPIURL As String
            Dim einstellungenRestaurantId As String

            Try
                CheckBoxAktiv.Checked = settings.ReadBoolean("hungrylama_aktiv")
            Catch ex As Exception
                CheckBoxAktiv.Checked = False
            End Try

            ' If reading the sandbox flag throws, the box is unchecked and the test panel keeps
            ' its earlier visibility.
            Try
                CheckBoxSandbox.Checked = settings.ReadBoolean("hungrylama_sandbox")
                TableLayoutPanelTests.Visible = CheckBoxSandbox.Checked
            Catch ex As Exception
                CheckBoxSandbox.Checked = False
            End Try

            'Eingangsverzeichnis
            einstellungenFolderIn = settings.Read("hungrylama_in")
            ' When no folder is stored, the designer text of TextBoxFolderIn is the folder used
            ' for CreateWorkingFolders.
            If einstellungenFolderIn IsNot Nothing Then
                TextBoxFolderIn.Text = einstellungenFolderIn
            Else
                einstellungenFolderIn = TextBoxFolderIn.Text
            End If

            'Restaurant Id
            einstellungenRestaurantId = settings.Read("hungrylama_restaurant_id")
            If einstellungenRestaurantId Is Nothing Then
                TextBoxRestaurantId.BackColor = Color.Red
                TextBoxRestaurantId.Text = "Hungry Lama Restaurant Id hier ..."
                CheckBoxAktiv.Checked = False
            Else
                TextBoxRestaurantId.Text = einstellungenRestaurantId
            End If

            'Username
            einstellungenUsername = settings.Read("hungrylama_restaurant_username")
            TextBoxUsername.Text = einstellungenUsername
            If einstellungenUsername Is Nothing Then
                TextBoxUsername.BackColor = Color.Red
                TextBoxUsername.Text = "Hungry Lama Benutzername hier ..."
                CheckBoxAktiv.Checked = False
            End If
            'Password
            einstellungenPassword = settings.Read("hungrylama_restaurant_password")
            TextBoxPassword.Text = einstellungenPassword
            If einstellungenPassword Is Nothing Then
                TextBoxPassword.BackColor = Color.Red
                TextBoxPassword.Text = "Hungy Lama Passwort hier ..."
                CheckBoxAktiv.Checked = False
            End If
            'Api Url
            einstellungenAPIURL = settings.Read("hungrylama_api_url")
            ' A missing or empty stored URL leaves TextBoxAPIURL showing whatever it holds, for
            ' example the URL that CheckBoxSandbox_Click just put there.
            If einstellungenAPIURL Is Nothing Or einstellungenAPIURL = "" Then
                einstellungenAPIURL = TextBoxAPIURL.Text
            Else
                TextBoxAPIURL.Text = einstellungenAPIURL
            End If

            If CheckBoxAktiv.Checked Then
                FolderUtil.CreateWorkingFolders(einstellungenFolderIn)
            End If

            ' The timer follows the box as it stands after all the checks above, so any missing
            ' credential keeps online checks off.
            TimerOnlineCheck.Enabled = CheckBoxAktiv.Checked

        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Try
            ' The field's instance writes, so that its cached values, which LoadConfig reads, are
            ' read afresh. The hint texts LoadConfig shows for missing values are not stored.
            Dim nSettings As ClassSettings = settings
            If TextBoxRestaurantId.Text <> "Hungry Lama Restaurant Id hier ..." Then nSettings.Write("hungrylama_restaurant_id", TextBoxRestaurantId.Text)
            'Eingangsverzeichnis
            nSettings.Write("hungrylama_in", TextBoxFolderIn.Text)

            ' The API URL is always written, so a URL picked by clicking the sandbox box is only
            ' kept once it is saved here.
            nSettings.Write("hungrylama_api_url", TextBoxAPIURL.Text)
            If TextBoxUsername.Text <> "Hungry Lama Benutzername hier ..." Then nSettings.Write("hungrylama_restaurant_username", TextBoxUsername.Text)
            If TextBoxPassword.Text <> "Hungy Lama Passwort hier ..." Then nSettings.Write("hungrylama_restaurant_password", TextBoxPassword.Text)
            ' Reloading re-runs the missing-value checks and sets the timer to match the newly
            ' saved values.
            Lade()
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub FileImportCheck() Implements InterfaceSchnittstelle.FileImportCheck
        Try
            If CheckBoxAktiv.Checked Then
                LabelLastCheck.Text = "File Prüfung um " & Now
                LabelLastCheck.ForeColor = Color.Green

                Dim einstellungenFolderIn As String
                einstellungenFolderIn = settings.Read("hungrylama_in")

                ' The folder comes from the stored settings, not from TextBoxFolderIn, so unsaved
                ' edits in the form have no effect here.
                Dim mfiles = ModuleDOS.ListFilesInFolder(einstellungenFolderIn, False, "xml")
                If mfiles IsNot Nothing Then
                    For Each fileName As String In mfiles
                        If IO.File.Exists(fileName) Then
                            Try
                                ' An error in one file is logged and reported here and never
                                ' reaches the outer handler, so LabelLastCheck keeps its green
                                ' check text.
                                extractVorgangBradaVik.LoadFile(fileName, Systems.hungrylama.ToString(), Me, True)
                            Catch ex As Exception
                                ModuleLog.WriteLog(ex)
                                ModuleMessages.HandleAppError(ex, Nothing, False)
                            End Try
                        End If
                        ' The loop ends after the first listed file, so each call handles at most
                        ' one file and any others wait for later calls.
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

    ''' <summary>
    ''' This runs on Click, which fires after the box has toggled, so the new state is what gets
    ''' stored. Lade may then uncheck the box again for missing credentials, while the stored flag
    ''' stays true.
    ''' </summary>
    Private Sub CheckBoxLieferservice_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAktiv.Click
        Try
            settings.Write("hungrylama_aktiv", CheckBoxAktiv.Checked)
            If CheckBoxAktiv.Checked = True Then
                FunctionsVars.SetVarValue("Online Bestellungen Lieferservice.at_autostart", "true")
            End If
            Lade()
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    ''' <summary>
    ''' Click fires after the toggle: an unchecked box gets the first URL and a checked one the
    ''' sandbox URL. Only the sandbox flag is stored here; the URL waits for ButtonSave.
    ''' </summary>
    Private Sub CheckBoxSandbox_Click(sender As Object, e As EventArgs) Handles CheckBoxSandbox.Click
        Try
            If CheckBoxSandbox.Checked = False Then
                TextBoxAPIURL.Text = "https://talsavik.hungrylama.at/api/v1/order"

            Else
                TextBoxAPIURL.Text = "https://talsavik-dev-hungrylama-at.azurewebsites.net/api/v1/order"
            End If
            settings.Write("hungrylama_sandbox", CheckBoxSandbox.Checked)

            TableLayoutPanelTests.Visible = CheckBoxSandbox.Checked
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    ''' <summary>
    ''' The async sub is started and not awaited; it handles its own errors and timer state.
    ''' </summary>
    Private Sub TimerOnlineCheck_Tick(sender As Object, e As EventArgs) Handles TimerOnlineCheck.Tick
        DownloadAndConvertJSONOrdersAsync()
    End Sub

    Private Sub HandleError(ex As Exception)
        ModuleLog.WriteLog(ex)
        LabelLastCheck.Text = "Fehler " & ex.Message
        LabelLastCheck.ForeColor = Color.Red
        LabelErrors.Text = ex.Message
        LabelErrors.ForeColor = Color.Red
    End Sub

    Public Sub FileNOKCheck() Implements InterfaceSchnittstelle.FileNOKCheck
        ' The handler works on the same stored in-folder that FileImportCheck scans.
        Dim nokHandler As New NOKHandler(settings.Read("hungrylama_in"))
        nokHandler.FileNOKCheck()
    End Sub

    Private Sub ButtonTestDownload_Click(sender As Object, e As EventArgs) Handles ButtonTestDownload.Click
        Try
            ' Setting Checked from code raises no Click, so neither the URL box nor the stored
            ' sandbox flag changes, yet the download below runs against the sandbox.
            CheckBoxSandbox.Checked = True

            DownloadAndConvertJSONOrdersAsync()

            TableLayoutPanelTests.Visible = CheckBoxSandbox.Checked
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Private Sub ButtonConfirm_Click(sender As Object, e As EventArgs) Handles ButtonConfirm.Click
        Try
            Dim status As New HungryLamaOrderStatusMessage
            ' Sets the sandbox box from code, as in ButtonTestDownload_Click, so the client is
            ' passed true for the sandbox flag when the freshly created status object is sent.
            CheckBoxSandbox.Checked = True
            Dim vorgang As New VorgangInBearbeitung("AU", "0")
            client.SendOrderStatus(CheckBoxSandbox.Checked, status)
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Public Sub OrderImportiert(letzteNeueBestellung As dsVorgang.buchvorgangRow) Implements InterfaceSchnittstelle.OrderImportiert
        Try
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Example: a test click starts call A, with the count at 1 and the timer on saved and then
    ''' switched off. A second click during A's Await starts B, and the count goes to 2 without
    ''' saving again. When A ends the count is 1 and nothing is restored. When B ends the count is 0
    ''' and the timer is switched back on.
    ''' </summary>
    Private Async Sub DownloadAndConvertJSONOrdersAsync()
        Dim jsonOrderFile As String
        Dim converterTarget As List(Of String)
        Dim ex As Exception

        ' The timer state is saved before the Try, by the first of downloads that overlap, so the
        ' Finally of the last one restores it. The timer stays off during the download so a
        ' 30-second tick cannot start a second download while one is still pending.
        If laufendeDownloads = 0 Then timerEnabled = TimerOnlineCheck.Enabled
        laufendeDownloads += 1
        Try
            ' When the import is inactive nothing is downloaded, but Finally still runs and
            ' restores the timer.
            If CheckBoxAktiv.Checked Then
                TimerOnlineCheck.Enabled = False
                LabelLastCheck.Text = "Online Prüfung um " & Now
                LabelLastCheck.ForeColor = Color.Green
                ' The Await returns control to the UI thread, so button clicks can start further
                ' calls while this one is pending.
                jsonOrderFile = Await client.GetOrderAsFileAsync(CheckBoxSandbox.Checked)
                If jsonOrderFile IsNot Nothing Then
                    ' The converter is given the stored in-folder, the same one FileImportCheck
                    ' later scans, and its result count tells how many orders were written.
                    converterTarget = converter.Convert(settings.Read("hungrylama_in"), jsonOrderFile, Systems.hungrylama)
                    If converterTarget.Count > 0 Then
                        LabelLastCheck.Text = converterTarget.Count & " order(s) konvertiert."
                        LabelLastCheck.ForeColor = Color.Blue
                        ' Refresh repaints the control at once so the count is visible before any
                        ' further work.
                        Refresh()
                    End If
                End If

                TimerOnlineCheck.Enabled = False
            End If
        Catch ex0 As Exception
            ex = ex0
            HandleError(ex)
        Finally
            ' Finally runs on success, on errors and when inactive alike, so the counter always
            ' goes back down.
            laufendeDownloads -= 1
            If laufendeDownloads = 0 Then TimerOnlineCheck.Enabled = timerEnabled
        End Try
    End Sub
End Class
