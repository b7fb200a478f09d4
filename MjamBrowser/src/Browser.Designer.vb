<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Browser
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Browser))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelBrowser = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ButtonNavigate = New System.Windows.Forms.Button()
        Me.ButtonLogin = New System.Windows.Forms.Button()
        Me.ButtonDevTools = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxTage = New System.Windows.Forms.TextBox()
        Me.TextBoxURL = New System.Windows.Forms.TextBox()
        Me.cbAktivRestaurantPartner = New System.Windows.Forms.CheckBox()
        Me.cbAktivMjamPortalRestaurant = New System.Windows.Forms.CheckBox()
        Me.TimerRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.92652!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.07348!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelBrowser, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxURL, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbAktivRestaurantPartner, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbAktivMjamPortalRestaurant, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.570302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 93.4297!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(994, 729)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PanelBrowser
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.PanelBrowser, 2)
        Me.PanelBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelBrowser.Location = New System.Drawing.Point(3, 75)
        Me.PanelBrowser.Name = "PanelBrowser"
        Me.PanelBrowser.Size = New System.Drawing.Size(988, 651)
        Me.PanelBrowser.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.ButtonNavigate)
        Me.FlowLayoutPanel1.Controls.Add(Me.ButtonLogin)
        Me.FlowLayoutPanel1.Controls.Add(Me.ButtonDevTools)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBoxTage)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 29)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(699, 40)
        Me.FlowLayoutPanel1.TabIndex = 3
        '
        'ButtonNavigate
        '
        Me.ButtonNavigate.Location = New System.Drawing.Point(3, 3)
        Me.ButtonNavigate.Name = "ButtonNavigate"
        Me.ButtonNavigate.Size = New System.Drawing.Size(100, 35)
        Me.ButtonNavigate.TabIndex = 3
        Me.ButtonNavigate.Text = "Navigate"
        Me.ButtonNavigate.UseVisualStyleBackColor = True
        '
        'ButtonLogin
        '
        Me.ButtonLogin.Location = New System.Drawing.Point(109, 3)
        Me.ButtonLogin.Name = "ButtonLogin"
        Me.ButtonLogin.Size = New System.Drawing.Size(100, 35)
        Me.ButtonLogin.TabIndex = 1
        Me.ButtonLogin.Text = "Login"
        Me.ButtonLogin.UseVisualStyleBackColor = True
        '
        'ButtonDevTools
        '
        Me.ButtonDevTools.Location = New System.Drawing.Point(215, 3)
        Me.ButtonDevTools.Name = "ButtonDevTools"
        Me.ButtonDevTools.Size = New System.Drawing.Size(100, 35)
        Me.ButtonDevTools.TabIndex = 2
        Me.ButtonDevTools.Text = "Dev Tools"
        Me.ButtonDevTools.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(323, 5)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Tage:"
        '
        'TextBoxTage
        '
        Me.TextBoxTage.Location = New System.Drawing.Point(366, 3)
        Me.TextBoxTage.Name = "TextBoxTage"
        Me.TextBoxTage.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxTage.TabIndex = 5
        '
        'TextBoxURL
        '
        Me.TextBoxURL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxURL.Location = New System.Drawing.Point(3, 3)
        Me.TextBoxURL.Name = "TextBoxURL"
        Me.TextBoxURL.Size = New System.Drawing.Size(699, 20)
        Me.TextBoxURL.TabIndex = 4
        '
        'cbAktivRestaurantPartner
        '
        Me.cbAktivRestaurantPartner.AutoSize = True
        Me.cbAktivRestaurantPartner.Location = New System.Drawing.Point(708, 3)
        Me.cbAktivRestaurantPartner.Name = "cbAktivRestaurantPartner"
        Me.cbAktivRestaurantPartner.Size = New System.Drawing.Size(202, 17)
        Me.cbAktivRestaurantPartner.TabIndex = 4
        Me.cbAktivRestaurantPartner.Text = "web.eu.restaurant-partners.com Aktiv"
        Me.cbAktivRestaurantPartner.UseVisualStyleBackColor = True
        '
        'cbAktivMjamPortalRestaurant
        '
        Me.cbAktivMjamPortalRestaurant.AutoSize = True
        Me.cbAktivMjamPortalRestaurant.Location = New System.Drawing.Point(708, 29)
        Me.cbAktivMjamPortalRestaurant.Name = "cbAktivMjamPortalRestaurant"
        Me.cbAktivMjamPortalRestaurant.Size = New System.Drawing.Size(156, 17)
        Me.cbAktivMjamPortalRestaurant.TabIndex = 7
        Me.cbAktivMjamPortalRestaurant.Text = "mjam.portal.restaurant Aktiv"
        Me.cbAktivMjamPortalRestaurant.UseVisualStyleBackColor = True
        '
        'TimerRefresh
        '
        Me.TimerRefresh.Enabled = True
        Me.TimerRefresh.Interval = 60000
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1008, 761)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1000, 735)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Mjam Browser"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtLog)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1000, 735)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Log"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtLog
        '
        Me.txtLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLog.Location = New System.Drawing.Point(3, 3)
        Me.txtLog.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.Size = New System.Drawing.Size(994, 729)
        Me.txtLog.TabIndex = 10
        '
        'Browser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 761)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Browser"
        Me.Text = "Mjam: Save Orders as JSON "
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents PanelBrowser As Panel

    Friend WithEvents ButtonLogin As Button
    Friend WithEvents ButtonDevTools As Button
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents TimerRefresh As Timer
    Friend WithEvents ButtonNavigate As Button
    Friend WithEvents cbAktivRestaurantPartner As CheckBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents txtLog As TextBox
    Friend WithEvents TextBoxURL As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBoxTage As TextBox
    Friend WithEvents cbAktivMjamPortalRestaurant As CheckBox
End Class
