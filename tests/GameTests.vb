Imports RPC.My

' Drives the game's own forms as My.Application joins them: the My.Forms default instances,
' with clicks on Main's buttons and menu items.
Public Class GameTests
    Implements IDisposable

    ''' <summary>
    ''' My.Forms hands back a new Main once the old one is disposed, so after a Close the next
    ''' access here yields a fresh form that runs its Load again.
    ''' </summary>
    Private ReadOnly Property Main As RPC.Main
        Get
            Return MyProject.Forms.Main
        End Get
    End Property

    Private ReadOnly Property Settings As MySettings
        Get
            Return MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and calls Dispose after it, so every
    ''' test starts with Main shown and ends with all forms closed.
    ''' </summary>
    Public Sub New()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' OpenForms is copied first because closing a form removes it from that collection while
        ' the loop is still walking it.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub StartShowsStatusAndPutsSavedVoiceOnTalk()
        ' The form is closed before the settings change so that the Show below creates a new Main,
        ' whose load reads the saved voice and rate.
        Main.Close()
        Dim voice = Main.Talk.GetInstalledVoices(Globalization.CultureInfo.CurrentCulture).Last().VoiceInfo.Name
        Settings.Voice = voice
        Settings.Rate = 2
        Main.Show()
        Assert.Equal("Chose rock, paper, or scissors", Main.ToolStripStatusLabel1.Text)
        Assert.Equal(voice, Main.Talk.Voice.Name)
        Assert.Equal(2, Main.Talk.Rate)
    End Sub

    <Fact>
    Public Sub ChoiceIsShownAndToldToTheResultWindow()
        Main.Scissorsbut.PerformClick()
        Assert.Equal("Scissors", Main.Label2.Text)
        Assert.Equal("You chose scissors.", MyProject.Forms.Win_Loose.Label2.Text)
        Assert.Equal("Click Go", Main.ToolStripStatusLabel1.Text)
    End Sub

    ' This run's wins, losses and ties, then the saved totals.
    Private Function Counts() As Integer()
        ' Indexes 0 to 2 hold this run's counts and 3 to 5 the saved totals, in the same order, so
        ' i Mod 3 picks the same kind of count in both halves.
        Return {Main.tempWins, Main.tempLoses, Main.tempTies, Settings.Wins, Settings.Loses, Settings.Ties}
    End Function

    ' Every round follows the rules, counts once, colours the window, and the next choice closes it.
    <Fact>
    Public Sub RoundsFollowTheRulesAndCount()
        Dim names = {"rock", "paper", "scissors"}
        Dim buttons = {Main.Rockbutt, Main.Paperbutt, Main.Scissorsbut}
        Dim seen As New HashSet(Of String)
        Settings.ShowColor = True
        ' Ninety rounds cycle through the player's three choices, thirty each, so the game's
        ' random replies are expected to produce all nine pairs, which the count of seen checks at
        ' the end.
        For round = 0 To 89
            Dim mine = round Mod 3
            buttons(mine).PerformClick()
            ' Picking a choice closes any result window left from the round before.
            Assert.False(Main.wlshowing)
            Dim before = Counts()
            Main.Gobutt.PerformClick()
            Dim result = MyProject.Forms.Win_Loose
            Assert.True(Main.wlshowing)
            Assert.Equal("You chose " & names(mine) & ".", result.Label2.Text)
            Dim theirs = Array.IndexOf(names, result.Label1.Text.Replace("I chose ", "").TrimEnd("."c))
            ' The +3 keeps the value non-negative, because VB Mod takes the sign of the dividend;
            ' rock against scissors gives (0-2+3) Mod 3 = 1, a win, and scissors against rock
            ' gives (2-0+3) Mod 3 = 2, a loss.
            Dim outcome = (mine - theirs + 3) Mod 3 ' 0 tie, 1 win, 2 loss
            ' Two digits such as "02" make the key for one pair of choices.
            seen.Add(mine & theirs)
            Assert.Contains({"tie", "win", "lose"}(outcome), result.Label3.Text)
            ' Maps the outcome to its place in each half of Counts: a tie to 2, a win to 0 and a
            ' loss to 1.
            Dim counted = {2, 0, 1}(outcome)
            Dim after = Counts()
            For i = 0 To 5
                ' Exactly one run count and its matching saved total rise by one, and the other
                ' four stay as they were.
                Assert.Equal(before(i) + If(i Mod 3 = counted, 1, 0), after(i))
            Next
            ' A tie leaves the default control colour, a win turns pale green and a loss light
            ' red.
            Dim colour = {SystemColors.Control, Color.PaleGreen, Color.FromArgb(255, 192, 192)}(outcome)
            Assert.Equal(colour.ToArgb(), result.BackColor.ToArgb())
        Next
        Assert.Equal(9, seen.Count)
    End Sub

    <Fact>
    Public Sub ResultWindowClosesOnNextGoAndOnItsCloseBox()
        Main.Rockbutt.PerformClick()
        Main.Gobutt.PerformClick()
        Dim first = MyProject.Forms.Win_Loose
        ' Pressing Go again while the choice is still set closes the first result window and opens
        ' a new one.
        Main.Gobutt.PerformClick()
        Assert.True(first.IsDisposed)
        Assert.True(Main.wlshowing)
        ' Close raises FormClosed, which clears wlshowing.
        MyProject.Forms.Win_Loose.Close()
        Assert.False(Main.wlshowing)
    End Sub

    <Fact>
    Public Sub GoWithNoChoiceAsksForOneAndPlaysNoRound()
        Dim before = Counts()
        Dim asked As String = Nothing
        ' The prompt Go shows holds PerformClick until it is closed; a forms timer still ticks
        ' inside that modal loop, so every 100 ms it reads the private msgbox_text field of each
        ' form other than Main and closes it, letting the click return.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot Main).ToList()
                                       asked = CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form))
                                       form.Close()
                                   Next
                               End Sub
        timer.Start()
        Main.Gobutt.PerformClick()
        timer.Stop()
        Assert.Equal("Please chose rock, paper, or scissors.", asked)
        Assert.Equal(before, Counts())
        Assert.False(Main.wlshowing)
    End Sub

    <Fact>
    Public Sub StatisticsShowsThisRunAndTotals()
        Main.Paperbutt.PerformClick()
        Main.Gobutt.PerformClick()
        ' After the single round played here, the Statistics labels must match Counts in the same
        ' order.
        Main.StatisticsToolStripMenuItem.PerformClick()
        Dim shown = MyProject.Forms.Statistics
        Dim labels = {shown.RunWins, shown.RunLoses, shown.RunTies, shown.TotalWins, shown.TotalLoses, shown.TotalTies}
        Assert.Equal(Counts().Select(Function(n) n.ToString), labels.Select(Function(l) l.Text))
        Assert.Equal(1, Counts().Take(3).Sum())
    End Sub

    ' Picks a voice and speed in Voice Settings the way a user does, then presses OK or Cancel.
    Private Function SetVoice(ByVal voice As String, ByVal rate As Integer, ByVal ok As Boolean) As Voice_Settings
        Main.SettingsToolStripMenuItem.PerformClick()
        Dim dialog = MyProject.Forms.Voice_Settings
        dialog.ComboBox1.SelectedItem = voice
        dialog.SpeedTrackBar.Value = rate
        ' Setting Value alone does not raise Scroll, so OnScroll is invoked by reflection so that
        ' Scroll handlers run as they would after a user drag.
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog.SpeedTrackBar, {EventArgs.Empty})
        ' The dialog is taken as the result before OK or Cancel closes it, so callers can still
        ' read its labels and check IsDisposed.
        SetVoice = dialog
        If ok Then dialog.VOKButton.PerformClick() Else dialog.VCancelButton.PerformClick()
    End Function

    <Fact>
    Public Sub VoiceSettingsOkSavesAndCancelChangesNothing()
        Dim voices = Main.Talk.GetInstalledVoices(Globalization.CultureInfo.CurrentCulture).Select(Function(v) v.VoiceInfo.Name).ToList()
        Dim voice = voices.First(Function(name) name <> Settings.Voice)
        ' Voice and rate both differ from the saved ones, so inForce can only pass if OK really
        ' applied them; the rate is 3, or 4 when 3 is already saved.
        Dim rate = If(Settings.Rate = 3, 4, 3)
        Dim inForce = Sub()
                          Assert.Equal(voice, Settings.Voice)
                          Assert.Equal(rate, Settings.Rate)
                          Assert.Equal(voice, Main.Talk.Voice.Name)
                          Assert.Equal(rate, Main.Talk.Rate)
                      End Sub
        Assert.True(SetVoice(voice, rate, True).IsDisposed)
        inForce()
        ' Cancel after choosing another voice and rate -1 updates the speed label but must leave
        ' the saved settings and Talk as they were.
        Dim cancelled = SetVoice(voices.First(Function(name) name <> voice), -1, False)
        Assert.Equal("-1 (Default)", cancelled.Label3.Text)
        inForce()
        ' No installed voice in the current culture: the dialog still opens and OK saves the speed.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' The installed voices carry the culture in force when they were first listed, so
        ' switching to another culture leaves GetInstalledVoices with nothing to return.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(If(culture.Name = "fr-FR", "de-DE", "fr-FR"))
        Try
            Assert.Empty(SetVoice(Nothing, -rate, True).ComboBox1.Items)
        Finally
            ' Restored in Finally so that a failed assertion does not leave later tests in the
            ' other culture.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal(-rate, Main.Talk.Rate)
    End Sub

    <Fact>
    Public Sub WebLinksStartTheBrowserOnTheirAddresses()
        ' A script under the browser's executable name appends its first argument to a log file;
        ' with its folder first on PATH, starting the browser by name runs the script instead.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim log = IO.Path.Combine(folder, "opened")
        IO.File.WriteAllText(IO.Path.Combine(folder, "iexplore.exe"), "#!/bin/sh" & vbLf & "echo ""$1"" >> " & log & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "iexplore.exe")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        Main.GetSupportToolStripMenuItem.PerformClick()
        Main.GetLatestVersionToolStripMenuItem.PerformClick()
        Main.ReportABugToolStripMenuItem.PerformClick()
        Dim waited = Stopwatch.StartNew()
        ' The processes run separately from the test, so the log is polled every 50 ms for up to
        ' ten seconds until it holds three lines.
        While (Not IO.File.Exists(log) OrElse IO.File.ReadAllLines(log).Length < 3) AndAlso waited.ElapsedMilliseconds < 10000
            Threading.Thread.Sleep(50)
        End While
        ' Both lists are sorted because the three scripts can finish in any order.
        Assert.Equal({"http://www.codeplex.com/RPS/Thread/List.aspx",
                      "http://www.codeplex.com/Release/ProjectReleases.aspx?Projectname=RPS",
                      "http://www.codeplex.com/RPS/WorkItem/List.aspx"}.OrderBy(Function(l) l), IO.File.ReadAllLines(log).OrderBy(Function(l) l))
    End Sub

    <Fact>
    Public Sub ExitClosesTheGame()
        ' A reference is kept because once the form is disposed, the Main property would hand back
        ' a new instance.
        Dim game = Main
        game.ExitToolStripMenuItem.PerformClick()
        Assert.True(game.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsAssemblyTitleAndVersion()
        Main.AboutToolStripMenuItem.PerformClick()
        Dim box = MyProject.Forms.AboutBox1
        Assert.Equal("About Rock Paper Scissors", box.Text)
        Assert.Equal("Version " & GetType(RPC.Main).Assembly.GetName().Version.ToString, box.LabelVersion.Text)
        box.OKButton.PerformClick()
        Assert.True(box.IsDisposed)
    End Sub
End Class
