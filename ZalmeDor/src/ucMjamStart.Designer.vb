<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucMjamStart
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
        Me.ButtonGetOrders = New System.Windows.Forms.Button()
        Me.ButtonAnmelden = New System.Windows.Forms.Button()
        Me.ButtonParse = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TimerRecheck = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonGetOrders
        '
        Me.ButtonGetOrders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGetOrders.Location = New System.Drawing.Point(139, 3)
        Me.ButtonGetOrders.Name = "ButtonGetOrders"
        Me.ButtonGetOrders.Size = New System.Drawing.Size(130, 34)
        Me.ButtonGetOrders.TabIndex = 1
        Me.ButtonGetOrders.Text = "Prüfe"
        Me.ButtonGetOrders.UseVisualStyleBackColor = True
        '
        'ButtonAnmelden
        '
        Me.ButtonAnmelden.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAnmelden.Location = New System.Drawing.Point(3, 3)
        Me.ButtonAnmelden.Name = "ButtonAnmelden"
        Me.ButtonAnmelden.Size = New System.Drawing.Size(130, 34)
        Me.ButtonAnmelden.TabIndex = 2
        Me.ButtonAnmelden.Text = "Anmelde"
        Me.ButtonAnmelden.UseVisualStyleBackColor = True
        '
        'ButtonParse
        '
        Me.ButtonParse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonParse.Location = New System.Drawing.Point(275, 3)
        Me.ButtonParse.Name = "ButtonParse"
        Me.ButtonParse.Size = New System.Drawing.Size(132, 34)
        Me.ButtonParse.TabIndex = 3
        Me.ButtonParse.Text = "Importiere"
        Me.ButtonParse.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.WebBrowser1, 3)
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 43)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(948, 370)
        Me.WebBrowser1.TabIndex = 0
        '
        'TimerRecheck
        '
        Me.TimerRecheck.Enabled = True
        Me.TimerRecheck.Interval = 15000
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.WebBrowser1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(954, 416)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonAnmelden, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonParse, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonGetOrders, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(134, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(410, 40)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'ucMjamStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ucMjamStart"
        Me.Size = New System.Drawing.Size(954, 416)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonGetOrders As Button
    Friend WithEvents ButtonAnmelden As Button
    Friend WithEvents ButtonParse As Button
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents TimerRecheck As Timer
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
End Class
