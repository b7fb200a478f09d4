<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Config
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_BROKER_ADDRESS = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.txt_BROKER_USERNAME = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_BROKER_PASSWORD = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Server"
        '
        'txt_BROKER_ADDRESS
        '
        Me.txt_BROKER_ADDRESS.Location = New System.Drawing.Point(82, 29)
        Me.txt_BROKER_ADDRESS.Name = "txt_BROKER_ADDRESS"
        Me.txt_BROKER_ADDRESS.Size = New System.Drawing.Size(290, 20)
        Me.txt_BROKER_ADDRESS.TabIndex = 1
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(297, 107)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 42)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Speichern"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'txt_BROKER_USERNAME
        '
        Me.txt_BROKER_USERNAME.Location = New System.Drawing.Point(82, 55)
        Me.txt_BROKER_USERNAME.Name = "txt_BROKER_USERNAME"
        Me.txt_BROKER_USERNAME.Size = New System.Drawing.Size(290, 20)
        Me.txt_BROKER_USERNAME.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "User"
        '
        'txt_BROKER_PASSWORD
        '
        Me.txt_BROKER_PASSWORD.Location = New System.Drawing.Point(82, 81)
        Me.txt_BROKER_PASSWORD.Name = "txt_BROKER_PASSWORD"
        Me.txt_BROKER_PASSWORD.Size = New System.Drawing.Size(290, 20)
        Me.txt_BROKER_PASSWORD.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Pwd"
        '
        'Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 161)
        Me.Controls.Add(Me.txt_BROKER_PASSWORD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_BROKER_USERNAME)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txt_BROKER_ADDRESS)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Config"
        Me.Text = "Konfiguration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents txt_BROKER_ADDRESS As TextBox
    Friend WithEvents btnSave As Button
    Friend WithEvents txt_BROKER_USERNAME As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txt_BROKER_PASSWORD As TextBox
    Friend WithEvents Label3 As Label
End Class
