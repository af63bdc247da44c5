Public Class ManageLanguage

    Private Sub wizardicon_Click(sender As System.Object, e As System.EventArgs) Handles wizardicon.Click

    End Sub

    Private Sub ManageLanguage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ShowIcon = True
        Me.Icon = My.Resources.insticon
        wizardicon.BackgroundImage = My.Resources.wizard
        ' In a DropDownList, setting Text selects the item with that exact text, so OK works
        ' before the user picks one.
        selectlanguage.Text = "English"
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' These strings must match the designer's items exactly; otherwise nothing happens.
        If selectlanguage.Text = "English" Then
            InstSelectLanguage0.Show()
            Me.Hide()
        End If
        If selectlanguage.Text = "French" Then
            InstSelectLanguage0.Show()
            Me.Hide()
        End If
        If selectlanguage.Text = "Español" Then
            InstSelectLanguage0.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
