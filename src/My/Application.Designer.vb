Namespace My

    'The language window is the main form: the framework starts the program with it and, by
    'default, ends the program when it closes.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ResidentEvil3RemakeInst.ManageLanguage
        End Sub
    End Class
End Namespace
