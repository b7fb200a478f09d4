<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Achtung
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
        Me.LabelTitel = New System.Windows.Forms.Label()
        Me.TextBoxNachricht = New System.Windows.Forms.TextBox()
        Me.ButtonAktion = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelTitel
        '
        Me.LabelTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTitel.Location = New System.Drawing.Point(12, 9)
        Me.LabelTitel.Name = "LabelTitel"
        Me.LabelTitel.Size = New System.Drawing.Size(460, 30)
        Me.LabelTitel.TabIndex = 0
        '
        'TextBoxNachricht
        '
        Me.TextBoxNachricht.Location = New System.Drawing.Point(12, 45)
        Me.TextBoxNachricht.Multiline = True
        Me.TextBoxNachricht.Name = "TextBoxNachricht"
        Me.TextBoxNachricht.ReadOnly = True
        Me.TextBoxNachricht.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxNachricht.Size = New System.Drawing.Size(460, 150)
        Me.TextBoxNachricht.TabIndex = 1
        '
        'ButtonAktion
        '
        Me.ButtonAktion.Location = New System.Drawing.Point(12, 205)
        Me.ButtonAktion.Name = "ButtonAktion"
        Me.ButtonAktion.Size = New System.Drawing.Size(250, 40)
        Me.ButtonAktion.TabIndex = 2
        Me.ButtonAktion.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(372, 205)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(100, 40)
        Me.ButtonOK.TabIndex = 3
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'Achtung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 257)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonAktion)
        Me.Controls.Add(Me.TextBoxNachricht)
        Me.Controls.Add(Me.LabelTitel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Achtung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Achtung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelTitel As System.Windows.Forms.Label
    Friend WithEvents TextBoxNachricht As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAktion As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
End Class
