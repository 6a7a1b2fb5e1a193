''' <summary>
''' Drives the program's start-up and activation screen. Each test runs inside Ui.Run, starts the
''' program with Ui.StartProgram, and reads the trial and activation state back from
''' My.MySettings.Default and from the form's controls. RecordingBrowser and Browsed are shared with
''' StudentsTests. RecordingBrowser must be called before the program starts, because it sets PATH
''' and BROWSER for the processes the program launches. Browsed is called after Ui.Run, to wait for
''' what the launched browser received.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub FirstRunStartsTheTrialAndTrialOpensTheMainMenu()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   Dim serial = New FastQuizSCAN.SecurityManager().GetSerial()
                   Assert.True(menu.Visible)
                   Assert.Equal(DateTime.Now.AddDays(30).Date, FastQuizSCAN.My.MySettings.Default.expday.Date)
                   ' Appending serial to both sides leaves a check that the algorithm setting
                   ' equals the FQS prefix after a first run.
                   Assert.Equal("FQS" & serial, FastQuizSCAN.My.MySettings.Default.algorithm & serial)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    ' A new user's first start (no settings saved yet), then a second start that reads the settings
    ' the first saved as the program shut down. Mono keeps them in the file its settings provider
    ' names UserLocalFullPath.
    <Fact>
    Public Sub ActivationScreenShowsSerialOrderCodeAndExpiry()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   ' The settings file path is reachable only through a non-public static
                   ' property, hence the reflection. Deleting the file after start-up means the
                   ' first Reload in the loop sees no saved settings.
                   File.Delete(CStr(GetType(Configuration.LocalFileSettingsProvider).Assembly.GetType("System.Configuration.CustomizableFileSettingsProvider").GetProperty("UserLocalFullPath", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing)))
                   Dim serial = New FastQuizSCAN.SecurityManager().GetSerial()
                   ' CStr(CDate(...)) yields the general date text for 30 days from now, which
                   ' explbl must match on both passes.
                   Dim expiry = CStr(CDate(DateTime.Now.AddDays(30).ToString()))
                   For start = 1 To 2
                       FastQuizSCAN.My.MySettings.Default.Reload()
                       ' Close disposes the shown form, so My.Forms hands out a new instance on
                       ' the second pass, which loads its values afresh.
                       Dim activation = FastQuizSCAN.My.MyProject.Forms.ActivationForm
                       activation.Show()
                       Assert.Equal(CStr(serial), activation.Maclbl.Text)
                       Assert.Equal("FQS" & serial, activation.Label2.Text)
                       Assert.Equal(expiry, activation.explbl.Text)
                       Assert.True(activation.btnTrial.Enabled)
                       activation.Close()
                       ' The second pass's Reload reads back what is saved here.
                       FastQuizSCAN.My.MySettings.Default.Save()
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ExpiredTrialIsRefused()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   ' Two months back is at least 59 days ago, well past the 30-day trial checked
                   ' in the first test, so the stored start date must count as expired.
                   Dim started = DateTime.Now.AddMonths(-2)
                   FastQuizSCAN.My.MySettings.Default.day = started.Day
                   FastQuizSCAN.My.MySettings.Default.month = started.Month
                   FastQuizSCAN.My.MySettings.Default.year = started.Year
                   Dim activation = FastQuizSCAN.My.MyProject.Forms.ActivationForm
                   activation.Show()
                   Ui.Pump()
                   Assert.Contains("Your trial period is finished." & Environment.NewLine & "Please order an activation code.", Ui.Messages)
                   Assert.False(activation.btnTrial.Enabled)
                   Assert.True(FastQuizSCAN.My.MySettings.Default.expire)
               End Sub)
    End Sub

    <Fact>
    Public Sub EveryActivationKeyIsRefused()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   Dim activation = FastQuizSCAN.My.MyProject.Forms.ActivationForm
                   activation.Show()
                   ' A four-character key and a nine-character key are tried in turn, and each
                   ' gives its own refusal. The active setting stays false and the form stays
                   ' open.
                   activation.txtKey.Text = "12AB"
                   activation.btnActivate.PerformClick()
                   activation.txtKey.Text = "123456789"
                   activation.btnActivate.PerformClick()
                   Assert.Equal({"Invalid activation key", "Activation was unsuccessful"}, Ui.Messages)
                   Assert.False(FastQuizSCAN.My.MySettings.Default.active)
                   Assert.False(activation.IsDisposed)
               End Sub)
    End Sub

    ' As the README starts the program: stubs/opener first on PATH hands an address to xdg-open,
    ' which runs $BROWSER, here a script that records what it is given into the file returned.
    Friend Shared Function RecordingBrowser() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "fqs-browser-" & Guid.NewGuid().ToString("N"))
        Dim opened = Path.Combine(dir, "opened")
        Directory.CreateDirectory(dir)
        ' The script writes its first argument, the address or file it was handed, into the opened
        ' file.
        File.WriteAllText(Path.Combine(dir, "browser"), "#!/bin/sh" & vbLf & "printf '%s\n' ""$1"" > """ & opened & """" & vbLf)
        ' The script must be executable to run as $BROWSER, and WaitForExit ensures this before
        ' the program starts.
        Process.Start("chmod", "+x """ & Path.Combine(dir, "browser") & """").WaitForExit()
        Dim root = Path.GetDirectoryName(New Uri(GetType(StartTests).Assembly.CodeBase).LocalPath)
        ' Climbs from the test assembly's folder until it finds a parent that holds stubs/opener.
        Do Until Directory.Exists(Path.Combine(root, "stubs", "opener"))
            root = Path.GetDirectoryName(root)
        Loop
        ' Prepending puts the opener stub ahead of any other on the search path. Both variables
        ' change only this process's environment, which the program's child processes inherit.
        Environment.SetEnvironmentVariable("PATH", Path.Combine(root, "stubs", "opener") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("BROWSER", Path.Combine(dir, "browser"))
        Return opened
    End Function

    ' What the recording browser was given, once xdg-open has run it (waiting up to 20 seconds).
    Friend Shared Function Browsed(ByVal opened As String) As String
        ' Polls every 100 ms until the record holds text or 20 seconds pass. If the file never
        ' appears, the final ReadAllText throws and the test fails.
        Dim until = DateTime.Now.AddSeconds(20)
        Do Until File.Exists(opened) AndAlso File.ReadAllText(opened).Length > 0 OrElse DateTime.Now > until
            Threading.Thread.Sleep(100)
        Loop
        Return File.ReadAllText(opened).Trim()
    End Function

    <Fact>
    Public Sub OrderOpensTheShopPageInTheBrowser()
        Dim opened = RecordingBrowser()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   Dim activation = FastQuizSCAN.My.MyProject.Forms.ActivationForm
                   activation.Show()
                   activation.btnOrder.PerformClick()
               End Sub)
        ' Checked after Ui.Run returns, because the browser runs as a separate process and Browsed
        ' waits for it.
        Assert.Equal("http://shop.example/buy-now.html", Browsed(opened))
    End Sub

    ' Each button of the main menu and of the tests screen opens the screen whose title it bears;
    ' each screen is closed again before its timers run.
    <Fact>
    Public Sub MenusOpenEveryScreen()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   ' The menu's buttons come first. Button9 opens the Form20 tests screen, whose
                   ' buttons are appended, so the loop also presses Button9 again.
                   Dim screens As New List(Of Button)(menu.Controls.OfType(Of Button)())
                   menu.Button9.PerformClick()
                   screens.AddRange(Ui.Open(Of FastQuizSCAN.Form20)().Controls.OfType(Of Button)())
                   For Each b In screens
                       b.PerformClick()
                       ' The matching screen is a visible open form whose trimmed title equals the
                       ' button text. The button text is also the failure message.
                       Dim screen = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Text.Trim() = b.Text)
                       Assert.True(screen IsNot Nothing, b.Text)
                       ' The menu and the Form20 screen stay open, the latter because its buttons
                       ' are still to be clicked. Every other screen is disposed at once.
                       If screen IsNot menu AndAlso b IsNot menu.Button9 Then screen.Dispose()
                   Next
               End Sub)
    End Sub

End Class
