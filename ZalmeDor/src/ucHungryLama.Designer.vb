<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucHungryLama
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucHungryLama))
        Me.TextBoxFolderIn = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.CheckBoxAktiv = New System.Windows.Forms.CheckBox()
        Me.LabelLastCheck = New System.Windows.Forms.Label()
        Me.TimerOnlineCheck = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxAPIURL = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonConfirm = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxRestaurantId = New System.Windows.Forms.TextBox()
        Me.CheckBoxSandbox = New System.Windows.Forms.CheckBox()
        Me.LabelErrors = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxPassword = New System.Windows.Forms.TextBox()
        Me.LabelAktivierung = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxUsername = New System.Windows.Forms.TextBox()
        Me.ButtonTestDownload = New System.Windows.Forms.Button()
        Me.TableLayoutPanelTests = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanelTests.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxFolderIn
        '
        Me.TextBoxFolderIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxFolderIn.Enabled = False
        Me.TextBoxFolderIn.Location = New System.Drawing.Point(203, 43)
        Me.TextBoxFolderIn.Name = "TextBoxFolderIn"
        Me.TextBoxFolderIn.Size = New System.Drawing.Size(403, 26)
        Me.TextBoxFolderIn.TabIndex = 33
        Me.TextBoxFolderIn.Text = "c:\hungrylama\in\"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 43)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 34)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Verzeichnis:"
        '
        'ButtonSave
        '
        Me.ButtonSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSave.Location = New System.Drawing.Point(201, 241)
        Me.ButtonSave.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(407, 38)
        Me.ButtonSave.TabIndex = 34
        Me.ButtonSave.Text = "Speichern"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'CheckBoxAktiv
        '
        Me.CheckBoxAktiv.AutoSize = True
        Me.CheckBoxAktiv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxAktiv.Location = New System.Drawing.Point(203, 3)
        Me.CheckBoxAktiv.Name = "CheckBoxAktiv"
        Me.CheckBoxAktiv.Size = New System.Drawing.Size(403, 34)
        Me.CheckBoxAktiv.TabIndex = 41
        Me.CheckBoxAktiv.Text = "Aktiv"
        Me.CheckBoxAktiv.UseVisualStyleBackColor = True
        '
        'LabelLastCheck
        '
        Me.LabelLastCheck.AutoSize = True
        Me.LabelLastCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelLastCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLastCheck.ForeColor = System.Drawing.Color.Gray
        Me.LabelLastCheck.Location = New System.Drawing.Point(3, 3)
        Me.LabelLastCheck.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelLastCheck.Name = "LabelLastCheck"
        Me.LabelLastCheck.Size = New System.Drawing.Size(194, 34)
        Me.LabelLastCheck.TabIndex = 45
        Me.LabelLastCheck.Text = "Keine Prüfung"
        '
        'TimerOnlineCheck
        '
        Me.TimerOnlineCheck.Interval = 30000
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(3, 83)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(194, 34)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "API URL:"
        '
        'TextBoxAPIURL
        '
        Me.TextBoxAPIURL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxAPIURL.Location = New System.Drawing.Point(203, 83)
        Me.TextBoxAPIURL.Name = "TextBoxAPIURL"
        Me.TextBoxAPIURL.Size = New System.Drawing.Size(403, 26)
        Me.TextBoxAPIURL.TabIndex = 46
        Me.TextBoxAPIURL.Text = "https://talsavik.hungrylama.at/api/v1/order"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.hungry_lama_3
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(612, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.TableLayoutPanel1.SetRowSpan(Me.PictureBox1, 2)
        Me.PictureBox1.Size = New System.Drawing.Size(403, 74)
        Me.PictureBox1.TabIndex = 40
        Me.PictureBox1.TabStop = False
        '
        'ButtonConfirm
        '
        Me.ButtonConfirm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonConfirm.Location = New System.Drawing.Point(1, 75)
        Me.ButtonConfirm.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonConfirm.Name = "ButtonConfirm"
        Me.ButtonConfirm.Size = New System.Drawing.Size(404, 36)
        Me.ButtonConfirm.TabIndex = 49
        Me.ButtonConfirm.Text = "Test Confirm"
        Me.ButtonConfirm.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxRestaurantId, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxSandbox, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxAPIURL, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelErrors, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxFolderIn, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxAktiv, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelLastCheck, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxPassword, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonSave, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelAktivierung, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxUsername, 1, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1018, 400)
        Me.TableLayoutPanel1.TabIndex = 50
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(194, 40)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "Restaurant ID:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxRestaurantId
        '
        Me.TextBoxRestaurantId.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxRestaurantId.Location = New System.Drawing.Point(203, 123)
        Me.TextBoxRestaurantId.Name = "TextBoxRestaurantId"
        Me.TextBoxRestaurantId.Size = New System.Drawing.Size(403, 26)
        Me.TextBoxRestaurantId.TabIndex = 61
        '
        'CheckBoxSandbox
        '
        Me.CheckBoxSandbox.AutoSize = True
        Me.CheckBoxSandbox.Location = New System.Drawing.Point(612, 363)
        Me.CheckBoxSandbox.Name = "CheckBoxSandbox"
        Me.CheckBoxSandbox.Size = New System.Drawing.Size(91, 24)
        Me.CheckBoxSandbox.TabIndex = 55
        Me.CheckBoxSandbox.Text = "Sandbox"
        Me.CheckBoxSandbox.UseVisualStyleBackColor = True
        '
        'LabelErrors
        '
        Me.LabelErrors.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.LabelErrors, 3)
        Me.LabelErrors.ForeColor = System.Drawing.Color.Gainsboro
        Me.LabelErrors.Location = New System.Drawing.Point(3, 280)
        Me.LabelErrors.Name = "LabelErrors"
        Me.LabelErrors.Size = New System.Drawing.Size(64, 20)
        Me.LabelErrors.TabIndex = 56
        Me.LabelErrors.Text = "Errors..."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(194, 40)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Passwort:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxPassword.Location = New System.Drawing.Point(203, 203)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.Size = New System.Drawing.Size(403, 26)
        Me.TextBoxPassword.TabIndex = 53
        '
        'LabelAktivierung
        '
        Me.LabelAktivierung.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.LabelAktivierung, 2)
        Me.LabelAktivierung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAktivierung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAktivierung.Location = New System.Drawing.Point(3, 320)
        Me.LabelAktivierung.Name = "LabelAktivierung"
        Me.TableLayoutPanel1.SetRowSpan(Me.LabelAktivierung, 2)
        Me.LabelAktivierung.Size = New System.Drawing.Size(603, 80)
        Me.LabelAktivierung.TabIndex = 57
        Me.LabelAktivierung.Text = resources.GetString("LabelAktivierung.Text")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(612, 320)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(403, 40)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "06640000000, www.hungrylama.at"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 40)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Username:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxUsername
        '
        Me.TextBoxUsername.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxUsername.Location = New System.Drawing.Point(203, 163)
        Me.TextBoxUsername.Name = "TextBoxUsername"
        Me.TextBoxUsername.Size = New System.Drawing.Size(403, 26)
        Me.TextBoxUsername.TabIndex = 60
        '
        'ButtonTestDownload
        '
        Me.ButtonTestDownload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonTestDownload.Location = New System.Drawing.Point(1, 38)
        Me.ButtonTestDownload.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonTestDownload.Name = "ButtonTestDownload"
        Me.ButtonTestDownload.Size = New System.Drawing.Size(404, 35)
        Me.ButtonTestDownload.TabIndex = 54
        Me.ButtonTestDownload.Text = "Download JSON Orders"
        Me.ButtonTestDownload.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelTests
        '
        Me.TableLayoutPanelTests.ColumnCount = 1
        Me.TableLayoutPanelTests.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelTests.Controls.Add(Me.ButtonTestDownload, 0, 1)
        Me.TableLayoutPanelTests.Controls.Add(Me.ButtonConfirm, 0, 2)
        Me.TableLayoutPanelTests.Location = New System.Drawing.Point(612, 409)
        Me.TableLayoutPanelTests.Name = "TableLayoutPanelTests"
        Me.TableLayoutPanelTests.RowCount = 3
        Me.TableLayoutPanelTests.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelTests.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelTests.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelTests.Size = New System.Drawing.Size(406, 112)
        Me.TableLayoutPanelTests.TabIndex = 57
        '
        'ucHungryLama
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Controls.Add(Me.TableLayoutPanelTests)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "ucHungryLama"
        Me.Size = New System.Drawing.Size(1024, 600)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanelTests.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TextBoxFolderIn As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtonSave As Button
    Friend WithEvents CheckBoxAktiv As CheckBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LabelLastCheck As Label
    Friend WithEvents TimerOnlineCheck As Timer
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBoxAPIURL As TextBox
    Friend WithEvents ButtonConfirm As Button
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBoxPassword As TextBox
    Friend WithEvents ButtonTestDownload As Button
    Friend WithEvents CheckBoxSandbox As CheckBox
    Friend WithEvents LabelErrors As Label
    Friend WithEvents TableLayoutPanelTests As TableLayoutPanel
    Friend WithEvents LabelAktivierung As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBoxUsername As TextBox
    Friend WithEvents TextBoxRestaurantId As TextBox
    Friend WithEvents Label5 As Label
End Class
