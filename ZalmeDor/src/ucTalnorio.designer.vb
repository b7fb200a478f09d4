<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTalnorio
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTalnorio))
        Me.TextBoxFolderIn = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.TextBoxAPIKEY = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBoxAktiv = New System.Windows.Forms.CheckBox()
        Me.LabelLastCheck = New System.Windows.Forms.Label()
        Me.TimerOnlineCheck = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxAPIURL = New System.Windows.Forms.TextBox()
        Me.ButtonImportfile = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonConfirm = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBoxRestaurantId = New System.Windows.Forms.TextBox()
        Me.ButtonArtikelExport = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonImportNow = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxFolderIn
        '
        Me.TextBoxFolderIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxFolderIn.Location = New System.Drawing.Point(203, 43)
        Me.TextBoxFolderIn.Name = "TextBoxFolderIn"
        Me.TextBoxFolderIn.Size = New System.Drawing.Size(403, 26)
        Me.TextBoxFolderIn.TabIndex = 33
        Me.TextBoxFolderIn.Text = "c:\talnorio\in\"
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
        Me.ButtonSave.Location = New System.Drawing.Point(203, 283)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(403, 36)
        Me.ButtonSave.TabIndex = 34
        Me.ButtonSave.Text = "Speichern"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'TextBoxAPIKEY
        '
        Me.TextBoxAPIKEY.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxAPIKEY.Location = New System.Drawing.Point(203, 83)
        Me.TextBoxAPIKEY.Name = "TextBoxAPIKEY"
        Me.TextBoxAPIKEY.Size = New System.Drawing.Size(403, 26)
        Me.TextBoxAPIKEY.TabIndex = 36
        Me.TextBoxAPIKEY.Text = "YOUR_API_KEY"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 83)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(194, 34)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Api Key: "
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
        Me.LabelLastCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelLastCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.Label4.Location = New System.Drawing.Point(3, 123)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(194, 34)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "API URL:"
        '
        'TextBoxAPIURL
        '
        Me.TextBoxAPIURL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxAPIURL.Location = New System.Drawing.Point(203, 123)
        Me.TextBoxAPIURL.Name = "TextBoxAPIURL"
        Me.TextBoxAPIURL.Size = New System.Drawing.Size(403, 26)
        Me.TextBoxAPIURL.TabIndex = 46
        Me.TextBoxAPIURL.Text = "https://restaurant.example/v1/mobileappv2/api/"
        '
        'ButtonImportfile
        '
        Me.ButtonImportfile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonImportfile.Location = New System.Drawing.Point(3, 243)
        Me.ButtonImportfile.Name = "ButtonImportfile"
        Me.ButtonImportfile.Size = New System.Drawing.Size(194, 34)
        Me.ButtonImportfile.TabIndex = 48
        Me.ButtonImportfile.Text = "Importiere Datei"
        Me.ButtonImportfile.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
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
        Me.ButtonConfirm.Location = New System.Drawing.Point(3, 283)
        Me.ButtonConfirm.Name = "ButtonConfirm"
        Me.ButtonConfirm.Size = New System.Drawing.Size(194, 36)
        Me.ButtonConfirm.TabIndex = 49
        Me.ButtonConfirm.Text = "Test Confirm"
        Me.ButtonConfirm.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxRestaurantId, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonSave, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxAPIURL, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxAPIKEY, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxFolderIn, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxAktiv, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelLastCheck, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonImportfile, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonConfirm, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonArtikelExport, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonImportNow, 0, 5)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1018, 322)
        Me.TableLayoutPanel1.TabIndex = 50
        '
        'TextBoxRestaurantId
        '
        Me.TextBoxRestaurantId.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxRestaurantId.Location = New System.Drawing.Point(203, 163)
        Me.TextBoxRestaurantId.Name = "TextBoxRestaurantId"
        Me.TextBoxRestaurantId.Size = New System.Drawing.Size(403, 26)
        Me.TextBoxRestaurantId.TabIndex = 51
        Me.TextBoxRestaurantId.Text = "1"
        '
        'ButtonArtikelExport
        '
        Me.ButtonArtikelExport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonArtikelExport.Location = New System.Drawing.Point(612, 283)
        Me.ButtonArtikelExport.Name = "ButtonArtikelExport"
        Me.ButtonArtikelExport.Size = New System.Drawing.Size(403, 36)
        Me.ButtonArtikelExport.TabIndex = 50
        Me.ButtonArtikelExport.Text = "Artikel Export"
        Me.ButtonArtikelExport.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 20)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Restaurant ID:"
        '
        'ButtonImportNow
        '
        Me.ButtonImportNow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonImportNow.Location = New System.Drawing.Point(3, 203)
        Me.ButtonImportNow.Name = "ButtonImportNow"
        Me.ButtonImportNow.Size = New System.Drawing.Size(194, 34)
        Me.ButtonImportNow.TabIndex = 53
        Me.ButtonImportNow.Text = "Importiere Dateien"
        Me.ButtonImportNow.UseVisualStyleBackColor = True
        '
        'ucTalnorio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "ucTalnorio"
        Me.Size = New System.Drawing.Size(1024, 600)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TextBoxFolderIn As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtonSave As Button
    Friend WithEvents TextBoxAPIKEY As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CheckBoxAktiv As CheckBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LabelLastCheck As Label
    Friend WithEvents TimerOnlineCheck As Timer
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBoxAPIURL As TextBox
    Friend WithEvents ButtonImportfile As Button
    Friend WithEvents ButtonConfirm As Button
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ButtonArtikelExport As Button
    Friend WithEvents TextBoxRestaurantId As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ButtonImportNow As Button
End Class
