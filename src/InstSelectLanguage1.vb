''' <summary>
''' Shows the licence step: when it loads it fills the licence box with the text for the language
''' chosen in the language window, and closing it ends the program's message loop.
''' </summary>
Public Class InstSelectLanguage1

    Private Sub InstSelectLanguage1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ShowIcon = True
        Me.Icon = My.Resources.insticon
        ' Each check compares the whole text of the language window's choice, so a text other than
        ' these three leaves the licence box as designed.
        If ManageLanguage.selectlanguage.Text = "English" Then
            license.Text = My.Resources.LicenseEng
        End If

        If ManageLanguage.selectlanguage.Text = "French" Then
            license.Text = My.Resources.LicenseFrench
        End If

        If ManageLanguage.selectlanguage.Text = "Español" Then
            license.Text = My.Resources.LicenseEsp
        End If
    End Sub

    Private Sub InstSelectLanguage1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The language window and the menu are only hidden, so closing this step ends the program.
        Application.ExitThread()
    End Sub
End Class
