<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PopUp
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBoxIcon = New System.Windows.Forms.PictureBox()
        Me.LabelWoher = New System.Windows.Forms.Label()
        Me.LabelVorgang = New System.Windows.Forms.Label()
        Me.LabelText = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.NumericUpDownMinuten = New System.Windows.Forms.NumericUpDown()
        Me.ButtonBestaetigen = New System.Windows.Forms.Button()
        CType(Me.PictureBoxIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMinuten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxIcon
        '
        Me.PictureBoxIcon.Location = New System.Drawing.Point(12, 12)
        Me.PictureBoxIcon.Name = "PictureBoxIcon"
        Me.PictureBoxIcon.Size = New System.Drawing.Size(64, 64)
        Me.PictureBoxIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxIcon.TabIndex = 0
        Me.PictureBoxIcon.TabStop = False
        '
        'LabelWoher
        '
        Me.LabelWoher.Location = New System.Drawing.Point(88, 12)
        Me.LabelWoher.Name = "LabelWoher"
        Me.LabelWoher.Size = New System.Drawing.Size(280, 20)
        Me.LabelWoher.TabIndex = 1
        '
        'LabelVorgang
        '
        Me.LabelVorgang.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelVorgang.Location = New System.Drawing.Point(88, 34)
        Me.LabelVorgang.Name = "LabelVorgang"
        Me.LabelVorgang.Size = New System.Drawing.Size(280, 26)
        Me.LabelVorgang.TabIndex = 2
        '
        'LabelText
        '
        Me.LabelText.Location = New System.Drawing.Point(88, 62)
        Me.LabelText.Name = "LabelText"
        Me.LabelText.Size = New System.Drawing.Size(280, 40)
        Me.LabelText.TabIndex = 3
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(288, 110)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(80, 30)
        Me.ButtonOK.TabIndex = 4
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'NumericUpDownMinuten
        '
        Me.NumericUpDownMinuten.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownMinuten.Location = New System.Drawing.Point(12, 114)
        Me.NumericUpDownMinuten.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.NumericUpDownMinuten.Name = "NumericUpDownMinuten"
        Me.NumericUpDownMinuten.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDownMinuten.TabIndex = 5
        Me.NumericUpDownMinuten.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'ButtonBestaetigen
        '
        Me.ButtonBestaetigen.Location = New System.Drawing.Point(88, 110)
        Me.ButtonBestaetigen.Name = "ButtonBestaetigen"
        Me.ButtonBestaetigen.Size = New System.Drawing.Size(190, 30)
        Me.ButtonBestaetigen.TabIndex = 6
        Me.ButtonBestaetigen.Text = "Bestätigen (Minuten)"
        Me.ButtonBestaetigen.UseVisualStyleBackColor = True
        '
        'PopUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 150)
        Me.Controls.Add(Me.ButtonBestaetigen)
        Me.Controls.Add(Me.NumericUpDownMinuten)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.LabelText)
        Me.Controls.Add(Me.LabelVorgang)
        Me.Controls.Add(Me.LabelWoher)
        Me.Controls.Add(Me.PictureBoxIcon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PopUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PictureBoxIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMinuten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureBoxIcon As System.Windows.Forms.PictureBox
    Friend WithEvents LabelWoher As System.Windows.Forms.Label
    Friend WithEvents LabelVorgang As System.Windows.Forms.Label
    Friend WithEvents LabelText As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownMinuten As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonBestaetigen As System.Windows.Forms.Button
End Class
