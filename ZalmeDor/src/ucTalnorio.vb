' Provides a settings and import panel, implementing InterfaceSchnittstelle, for online orders
' handled by FoodraumClient and the JSON converter. LoadConfig fills the text boxes from the
' stored "Talnorio_*" settings, turns the active box off when the restaurant ID or API key is
' missing, creates the "in" folder and its "ok"/"nok" siblings, and lets the timer run only while
' the box is checked. Each timer tick downloads orders to files, and FileImportCheck converts and
' loads every file in the stored "in" folder. Saving and clicking the checkbox write settings
' first and then call Lade, which reruns LoadConfig so the form reflects what was stored.
Imports IntraSell_DLL
Imports IntraSell_Net_Base
Imports System.IO


Public Class ucTalnorio
    Implements InterfaceSchnittstelle

    Public Function PopUpIcon() As Bitmap Implements InterfaceSchnittstelle.PopUpIcon
        Return My.Resources.Talnorio
    End Function

    ''' <summary>
    ''' A single settings instance is shared by all methods, including ButtonSave, so a value
    ''' written in one place is seen by the next Read.
    ''' </summary>
    Dim settings As New ClassSettings
    Dim extractVorgangBradaVik As New ExtractVorgangBradaVik
    ''' <summary>
    ''' FileImportCheck uses this converter for every file in the import folder.
    ''' </summary>
    Dim converter As New ClassLieferserviceJSONToLieferserviceXML()

    Public Function IsAktiv() As Boolean Implements InterfaceSchnittstelle.IsAktiv
        ' IsAktiv reads the stored flag, not the checkbox. LoadConfig can clear the box without
        ' writing the setting, so the two can differ.
        Return settings.ReadBoolean("Talnorio_aktiv")
    End Function

    Public Sub Lade() Implements InterfaceSchnittstelle.Lade

        Try
            ModuleLog.WriteLog("Lade TALNORIO Service")
            LoadConfig()

        Catch ex As Exception
            ModuleLog.WriteLog(ex)
        End Try

    End Sub

    Sub LoadConfig()

        Try
            Dim folderin = settings.Read("Talnorio_in")

            CheckBoxAktiv.Checked = settings.ReadBoolean("Talnorio_aktiv")
            If folderin IsNot Nothing Then
                TextBoxFolderIn.Text = folderin
            Else
                ' With no stored folder, the text box keeps the text it already had, and that text
                ' is used for the folder checks below.
                folderin = TextBoxFolderIn.Text
            End If

            Dim restaurantid = settings.Read("Talnorio_restaurant_id")
            ' The box briefly shows Nothing; when the ID is missing, it is then replaced by the
            ' hint text, which ButtonSave knows not to store.
            TextBoxRestaurantId.Text = restaurantid
            If restaurantid Is Nothing Then
                TextBoxRestaurantId.BackColor = Color.Red
                TextBoxRestaurantId.Text = "Restaurant ID hier ..."
                CheckBoxAktiv.Checked = False
            End If

            Dim api_key = settings.Read("Talnorio_api_key")
            TextBoxAPIKEY.Text = api_key

            If api_key Is Nothing Then
                TextBoxAPIKEY.BackColor = Color.Red
                TextBoxAPIKEY.Text = "API KEY hier ..."
                CheckBoxAktiv.Checked = False
            End If

            Dim api_url = settings.Read("Talnorio_api_url")
            ' Or evaluates both sides, and in VB Nothing = "" is True. A missing URL and an empty
            ' URL therefore both keep the URL already in the text box.
            If api_url Is Nothing Or api_url = "" Then
                api_url = TextBoxAPIURL.Text
            Else
                TextBoxAPIURL.Text = api_url
            End If

            ' Folders are created only while the service is active. An empty folder path makes
            ' CreateDirectory throw, and the Catch below logs the error and shows it.
            If CheckBoxAktiv.Checked Then
                If Not Directory.Exists(folderin) Then Directory.CreateDirectory(folderin)
                ' Only the last folder "in" is swapped, e.g. "c:\talnorio\in\" gives "c:\talnorio\ok\"
                ' here and "c:\talnorio\nok\" below.
                If Not Directory.Exists(FolderUtil.Nachbar(folderin, "ok")) Then Directory.CreateDirectory(FolderUtil.Nachbar(folderin, "ok"))
                If Not Directory.Exists(FolderUtil.Nachbar(folderin, "nok")) Then Directory.CreateDirectory(FolderUtil.Nachbar(folderin, "nok"))
            End If

            ' The timer follows the box after the checks above, so a missing ID or API key also
            ' stops polling.
            TimerOnlineCheck.Enabled = CheckBoxAktiv.Checked

        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Try
            ' The field's instance writes, so that its cached values, which LoadConfig reads, are
            ' read afresh.
            Dim settings As ClassSettings = Me.settings

            settings.Write("Talnorio_in", TextBoxFolderIn.Text)
            ' The hint texts LoadConfig shows for missing values are not stored.
            If TextBoxAPIKEY.Text <> "API KEY hier ..." Then settings.Write("Talnorio_api_key", TextBoxAPIKEY.Text)
            If TextBoxRestaurantId.Text <> "Restaurant ID hier ..." Then settings.Write("Talnorio_restaurant_id", TextBoxRestaurantId.Text)
            settings.Write("Talnorio_api_url", TextBoxAPIURL.Text)


            Lade()

        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub


    Public Sub FileImportCheck() Implements InterfaceSchnittstelle.FileImportCheck


        Try

            ' This branch is chosen by the visible checkbox, not by the stored flag.
            If CheckBoxAktiv.Checked Then

                LabelLastCheck.Text = "Letzte File Prüfung um " & Now
                LabelLastCheck.ForeColor = Color.Green

                ' The folder comes from settings, so an edited but unsaved path in TextBoxFolderIn
                ' is ignored here.
                Dim folderin = settings.Read("Talnorio_in")

                converter.ConvertAndLoadAllFilesInFolder(folderin, "Foodraum", Me)

            Else

                Me.LabelLastCheck.Text = "Keine File Prüfungen"
                Me.LabelLastCheck.ForeColor = Color.Gray

            End If


        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            ' Errors are shown in the label in red instead of a dialog.
            LabelLastCheck.Text = "Fehler " & ex.Message
            LabelLastCheck.ForeColor = Color.Red
        End Try
    End Sub


    ''' <summary>
    ''' Handles Click rather than CheckedChanged, so only a user click writes Talnorio_aktiv; when
    ''' LoadConfig clears the box in code, nothing is saved.
    ''' </summary>
    Private Sub CheckBoxLieferservice_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAktiv.Click
        settings.Write("Talnorio_aktiv", CheckBoxAktiv.Checked)

        If CheckBoxAktiv.Checked Then
            ' The autostart variable is set only when the service is switched on. Switching it off
            ' leaves that variable unchanged.
            FunctionsVars.SetVarValue("Online Bestellungen Lieferservice.at_autostart", "true")
        End If
        Lade()
    End Sub

    Private Sub TimerOnlineCheck_Tick(sender As Object, e As EventArgs) Handles TimerOnlineCheck.Tick

        Try
            ' Checked again on each tick, so a tick that fires after the box is cleared downloads
            ' nothing.
            If (CheckBoxAktiv.Checked) Then
                FoodraumClient.DownloadOrdersToFiles()
            End If
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
        End Try


    End Sub

    Private Sub AcceptAllCertifications()

    End Sub
    Private Sub ButtonImportfile_Click(sender As Object, e As EventArgs) Handles ButtonImportfile.Click
        Try
            Dim fileDialog As OpenFileDialog = New OpenFileDialog

            ' The dialog result is not checked. On Cancel, FileName is "", File.Exists("") is
            ' False, and nothing is imported.
            fileDialog.ShowDialog()

            Dim importFilename As String = fileDialog.FileName

            If File.Exists(importFilename) Then
                Dim row = IntraSell_Net_Web_Data_DLL.ModuleImportVorgang.ImportFile(importFilename, "Foodraum")
            End If
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonConfirm_Click(sender As Object, e As EventArgs) Handles ButtonConfirm.Click
        FoodraumClient.TestSendOrderStatus()
    End Sub

    Private Sub ButtonArtikelExport_Click(sender As Object, e As EventArgs) Handles ButtonArtikelExport.Click

    End Sub

    Private Sub ButtonImportNow_Click(sender As Object, e As EventArgs) Handles ButtonImportNow.Click
        Try
            ' FileImportCheck catches its own exceptions and reports them in the label, so this
            ' handler only sees errors that escape it.
            FileImportCheck()
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing, False)
        End Try
    End Sub

    Public Sub FileNOKCheck() Implements InterfaceSchnittstelle.FileNOKCheck

    End Sub

    Public Sub OrderImportiert(letzteNeueBestellung As dsVorgang.buchvorgangRow) Implements InterfaceSchnittstelle.OrderImportiert

    End Sub
End Class
