<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAppSmart
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        TextBoxFolderIn = New TextBox()
        Label1 = New Label()
        ButtonSave = New Button()
        TextBoxBenutzer = New TextBox()
        Label2 = New Label()
        CheckBoxAktiv = New CheckBox()
        PictureBox1 = New PictureBox()
        LabelLastCheck = New Label()
        TimerOnlineCheck = New Timer(components)
        Label4 = New Label()
        TextBoxAPIURL = New TextBox()
        ButtonImportfile = New Button()
        ButtonConvert = New Button()
        TableLayoutPanel1 = New TableLayoutPanel()
        Label3 = New Label()
        Label5 = New Label()
        TextBoxPasswort = New TextBox()
        TextBoxToken = New TextBox()
        CheckBoxSandbox = New CheckBox()
        LabelErrors = New Label()
        LinkLabelProd = New LinkLabel()
        LinkLabelDev = New LinkLabel()
        Label6 = New Label()
        TextBoxBranchID = New TextBox()
        FlowLayoutPanel1 = New FlowLayoutPanel()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        TableLayoutPanel1.SuspendLayout()
        FlowLayoutPanel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' TextBoxFolderIn
        ' 
        TextBoxFolderIn.Dock = DockStyle.Fill
        TextBoxFolderIn.Location = New Point(203, 43)
        TextBoxFolderIn.Name = "TextBoxFolderIn"
        TextBoxFolderIn.Size = New Size(403, 26)
        TextBoxFolderIn.TabIndex = 33
        TextBoxFolderIn.Text = "c:\appsmart\in\"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Dock = DockStyle.Fill
        Label1.Location = New Point(3, 43)
        Label1.Margin = New Padding(3)
        Label1.Name = "Label1"
        Label1.Size = New Size(194, 34)
        Label1.TabIndex = 35
        Label1.Text = "Verzeichnis:"
        ' 
        ' ButtonSave
        ' 
        ButtonSave.Dock = DockStyle.Fill
        ButtonSave.Location = New Point(203, 283)
        ButtonSave.Name = "ButtonSave"
        ButtonSave.Size = New Size(403, 34)
        ButtonSave.TabIndex = 34
        ButtonSave.Text = "Speichern"
        ButtonSave.UseVisualStyleBackColor = True
        ' 
        ' TextBoxBenutzer
        ' 
        TextBoxBenutzer.Dock = DockStyle.Fill
        TextBoxBenutzer.Location = New Point(203, 83)
        TextBoxBenutzer.Name = "TextBoxBenutzer"
        TextBoxBenutzer.Size = New Size(403, 26)
        TextBoxBenutzer.TabIndex = 36
        TextBoxBenutzer.Text = "posdemo"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Dock = DockStyle.Fill
        Label2.Location = New Point(3, 83)
        Label2.Margin = New Padding(3)
        Label2.Name = "Label2"
        Label2.Size = New Size(194, 34)
        Label2.TabIndex = 37
        Label2.Text = "HT-Benutzer: "
        ' 
        ' CheckBoxAktiv
        ' 
        CheckBoxAktiv.AutoSize = True
        CheckBoxAktiv.Dock = DockStyle.Fill
        CheckBoxAktiv.Location = New Point(203, 3)
        CheckBoxAktiv.Name = "CheckBoxAktiv"
        CheckBoxAktiv.Size = New Size(403, 34)
        CheckBoxAktiv.TabIndex = 41
        CheckBoxAktiv.Text = "Aktiv"
        CheckBoxAktiv.UseVisualStyleBackColor = True
        ' 
        ' PictureBox1
        ' 
        PictureBox1.BackgroundImage = My.Resources.Resources.app_smart
        PictureBox1.BackgroundImageLayout = ImageLayout.Zoom
        PictureBox1.Dock = DockStyle.Fill
        PictureBox1.Location = New Point(612, 3)
        PictureBox1.Name = "PictureBox1"
        TableLayoutPanel1.SetRowSpan(PictureBox1, 2)
        PictureBox1.Size = New Size(403, 74)
        PictureBox1.TabIndex = 40
        PictureBox1.TabStop = False
        ' 
        ' LabelLastCheck
        ' 
        LabelLastCheck.Dock = DockStyle.Fill
        LabelLastCheck.ForeColor = Color.Gray
        LabelLastCheck.Location = New Point(3, 3)
        LabelLastCheck.Margin = New Padding(3)
        LabelLastCheck.Name = "LabelLastCheck"
        LabelLastCheck.Size = New Size(194, 34)
        LabelLastCheck.TabIndex = 45
        LabelLastCheck.Text = "Keine Prüfung"
        ' 
        ' TimerOnlineCheck
        ' 
        TimerOnlineCheck.Enabled = True
        TimerOnlineCheck.Interval = 50000
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Dock = DockStyle.Fill
        Label4.Location = New Point(3, 203)
        Label4.Margin = New Padding(3)
        Label4.Name = "Label4"
        Label4.Size = New Size(194, 34)
        Label4.TabIndex = 47
        Label4.Text = "API URL:"
        ' 
        ' TextBoxAPIURL
        ' 
        TextBoxAPIURL.Dock = DockStyle.Fill
        TextBoxAPIURL.Location = New Point(203, 203)
        TextBoxAPIURL.Name = "TextBoxAPIURL"
        TextBoxAPIURL.Size = New Size(403, 26)
        TextBoxAPIURL.TabIndex = 46
        TextBoxAPIURL.Text = "https://delivery-app.app-smart.services"
        ' 
        ' ButtonImportfile
        ' 
        ButtonImportfile.Location = New Point(3, 43)
        ButtonImportfile.Name = "ButtonImportfile"
        ButtonImportfile.Size = New Size(194, 34)
        ButtonImportfile.TabIndex = 48
        ButtonImportfile.Text = "Importiere Datei"
        ButtonImportfile.UseVisualStyleBackColor = True
        ' 
        ' ButtonConvert
        ' 
        ButtonConvert.Location = New Point(3, 3)
        ButtonConvert.Name = "ButtonConvert"
        ButtonConvert.Size = New Size(194, 34)
        ButtonConvert.TabIndex = 49
        ButtonConvert.Text = "Call now"
        ButtonConvert.UseVisualStyleBackColor = True
        ' 
        ' TableLayoutPanel1
        ' 
        TableLayoutPanel1.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        TableLayoutPanel1.ColumnCount = 3
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 200F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50F))
        TableLayoutPanel1.Controls.Add(CheckBoxAktiv, 1, 0)
        TableLayoutPanel1.Controls.Add(LabelLastCheck, 0, 0)
        TableLayoutPanel1.Controls.Add(PictureBox1, 2, 0)
        TableLayoutPanel1.Controls.Add(ButtonSave, 1, 7)
        TableLayoutPanel1.Controls.Add(TextBoxAPIURL, 1, 5)
        TableLayoutPanel1.Controls.Add(Label4, 0, 5)
        TableLayoutPanel1.Controls.Add(TextBoxFolderIn, 1, 1)
        TableLayoutPanel1.Controls.Add(Label1, 0, 1)
        TableLayoutPanel1.Controls.Add(TextBoxBenutzer, 1, 2)
        TableLayoutPanel1.Controls.Add(Label2, 0, 2)
        TableLayoutPanel1.Controls.Add(Label3, 0, 3)
        TableLayoutPanel1.Controls.Add(Label5, 0, 4)
        TableLayoutPanel1.Controls.Add(TextBoxPasswort, 1, 3)
        TableLayoutPanel1.Controls.Add(TextBoxToken, 1, 4)
        TableLayoutPanel1.Controls.Add(CheckBoxSandbox, 2, 5)
        TableLayoutPanel1.Controls.Add(LabelErrors, 1, 7)
        TableLayoutPanel1.Controls.Add(LinkLabelProd, 2, 3)
        TableLayoutPanel1.Controls.Add(LinkLabelDev, 2, 2)
        TableLayoutPanel1.Controls.Add(Label6, 0, 6)
        TableLayoutPanel1.Controls.Add(TextBoxBranchID, 1, 6)
        TableLayoutPanel1.Location = New Point(3, 3)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 9
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 40F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 40F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 40F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 40F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 40F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 40F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 40F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 40F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 20F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 20F))
        TableLayoutPanel1.Size = New Size(1018, 378)
        TableLayoutPanel1.TabIndex = 50
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(3, 120)
        Label3.Name = "Label3"
        Label3.Size = New Size(104, 20)
        Label3.TabIndex = 50
        Label3.Text = "HT-Passwort:"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(3, 160)
        Label5.Name = "Label5"
        Label5.Size = New Size(57, 20)
        Label5.TabIndex = 51
        Label5.Text = "Token:"
        ' 
        ' TextBoxPasswort
        ' 
        TextBoxPasswort.Dock = DockStyle.Fill
        TextBoxPasswort.Location = New Point(203, 123)
        TextBoxPasswort.Name = "TextBoxPasswort"
        TextBoxPasswort.Size = New Size(403, 26)
        TextBoxPasswort.TabIndex = 52
        TextBoxPasswort.Text = "YOUR_PASSWORD"
        ' 
        ' TextBoxToken
        ' 
        TextBoxToken.Dock = DockStyle.Fill
        TextBoxToken.Location = New Point(203, 163)
        TextBoxToken.Name = "TextBoxToken"
        TextBoxToken.Size = New Size(403, 26)
        TextBoxToken.TabIndex = 53
        TextBoxToken.Text = "YOUR_API_TOKEN"
        ' 
        ' CheckBoxSandbox
        ' 
        CheckBoxSandbox.AutoSize = True
        CheckBoxSandbox.Location = New Point(612, 203)
        CheckBoxSandbox.Name = "CheckBoxSandbox"
        CheckBoxSandbox.Size = New Size(91, 24)
        CheckBoxSandbox.TabIndex = 54
        CheckBoxSandbox.Text = "Sandbox"
        CheckBoxSandbox.UseVisualStyleBackColor = True
        ' 
        ' LabelErrors
        ' 
        LabelErrors.AutoSize = True
        TableLayoutPanel1.SetColumnSpan(LabelErrors, 3)
        LabelErrors.ForeColor = Color.Gainsboro
        LabelErrors.Location = New Point(3, 320)
        LabelErrors.Name = "LabelErrors"
        LabelErrors.Size = New Size(64, 20)
        LabelErrors.TabIndex = 57
        LabelErrors.Text = "Errors..."
        ' 
        ' LinkLabelProd
        ' 
        LinkLabelProd.AutoSize = True
        LinkLabelProd.Location = New Point(612, 120)
        LinkLabelProd.Name = "LinkLabelProd"
        LinkLabelProd.Size = New Size(217, 20)
        LinkLabelProd.TabIndex = 59
        LinkLabelProd.TabStop = True
        LinkLabelProd.Text = "https://hermes.ordersmart.de/"
        ' 
        ' LinkLabelDev
        ' 
        LinkLabelDev.AutoSize = True
        LinkLabelDev.Location = New Point(612, 80)
        LinkLabelDev.Name = "LinkLabelDev"
        LinkLabelDev.Size = New Size(236, 20)
        LinkLabelDev.TabIndex = 58
        LinkLabelDev.TabStop = True
        LinkLabelDev.Text = "https://hermes-dev.devteam.win/"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(3, 240)
        Label6.Name = "Label6"
        Label6.Size = New Size(119, 20)
        Label6.TabIndex = 60
        Label6.Text = "Branch-ID (opt)"
        ' 
        ' TextBoxBranchID
        ' 
        TextBoxBranchID.Dock = DockStyle.Fill
        TextBoxBranchID.Location = New Point(203, 243)
        TextBoxBranchID.Name = "TextBoxBranchID"
        TextBoxBranchID.Size = New Size(403, 26)
        TextBoxBranchID.TabIndex = 61
        ' 
        ' FlowLayoutPanel1
        ' 
        FlowLayoutPanel1.Controls.Add(ButtonConvert)
        FlowLayoutPanel1.Controls.Add(ButtonImportfile)
        FlowLayoutPanel1.Location = New Point(615, 387)
        FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        FlowLayoutPanel1.Size = New Size(393, 137)
        FlowLayoutPanel1.TabIndex = 51
        ' 
        ' ucAppSmart
        ' 
        AutoScaleDimensions = New SizeF(9F, 20F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(225), CByte(230), CByte(232))
        Controls.Add(FlowLayoutPanel1)
        Controls.Add(TableLayoutPanel1)
        Font = New Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Margin = New Padding(4, 5, 4, 5)
        Name = "ucAppSmart"
        Size = New Size(1024, 600)
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        TableLayoutPanel1.ResumeLayout(False)
        TableLayoutPanel1.PerformLayout()
        FlowLayoutPanel1.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

    Friend WithEvents TextBoxFolderIn As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtonSave As Button
    Friend WithEvents TextBoxBenutzer As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CheckBoxAktiv As CheckBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LabelLastCheck As Label
    Friend WithEvents TimerOnlineCheck As Timer
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBoxAPIURL As TextBox
    Friend WithEvents ButtonImportfile As Button
    Friend WithEvents ButtonConvert As Button
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBoxPasswort As TextBox
    Friend WithEvents TextBoxToken As TextBox
    Friend WithEvents CheckBoxSandbox As CheckBox
    Friend WithEvents LabelErrors As Label
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents LinkLabelDev As LinkLabel
    Friend WithEvents LinkLabelProd As LinkLabel
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBoxBranchID As TextBox
End Class
