''' <summary>
''' Shows the first setup screen, styles it from embedded resources, and captions its four buttons
''' in the language already chosen on ManageLanguage. The down_game button moves on by showing
''' InstSelectLanguage1 and hiding this form. The start_game and settings_game buttons open GameRace
''' and Game_image. Closing the window or pressing game_exit asks for confirmation and ends the
''' message loop only on Yes.
''' </summary>
Public Class InstSelectLanguage0

    Private Sub InstSelectLanguage0_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ShowIcon = True
        Me.Icon = My.Resources.insticon
        Me.Panel1.BackgroundImage = My.Resources.panel1
        Me.Paneldown.BackgroundImage = My.Resources.paneldown
        Me.BackgroundImage = My.Resources.wallpaperapp
        ' Start and settings stay disabled here, so their Click handlers cannot run until these
        ' buttons are enabled again.
        start_game.Enabled = False
        settings_game.Enabled = False
        ' The caption set is picked by an exact match on the selector's text. Any other value,
        ' such as "Deutsch", matches none of the three blocks and leaves the designer captions in
        ' place.
        If ManageLanguage.selectlanguage.Text = "English" Then
            start_game.Text = My.Resources.EngButton9
            settings_game.Text = My.Resources.EngButton10
            down_game.Text = My.Resources.EngButton11
            game_exit.Text = My.Resources.EngButton12
        End If

        If ManageLanguage.selectlanguage.Text = "French" Then
            start_game.Text = My.Resources.FrenchButton9
            settings_game.Text = My.Resources.FrenchButton10
            down_game.Text = My.Resources.FrenchButton11
            game_exit.Text = My.Resources.FrenchButton12
        End If

        If ManageLanguage.selectlanguage.Text = "Español" Then
            start_game.Text = My.Resources.EspButton9
            settings_game.Text = My.Resources.EspButton10
            down_game.Text = My.Resources.EspButton11
            game_exit.Text = My.Resources.EspButton12
        End If
    End Sub

    Private Sub down_game_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles down_game.Click
        InstSelectLanguage1.Show()
        ' Hide rather than Close keeps FormClosing from firing, so moving forward does not raise
        ' the exit prompt.
        Me.Hide()
    End Sub

    Private Sub InstSelectLanguage0_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This prompt always uses the English exit text, whatever language was chosen. Answering
        ' No sets Cancel so the form stays open.
        If MessageBox.Show(My.Resources.ExitEng, "Exit", MessageBoxButtons.YesNo) = DialogResult.No Then
            e.Cancel = True
        Else
            Application.ExitThread()
        End If
    End Sub

    ''' <summary>
    ''' Only the three known language texts show a prompt; with any other selection the click does
    ''' nothing.
    ''' </summary>
    Private Sub game_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles game_exit.Click
        If ManageLanguage.selectlanguage.Text = "English" Then
            If MessageBox.Show(My.Resources.ExitEng, "Exit Setup?", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                Application.ExitThread()
            End If
        End If

        If ManageLanguage.selectlanguage.Text = "French" Then
            If MessageBox.Show(My.Resources.ExitFrench, "Quitter I'installation?", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                Application.ExitThread()
            End If
        End If

        If ManageLanguage.selectlanguage.Text = "Español" Then
            If MessageBox.Show(My.Resources.ExitEsp, "¿Salir de la configuración?", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                Application.ExitThread()
            End If
        End If
    End Sub

    Private Sub start_game_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start_game.Click
        GameRace.Show()
    End Sub

    Private Sub settings_game_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settings_game.Click
        Game_image.Show()
    End Sub

End Class
