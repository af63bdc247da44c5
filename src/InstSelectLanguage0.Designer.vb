<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InstSelectLanguage0
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.game_exit = New System.Windows.Forms.Button()
        Me.down_game = New System.Windows.Forms.Button()
        Me.settings_game = New System.Windows.Forms.Button()
        Me.start_game = New System.Windows.Forms.Button()
        Me.Paneldown = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Paneldown.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.game_exit)
        Me.Panel1.Controls.Add(Me.down_game)
        Me.Panel1.Controls.Add(Me.settings_game)
        Me.Panel1.Controls.Add(Me.start_game)
        Me.Panel1.Location = New System.Drawing.Point(320, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(319, 273)
        Me.Panel1.TabIndex = 6
        '
        'game_exit
        '
        Me.game_exit.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.game_exit.Location = New System.Drawing.Point(101, 193)
        Me.game_exit.Name = "game_exit"
        Me.game_exit.Size = New System.Drawing.Size(117, 31)
        Me.game_exit.TabIndex = 3
        Me.game_exit.UseVisualStyleBackColor = True
        '
        'down_game
        '
        Me.down_game.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.down_game.Location = New System.Drawing.Point(101, 141)
        Me.down_game.Name = "down_game"
        Me.down_game.Size = New System.Drawing.Size(117, 31)
        Me.down_game.TabIndex = 2
        Me.down_game.UseVisualStyleBackColor = True
        '
        'settings_game
        '
        Me.settings_game.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.settings_game.Location = New System.Drawing.Point(101, 92)
        Me.settings_game.Name = "settings_game"
        Me.settings_game.Size = New System.Drawing.Size(117, 31)
        Me.settings_game.TabIndex = 1
        Me.settings_game.UseVisualStyleBackColor = True
        '
        'start_game
        '
        Me.start_game.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.start_game.Location = New System.Drawing.Point(101, 46)
        Me.start_game.Name = "start_game"
        Me.start_game.Size = New System.Drawing.Size(117, 31)
        Me.start_game.TabIndex = 0
        Me.start_game.UseVisualStyleBackColor = True
        '
        'Paneldown
        '
        Me.Paneldown.BackColor = System.Drawing.Color.Transparent
        Me.Paneldown.Controls.Add(Me.Label1)
        Me.Paneldown.Location = New System.Drawing.Point(0, 352)
        Me.Paneldown.Name = "Paneldown"
        Me.Paneldown.Size = New System.Drawing.Size(690, 48)
        Me.Paneldown.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(228, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Manager Download by Northwind Studio"
        '
        'InstSelectLanguage0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(690, 400)
        Me.Controls.Add(Me.Paneldown)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(690, 400)
        Me.MinimumSize = New System.Drawing.Size(690, 400)
        Me.Name = "InstSelectLanguage0"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InstSelectLanguage0"
        Me.Panel1.ResumeLayout(False)
        Me.Paneldown.ResumeLayout(False)
        Me.Paneldown.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents game_exit As System.Windows.Forms.Button
    Friend WithEvents down_game As System.Windows.Forms.Button
    Friend WithEvents settings_game As System.Windows.Forms.Button
    Friend WithEvents start_game As System.Windows.Forms.Button
    Friend WithEvents Paneldown As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
