' Connects an online food-order service to the host program through InterfaceSchnittstelle, using
' one shared ClassSettings instance as its store of configuration. Lade calls LoadConfig, which
' fills the panel from the settings, creates the incoming folder and its "ok" and "nok" siblings,
' and starts the poll timer only while the panel is active. The save button and the active
' checkbox write their settings first and then call Lade, so the controls and the timer follow the
' stored values. Each timer tick fetches an order from the web API and passes it to
' WriteOrderJSONToFile, which stores it in the incoming folder and hands it to the converter.
' FileImportCheck loads the XML files it finds in that folder through ExtractVorgangBradaVik.
Imports System.IO
Imports System.Net
Imports System.Windows.Forms
Imports IntraSell_DLL
Imports IntraSell_Net_Base
Imports IntraSell_Net_Web_Data_DLL
Public Class ucEssenservice
    Implements InterfaceSchnittstelle
    Dim geladeneDataien As New List(Of String)
    ''' <summary>
    ''' The shared settings instance that every read and write in the panel goes through.
    ''' </summary>
    Dim settings As New ClassSettings
    ''' <summary>
    ''' Used by WriteOrderJSONToFile to convert each stored order.
    ''' </summary>
    Dim converter As New ClassEssenserviceToLieferservice
    Dim _ExtractVorgangBradaVik As New ExtractVorgangBradaVik
    Public Function PopUpIcon() As Bitmap Implements InterfaceSchnittstelle.PopUpIcon
        Return My.Resources.essenservice_logo_min
    End Function

    Public Function IsAktiv() As Boolean Implements InterfaceSchnittstelle.IsAktiv
        ' Reads the stored flag rather than the checkbox, so the two can differ after LoadConfig
        ' unchecks the box for a missing restaurant ID.
        Return settings.ReadBoolean("essenservice_aktiv")
    End Function

    Public Sub Lade() Implements InterfaceSchnittstelle.Lade
        Try
            IntraSell_DLL.ModuleLog.WriteLog("LADE Essenservice")
            LoadConfig()
        Catch ex As Exception
            IntraSell_DLL.ModuleLog.WriteLog(ex)
        End Try
    End Sub

    Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Sub LoadConfig()
        Try

            Dim FolderIn As String = settings.Read("essenservice_in")
            CheckBoxAktiv.Checked = settings.ReadBoolean("essenservice_aktiv")
            ' When a key is missing, the designer's default text stays in the box and is used as
            ' the value.
            If FolderIn IsNot Nothing Then
                TextBoxFolderIn.Text = FolderIn
            Else
                FolderIn = TextBoxFolderIn.Text
            End If
            Dim strRestaurantId As String = settings.Read("essenservice_restaurant_id")
            TextBoxRestaurantId.Text = strRestaurantId
            ' A missing ID shows a red placeholder and unchecks the box, which keeps the timer off
            ' and skips creating the folders. The checkbox handler listens to Click, so this
            ' programmatic change does not write the setting.
            If strRestaurantId Is Nothing Then
                TextBoxRestaurantId.BackColor = Color.Red
                TextBoxRestaurantId.Text = "Ihre EssenService Restaurant ID hier ..."
                CheckBoxAktiv.Checked = False
            End If
            Dim strAPIURL As String = settings.Read("essenservice_api_url")
            If strAPIURL Is Nothing Then
                strAPIURL = TextBoxAPIURL.Text
            Else
                TextBoxAPIURL.Text = strAPIURL
            End If
            If CheckBoxAktiv.Checked = True Then
                If Not IO.Directory.Exists(FolderIn) Then
                    IO.Directory.CreateDirectory(FolderIn)
                End If
                ' Only the last folder "in" is swapped. With the default c:\essenservice\in\ this
                ' gives c:\essenservice\ok\ and c:\essenservice\nok\; the rest of the path stays.
                If Not IO.Directory.Exists(FolderUtil.Nachbar(FolderIn, "ok")) Then
                    IO.Directory.CreateDirectory(FolderUtil.Nachbar(FolderIn, "ok"))
                End If
                If Not IO.Directory.Exists(FolderUtil.Nachbar(FolderIn, "nok")) Then
                    IO.Directory.CreateDirectory(FolderUtil.Nachbar(FolderIn, "nok"))
                End If
            End If
            ' The timer runs only when the box is still checked after the restaurant-ID test
            ' above.
            TimerOnlineCheck.Enabled = CheckBoxAktiv.Checked
        Catch ex As Exception
            IntraSell_DLL.ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Try
            ' The field's instance writes, so that its cached values, which LoadConfig reads, are
            ' read afresh.
            Dim settings As ClassSettings = Me.settings
            settings.Write("essenservice_in", TextBoxFolderIn.Text)
            ' The placeholder text is never stored, so an earlier saved ID stays in place.
            If TextBoxRestaurantId.Text <> "Ihre EssenService Restaurant ID hier ..." Then settings.Write("essenservice_restaurant_id", TextBoxRestaurantId.Text)
            settings.Write("essenservice_api_url", TextBoxAPIURL.Text)
            Lade()
        Catch ex As Exception
            IntraSell_DLL.ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub FileImportCheck() Implements InterfaceSchnittstelle.FileImportCheck
        Try


            ' Reads the folder from the settings, not from the text box, so unsaved edits have no
            ' effect here.
            If CheckBoxAktiv.Checked = True Then
                LabelLastCheck.Text = "Letzte File Prüfung um " & Now()
                LabelLastCheck.ForeColor = Color.Green
                Dim FolderIn = settings.Read("essenservice_in")
                Dim filelist() As String = ModuleDOS.ListFilesInFolder(FolderIn, False, "xml")
                ' A Nothing list means there is nothing to process.
                If filelist Is Nothing Then
                Else
                    For Each strFilename In filelist
                        If File.Exists(strFilename) Then
                            ' A failure on a file is logged and reported here and does not reach
                            ' the outer handler, so the label stays green.
                            Try
                                _ExtractVorgangBradaVik.LoadFile(strFilename, Systems.essenservice.ToString, Me, True)
                            Catch ex As Exception
                                IntraSell_DLL.ModuleLog.WriteLog(ex)
                                ModuleMessages.HandleAppError(ex, Nothing, False)
                            End Try
                        End If
                        ' Because of Exit For, only the first listed entry is considered on each
                        ' call. If that entry no longer exists, nothing is loaded on that call.
                        Exit For
                    Next
                End If
            Else
                LabelLastCheck.Text = "Keine File Prüfungen"
                LabelLastCheck.ForeColor = Color.Gray
            End If
        Catch ex As Exception
            IntraSell_DLL.ModuleLog.WriteLog(ex)
            LabelLastCheck.Text = "Fehler " & ex.Message
            LabelLastCheck.ForeColor = Color.Red
        End Try
    End Sub

    Private Sub CheckBoxLieferservice_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAktiv.Click
        ' CStr of a Boolean gives "True" or "False", which ReadBoolean reads back. Lade then
        ' applies the new state, so the box can uncheck itself again when no restaurant ID is
        ' stored.
        settings.Write("essenservice_aktiv", CStr(CheckBoxAktiv.Checked))
        If CheckBoxAktiv.Checked Then
            FunctionsVars.SetVarValue("Online Bestellungen Lieferservice.at_autostart", "true")
        End If
        Lade()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("https://www.essenservice.at/erol-rest#")
    End Sub

    Private Sub TimerOnlineCheck_Tick(sender As Object, e As EventArgs) Handles TimerOnlineCheck.Tick
        Try
            If CheckBoxAktiv.Checked Then
                ' The restaurant ID is appended straight to the URL text, so the base URL must end
                ' where the ID belongs.
                Dim strAPI = TextBoxAPIURL.Text & TextBoxRestaurantId.Text
                IntraSell_DLL.ModuleLog.WriteLog("Call URL " & strAPI)
                Using client As WebClient = New WebClient()
                    client.Encoding = System.Text.Encoding.UTF8
                    client.Headers.Add("username", "<username>")
                    client.Headers.Add("password", "<password>")
                    Dim order As String = client.DownloadString(strAPI)
                    If order IsNot Nothing Then
                        WriteOrderJSONToFile(order)
                    End If
                End Using
            End If
        Catch ex As Exception
            ' Network and conversion errors are only logged, and the next tick tries again.
            IntraSell_DLL.ModuleLog.WriteLog(ex)
        End Try

    End Sub

    Private Sub AcceptAllCertifications()
    End Sub

    Private Sub ButtonImportfile_Click(sender As Object, e As EventArgs) Handles ButtonImportfile.Click
        Try
            Dim openFileDlg As OpenFileDialog = New OpenFileDialog()
            openFileDlg.ShowDialog()
            Dim myFile = openFileDlg.FileName
            ' A cancelled dialog leaves FileName empty, so File.Exists is False and nothing is
            ' imported.
            If System.IO.File.Exists(myFile) Then
                Dim dvRow As WebOrderData.buchvorgangRow = ModuleImportVorgang.ImportFile(myFile, "Essenservice")
            End If
        Catch ex As Exception
            IntraSell_DLL.ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonConvert_Click(sender As Object, e As EventArgs) Handles ButtonConvert.Click
        Try
            Dim converter As New ClassEssenserviceToLieferservice
            Dim Path As String = "D:\tmp\ZalmeDor\Data\essenservice\in\order.json"
            Dim text As String = IO.File.ReadAllText(Path)
            ' Sends a stored order file through the same path as a polled order.
            WriteOrderJSONToFile(text)
        Catch ex As Exception
            IntraSell_DLL.ModuleLog.WriteLog(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Write the JSON from Essenservice to file and convert it
    ''' </summary>
    ''' <param name="order"></param>
    Private Sub WriteOrderJSONToFile(order As String)
        ' Responses of zero or one character are ignored.
        If order.Length > 1 Then
            ' The temporary file is written relative to the current working directory and then
            ' moved.
            IO.File.WriteAllText("essenservice_tmp.xml", order)
            ' The folder text is joined without a separator, so it must end with a backslash;
            ' "c:\essenservice\in\" plus a time of 14:30:05 gives a name ending
            ' "in\yyyyMMdd_143005.json". Two orders in the same second get the same name, and
            ' File.Move then throws to the caller.
            Dim neueDatei = TextBoxFolderIn.Text + Format(Now(), "yyyyMMdd_HHmmss") + ".json"
            IntraSell_Net_Base.ModuleLog.Log("Neue Essenservice Datei " & neueDatei)
            IO.File.Move("essenservice_tmp.xml", neueDatei)
            ' The converter receives the folder from the settings, while the file was written to
            ' the text box's folder, so the two agree only after a save.
            converter.Convert(settings.Read("essenservice_in"), neueDatei)
        End If
    End Sub

    Public Sub FileNOKCheck() Implements InterfaceSchnittstelle.FileNOKCheck
    End Sub

    Public Sub OrderImportiert(letzteNeueBestellung As dsVorgang.buchvorgangRow) Implements InterfaceSchnittstelle.OrderImportiert
    End Sub
End Class
