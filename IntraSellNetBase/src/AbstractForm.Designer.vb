<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AbstractForm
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
        Me.components = New System.ComponentModel.Container()
        Me.ParentBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ButtonSchliessen = New System.Windows.Forms.Button()
        CType(Me.ParentBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentBindingNavigator
        '
        Me.ParentBindingNavigator.AddNewItem = Nothing
        Me.ParentBindingNavigator.CountItem = Nothing
        Me.ParentBindingNavigator.DeleteItem = Nothing
        Me.ParentBindingNavigator.MoveFirstItem = Nothing
        Me.ParentBindingNavigator.MoveLastItem = Nothing
        Me.ParentBindingNavigator.MoveNextItem = Nothing
        Me.ParentBindingNavigator.MovePreviousItem = Nothing
        Me.ParentBindingNavigator.Name = "ParentBindingNavigator"
        Me.ParentBindingNavigator.PositionItem = Nothing
        Me.ParentBindingNavigator.TabIndex = 100
        '
        'ButtonSchliessen
        '
        Me.ButtonSchliessen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSchliessen.Name = "ButtonSchliessen"
        Me.ButtonSchliessen.Size = New System.Drawing.Size(120, 30)
        Me.ButtonSchliessen.TabIndex = 101
        Me.ButtonSchliessen.Text = "Schließen"
        Me.ButtonSchliessen.UseVisualStyleBackColor = True
        '
        'AbstractForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.ButtonSchliessen)
        Me.Controls.Add(Me.ParentBindingNavigator)
        Me.Name = "AbstractForm"
        CType(Me.ParentBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Protected Friend WithEvents ParentBindingNavigator As System.Windows.Forms.BindingNavigator
    Protected Friend WithEvents ButtonSchliessen As System.Windows.Forms.Button
End Class
