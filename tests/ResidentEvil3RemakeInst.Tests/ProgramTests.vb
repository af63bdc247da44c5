' Each test runs the program as its start does, with My.Application on a thread of its own, so
' that My.Forms is new for each; the steps act on the forms as a user would.
Public Class ProgramTests

    ' Runs one step a tick of a timer on the program's thread; a step that opens a message box
    ' leaves the next step to answer it. True when the program ended.
    Private Shared Function RunProgram(ParamArray steps As Action()) As Boolean
        ' The failure is caught on the program thread and rethrown here after the join; ran counts
        ' only the steps that returned without throwing.
        Dim failure As Exception = Nothing
        Dim ran As Integer = 0
        ' The thread is STA because Windows Forms needs it. It runs in the background so that a
        ' program that never ends does not keep the test process alive.
        Dim program As New Thread(
            Sub()
                Dim done As Integer = 0
                Dim ticks As New Windows.Forms.Timer With {.Interval = 300}
                AddHandler ticks.Tick,
                    Sub()
                        ' After every step has been posted, later ticks do nothing until the
                        ' program ends.
                        If done = steps.Length Then Return
                        Dim [step] = steps(done)
                        ' Moving on before the step runs lets the next tick post the next step
                        ' while this one still waits in a message box, whose loop then runs it.
                        done += 1
                        ' Posted, since a timer does not tick while its own handler waits on a
                        ' message box.
                        My.MyProject.Forms.ManageLanguage.BeginInvoke(New MethodInvoker(
                            Sub()
                                Try
                                    [step]()
                                    ran += 1
                                Catch ex As Exception
                                    ' Stopping the timer and ending the loop means no later step
                                    ' runs after a failure.
                                    failure = ex
                                    ticks.Stop()
                                    Application.ExitThread()
                                End Try
                            End Sub))
                    End Sub
                ' The first tick can only come once Application.Run below is pumping messages.
                ticks.Start()
                ' Run returns when the main form closes or a step calls ExitThread.
                My.MyProject.Application.Run(New String() {})
                ticks.Dispose()
            End Sub)
        program.IsBackground = True
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        ' Join returns False if the thread is still running after 30 seconds; being a background
        ' thread, it is then left behind.
        Dim ended = program.Join(TimeSpan.FromSeconds(30))
        ' A step's failure is reported ahead of the count, with the step's exception as the inner
        ' exception.
        If failure IsNot Nothing Then Throw New Exception("A step failed.", failure)
        ' If the program ended early or timed out, the steps that never ran make this fail.
        Assert.Equal(steps.Length, ran)
        Return ended
    End Function

    Private Shared Function Answer(caption As String, result As DialogResult) As Action
        Return Sub()
                   ' Single requires exactly one open modal form, the message box, and throws for
                   ' none or several.
                   Dim box = Application.OpenForms.Cast(Of Form)().ToList().Single(Function(f) f.Modal)
                   Assert.Equal(caption, box.Text)
                   ' Setting DialogResult on a modal form closes it and hands that result to the
                   ' code that showed it.
                   box.DialogResult = result
               End Sub
    End Function

    Private Shared Sub Choose(language As String)
        ' The combo text is set directly, then OK is clicked as a user would.
        My.MyProject.Forms.ManageLanguage.selectlanguage.Text = language
        My.MyProject.Forms.ManageLanguage.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsTheLanguageWindowWithEnglishChosen()
        Assert.True(RunProgram(
            Sub()
                Dim window = My.MyProject.Forms.ManageLanguage
                Assert.True(window.Visible)
                Assert.Equal("English", window.selectlanguage.Text)
                ' Closing the main form ends Application.Run, so RunProgram returns True.
                window.Close()
            End Sub))
    End Sub

    <Fact>
    Public Sub OkShowsTheMenuInTheChosenLanguage()
        RunProgram(
            Sub()
                Choose("French")
                Dim menu = My.MyProject.Forms.InstSelectLanguage0
                Assert.True(menu.Visible)
                Assert.False(My.MyProject.Forms.ManageLanguage.Visible)
                Assert.Equal({My.Resources.FrenchButton9, My.Resources.FrenchButton10, My.Resources.FrenchButton11, My.Resources.FrenchButton12},
                             {menu.start_game.Text, menu.settings_game.Text, menu.down_game.Text, menu.game_exit.Text})
                ' Or combines both flags, so the assert fails if either button is enabled.
                Assert.False(menu.start_game.Enabled Or menu.settings_game.Enabled)
                ' The menu is left open, so the loop is ended here.
                Application.ExitThread()
            End Sub)
    End Sub

    <Fact>
    Public Sub OkWithNoChoiceDoesNothing()
        RunProgram(
            Sub()
                ' An index of -1 clears the choice; OK must then leave the language window up and
                ' not show the menu.
                My.MyProject.Forms.ManageLanguage.selectlanguage.SelectedIndex = -1
                My.MyProject.Forms.ManageLanguage.Button1.PerformClick()
                Assert.True(My.MyProject.Forms.ManageLanguage.Visible)
                Assert.False(My.MyProject.Forms.InstSelectLanguage0.Visible)
                Application.ExitThread()
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitButtonAsksInTheChosenLanguage()
        ' The first No keeps the menu open; the second click's Yes ends the program, so RunProgram
        ' returns True.
        Assert.True(RunProgram(
            Sub() Choose("French"),
            Sub() My.MyProject.Forms.InstSelectLanguage0.game_exit.PerformClick(),
            Answer("Quitter I'installation?", DialogResult.No),
            Sub() Assert.True(My.MyProject.Forms.InstSelectLanguage0.Visible),
            Sub() My.MyProject.Forms.InstSelectLanguage0.game_exit.PerformClick(),
            Answer("Quitter I'installation?", DialogResult.Yes)))
    End Sub

    <Fact>
    Public Sub ClosingTheMenuAsksInEnglish()
        ' The caption is English even though French was chosen; No cancels the close and keeps the
        ' menu showing.
        RunProgram(
            Sub() Choose("French"),
            Sub() My.MyProject.Forms.InstSelectLanguage0.Close(),
            Answer("Exit", DialogResult.No),
            Sub()
                Assert.True(My.MyProject.Forms.InstSelectLanguage0.Visible)
                Application.ExitThread()
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadShowsTheLicenceAndClosingItEnds()
        Assert.True(RunProgram(
            Sub()
                Choose("Español")
                ' Download hides the menu and shows the licence step in Spanish; closing that step
                ' ends the program.
                My.MyProject.Forms.InstSelectLanguage0.down_game.PerformClick()
                Assert.False(My.MyProject.Forms.InstSelectLanguage0.Visible)
                Assert.True(My.MyProject.Forms.InstSelectLanguage1.Visible)
                Assert.Equal(My.Resources.LicenseEsp, My.MyProject.Forms.InstSelectLanguage1.license.Text)
                My.MyProject.Forms.InstSelectLanguage1.Close()
            End Sub))
    End Sub

    ' Cancel runs End, which ends the whole process: so the built program runs on its own here.
    <Fact>
    Public Sub CancelEndsTheProgram()
        ' The built program runs under mono with its path quoted. UseShellExecute False starts it
        ' directly.
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ResidentEvil3RemakeInst.exe") & """") With {.UseShellExecute = False}
        Using program = Process.Start(start)
            Try
                ' xdotool waits for a visible window whose name is exactly Cancel, moves to point
                ' 10,10 inside it and clicks.
                Process.Start(New ProcessStartInfo("xdotool", "search --sync --onlyvisible --name ^Cancel$ mousemove --window %1 10 10 click 1") With {.UseShellExecute = False}).WaitForExit(20000)
                ' WaitForExit returns True only if the program ended within 20 seconds.
                Assert.True(program.WaitForExit(20000))
            Finally
                ' A program still running after a failed check is killed, so no process is left
                ' behind.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
