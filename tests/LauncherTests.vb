' The launcher's jobs, through its forms as the program joins them (My.Forms' default instances),
' with the data that ships beside DalsaLio.exe. No test saves My.Settings.
Public Class LauncherTests
    Implements IDisposable

    ''' <summary>
    ''' Reading My.Forms hands each test the same default Launcher, settings and about forms the
    ''' program uses; after one is set to Nothing, the next read builds a new form.
    ''' </summary>
    Private ReadOnly Forms As DalsaLio.My.MyProject.MyForms = DalsaLio.My.Forms

    Public Sub New()
        ' Relative paths such as data/About.txt, data/Settings.ini and game.log resolve against
        ' the test output folder, where the shipped data sits beside the executable.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing each default instance after every test makes the next test start from new forms
        ' rather than ones left shown or disposed here.
        Forms.Launcher = Nothing
        Forms.settings = Nothing
        Forms.about = Nothing
    End Sub

    <Fact>
    Public Sub StartCaptionsTheLauncherAndTakesThePassword()
        ' Emptying the stored password first shows that showing the launcher is what writes the
        ' expected value into the setting.
        DalsaLio.My.Settings.Gpasswd = ""
        Forms.Launcher.Show()
        Assert.Equal("Lanceur", Forms.Launcher.Text)
        Assert.Equal("Jouer", Forms.Launcher.bPlay.Text)
        Assert.Equal("À propos", Forms.Launcher.bAbout.Text)
        Assert.Equal("Quitter", Forms.Launcher.bQuit.Text)
        Assert.Equal("motdepasse", DalsaLio.My.Settings.Gpasswd)
    End Sub

    <Fact>
    Public Sub SettingsStoresTheChosenModeAndGodmode()
        DalsaLio.My.Settings.FS = True
        DalsaLio.My.Settings.FSB = False
        DalsaLio.My.Settings.FW = False
        DalsaLio.My.Settings.Godmode = True
        Forms.Launcher.Show()
        Forms.Launcher.bSettings.PerformClick()
        Dim s = Forms.settings
        Assert.Equal(New String() {"Paramètres", "Plein écran", "Plein écran sans bordure", "Fenêtré", "Mode dieu", "Enregistrer"},
                     New String() {s.Text, s.sFS.Text, s.sFSB.Text, s.sFW.Text, s.sGodmode.Text, s.bSettSave.Text})
        ' Saving unchanged keeps the stored choices.
        s.bSettSave.PerformClick()
        Assert.True(DalsaLio.My.Settings.FS)
        Assert.True(DalsaLio.My.Settings.Godmode)
        ' Settings is reopened through the launcher's button before the radio choice changes;
        ' checking sFW alone then clears FS and FSB on save, so the three modes are stored as one
        ' exclusive choice.
        Forms.Launcher.bSettings.PerformClick()
        s.sFW.Checked = True
        s.sGodmode.Checked = False
        s.bSettSave.PerformClick()
        Assert.False(DalsaLio.My.Settings.FS)
        Assert.False(DalsaLio.My.Settings.FSB)
        Assert.True(DalsaLio.My.Settings.FW)
        Assert.False(DalsaLio.My.Settings.Godmode)
        Assert.False(s.Visible)
    End Sub

    <Fact>
    Public Sub AboutShowsAboutTxtAndTheCopyright()
        Forms.Launcher.Show()
        Forms.Launcher.bAbout.PerformClick()
        Assert.Equal(IO.File.ReadAllText("data/About.txt").Replace(vbCr, ""), Forms.about.tbAbout.Text.Replace(vbCr, ""))
        Assert.StartsWith("Logiciel gratuit créé par Paul Martin.", Forms.about.tbCopyright.Text)
    End Sub

    <Fact>
    Public Sub QuitClosesTheLauncherAndDisposesTheScreens()
        Dim l = Forms.Launcher
        l.Show()
        ' Reading settings and about here creates both default instances, so the test can see that
        ' Quit disposes screens that were never shown.
        Dim s = Forms.settings, a = Forms.about
        l.bQuit.PerformClick()
        Assert.True(l.IsDisposed)
        Assert.True(s.IsDisposed)
        Assert.True(a.IsDisposed)
    End Sub

    <Fact>
    Public Sub PlayStartsTheGameWithThePasswordAndTheMode()
        ' With the old log gone, the line counts that Play waits for (1, then 2) come only from
        ' the two games started below.
        IO.File.Delete("game.log")
        Play(godmode:=True, fullscreen:=True, lines:=1)
        Play(godmode:=False, fullscreen:=False, lines:=2)
        ' In god mode the game gets the stored password and then fullscreen; without god mode it
        ' gets only windowed.
        Assert.Equal(New String() {"motdepasse fullscreen", "windowed"}, IO.File.ReadAllLines("game.log"))
    End Sub

    ' Waits until the game has written its line, so that the two games' lines come in order.
    Private Sub Play(godmode As Boolean, fullscreen As Boolean, lines As Integer)
        DalsaLio.My.Settings.Godmode = godmode
        DalsaLio.My.Settings.FS = fullscreen
        DalsaLio.My.Settings.FSB = False
        DalsaLio.My.Settings.FW = Not fullscreen
        Dim l = Forms.Launcher
        l.Show()
        l.bPlay.PerformClick()
        ' Play disposes the launcher, so the next Play call reads a new launcher from Forms.
        Assert.True(l.IsDisposed)
        Dim deadline = Date.Now.AddSeconds(30)
        ' AndAlso binds before OrElse, so the loop stops once the log has enough lines or 30
        ' seconds pass; a timeout is not a failure here, and the assertion in the caller reports
        ' missing lines.
        Do Until IO.File.Exists("game.log") AndAlso IO.File.ReadAllLines("game.log").Length >= lines OrElse Date.Now > deadline
            Threading.Thread.Sleep(100)
        Loop
    End Sub

    <Fact>
    Public Sub GetParamsTakesTheFirstExactKeyAndTheTextUpToTheNextColon()
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "data"))
        ' The first line is skipped because the key must match exactly, case included. The second
        ' line gives Premier because the value stops at its next colon. The third line is never
        ' reached.
        IO.File.WriteAllLines(IO.Path.Combine(dir, "data", "Settings.ini"), {"title:minuscule", "Title:Premier:reste", "Title:Second"})
        ' The constructor resets the working directory for the next test.
        Environment.CurrentDirectory = dir
        ' Both forms expose GetParams, and the loop checks that they give the same results.
        For Each getParams In New Func(Of String, String)() {AddressOf Forms.Launcher.GetParams, AddressOf Forms.settings.GetParams}
            Assert.Equal("Premier", getParams("Title"))
            Assert.Equal("", getParams("Absent"))
        Next
    End Sub
End Class
