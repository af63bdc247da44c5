<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InstSelectLanguage1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.license = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'license
        '
        Me.license.Location = New System.Drawing.Point(12, 12)
        Me.license.Multiline = True
        Me.license.Name = "license"
        Me.license.ReadOnly = True
        Me.license.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.license.Size = New System.Drawing.Size(666, 376)
        Me.license.TabIndex = 0
        '
        'InstSelectLanguage1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 400)
        Me.Controls.Add(Me.license)
        Me.Name = "InstSelectLanguage1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InstSelectLanguage1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents license As System.Windows.Forms.TextBox
End Class
