' Provides a settings panel and a file import hook for VIP orders, plugged into the host through
' InterfaceSchnittstelle. LoadConfig copies the stored folder, restaurant ID and API URL into the
' text boxes, creates the incoming folders when active and switches the timer. Saving or clicking
' the checkbox writes settings and runs Lade, which reruns LoadConfig. The host calls
' FileImportCheck, which hands XML files from the stored in-folder to the shared extractor, with
' this control as the caller.
Imports System.IO
Imports IntraSell_DLL
Imports IntraSell_Net_Base
Imports Newtonsoft.Json
Imports ZalmeDor.VIPClient


Public Class ucVIP
    Implements InterfaceSchnittstelle

    Dim geladeneDataien As New List(Of String)
    Dim settings As New ClassSettings
    ''' <summary>
    ''' One extractor instance serves every file that FileImportCheck passes on.
    ''' </summary>
    Dim ExtractVorgangBradaVik As New ExtractVorgangBradaVik

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Function PopUpIcon() As Bitmap Implements InterfaceSchnittstelle.PopUpIcon
        Return My.Resources.VIP
    End Function

    Public Function IsAktiv() As Boolean Implements InterfaceSchnittstelle.IsAktiv
        ' Reads the stored flag, not the checkbox, which LoadConfig can uncheck without writing
        ' back.
        Return settings.ReadBoolean("VIP_aktiv")
    End Function

    Public Sub Lade() Implements InterfaceSchnittstelle.Lade
        Try
            ModuleLog.WriteLog("Lade VIP Service")

            LoadConfig()
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only the display and the folders change here and nothing is written to settings, so a
    ''' missing restaurant ID unchecks the box for this session while VIP_aktiv stays as stored.
    ''' </summary>
    Public Sub LoadConfig()
        Try
            Dim VerzeichnisIn As String = settings.Read("VIP_in")
            CheckBoxAktiv.Checked = settings.ReadBoolean("VIP_aktiv")
            ' When no folder is stored, the text box's existing value is kept and is used for
            ' folder creation below.
            If VerzeichnisIn IsNot Nothing Then
                TextBoxFolderIn.Text = VerzeichnisIn
            Else
                VerzeichnisIn = TextBoxFolderIn.Text
            End If

            Dim pRestaurantId As String = settings.Read("VIP_restaurant_id")
            TextBoxRestaurantId.Text = pRestaurantId
            ' With no stored ID the box turns red and shows the placeholder, which
            ' ButtonSave_Click refuses to store, and unchecking turns import off.
            If pRestaurantId Is Nothing Then
                TextBoxRestaurantId.BackColor = Color.Red
                TextBoxRestaurantId.Text = "Ihre VIP Restaurant ID hier ..."
                CheckBoxAktiv.Checked = False
            End If

            Dim _API_URL As String
            _API_URL = settings.Read("VIP_api_url")
            ' An empty or missing stored URL keeps whatever the text box already holds.
            If _API_URL Is Nothing Or _API_URL = "" Then
                _API_URL = TextBoxAPIURL.Text
            Else
                TextBoxAPIURL.Text = _API_URL
            End If



            If CheckBoxAktiv.Checked Then
                ' The ok and nok folders come from this path by replacing its last folder "in", so the
                ' default "c:\vip\in\" gives "c:\vip\ok\" and "c:\vip\nok\".
                If Not IO.Directory.Exists(VerzeichnisIn) Then
                    Directory.CreateDirectory(VerzeichnisIn)
                End If
                ' create incoming ok and nok folders
                If Not IO.Directory.Exists(FolderUtil.Nachbar(VerzeichnisIn, "ok")) Then
                    Directory.CreateDirectory(FolderUtil.Nachbar(VerzeichnisIn, "ok"))
                End If
                If Not IO.Directory.Exists(FolderUtil.Nachbar(VerzeichnisIn, "nok")) Then
                    Directory.CreateDirectory(FolderUtil.Nachbar(VerzeichnisIn, "nok"))
                End If
            End If

            ' The timer follows the checkbox after any unchecking above.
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

            settings.Write("VIP_in", TextBoxFolderIn.Text)
            ' Skips the placeholder so it never becomes a stored ID; leaving it unchanged keeps
            ' whatever ID was stored before.
            If TextBoxRestaurantId.Text <> "Ihre VIP Restaurant ID hier ..." Then settings.Write("VIP_restaurant_id", TextBoxRestaurantId.Text)
            settings.Write("VIP_api_url", TextBoxAPIURL.Text)

            ' Reloading applies the new values: folders are created at the new path and the timer
            ' is set again.
            Lade()
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub FileImportCheck() Implements InterfaceSchnittstelle.FileImportCheck
        Try
            ' Gated by the checkbox, so a missing restaurant ID stops imports even when VIP_aktiv
            ' is stored as true.
            If CheckBoxAktiv.Checked Then
                LabelLastCheck.Text = "Letzte File Prüfung um " & Now
                LabelLastCheck.ForeColor = Color.Green
                ' The stored path is used, not the text box, so unsaved edits to the folder have
                ' no effect here.
                Dim _dirIn As String = settings.Read("VIP_in")
                Dim lFiles As String() = ModuleDOS.ListFilesInFolder(_dirIn, False, "xml")
                If lFiles Is Nothing Then Exit Sub


                For Each itm In lFiles
                    ' Checked again because a listed file can vanish before it is processed.
                    If File.Exists(itm) Then
                        Try
                            ExtractVorgangBradaVik.LoadFile(itm, Systems.VIP.ToString, Me, True)
                        Catch ex As Exception
                            ' A failing file is logged and reported without ending the check;
                            ' errors outside this block end up on the label instead.
                            ModuleLog.WriteLog(ex)
                            ModuleMessages.HandleAppError(ex, Nothing, False)
                        End Try
                    End If
                    ' Exit For ends the loop after the first listed file whatever its outcome, so
                    ' each call handles at most one file and the rest wait for later calls.
                    Exit For
                Next
            Else
                LabelLastCheck.Text = "Keine File Prüfungen"
                LabelLastCheck.ForeColor = Color.Gray
                Exit Sub
            End If
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            LabelLastCheck.Text = "Fehler " & ex.Message
            LabelLastCheck.ForeColor = Color.Red
        End Try

    End Sub

    Private Sub CheckBoxLieferservice_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAktiv.Click
        ' The handler is wired to Click, so only user clicks store the flag, not LoadConfig
        ' setting Checked in code.
        settings.Write("VIP_aktiv", CheckBoxAktiv.Checked)
        ' Only turning on sets the autostart variable; turning off leaves it as it was.
        If CheckBoxAktiv.Checked Then FunctionsVars.SetVarValue("Online Bestellungen Lieferservice.at_autostart", "true")
        Lade()
    End Sub


    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Process.Start("http://orders-portal.example/api/orders")
    End Sub


    Private Sub TimerOnlineCheck_Tick(sender As Object, e As EventArgs) Handles TimerOnlineCheck.Tick
        Try
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
        End Try
    End Sub

    Private Sub AcceptAllCertifications()
    End Sub

    Private Sub ButtonImportfile_Click(sender As Object, e As EventArgs) Handles ButtonImportfile.Click
        Try
            Dim dialog As New OpenFileDialog()
            dialog.ShowDialog()
            Dim FileImport As String = dialog.FileName
            ' A cancelled dialog leaves FileName empty, which fails this check, so nothing is
            ' imported.
            If File.Exists(FileImport) Then
                Dim row = IntraSell_Net_Web_Data_DLL.ModuleImportVorgang.ImportFile(FileImport, "VIP")
            End If
        Catch ex As Exception
            ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonConfirm_Click(sender As Object, e As EventArgs) Handles ButtonConfirm.Click
        VIPClient.TestSendOrderStatus()
    End Sub

    Public Sub FileNOKCheck() Implements InterfaceSchnittstelle.FileNOKCheck

    End Sub

    Public Sub OrderImportiert(letzteNeueBestellung As dsVorgang.buchvorgangRow) Implements InterfaceSchnittstelle.OrderImportiert

    End Sub
End Class
