' Hosts the order-interface plugins, shows an on-screen popup for each queued incoming order and a
' dialog plus e-mail for each queued import error. Startup runs in a fixed order: logging, config
' and connection string, database init and SQL upgrades, plugin loading, an optional second
' instance, then one FileNOKChecks pass. A command-line argument matching Systems.mjam switches
' this process into a standalone mode where only the Mjam tab stays and it runs as instance 2.
' Timers then drain ListPopUps and ListErrors one entry per tick and poll every loaded, active
' plugin for file imports.
Imports IntraSell_Net_Base
Imports IntraSell_Net_Web_Data_DLL
Imports IntraSell_DLL

Public Class FormStart
    Inherits AbstractForm

    ''' <summary>
    ''' Drained front-first by CheckAndShowVorgang, one entry per timer tick, so five pending orders
    ''' take five ticks to appear.
    ''' </summary>
    Public ListPopUps As New List(Of ExternalOrder)
    ''' <summary>
    ''' Drained the same way, one message per tick, by CheckImportErrors.
    ''' </summary>
    Public ListErrors As New List(Of String)
    Private lastPopUp
    Dim settings As New ClassSettings

    ''' <summary>
    ''' Holds only plugins whose Lade succeeded; FileImportChecks and FileNOKChecks iterate this
    ''' list, so a plugin that failed to load or whose tab was removed is never polled.
    ''' </summary>
    Private ListPlugins As New List(Of InterfaceSchnittstelle)
    Private UserInteraction As New IntraSellCommandListener

    Public Sub CheckAndShowVorgang()
        Try
            ' Updated on every tick even with an empty queue, so the label shows the timer loop is
            ' alive; on failure it turns red with the message.
            LabelLastUIUpdate.Text = "UI Update um " & Now()
            LabelLastUIUpdate.ForeColor = Color.Green

            If ListPopUps.Count > 0 Then
                ' Ermittlung aktuelles PopUp Icon:
                Dim intraSellOrder As IntraSell_Net_Base.dsVorgang.buchvorgangRow = ListPopUps(0).intraSellOrder
                Dim icon As Bitmap = ListPopUps(0).interfaceSchnittstelle.PopUpIcon()
                Dim woher As String = intraSellOrder.Woher.ToLower
                ' Nun das POPUP anzeigen, es kommt von xyz:
                Dim Zustellzeit As String = ""
                Dim shownPopUp As IntraSell_Net_Base.PopUp
                Try
                    ' If the conversion throws, Zustellzeit stays empty and the popup text is just
                    ' TransportMethode followed by a space.
                    Zustellzeit = CStr(intraSellOrder.Zustellzeit)
                Catch ex As Exception
                End Try
                shownPopUp = IntraSell_Net_Base.PopUp.ShowPopUp(woher, intraSellOrder.Woher, intraSellOrder.Typ, intraSellOrder.Nummer, intraSellOrder.TransportMethode & " " & Zustellzeit, icon)
                ' Removed only after ShowPopUp returns; if anything above throws, the entry stays
                ' at index 0 and is retried on the next tick.
                ListPopUps.RemoveAt(0)
            End If

        Catch ex As Exception
            LabelLastUIUpdate.Text = ex.Message
            LabelLastUIUpdate.ForeColor = Color.Red
        End Try
    End Sub


    Public Sub CheckImportErrors()
        If ListErrors.Count > 0 Then
            Dim errormsg As String = ListErrors(0)
            ' MsgBox Fehlermeldung anzeigen
            Dim ach As New Achtung
            ach.Show()
            ach.ShowError("Import Fehler", errormsg, Nothing)
            ach.TopMost = True
            ' The message leaves the queue before mailing, so a failing mail never makes the same
            ' dialog reappear.
            ListErrors.RemoveAt(0)
            ' eMail aussenden
            Try
                ' Schick eine Info per eMail
                Dim notifUploadFehler As New ServiceSMS.KundenNotifizierung
                notifUploadFehler.EmailBetreff = FunctionsVars.VarValue("FIRMA") & " Import Fehler"
                notifUploadFehler.Nachricht = errormsg
                ' Any mail failure is swallowed without logging.
                ErrorMailer.SendSync(notifUploadFehler)
            Catch ex As Exception
            End Try
        End If
    End Sub


    Public Function GetConnString() As String
        ' Same key that LoadConfig and ButtonSaveSettings_Click use.
        Return settings.Read("intrasell_daten_2_ConnectionString")
    End Function

    Public Sub PushLog(logline As String)
        Try
            ' Invoke runs the delegate on the UI thread and waits for it, since log events can
            ' arrive from other threads.
            txtLog.Invoke(Sub()
                              If (txtLog.Text.Length > 10000) Then
                                  ' Keeps the tail so the box stays near 10000 characters after
                                  ' appending: at 10050 characters and a 50-character line, 9950
                                  ' are kept, giving 10000.
                                  txtLog.Text = Strings.Right(txtLog.Text, 10000 - logline.Length)
                              End If
                              txtLog.AppendText(logline)
                          End Sub)
        Catch ex As Exception
            ' maybe problem with main thread being destroyed, just ignore.
        End Try
    End Sub

    Private Sub FormStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Ermittle die Kommando Aufrufparameter: starte ich als Haupt-ZalmeDor.exe oder als Workhorse (Click&Collect)?
            Dim sCommandLineArgs() As String = Environment.GetCommandLineArgs()
            ' True for the workhorse process launched by LadeMjam2Instanz or
            ' ButtonZweiteMjamInstanz_Click.
            Dim IsMjamStandAlone As Boolean = sCommandLineArgs.Contains(Systems.mjam.ToString)

            ' logging: init semaphore file
            IntraSell_DLL.ModuleLog.Init("zalmedor.log")
            AddHandler IntraSell_DLL.ModuleLog.LogEvent, AddressOf PushLog

            ' I. Config Einstellung laden:
            IntraSell_Net_Base.ModuleLog.Log("FormStart_Load")

            ' Vor allem Connection
            LoadConfig()
            IntraSell_Net_Base.ModuleLog.Log("Config loaded")

            IntraSell_Net_Base.ModuleLog.Log("After new IntraSellConn")
            ' The connection is closed again in the Finally below, whether startup succeeds or
            ' fails.
            ModuleGlobal.intrasell.Init(GetConnString())
            ModuleCommons.appPath = IO.Path.GetDirectoryName(Application.ExecutablePath) & "\"
            Try
                ' SQL Datein/Upgrades abarbeiten
                IntraSell_Net_Base.ModuleLog.Log("ProcessAllSQLFilesStatic")
                ' A failed upgrade is logged and shown, but startup continues to plugin loading.
                ClassDBUpgrade.ProcessAllSQLFilesStatic()
                IntraSell_Net_Base.ModuleLog.Log("SQL Files loaded")
            Catch ex As Exception
                IntraSell_Net_Base.ModuleLog.Log("SQL Files could not be loaded, because of " & ex.Message)
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try


            ' II. UI Zusammenstellen:
            ' Hide older Bindingnavigator
            ParentBindingNavigator.Visible = False

            ' Laden simple: 
            LadePlugins(IsMjamStandAlone)
            LadeMjam2Instanz(IsMjamStandAlone)

            UserInteraction.Init()
        Catch ex As Exception
            IntraSell_Net_Base.ModuleLog.Log("Exception during start " & ex.Message)
            IntraSell_Net_Base.ModuleLog.Log(ex.StackTrace)

            ' Any exception above skips the remaining startup steps, including plugin loading and
            ' UserInteraction.Init.
            HandleAppError(ex)
        Finally
            ModuleGlobal.intrasell.CloseConn()
        End Try

        Try
            ' Runs even after a failed startup, in its own Try so its error is reported
            ' separately.
            FileNOKChecks()
        Catch ex As Exception
            HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Private Sub LadePlugins(IsMjamStandAlone As Boolean)

        LadePlugin(UcLieferservice_POSAPI1, TabPageLieferservicePOSAPI, IsMjamStandAlone)
        LadePlugin(UcLieferservice_POSAPI2, TabPageLieferservicePOSAPI2, IsMjamStandAlone)
        LadePlugin(UcDeliveryHeroPOSPlugin1, TabPageDeliveryHeroPOSPlugin, IsMjamStandAlone)

        LadePlugin(UcVIP1, TabPageVIP, IsMjamStandAlone)
        LadePlugin(UcAppSmart1, TabPageAppSmart, IsMjamStandAlone)
        LadePlugin(UcHungryLama1, TabPageHungryLama, IsMjamStandAlone)
        LadePlugin(UcLieferservice1, TabPageLieferservice, IsMjamStandAlone)
        LadePlugin(UcEssenservice1, TabPageEssenservice, IsMjamStandAlone)
        LadePlugin(UcTalnorio1, TabPageTalnorio, IsMjamStandAlone)

        ' Loaded in both modes; in standalone mode StartMjam2Modus calls Lade a second time after
        ' setting InstanzNr to 2.
        Try
            UcMjam1.Lade()
            ListPlugins.Add(UcMjam1)
        Catch ex As Exception
            IntraSell_Net_Base.ModuleLog.Log("Cannot load UcMjam1, because of " & ex.Message)
        End Try
    End Sub

    Public Sub LadePlugin(plugin As InterfaceSchnittstelle, tabPage As TabPage, IsMjamStandAlone As Boolean)
        Try
            ' Normal mode loads and registers the plugin; standalone mode only removes its tab, so
            ' it is neither loaded nor polled.
            If IsMjamStandAlone = False Then
                plugin.Lade()
                ListPlugins.Add(plugin)
            Else
                ' Nur wenn Mjam stand alone als Click&Collect Workhorse an den Start geht
                Try
                    ' Standalone, ohne dass ein anderer Reiter als Mjam geladen wird.
                    TabControlPlugins.TabPages.Remove(tabPage)
                Catch ex As Exception
                    HandleAppError(ex, "StartMjam2Modus")
                End Try
            End If
        Catch ex As Exception
            ' A plugin whose Lade throws is logged and left out of ListPlugins.
            IntraSell_Net_Base.ModuleLog.Log("Cannot load " & plugin.ToString & ", because of " & ex.Message)
        End Try
    End Sub

    Private Sub LadeMjam2Instanz(isMjamStandAlone As Boolean)
        If isMjamStandAlone = True Then
            StartMjam2Modus()
        Else
            ' With mjam_aktiv2 set, the workhorse is launched whether or not the user chooses to
            ' kill other instances.
            If settings.ReadBoolean("mjam_aktiv2") = True Then
                If MsgBox("ZalmeDor ist bereits aktiv, möchten Sie es beenden?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    KillZalmeDor()
                End If
                ' Click&Collect Order Handling, starte einen zusätzlichen "Workhorse"
                Shell(Reflection.Assembly.GetExecutingAssembly().Location & " ""configfile=" & IO.Path.GetFullPath(ClassSettings.GetFileName()) & """ mjam", AppWinStyle.NormalFocus)
            End If
        End If
    End Sub

    Public Sub KillZalmeDor()
        For Each p As Process In Process.GetProcessesByName("ZalmeDor")
            ' The running instance itself is spared: it goes on to start the second instance.
            If p.Id = Process.GetCurrentProcess().Id Then Continue For
            Try
                ' A Win32Exception from Kill or WaitForExit is swallowed and the loop moves to the
                ' next process.
                p.Kill()
                p.WaitForExit()
            Catch win32Ex As ComponentModel.Win32Exception
            Catch ex2 As InvalidOperationException
                ' process already exited
            End Try
        Next p
    End Sub

    Public Sub LoadConfig()
        Try
            IntraSell_Net_Base.ModuleLog.Log("LoadConfig")
            ' With no stored connection string nothing is changed and the app config's existing
            ' value stays in effect.
            If FunctionsDB.IsNull(settings.Read("intrasell_daten_2_ConnectionString")) Then
            Else
                Dim ConnString = settings.Read("intrasell_daten_2_ConnectionString")

                AppConfigFileSettings.UpdateAppSettings(
                    "ZalmeDor.My.MySettings.intrasell_daten_2ConnectionString", ConnString)
                ' Reload makes My.Settings pick up the value just written to the config file.
                My.Settings.Reload()
                TextBoxIntraSell.Text = ConnString
                SetConnection(ConnString)
            End If
        Catch ex As Exception
            IntraSell_Net_Base.ModuleLog.Log("Cannot load config, because of " & ex.Message)
        End Try
    End Sub

    Private Sub ButtonSaveSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            My.Settings.intrasell_daten_2ConnectionString = TextBoxIntraSell.Text
            ' Written to both stores; the ClassSettings value is what LoadConfig reads on the next
            ' start.
            settings.Write("intrasell_daten_2_ConnectionString", TextBoxIntraSell.Text)
        Catch ex As Exception
            IntraSell_Net_Base.ModuleLog.Log("Cannot save config, because of " & ex.Message)
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRefresh.Tick
        ' Each tick shows at most one popup and one error dialog.
        CheckAndShowVorgang()
        CheckImportErrors()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shows a popup with fixed sample values.
        IntraSell_Net_Base.PopUp.ShowPopUp("vip", "woher", "AR", "123", "zu Fuss Zustellung 22.04.2022 15:33:35",
                                           My.Resources.VIP)

    End Sub

    Private Sub FormStart_Verlassen() Handles Me.Verlassen
        Try
            ' Leaving minimizes the window instead of closing it, so the interfaces keep running.
            WindowState = FormWindowState.Minimized
        Catch ex As Exception
            HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Private Sub ButtonBeenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBeenden.Click
        If MessageBox.Show("Das wird alle Schnittstellen beenden. Sie bekommen keine Orders mehr!", "Beenden", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Closing happens only after an explicit Yes.
            Me.Close()
        End If
    End Sub

    Public Sub StartMjam2Modus()
        Try
            IntraSell_Net_Base.ModuleLog.Log("StartMjam2Modus")
            ' Verändere die Aussehungen, denn das Fenster ist keine Instanz 1 mehr
            Text = "MJAM MODUS " & Text
            ' Vergib InstanzId "2"
            UcMjam1.InstanzNr = 2
            ' Focus-Aufmerksamkeit auf das Mjam Plugin lenken
            TabPageMjam.Focus()
            TabControlPlugins.SelectedTab = TabPageMjam
            ' Mjam Standalone laden:
            UcMjam1.Lade()
        Catch ex As Exception
            HandleAppError(ex, "StartMjam2Modus")
        End Try
    End Sub

    Private Sub ButtonZweiteMjamInstanz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZweiteMjamInstanz.Click
        ' Same launch as in LadeMjam2Instanz, but without asking to kill running instances.
        Shell(Reflection.Assembly.GetExecutingAssembly().Location & " ""configfile=" & IO.Path.GetFullPath(ClassSettings.GetFileName()) & """ mjam", AppWinStyle.NormalFocus)
    End Sub

    Private Sub TimerFileImport_Tick(sender As Object, e As EventArgs) Handles TimerFileImport.Tick
        FileImportChecks()
    End Sub

    Public Sub FileImportChecks()
        Try
            ' An exception from one plugin ends the loop for this tick, so plugins later in the
            ' list are skipped until the next tick.
            For Each pluginObj In Me.ListPlugins
                If pluginObj.IsAktiv Then
                    pluginObj.FileImportCheck()
                End If
            Next pluginObj
        Catch ex As Exception
            HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Public Sub FileNOKChecks()
        Try
            For Each pluginObj In Me.ListPlugins
                ' Same per-plugin rule as FileImportChecks: only active plugins, and one exception
                ' stops the remaining ones.
                If pluginObj.IsAktiv Then
                    pluginObj.FileNOKCheck()
                End If
            Next pluginObj
        Catch ex As Exception
            HandleAppError(ex, Nothing, True)
        End Try
    End Sub


End Class
