' Configures and runs one mjam order interface, and every settings key carries InstanzNr as a
' suffix so that several instances can sit side by side. Lade fills the form from the saved
' settings and then starts or stops the external MjamBrowser process according to the saved
' mjambrowser_aktiv flag. Orders arrive as XML files in the configured input folder, and
' FileImportCheck hands them to ExtractVorgangBradaVik.LoadFile. InstanzNr must be set before Lade
' runs, because every key and MjamStart1 read it.
Imports System.IO
Imports System.Runtime.InteropServices
Imports IntraSell_DLL
Imports IntraSell_Net_Base.ModuleLog
Imports IntraSell_Net_Base.dsVorgang

Public Class ucMjam
    Implements InterfaceSchnittstelle
    Dim settings As ClassSettings = New ClassSettings
    ''' <summary>
    ''' A single extractor is reused for every file, whether it comes from the watcher handler or
    ''' from FileImportCheck.
    ''' </summary>
    Dim ExtractVorgangBradaVik As ExtractVorgangBradaVik = New ExtractVorgangBradaVik()
    ' The MjamBrowser this control started; under Mono its process carries the runtime's name.
    Dim mjamBrowserProzessId As Integer


    ''' <summary>
    ''' Appended to each key, so with InstanzNr "2" the active flag is read from "mjam_aktiv2".
    ''' </summary>
    Public Property InstanzNr As String
    Public Function PopUpIcon() As Bitmap Implements InterfaceSchnittstelle.PopUpIcon
        Return My.Resources.mjam_logo
    End Function


    Public Function IsAktiv() As Boolean Implements InterfaceSchnittstelle.IsAktiv
        Return settings.ReadBoolean("mjam_aktiv" & InstanzNr)
    End Function

    Public Sub Lade() Implements InterfaceSchnittstelle.Lade
        Try
            ' MjamStart1 gets the instance number before the settings are loaded and before the
            ' browser is started.
            MjamStart1.InstanzNr = InstanzNr

            ModuleLog.WriteLog("LADE Mjam" & InstanzNr)
            LoadConfig()
            StartEndRestaurantPartner()

        Catch ex As Exception
            Log("Fehler in ucMjam:LoadConfig" & InstanzNr)
            Log(ex)
        End Try
    End Sub
    Public Sub StartEndRestaurantPartner()


        ' When the flag is on, any running browser is killed first, so a restart never leaves two
        ' browsers side by side.
        If IsRestaurantPartnerAktiv() Then
            Log("Start MjamBrowser\MjamBrowser.exe" & InstanzNr)

            KillMjamBrowser()

            ' The path comes from the variable MJAM_BROWSER_EXE, which falls back to the relative
            ' MjamBrowser folder, and is resolved through FolderUtil.Pfad.
            Dim exe As String = FolderUtil.Pfad(FunctionsVars.VarValue_Default("MJAM_BROWSER_EXE", "MjamBrowser\MjamBrowser.exe"))
            If Not File.Exists(exe) Then
                Dim o As OpenFileDialog = New OpenFileDialog()

                MessageBox.Show("Bitte Mjam Browser auswählen", "Mjam Browser nicht gefunden")

                o.ShowDialog()
                ' Only a chosen file whose name contains MjamBrowser.exe is taken and stored for
                ' later starts. Otherwise exe stays as it was, and the check below skips the
                ' start.
                If o.FileName.Contains("MjamBrowser.exe") Then
                    exe = o.FileName
                    FunctionsVars.SetVarValue("MJAM_BROWSER_EXE", exe)
                End If
            End If

            If File.Exists(exe) Then
                ' Shell returns the process ID that KillMjamBrowser uses later. The settings file
                ' goes in as a quoted configfile= argument, so the browser reads the same settings
                ' as this control.
                mjamBrowserProzessId = Shell(Path.GetFullPath(exe) & " ""configfile=" & Path.GetFullPath(ClassSettings.GetFileName()) & """", AppWinStyle.NormalFocus)
            End If
        Else
            KillMjamBrowser()
        End If


    End Sub

    ''' <summary>
    ''' Collects every process named MjamBrowser on the machine, not only this instance's browser,
    ''' and adds the remembered ID when it runs under another name.
    ''' </summary>
    Public Sub KillMjamBrowser()
        Dim s As Process() = Process.GetProcessesByName("MjamBrowser")
        If mjamBrowserProzessId <> 0 AndAlso Not s.Any(Function(x) x.Id = mjamBrowserProzessId) Then
            Try
                ' GetProcessById throws ArgumentException once the process has exited, and that
                ' case is left out.
                s = s.Append(Process.GetProcessById(mjamBrowserProzessId)).ToArray()
            Catch ex As ArgumentException
                ' It has exited already.
            End Try
        End If
        ' The ID is cleared before the kills, so a failed kill is not retried on the next call.
        mjamBrowserProzessId = 0
        For Each p As Process In s
            Try

                p.Kill()


                ' Waiting for the exit means that a new browser started right after this does not
                ' overlap the old one.
                p.WaitForExit()

            Catch ex As System.ComponentModel.Win32Exception
                ' Access errors and processes that have already exited are reported, and the loop
                ' goes on with the next process.
                ModuleMessages.HandleAppError(ex, "KillMjamBrowser", True)
            Catch ex As InvalidOperationException
                ModuleMessages.HandleAppError(ex, "KillMjamBrowser", True)
            End Try


        Next p
    End Sub


    Public Sub LoadConfig()
        Dim Folder As String
        Try
            ModuleLog.WriteLog("LadeConfig" & InstanzNr)

            Folder = settings.Read("mjam_in" & InstanzNr)
            CheckBoxMjam.Checked = settings.ReadBoolean("mjam_aktiv" & InstanzNr)
            MjamUsername.Text = settings.Read("mjam_username" & InstanzNr)
            MjamPassword.Text = settings.Read("mjam_passwort" & InstanzNr)


            ' Working folders are created only when an input folder is configured.
            If Not Folder Is Nothing Then
                FolderUtil.CreateWorkingFolders(Folder)
                TextBoxFolderIn.Text = settings.Read("mjam_in" & InstanzNr)
            End If
            ' A stored value that is not a number leaves the text box at its current value.
            If IsNumeric(settings.Read("mjam_tage" & InstanzNr)) Then
                TextBoxTage.Text = settings.Read("mjam_tage" & InstanzNr)
            End If
            cbAktivMjamBrowser.Checked = settings.ReadBoolean("mjambrowser_aktiv" & InstanzNr)

        Catch ex As Exception
            Log("Fehler in ucMjam:LoadConfig" & InstanzNr)
            Log(ex)
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Try

            ' The field's instance writes, so that its cached values, which the import and
            ' IsRestaurantPartnerAktiv read, are read afresh.
            Dim settings As ClassSettings = Me.settings
            settings.Write("mjam_in" & InstanzNr, TextBoxFolderIn.Text)
            settings.Write("mjam_username" & InstanzNr, MjamUsername.Text)
            settings.Write("mjam_passwort" & InstanzNr, MjamPassword.Text)

            ' A day count that is not a number is not written, so the previously saved count stays
            ' in force.
            If IsNumeric(TextBoxTage.Text) Then
                settings.Write("mjam_tage" & InstanzNr, TextBoxTage.Text)

            End If

            ' The mjam_aktiv flag is saved by CheckBoxMjam_Click, not here, and saving does not
            ' restart the browser.
            settings.Write("mjambrowser_aktiv" & InstanzNr, cbAktivMjamBrowser.Checked)

        Catch ex As Exception
            Log("Fehler in ucMjam:ButtonSave_Click")
            Log(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Imports the changed file only while the import checkbox is ticked. Errors from LoadFile are
    ''' only logged, while other errors are also shown in a message box.
    ''' </summary>
    Private Sub FileSystemWatcher1_Changed(sender As Object, e As FileSystemEventArgs)
        Try
            ModuleLog.WriteLog("Mjam Neue Datei: " & e.FullPath)
            If CheckBoxMjam.Checked Then

                ModuleLog.WriteLog("Mjam Neue Datei wird verarbeitet: " & e.FullPath)
                Dim File As String = e.FullPath
                If IO.File.Exists(File) Then
                    Try
                        ExtractVorgangBradaVik.LoadFile(File, Systems.mjam.ToString, Me, True)
                    Catch ex As Exception
                        ModuleLog.WriteLog(ex)
                    End Try

                End If

            End If
        Catch ex As Exception
            Log("Fehler in ucMjam:FileSystemWatcher1_Changed")
            Log(ex)
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub TimerFileImport_Tick(sender As Object, e As EventArgs)
        FileImportCheck()
    End Sub
    Public Sub FileImportCheck() Implements InterfaceSchnittstelle.FileImportCheck
        Try

            If CheckBoxMjam.Checked Then
                ' The label shows when the last check ran, in green.
                LabelLastCheck.Text = " um " & Now()
                LabelLastCheck.ForeColor = Color.Green
                Dim Folder As String
                Folder = settings.Read("mjam_in" & InstanzNr)

                ' Lists the XML files in the configured input folder.
                Dim files() As String = ModuleDOS.ListFilesInFolder(Folder, False, "xml")
                If Not files Is Nothing Then

                    For Each File As String In files
                        If IO.File.Exists(File) Then
                            Try
                                ExtractVorgangBradaVik.LoadFile(File, Systems.mjam.ToString, Me, True)
                            Catch ex As Exception
                                ModuleLog.WriteLog(ex)
                            End Try

                        End If

                        ' Only the first listed file is handled per call, so three waiting files
                        ' need three calls.
                        Exit For
                    Next

                End If
            Else
                LabelLastCheck.Text = "Keine File Prüfungen"
                LabelLastCheck.ForeColor = Color.Gray
            End If

        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            LabelLastCheck.Text = "Fehler " + ex.Message
            LabelLastCheck.ForeColor = Color.Red
        End Try


    End Sub


    ''' <summary>
    ''' Saves the flag and, when it is switched on, sets the autostart variable. Lade then reloads
    ''' the form and starts or stops the browser again.
    ''' </summary>
    Private Sub CheckBoxMjam_Click(sender As Object, e As EventArgs) Handles CheckBoxMjam.Click
        Try
            ModuleLog.WriteLog("mjam_aktiv is " & CheckBoxMjam.Checked)

            settings.Write("mjam_aktiv" & InstanzNr, CheckBoxMjam.Checked)

            If CheckBoxMjam.Checked Then
                FunctionsVars.SetVarValue("Online Bestellungen Lieferservice.at_autostart", "true")
            End If

            Lade()


        Catch ex As Exception
            Log("Fehler in ucMjam:CheckBoxLieferservice_Click")
            Log(ex)
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelMjamOnline.LinkClicked
        Try
            Process.Start("https://pos.9cookies.com/login")
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Process.Start("https://web.eu.restaurant-partners.com")
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try

    End Sub

    ''' <summary>
    ''' Hands the check of files that were not processed to NOKHandler, using the configured input
    ''' folder.
    ''' </summary>
    Public Sub FileNOKCheck() Implements InterfaceSchnittstelle.FileNOKCheck
        Dim Handler As NOKHandler = New NOKHandler(settings.Read("mjam_in" & InstanzNr))
        Handler.FileNOKCheck()
    End Sub

    Public Sub OrderImportiert(letzteNeueBestellung As buchvorgangRow) Implements InterfaceSchnittstelle.OrderImportiert

    End Sub

    Private Function IsRestaurantPartnerAktiv() As Boolean
        ' Reads the saved value, not the checkbox; a click on cbAktivMjamBrowser saves it first.
        Return settings.ReadBoolean("mjambrowser_aktiv" & InstanzNr)
    End Function

    ''' <summary>
    ''' The flag is written before StartEndRestaurantPartner runs, because that method reads the
    ''' saved value.
    ''' </summary>
    Private Sub cbAktivMjamBrowser_Click(sender As Object, e As EventArgs) Handles cbAktivMjamBrowser.Click
        settings.Write("mjambrowser_aktiv" & InstanzNr, cbAktivMjamBrowser.Checked)
        StartEndRestaurantPartner()
    End Sub
End Class
