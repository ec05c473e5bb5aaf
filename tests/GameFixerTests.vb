Imports Microsoft.Win32

''' <summary>
''' Drives the game fixer page end to end. Files are laid out under DataHome, then a fixer button is
''' pressed with a chosen count of free attempts. Each test then checks which files were removed,
''' which reached the backups, the labels, and the commands in the log StubLog returns. Every test
''' that changes the form, the saved settings or the registry puts them back, so later tests start
''' from the same state.
''' </summary>
Public Class GameFixerTests

    ''' <summary>
    ''' Makes every missing folder of the path under DataHome and writes a file whose text is its
    ''' own name, so BackedUp can tell the copy by content. For example, LayOut("a.log", "X",
    ''' "Logs") writes DataHome\X\Logs\a.log holding "a.log" and returns that path.
    ''' </summary>
    Private Shared Function LayOut(name As String, ParamArray folder As String()) As String
        Dim dir = Path.Combine(DataHome, Path.Combine(folder))
        Directory.CreateDirectory(dir)
        Dim file = Path.Combine(dir, name)
        IO.File.WriteAllText(file, name)
        Return file
    End Function

    ''' <summary>
    ''' True when any file of that name anywhere below AppFolder\Backups holds that name as its
    ''' text, as LayOut wrote it. The Exists check makes it False, rather than an exception from
    ''' GetFiles, when no backup folder was ever made.
    ''' </summary>
    Private Shared Function BackedUp(name As String) As Boolean
        Dim backups = Path.Combine(AppFolder, "Backups")
        Return Directory.Exists(backups) AndAlso Directory.GetFiles(backups, name, SearchOption.AllDirectories).Any(Function(f) File.ReadAllText(f) = name)
    End Function

    ''' <summary>
    ''' Opens the fixer's page and presses it in the free edition with the given attempts left.
    ''' Returns the attempts shown afterwards; the count, its RTLog copy in Mono's machine-wide
    ''' HKLM and the info box are then put back.
    ''' </summary>
    Private Shared Function PressFixer(form As Form1, page As Label, fixer As Button, attempts As String) As String
        ClickOn(form.Tab_Control_Game_Fixer_Label)
        ClickOn(page)
        Dim left As String = Nothing
        KeepingRTLog(Sub() left = PressFixerOnce(form, fixer, attempts))
        Return left
    End Function

    ''' <summary>Runs the action, then puts Mono's machine-wide HKLM RTLog back as it was, keys included.</summary>
    Private Shared Sub KeepingRTLog(action As Action)
        ' The three reads record how much of the registry path existed before, so the Finally can
        ' undo exactly what the action added. rtLog is Nothing when either the key or the value is
        ' absent.
        Dim hadMaker = Registry.LocalMachine.OpenSubKey("SOFTWARE\ValdaNix") IsNot Nothing
        Dim hadKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\ValdaNix\Easy Gamer Utility") IsNot Nothing
        Dim rtLog = If(hadKey, Registry.LocalMachine.OpenSubKey("SOFTWARE\ValdaNix\Easy Gamer Utility").GetValue("RTLog"), Nothing)
        Try
            action()
        Finally
            ' Undoes at the highest level that was new: the whole top-level tree, else only the
            ' program's key, else only the RTLog value, else it writes the old value back. The
            ' False arguments keep each call quiet when the key or value is already gone, for
            ' example when the action failed before writing.
            If Not hadMaker Then
                Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\ValdaNix", False)
            ElseIf Not hadKey Then
                Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\ValdaNix\Easy Gamer Utility", False)
            ElseIf rtLog Is Nothing Then
                Registry.LocalMachine.CreateSubKey("SOFTWARE\ValdaNix\Easy Gamer Utility").DeleteValue("RTLog", False)
            Else
                Registry.LocalMachine.CreateSubKey("SOFTWARE\ValdaNix\Easy Gamer Utility").SetValue("RTLog", rtLog)
            End If
        End Try
    End Sub

    Private Shared Function PressFixerOnce(form As Form1, fixer As Button, attempts As String) As String
        Return Ui(Function()
                      ' The current count is kept and written back afterwards, so a test can spend
                      ' attempts without using up those of the next test.
                      Dim before = form.Game_Fixer_Label_Trial.Text
                      ' The fixer goes by this label: with "0" it does not run, and with "5" it
                      ' leaves "4", as the tests below show.
                      form.Game_Fixer_Label_Trial.Text = attempts
                      fixer.PerformClick()
                      Dim after = form.Game_Fixer_Label_Trial.Text
                      form.Game_Fixer_Label_Trial.Text = before
                      ' Both trial labels get the old count before SaveSettingsSub, so the saved
                      ' settings carry it rather than the spent one.
                      form.Game_Fixer_Label_Trial3.Text = before
                      form.SaveSettingsSub()
                      ' The fixer shows the info box; hiding it leaves the form as it was before
                      ' the press.
                      form.Info_Textbox.Visible = False
                      form.Info_Textbox_Label.Visible = False
                      Return after
                  End Function)
    End Function

    <Fact>
    Public Sub Game_fixer_backs_up_and_clears_Fortnite_then_launches_it()
        Dim form = MainForm()
        Dim log = LayOut("fixer-fortnite.log", "FortniteGame", "Saved", "Logs")
        Dim settings = LayOut("GameUserSettings.ini", "FortniteGame", "Saved", "Config", "WindowsClient")
        Dim config = Path.Combine(AppFolder, "config.txt")
        Dim left = PressFixer(form, form.Game_Fixer_Tab_TabControl_Games_Label, form.Game_Fixer_Fortnite_Button, "5")
        Assert.False(File.Exists(log))
        Assert.False(File.Exists(settings))
        ' Only the files are cleared; their folder must still be there.
        Assert.True(Directory.Exists(Path.GetDirectoryName(log)))
        Assert.True(BackedUp("fixer-fortnite.log"))
        Assert.True(BackedUp("GameUserSettings.ini"))
        ' One free attempt was used and saved before the count was put back.
        Assert.Equal("4", left)
        Assert.Equal("All Done, Launching Fortnite :)", Ui(Function() form.Game_Fixer_Fortnite_Label.Text))
        ' WaitFor polls because the launch command may reach the log only after the click has
        ' returned.
        Assert.True(WaitFor(Function() StubLog().Contains("explorer.exe com.epicgames.launcher://apps/Fortnite")))
    End Sub

    <Fact>
    Public Sub Custom_fix_that_does_whatever_it_takes_starts_its_game_later_even_with_a_start_with_Windows_game_ticked()
        Dim form = MainForm()
        Dim marker = Path.Combine(DataHome, "custom-fix-game-ran")
        ' The script is expected to create marker when run, so the marker's existence shows that
        ' the game was started.
        Dim game = GameScript("custom-fix-game.sh", marker)
        ' The start-with-Windows box is ticked, but this run was not started with Windows.
        Ui(Sub()
               form.Launch_Start_Game_Windows_CheckBox.Checked = True
               form.Game_Fixer_Locate_Game_TextBox.Text = game
               form.Game_Fixer_Do_Whatever_To_Fix_CheckBox.Checked = True
           End Sub)
        Try
            ' With the do-whatever-it-takes box ticked, the fixer answers with a delayed start
            ' instead of launching at once, which the label check confirms.
            PressFixer(form, form.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label, form.Game_Fixer_Attempt_Fix_All_Games_Button, "5")
            Assert.Equal("Game will start in 20 seconds, try launching it manually if it fails :)", Ui(Function() form.Game_Fixer_All_Games_Label.Text))
            ' The 20 seconds, shortened.
            Ui(Sub() form.Timer_Task.Interval = 100)
            Assert.True(WaitFor(Function() File.Exists(marker)))
            Assert.Equal("All Done, Attempting To Launch Game. Try launching it manually if it fails :)", Ui(Function() form.Game_Fixer_All_Games_Label.Text))
        Finally
            ' Runs even when an assert fails. The timer is stopped so it cannot fire in a later
            ' test, and both boxes and the game path are cleared and saved so a later load does
            ' not bring them back.
            Ui(Sub()
                   form.Timer_Task.Stop()
                   form.Launch_Start_Game_Windows_CheckBox.Checked = False
                   form.Game_Fixer_Do_Whatever_To_Fix_CheckBox.Checked = False
                   form.Game_Fixer_Locate_Game_TextBox.Text = ""
                   form.Info_Textbox.Visible = False
                   form.Info_Textbox_Label.Visible = False
                   form.SaveSettingsSub()
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Launcher_fixer_backs_up_and_clears_the_Riot_Client_logs()
        Dim form = MainForm()
        Dim log = LayOut("fixer-riotclient.log", "Riot Games", "Riot Client", "Logs")
        PressFixer(form, form.Game_Fixer_Tab_TabControl_GameLauncher_Label, form.GameLauncher_Fixer_RiotClient_Button, "5")
        Assert.False(File.Exists(log))
        Assert.True(BackedUp("fixer-riotclient.log"))
        Assert.StartsWith("Cleared", Ui(Function() form.GameLauncher_Fixer_RiotClient_Label.Text))
    End Sub

    <Fact>
    Public Sub Emulator_fixer_backs_up_and_clears_the_BlueStacks_X_cache()
        Dim form = MainForm()
        Dim cache = LayOut("fixer-bluestacks.dat", "BlueStacks X", "Cache")
        PressFixer(form, form.Game_Fixer_Tab_TabControl_Emulators_Label, form.Emulator_Fixer_BlueStacksX_Button, "5")
        Assert.False(File.Exists(cache))
        Assert.True(BackedUp("fixer-bluestacks.dat"))
    End Sub

    <Fact>
    Public Sub With_no_free_attempts_left_the_fixer_does_not_run()
        Dim form = MainForm()
        Dim log = LayOut("fixer-trial.log", "FortniteGame", "Saved", "Logs")
        ' "0" leaves nothing to spend, so nothing may be touched: the file stays, no copy is made,
        ' the count stays at "0" and the upgrade label appears.
        Dim left = PressFixer(form, form.Game_Fixer_Tab_TabControl_Games_Label, form.Game_Fixer_Fortnite_Button, "0")
        Assert.True(File.Exists(log))
        Assert.False(BackedUp("fixer-trial.log"))
        Assert.Equal("0", left)
        Assert.True(Ui(Function() form.Game_Fixer_Upgrade_PRO_Label.Visible))
        ' The fixer left the file in place, so the test removes it to leave DataHome as it found
        ' it.
        File.Delete(log)
    End Sub

    <Fact>
    Public Sub Roblox_browser_fixer_backs_up_and_clears_Roblox_then_watches_its_launch()
        Dim form = MainForm()
        Dim log = LayOut("fixer-roblox.log", "Roblox", "logs")
        ' Stopped first so that Enabled being True afterwards shows this press started it, not an
        ' earlier test.
        Ui(Sub() form.Timer1.Stop())
        PressFixer(form, form.Game_Fixer_Tab_TabControl_Games_Label, form.Game_Fixer_Roblox_Button, "5")
        Assert.False(File.Exists(log))
        Assert.True(BackedUp("fixer-roblox.log"))
        ' Timer1 raises the launched game's priority when it ticks.
        Assert.True(Ui(Function() form.Timer1.Enabled))
        Assert.True(WaitFor(Function() StubLog().Contains("explorer.exe https://www.roblox.com/home")))
        Ui(Sub() form.Timer1.Stop())
    End Sub

    <Fact>
    Public Sub An_attempt_spent_is_still_spent_after_a_fresh_load()
        Dim form = MainForm()
        ' Kept to write back in the Finally, since this test spends a real attempt and saves it.
        Dim attempts = Ui(Function() form.Game_Fixer_Label_Trial.Text)
        Dim fresh As Form1 = Nothing
        Try
            KeepingRTLog(Sub()
                             ' Form1_Load takes RTLog over RT= whenever RT= is above 0.
                             Registry.LocalMachine.CreateSubKey("SOFTWARE\ValdaNix\Easy Gamer Utility").SetValue("RTLog", "3")
                             ' The label and RTLog both start at "3", so whichever source the
                             ' fresh load picks, one spent attempt shows as "2".
                             Ui(Sub()
                                    form.Game_Fixer_Label_Trial.Text = "3"
                                    ClickOn(form.Game_Fixer_Minecraft_Button)
                                    ' Created and shown inside KeepingRTLog, so its load reads the
                                    ' RTLog the click wrote before the old value is put back.
                                    fresh = New Form1()
                                    fresh.Show()
                                End Sub)
                             Assert.Equal("2", Ui(Function() fresh.Game_Fixer_Label_Trial.Text))
                         End Sub)
            Assert.True(WaitFor(Function() StubLog().Contains("explorer.exe minecraft://")))
        Finally
            Ui(Sub()
                   ' The second window is disposed, Timer1 is stopped after the launch, and the
                   ' kept count is written to both labels and saved, as PressFixerOnce does.
                   If fresh IsNot Nothing Then fresh.Dispose()
                   form.Timer1.Stop()
                   form.Game_Fixer_Label_Trial.Text = attempts
                   form.Game_Fixer_Label_Trial3.Text = attempts
                   form.SaveSettingsSub()
                   form.Info_Textbox.Visible = False
                   form.Info_Textbox_Label.Visible = False
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Dead_pixel_test_cycles_its_colours_and_the_free_fixer_stops_at_its_limit_opening_Pricing()
        Dim form = MainForm()
        ' Collects every back colour the test window takes; because it is a set, repeats of the
        ' cycle add nothing.
        Dim seen As New HashSet(Of Color)
        Dim window = Ui(Function()
                            ' Closed first, so Pricing being visible later shows that the fixer
                            ' opened it.
                            Easy_Gamer_Utility.My.MyProject.Forms.Pricing.Close()
                            ClickOn(form.Tab_Control_Game_Fixer_Label)
                            ClickOn(form.Game_Fixer_Tab_TabControl_Dead_Pixel_Label)
                            Dim test = Easy_Gamer_Utility.My.MyProject.Forms.DeadPixelsForm
                            AddHandler test.BackColorChanged, Sub() seen.Add(test.BackColor)
                            ' Shortened so the full colour cycle passes within the wait.
                            test.Dead_Pixel_Test_Timer.Interval = 20
                            form.Dead_PixelTab_Start_Test_Button.PerformClick()
                            Return test
                        End Function)
        Try
            ' SetEquals needs exactly these nine colours, no more and no fewer, so an extra colour
            ' in the cycle would also keep the wait from succeeding.
            Assert.True(WaitFor(Function() seen.SetEquals({Color.White, Color.Black, Color.Red, Color.GreenYellow, Color.Blue, Color.Yellow, Color.Fuchsia, Color.Orange, Color.Aqua})))
            ' The fixer paints the window's picture every tick; a small window and short ticks reach the limit soon.
            Ui(Sub()
                   window.Dead_Pixel_Fixer_Timer.Interval = 1
                   form.Dead_PixelTab_Run_Fixer_Button.PerformClick()
                   window.ClientSize = New Size(8, 8)
               End Sub)
            Assert.True(WaitFor(Function() Easy_Gamer_Utility.My.MyProject.Forms.Pricing.Visible, 60))
            ' At the limit, Pricing opens on its third tab, index 2.
            Assert.Equal(2, Ui(Function() Easy_Gamer_Utility.My.MyProject.Forms.Pricing.TabControl1.SelectedIndex))
            ' Reaching the limit also hides the test window and stops both of its timers.
            Assert.False(Ui(Function() window.Visible OrElse window.Dead_Pixel_Fixer_Timer.Enabled OrElse window.Dead_Pixel_Test_Timer.Enabled))
            ' The counter is a non-public instance field, so it is read through reflection; at the
            ' limit it holds 280.
            Assert.Equal(280, CInt(window.GetType().GetField("DeadPixelFixTrial", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window)))
        Finally
            Ui(Sub()
                   window.Close()
                   Easy_Gamer_Utility.My.MyProject.Forms.Pricing.Close()
               End Sub)
        End Try
    End Sub

End Class
