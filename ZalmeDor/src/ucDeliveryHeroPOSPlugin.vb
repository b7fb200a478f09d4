' A settings and import control for one Delivery Hero plugin instance, in which every settings key
' ends with InstanzNr. Lade and LoadConfig copy the stored settings into the controls and switch
' the timer on or off to match the active checkbox. The click handlers write the settings back and
' then reload them. A timer tick or the test button downloads one order file through the client,
' and the converter writes it into the input folder. FileImportCheck then loads the xml files from
' that folder into the order system through ExtractVorgangBradaVik.
Imports IntraSell_DLL
Imports IntraSell_Net_Base
Imports Newtonsoft.Json

Public Class ucDeliveryHeroPOSPlugin
    Implements InterfaceSchnittstelle
    ''' <summary>
    ''' Shared by every handler; each key is a fixed prefix concatenated with InstanzNr.
    ''' </summary>
    Dim settings As New ClassSettings
    Dim ExtractVorgangBradaVik As New ExtractVorgangBradaVik

    ''' <summary>
    ''' Suffix for every settings key, so it must be set before Lade. Concatenating Nothing yields
    ''' the bare prefix key.
    ''' </summary>
    Public Property InstanzNr As String

    Public Function PopUpIcon() As Bitmap Implements InterfaceSchnittstelle.PopUpIcon
        Return My.Resources.mjam_logo
    End Function

    Public Function IsAktiv() As Boolean Implements InterfaceSchnittstelle.IsAktiv
        ' Reads the stored value, not the checkbox, so it reports what was last written.
        Return settings.ReadBoolean("DeliveryHero_POSPLUGIN_aktiv" & InstanzNr)
    End Function

    Public Sub Lade() Implements InterfaceSchnittstelle.Lade
        Try
            ' LoadConfig catches its own errors, so this catch only sees failures from the log
            ' call itself.
            IntraSell_DLL.ModuleLog.WriteLog("LADE " & "DeliveryHero" & InstanzNr)
            LoadConfig()
        Catch ex As Exception
            Log("Fehler in " & "ucDeliveryHeroPOSPlugin:LoadConfig" & InstanzNr)
            Log(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns Object. Callers convert it with CStr or pass it
    ''' on unchanged.
    ''' </summary>
    Public Function GetInFolder()
        Return settings.Read("DeliveryHero_POSPLUGIN_in" & InstanzNr)
    End Function

    Public Sub LoadConfig()
        Try
            IntraSell_DLL.ModuleLog.WriteLog("LadeConfig" & InstanzNr)

            Dim InFolder As String = GetInFolder()

            CheckBoxAktiv.Checked = settings.ReadBoolean("DeliveryHero_POSPLUGIN_aktiv" & InstanzNr)
            CheckBoxSandbox.Checked = settings.ReadBoolean("DeliveryHero_POSPLUGIN_sandbox" & InstanzNr)

            TextBoxRemoteId.Text = settings.Read("DeliveryHero_POSPLUGIN_restaurant_id" & InstanzNr)
            MjamUsername.Text = settings.Read("DeliveryHero_POSPLUGIN_restaurant_username" & InstanzNr)
            MjamPassword.Text = settings.Read("DeliveryHero_POSPLUGIN_restaurant_password" & InstanzNr)
            TextBoxAPIUrl.Text = settings.Read("DeliveryHero_POSPLUGIN_api_url" & InstanzNr)

            ' When no folder is stored, no folders are created and the textbox keeps its previous
            ' text.
            If InFolder IsNot Nothing Then
                FolderUtil.CreateWorkingFolders(InFolder)

                TextBoxFolderIn.Text = InFolder
            End If

            ' LoadConfig runs again after the active or sandbox checkbox is clicked, so the timer
            ' follows the stored active flag.
            TimerOnlineCheck.Enabled = CheckBoxAktiv.Checked

        Catch ex As Exception
            Log("Fehler in " & "ucDeliveryHeroPOSPlugin:LoadConfig" & InstanzNr)
            Log(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Try
            ' This local name stands for the settings field, whose cached values GetInFolder
            ' reads; writing through it reads them afresh. Aktiv, Sandbox and the API URL are
            ' not written here; their click handlers write them.
            Dim settings As ClassSettings = Me.settings

            settings.Write("DeliveryHero_POSPLUGIN_in" & InstanzNr, TextBoxFolderIn.Text)

            settings.Write("DeliveryHero_POSPLUGIN_restaurant_id" & InstanzNr, TextBoxRemoteId.Text)
            settings.Write("DeliveryHero_POSPLUGIN_restaurant_username" & InstanzNr, MjamUsername.Text)
            settings.Write("DeliveryHero_POSPLUGIN_restaurant_password" & InstanzNr, MjamPassword.Text)
        Catch ex As Exception
            Log("Fehler in " & "ucDeliveryHeroPOSPlugin:ButtonSave_Click")
            Log(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause in this class, so it runs only where it is attached as a handler.
    ''' </summary>
    Private Sub FileSystemWatcher1_Changed(sender As Object, e As IO.FileSystemEventArgs)
        Try
            WriteLog("DeliveryHero: Neue Datei: " & e.FullPath)

            If CheckBoxAktiv.Checked Then
                WriteLog("DeliveryHero: Neue Datei wird verarbeitet: " & e.FullPath)

                Dim file As String = e.FullPath

                ' The file may be gone by the time the event is handled; this check skips it then.
                If IO.File.Exists(file) Then
                    Try
                        ' A failing file is only logged, so the outer catch and the log entry for
                        ' the whole handler are not reached.
                        ExtractVorgangBradaVik.LoadFile(file, Systems.mjam.ToString, Me, True)
                    Catch ex As Exception
                        WriteLog(ex)
                    End Try
                End If
            End If
        Catch ex As Exception
            Log("Fehler in " & "ucDeliveryHeroPOSPlugin:FileSystemWatcher1_Changed")
            Log(ex)
        End Try
    End Sub

    Sub FileImportCheck() Implements InterfaceSchnittstelle.FileImportCheck
        Try
            If CheckBoxAktiv.Checked Then
                LabelLastCheck.Text = " um " & Now()
                LabelLastCheck.ForeColor = Color.Green

                ' Only files with the xml extension are listed, from the folder that LoadConfig
                ' prepared.
                Dim files As String() = ListFilesInFolder(CStr(GetInFolder()), False, "xml")

                If files IsNot Nothing Then
                    For Each file As String In files
                        If IO.File.Exists(file) Then
                            Try
                                ExtractVorgangBradaVik.LoadFile(file, Systems.mjam.ToString, Me, True)
                            Catch ex As Exception
                                WriteLog(ex)
                            End Try
                        End If

                        ' Stops after the first file, whether it was loaded, failed or no longer
                        ' existed. With three xml files waiting, three calls are needed to reach
                        ' all of them.
                        Exit For
                    Next
                End If
            Else
                LabelLastCheck.Text = "Keine File Prüfungen"
                LabelLastCheck.ForeColor = Color.Gray
            End If
        Catch ex As Exception
            WriteLog(ex)
            LabelLastCheck.Text = "Fehler " & ex.Message
            LabelLastCheck.ForeColor = Color.Red
        End Try
    End Sub

    Private Sub CheckBoxMjam_Click(sender As Object, e As EventArgs) Handles CheckBoxAktiv.Click
        Try
            ' Written before Lade so that LoadConfig reads the new value back into the checkbox
            ' and the timer.
            settings.Write("DeliveryHero_POSPLUGIN_aktiv" & InstanzNr, CheckBoxAktiv.Checked)

            If CheckBoxAktiv.Checked Then
                ' The autostart variable is only set to true here; unchecking the box leaves it
                ' unchanged.
                SetVarValue("Online Bestellungen Lieferservice.at_autostart", "true")
            End If

            Lade()
        Catch ex As Exception
            Log("Fehler in " & "ucDeliveryHeroPOSPlugin:CheckBoxLieferservice_Click")
            Log(ex)
            HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            System.Diagnostics.Process.Start("https://web.eu.restaurant-partners.com")
        Catch ex As Exception
            HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Sub FileNOKCheck() Implements InterfaceSchnittstelle.FileNOKCheck
        Dim NOKHandler As NOKHandler

        ' Uses the same key as GetInFolder, so it works on the folder that FileImportCheck reads.
        NOKHandler = New NOKHandler(settings.Read("DeliveryHero_POSPLUGIN_in" & InstanzNr))
        NOKHandler.FileNOKCheck()
    End Sub

    Private Sub TimerOnlineCheck_Tick(sender As Object, e As EventArgs) Handles TimerOnlineCheck.Tick
        ' The download turns the timer off while it awaits, so ticks do not start overlapping
        ' downloads.
        DownloadAndConvertJSONOrders()
    End Sub

    ''' <summary>
    ''' Shows the message in both labels; DownloadAndConvertJSONOrders and OrderImportiert report
    ''' through here.
    ''' </summary>
    Private Sub HandleError(ex As Exception)
        WriteLog(ex)
        LabelLastCheck.Text = "Fehler " & ex.Message
        LabelLastCheck.ForeColor = Color.Red
        LabelErrors.Text = ex.Message
        LabelErrors.ForeColor = Color.Red
    End Sub

    Private Sub CheckBoxSandbox_Click(sender As Object, e As EventArgs) Handles CheckBoxSandbox.Click
        Try
            If CheckBoxSandbox.Checked Then
                ' The URL setting is written before LoadConfig, so TextBoxAPIUrl shows the URL
                ' that matches the checkbox.
                settings.Write("DeliveryHero_POSPLUGIN_api_url" & InstanzNr, "https://localhost:44398/")
            Else
                settings.Write("DeliveryHero_POSPLUGIN_api_url" & InstanzNr, "https://www.pluginhost.example/DeliveryHeroPOSPlugin/")
            End If

            settings.Write("DeliveryHero_POSPLUGIN_sandbox" & InstanzNr, CheckBoxSandbox.Checked)

            LoadConfig()
        Catch ex As Exception
            HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Private Sub ButtonTestDownload_Click(sender As Object, e As EventArgs) Handles ButtonTestDownload.Click
        DownloadAndConvertJSONOrders()
    End Sub

    Private Sub ButtonConfirm_Click(sender As Object, e As EventArgs) Handles ButtonConfirm.Click

    End Sub

    ''' <summary>
    ''' One converter and one client serve every download, including overlapping ones.
    ''' </summary>
    Private converter As New ClassDeliveryHeroToLieferservice
    Private client As New DeliveryHeroPOSPluginClient
    ''' <summary>
    ''' Number of downloads currently running; only the first one saves the timer state and only the
    ''' last one restores it.
    ''' </summary>
    Private laufendeDownloads As Integer
    Private toggleEnabled As Boolean

    Public Sub OrderImportiert(letzteNeueBestellung As dsVorgang.buchvorgangRow) Implements InterfaceSchnittstelle.OrderImportiert
        Try
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' As an Async Sub it is not awaited by its callers, so every error must be caught inside and
    ''' shown through HandleError.
    ''' </summary>
    Private Async Sub DownloadAndConvertJSONOrders()
        ' The timer state is captured before it is disabled, by the first of downloads that
        ' overlap. The Finally of the last one then restores it, so a manual download while the
        ' timer is off leaves it off, and one started while a tick's download awaits leaves it on.
        If laufendeDownloads = 0 Then toggleEnabled = TimerOnlineCheck.Enabled
        laufendeDownloads += 1

        Try
            ' When the plugin is inactive nothing is downloaded, but Finally still runs and
            ' restores the saved timer state.
            If CheckBoxAktiv.Checked Then
                TimerOnlineCheck.Enabled = False

                LabelLastCheck.Text = "Online Prüfung um " & Now()
                LabelLastCheck.ForeColor = Color.Green

                'Orders als Files runterladen
                Dim FileNameJSON As String = Await client.GetOrderAsFileAsync(CheckBoxSandbox.Checked, InstanzNr)

                ' Nothing means no order was returned, and the label keeps the check time.
                ' Otherwise the converter writes the file into the input folder for
                ' FileImportCheck.
                If FileNameJSON IsNot Nothing Then
                    'Abholauftrag in InFile konvertieren
                    converter.Convert(GetInFolder(), FileNameJSON)

                    LabelLastCheck.Text = FileNameJSON & " Order konvertiert."
                    LabelLastCheck.ForeColor = Color.Blue
                End If
            End If

        Catch ex As Exception
            HandleError(ex)
        Finally
            ' Example: with the timer on, a tick raises the count to 1 and saves True. A test
            ' click during the await raises it to 2 without saving again. The first download to
            ' finish lowers the count to 1, and the last one lowers it to 0 and switches the timer
            ' back on.
            laufendeDownloads -= 1
            If laufendeDownloads = 0 Then TimerOnlineCheck.Enabled = toggleEnabled
        End Try
    End Sub

End Class
