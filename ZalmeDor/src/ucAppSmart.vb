' Settings and polling panel for one online order source, plugged into the host through
' InterfaceSchnittstelle. Lade fills the controls from stored settings through LoadConfig, and
' saving or clicking the active box writes settings back and calls Lade again. While active,
' TimerOnlineCheck runs DownloadAndConvertOrdersAsync, which fetches an order file through
' AppSmartClient, copies it into the input folder and passes it to the converter. FileImportCheck
' then picks XML files from that folder and loads them through ExtractVorgangBradaVik. Every step
' reads the input folder from the shared settings field, and errors go to the log and the status
' labels instead of propagating.
Imports IntraSell_DLL
Imports IntraSell_Net_Base
Imports IntraSell_Net_Web_Data_DLL

Public Class ucAppSmart
    Implements InterfaceSchnittstelle

    Private geladeneDataien As New List(Of String)
    Private settings As New ClassSettings
    ''' <summary>
    ''' Turns a written order file in the input folder into the import format; called only from
    ''' WriteOrderToFileAndConvert.
    ''' </summary>
    Private converter As New ClassAppSmartToLieferservice
    Private extractVorgangBradaVik As New ExtractVorgangBradaVik
    ''' <summary>
    ''' Shared by timer ticks and the convert button; the timer is switched off during each fetch,
    ''' so timer ticks do not start overlapping fetches.
    ''' </summary>
    Private client As New AppSmartClient
    Public Function PopUpIcon() As Bitmap Implements InterfaceSchnittstelle.PopUpIcon
        Return My.Resources.app_smart
    End Function

    Public Function IsAktiv() As Boolean Implements InterfaceSchnittstelle.IsAktiv
        Return settings.ReadBoolean("appsmart_aktiv")
    End Function

    Public Sub Lade() Implements InterfaceSchnittstelle.Lade
        Try
            WriteLog("LADE appsmart")
            LoadConfig()
        Catch ex As Exception
            WriteLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A stored value of Nothing counts as missing: the box shows a red placeholder and the active
    ''' box is cleared on screen only, which also leaves the timer off and skips folder creation.
    ''' The stored active flag stays unchanged.
    ''' </summary>
    Public Sub LoadConfig()
        Try
            Dim InDir As String = settings.Read("appsmart_in")
            CheckBoxAktiv.Checked = settings.ReadBoolean("appsmart_aktiv")
            ' With no stored folder the textbox content is used, so CreateWorkingFolders still
            ' gets a path.
            If InDir IsNot Nothing Then
                TextBoxFolderIn.Text = InDir
            Else
                InDir = TextBoxFolderIn.Text
            End If

            ' The text is set first and replaced by the placeholder below when the setting is
            ' missing.
            TextBoxBenutzer.Text = settings.Read("appsmart_benutzer")
            If settings.Read("appsmart_benutzer") Is Nothing Then
                TextBoxBenutzer.BackColor = Color.Red
                TextBoxBenutzer.Text = "Ihre appsmart Benutzer hier ..."
                CheckBoxAktiv.Checked = False
            End If

            TextBoxPasswort.Text = settings.Read("appsmart_passwort")
            If settings.Read("appsmart_passwort") Is Nothing Then
                TextBoxPasswort.BackColor = Color.Red
                TextBoxPasswort.Text = "Ihre appsmart Passwort hier ..."
                CheckBoxAktiv.Checked = False
            End If

            TextBoxToken.Text = settings.Read("appsmart_token")
            If settings.Read("appsmart_token") Is Nothing Then
                TextBoxToken.BackColor = Color.Red
                TextBoxToken.Text = "Ihre appsmart Token hier ..."
                CheckBoxAktiv.Checked = False
            End If

            TextBoxBranchID.Text = settings.Read("appsmart_branch_id")

            Dim apiURL = settings.Read("appsmart_api_url")
            If apiURL Is Nothing Then
                apiURL = TextBoxAPIURL.Text
            Else
                TextBoxAPIURL.Text = apiURL
            End If


            If (CheckBoxAktiv.Checked) Then
                FolderUtil.CreateWorkingFolders(InDir)
            End If

            ' Polling follows the on-screen box as adjusted above, so missing credentials stop the
            ' timer even if the stored flag is true.
            TimerOnlineCheck.Enabled = CheckBoxAktiv.Checked
        Catch ex As Exception
            WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Try
            ' An entered code is stored only when it equals Systems.appsmart.ToString; otherwise
            ' saving stops before any setting is written. Once stored, the prompt is skipped.
            Dim lizenzcode As String = VarValue_Default("appsmart_lizenz", "")
            If lizenzcode = "" Then
                lizenzcode = InputBox("Lizenzcode", "Lizenz")
                If lizenzcode <> Systems.appsmart.ToString Then
                    MsgBox("Sie haben keine Lizenz erworben! Bitte ihren Betreuer kontaktieren.")
                    Exit Sub
                Else
                    SetVarValue("appsmart_lizenz", lizenzcode)
                End If
            End If

            ' All field values are written as shown, placeholders included; Lade afterwards
            ' refreshes the controls and timer from the settings.
            Dim sett As New ClassSettings
            sett.Write("appsmart_in", TextBoxFolderIn.Text)

            sett.Write("appsmart_benutzer", TextBoxBenutzer.Text)
            sett.Write("appsmart_passwort", TextBoxPasswort.Text)
            sett.Write("appsmart_token", TextBoxToken.Text)
            sett.Write("appsmart_api_url", TextBoxAPIURL.Text)

            sett.Write("appsmart_branch_id", TextBoxBranchID.Text)
            Lade()
        Catch ex As Exception
            WriteLog(ex)
            HandleError(ex)
        End Try
    End Sub


    Public Sub FileImportCheck() Implements InterfaceSchnittstelle.FileImportCheck
        Try
            If CheckBoxAktiv.Checked = True Then
                LabelLastCheck.Text = "Letzte File Prüfung um " & Now()
                LabelLastCheck.ForeColor = Color.Green

                ' Reads the folder from settings rather than the textbox, so unsaved edits have no
                ' effect here.
                Dim inDir As String = settings.Read("appsmart_in")
                Dim filelist() As String = ModuleDOS.ListFilesInFolder(inDir, False, "xml")

                If filelist IsNot Nothing Then
                    ' The loop exits after its first entry, so each check handles at most one
                    ' file; a file that fails is logged and the next check starts again from the
                    ' list.
                    For Each datei As String In filelist
                        If IO.File.Exists(datei) Then
                            Try
                                extractVorgangBradaVik.LoadFile(datei, Systems.appsmart.ToString(), Me, True)
                            Catch ex As Exception
                                WriteLog(ex)
                                HandleAppError(ex, Nothing, False)
                            End Try
                        End If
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

    ''' <summary>
    ''' Wired to Click, so the stored flag changes only on user clicks, not when LoadConfig sets
    ''' Checked in code.
    ''' </summary>
    Private Sub CheckBoxLieferservice_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAktiv.Click
        Try
            settings.Write("appsmart_aktiv", CheckBoxAktiv.Checked)
            If CheckBoxAktiv.Checked Then
                ' Turning the source on also stores an autostart flag in the host variables;
                ' turning it off leaves that flag as it is.
                FunctionsVars.SetVarValue("Online Bestellungen Lieferservice.at_autostart", "true")
            End If
            Lade()

        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Private Sub TimerOnlineCheck_Tick(sender As Object, e As EventArgs) Handles TimerOnlineCheck.Tick
        Try
            DownloadAndConvertOrdersAsync()

        Catch ex As Exception
            WriteLog(ex)
            HandleError(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Strings of length 0 or 1 are skipped. The file name is the folder text joined directly with
    ''' a timestamp and ".xml.debug", so the stored folder needs a trailing separator to put the
    ''' file inside it; two orders within the same second share a name, and the later write replaces
    ''' the earlier file.
    ''' </summary>
    Private Sub WriteOrderToFileAndConvert(orderXML As String)
        Try
            If orderXML.Length > 1 Then
                Dim orderFile As String = settings.Read("appsmart_in") + Format(Now(), "yyyyMMdd_HHmmss") + ".xml.debug"
                IO.File.WriteAllText(orderFile, orderXML)
                Log("Neue appsmart Datei " & orderFile)

                converter.Convert(settings.Read("appsmart_in"), orderFile, False)
            End If
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub


    Private Sub ButtonImportfile_Click(sender As Object, e As EventArgs) Handles ButtonImportfile.Click
        Try
            Dim openFile As New OpenFileDialog()

            openFile.ShowDialog()

            Dim fileImport As String = openFile.FileName
            If IO.File.Exists(fileImport) Then
                ' The import result is not used; failures surface only as exceptions caught below.
                Dim r = ModuleImportVorgang.ImportFile(fileImport, Systems.appsmart.ToString)
            End If
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Private Sub ButtonConvert_Click(sender As Object, e As EventArgs) Handles ButtonConvert.Click
        Try
            DownloadAndConvertOrdersAsync()
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills sandbox values into the fields without saving; Save must be pressed to store them.
    ''' Unchecking only swaps the API address and keeps the other fields.
    ''' </summary>
    Private Sub CheckBoxSandbox_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSandbox.MouseClick
        Try
            If CheckBoxSandbox.Checked Then
                TextBoxAPIURL.Text = "https://dev.delivery-app.app-smart.services"
                TextBoxBenutzer.Text = "posdemo"
                TextBoxPasswort.Text = "YOUR_PASSWORD"
                TextBoxToken.Text = "YOUR_API_TOKEN"
                TextBoxBranchID.Text = "1770"
            Else
                TextBoxAPIURL.Text = "https://delivery-app.app-smart.services"
            End If
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any exception while logging or updating labels is dropped, so the error path itself never
    ''' throws out of an event handler.
    ''' </summary>
    Private Sub HandleError(ex As Exception)
        Try
            WriteLog(ex)
            LabelLastCheck.Text = "Fehler " & ex.Message
            LabelLastCheck.ForeColor = Color.Red
            LabelErrors.Text = ex.Message
            LabelErrors.ForeColor = Color.Red
        Catch exx As Exception
        End Try
    End Sub

    Private Sub LinkLabelDev_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelDev.LinkClicked
        Process.Start("https://hermes-dev.devteam.win/-wiesbaden-7/1770/")

    End Sub

    Private Sub LinkLabelProd_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelProd.LinkClicked
        Process.Start("https://hermes.ordersmart.de/")

    End Sub

    Public Sub FileNOKCheck() Implements InterfaceSchnittstelle.FileNOKCheck
        ' Delegates failed-file handling to NOKHandler for the stored input folder.
        Dim h As New NOKHandler(settings.Read("appsmart_in"))
        h.FileNOKCheck()
    End Sub

    Public Sub OrderImportiert(letzteNeueBestellung As dsVorgang.buchvorgangRow) Implements InterfaceSchnittstelle.OrderImportiert
        Try

        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Private Async Sub DownloadAndConvertOrdersAsync()
        ' The timer state is captured before the check and restored in Finally, so a fetch that
        ' throws still turns polling back on if it was on at the start.
        Dim oldState = TimerOnlineCheck.Enabled
        Try
            If CheckBoxAktiv.Checked = True Then
                ' Disabled during the await so later ticks cannot start a second fetch while this
                ' one runs.
                TimerOnlineCheck.Enabled = False

                LabelLastCheck.Text = "Online Prüfung um " & Now()
                LabelLastCheck.ForeColor = Color.Green
                Dim getAppSmartFileTask As Task(Of String) = client.GetOrderAsFileAsync("id")
                ' The awaited result is treated as a file path; its text is read and rewritten
                ' into the input folder for conversion.
                Dim fileID As String = Await getAppSmartFileTask
                If fileID IsNot Nothing Then
                    WriteOrderToFileAndConvert(System.IO.File.ReadAllText(fileID))
                End If

            End If
        Catch ex As Exception
            HandleError(ex)
        Finally
            TimerOnlineCheck.Enabled = oldState
        End Try
    End Sub

End Class
