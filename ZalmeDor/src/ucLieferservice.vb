' Polls a configured input folder for XML order files and passes them to ExtractVorgangBradaVik
' for import, exposed through InterfaceSchnittstelle. The settings "bradavik_in" (the folder) and
' "bradavik_aktiv" (on or off) live in one ClassSettings instance, and LoadConfig copies them into
' the text box, the checkbox and the timer. Each timer tick reloads the config and then runs
' FileImportCheck, so a changed setting takes effect on the next tick. Clicking the checkbox
' writes the on/off flag back and reloads, which starts or stops the timer.
Imports System.IO
Imports IntraSell_DLL
Imports IntraSell_Net_Base

Public Class ucLieferservice

    Implements InterfaceSchnittstelle

    ''' <summary>
    ''' Full paths already seen by FileSystemWatcher1_Changed. Entries are only ever added, so each
    ''' path is handled at most once while the control exists.
    ''' </summary>
    Dim geladeneDataien As New List(Of String)
    Dim settings As New ClassSettings
    Dim extractVorgangBradaVik As New ExtractVorgangBradaVik
    ''' <summary>
    ''' Last folder copied into TextBoxFolderIn. It starts as Nothing, so the first stored folder
    ''' that LoadConfig reads is always applied.
    ''' </summary>
    Dim geladenerOrdner As String


    Private Sub ucLieferservice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Function PopUpIcon() As Bitmap Implements InterfaceSchnittstelle.PopUpIcon
        Return My.Resources.Lieferservice
    End Function

    ''' <summary>
    ''' Reads the stored flag, not the checkbox, so the two can differ until LoadConfig syncs them.
    ''' </summary>
    Public Function IsAktiv() As Boolean Implements InterfaceSchnittstelle.IsAktiv
        Dim functionReturnValue As Boolean
        functionReturnValue = settings.ReadBoolean("bradavik_aktiv")
        Return functionReturnValue
    End Function
    Public Sub Lade() Implements InterfaceSchnittstelle.Lade
        Try
            ModuleLog.WriteLog("LADE Lieferservice")
            ' Errors inside LoadConfig are caught and shown there in a message box, so they never
            ' reach this log.
            LoadConfig()
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
        End Try


    End Sub
    Public Sub LoadConfig()

        Try

            Dim x = settings.Read("bradavik_in")
            CheckBoxLieferservice.Checked = settings.ReadBoolean("bradavik_aktiv")


            ' If "bradavik_in" is unset, the default folder from the designer stays. The box is set
            ' only when the stored folder changed, so a reload by the timer keeps an unsaved edit.
            If Not x Is Nothing AndAlso Not String.Equals(x, geladenerOrdner) Then
                TextBoxFolderIn.Text = x
                geladenerOrdner = x
            End If

            ' The timer follows the stored flag. When the flag is false, ticks stop, and no
            ' further automatic reloads or imports run until the checkbox turns it back on.
            TimerOrderImportLieferservice.Enabled = IsAktiv()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Try
            ' The field's instance writes, so that its cached values, which LoadConfig reads, are
            ' read afresh.
            Dim o As ClassSettings = settings

            o.Write("bradavik_in", TextBoxFolderIn.Text)

            ucLieferservice_Load(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub



    Private Sub FileSystemWatcher1_Changed(sender As Object, e As FileSystemEventArgs)


        ' Change events can fire more than once for one file, and the path list stops a second
        ' load.
        If geladeneDataien.Contains(e.FullPath) Then Exit Sub


        geladeneDataien.Add(e.FullPath)

        ModuleLog.WriteLog("Lieferservice neue Datei: " & e.FullPath)

        ' The path is recorded before this check, so a file first seen while the box is unchecked
        ' is never loaded by this handler.
        If CheckBoxLieferservice.Checked = True Then
            ModuleLog.WriteLog("Lieferservice neue Datei wird verarbeitet: " & e.FullPath)


            Dim datei As String = e.FullPath

            ' The file may already be gone when the event is handled.
            If File.Exists(datei) Then

                Try
                    extractVorgangBradaVik.LoadFile(datei, Systems.bradavik.ToString, Me, True)

                Catch ex As Exception
                    ModuleLog.WriteLog(ex)
                End Try
            End If

        End If


    End Sub

    Public Sub FileImportCheck() Implements InterfaceSchnittstelle.FileImportCheck

        Try

            ' The checkbox state decides this, not a fresh read of "bradavik_aktiv".
            If CheckBoxLieferservice.Checked Then
                LabelLastCheck.Text = "Letzte File Prüfung um " & Now()
                LabelLastCheck.ForeColor = Color.Green

                '### BESTELLUNGEN ANSTOSSEN ###
                ' Unset, the folder shown in the box (the designer's default) is used.
                Dim appVCFolder As String = If(settings.Read("bradavik_in"), TextBoxFolderIn.Text)

                Dim datein As String() = ModuleDOS.ListFilesInFolder(appVCFolder, False, "xml")

                ' A Nothing result skips the loop.
                If Not datein Is Nothing Then
                    For Each datei As String In datein
                        If File.Exists(datei) Then


                            ' Failures are logged and passed to HandleAppError with False as the
                            ' last argument, unlike the handlers below, which pass True. The label
                            ' still stays green.
                            Try
                                extractVorgangBradaVik.LoadFile(datei, Systems.bradavik.ToString, Me, True)
                            Catch ex As Exception
                                ModuleLog.WriteLog(ex)
                                ModuleMessages.HandleAppError(ex, Nothing, False)
                            End Try


                        End If
                        ' Ends the loop after the first listed file, so each check passes at most
                        ' one file to LoadFile. Any other files wait for later checks.
                        Exit For
                    Next
                End If
            Else
                LabelLastCheck.Text = "Keine File Prüfungen"
                LabelLastCheck.ForeColor = Color.Gray
            End If


        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            LabelLastCheck.Text = "Fehler " & ex.Message
            LabelLastCheck.ForeColor = Color.Red


        End Try

    End Sub

    ''' <summary>
    ''' Bound to Click, which fires after the toggle, so Checked already holds the new state. For
    ''' example, ticking the box writes true, then Lade runs LoadConfig, which reads true back and
    ''' enables the timer through IsAktiv. Unticking writes false and stops the timer.
    ''' </summary>
    Private Sub CheckBoxLieferservice_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxLieferservice.Click
        Try
            settings.Write("bradavik_aktiv", CheckBoxLieferservice.Checked)

            If CheckBoxLieferservice.Checked = True Then
                ' Set only when switching on. Unticking leaves this variable unchanged.
                FunctionsVars.SetVarValue("Online Bestellungen Lieferservice.at_autostart", "true")
            End If

            Lade()

        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://restaurants.takeaway.com/bradavik/downloads/bradavikclient/setup.exe")
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Private Sub TimerOrderImportLieferservice_Tick(sender As Object, e As EventArgs) Handles TimerOrderImportLieferservice.Tick
        Try
            ' LoadConfig runs first so the import uses the freshly read folder and checkbox state.
            ' If the flag was switched off, this tick's FileImportCheck only shows "Keine File
            ' Prüfungen".
            LoadConfig()

            FileImportCheck()
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            System.Diagnostics.Process.Start("https://restaurants.takeaway.com/login")
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, True)
        End Try
    End Sub

    Public Sub FileNOKCheck() Implements InterfaceSchnittstelle.FileNOKCheck
        ' Resolves the folder the same way FileImportCheck does: the stored value, or else the
        ' text box.
        Dim nok As New NOKHandler(If(settings.Read("bradavik_in"), TextBoxFolderIn.Text))
        nok.FileNOKCheck()
    End Sub

    Public Sub OrderImportiert(letzteNeueBestellung As dsVorgang.buchvorgangRow) Implements InterfaceSchnittstelle.OrderImportiert
    End Sub
End Class
