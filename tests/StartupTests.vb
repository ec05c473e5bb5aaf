''' <summary>
''' Checks what the program does at startup: it writes config.txt, opens web pages through external
''' programs whose calls are logged, asks for analytics consent until it gets an answer, and handles
''' the -reset and -wstart switches. The first three tests run inside the test process on the shared
''' UI thread through MainForm and Ui. The last two prepare config.txt and analytics-consent.txt in
''' a separate home folder. They then launch the real program with RunProgram on its own display and
''' check its files and printed output once it has ended.
''' </summary>
Public Class StartupTests

    <Fact>
    Public Sub Program_starts_and_writes_its_config()
        Dim form = MainForm()
        ' config.txt can appear only after MainForm returns, so its presence is polled rather than
        ' checked once.
        Assert.True(WaitFor(Function() File.Exists(Path.Combine(AppFolder, "config.txt"))))
        ' The licence server is never reached here, so the program stays the free edition.
        Assert.True(Ui(Function() form.Activate_Label.Visible))
    End Sub

    <Fact>
    Public Sub Web_addresses_open_through_the_explorer_stand_in()
        Ui(Sub()
               Dim window As New ActivateWindow()
               ' Labels have no PerformClick, so ClickOn raises OnClick by reflection; the opened
               ' address is then looked for in the log that the programs on PATH write to
               ' EGU_STUB_LOG.
               ClickOn(window.Activate_OpenSite_Label)
           End Sub)
        Assert.True(WaitFor(Function() StubLog().Contains("https://vendor.example/downloads/easy-gamer-utility-pro/")))
    End Sub

    <Fact>
    Public Sub Consent_window_opens_until_a_choice_is_made_and_the_choice_is_kept()
        Dim form = MainForm()
        Dim consentFile = Path.Combine(AppFolder, "analytics-consent.txt")
        Dim fresh As Form1 = Nothing
        Try
            ' With the consent file gone, a newly made Form1 has no stored choice and is expected
            ' to open AnalyticsForm.
            File.Delete(consentFile)
            Ui(Sub()
                   ' Any AnalyticsForm already open is closed first, so the wait below only
                   ' succeeds if the fresh Form1 opened it.
                   Easy_Gamer_Utility.My.MyProject.Forms.AnalyticsForm.Close()
                   fresh = New Form1()
                   fresh.Show()
               End Sub)
            Assert.True(WaitFor(Function() Easy_Gamer_Utility.My.MyProject.Forms.AnalyticsForm.Visible))
            Ui(Sub()
                   ' After the choice is made, a second fresh Form1 checks that the stored ENABLED
                   ' value is read back into the checkbox and that the consent window stays
                   ' closed.
                   Easy_Gamer_Utility.My.MyProject.Forms.AnalyticsForm.Enable_Analytics_Button.PerformClick()
                   fresh.Dispose()
                   fresh = New Form1()
                   fresh.Show()
               End Sub)
            Assert.Equal("ENABLED", File.ReadAllText(consentFile))
            Assert.True(WaitFor(Function() fresh.Settings_Share_Usage_Analytics_CheckBox.Checked))
            Assert.False(Ui(Function() Easy_Gamer_Utility.My.MyProject.Forms.AnalyticsForm.Visible))
        Finally
            Ui(Sub()
                   If fresh IsNot Nothing Then fresh.Dispose()
                   ' Consent is switched off and saved again so that later tests run without
                   ' analytics.
                   form.Settings_Share_Usage_Analytics_CheckBox.Checked = False
                   form.SaveSettingsSub()
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Reset_switch_leaves_no_old_setting_behind()
        ' The program runs on its own display with its own data folder; its reset message is
        ' answered with Enter while config.txt is gone, until the program has ended.
        Dim home = Path.Combine(DataHome, "reset-home")
        Dim folder = Path.Combine(home, "share", "ValdaNix", "Easy Gamer Utility")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "config.txt"), "EGUStartUp1=Network Tab" & vbLf)
        File.WriteAllText(Path.Combine(folder, "analytics-consent.txt"), "DISABLED")
        ' While the program ($!) is alive, the loop presses Return every second once config.txt is
        ' gone, answering the reset message; the program must not write config.txt again.
        RunProgram(home, "-reset", "while kill -0 $! 2>/dev/null; do sleep 1; [ -e ""$XDG_DATA_HOME/ValdaNix/Easy Gamer Utility/config.txt"" ] || xdotool key Return; done")
        Assert.False(File.Exists(Path.Combine(folder, "config.txt")))
    End Sub

    <Fact>
    Public Sub Windows_start_hides_the_window_to_the_tray_and_starts_the_selected_game()
        ' Its own display and data folder again; the windows still shown are counted once the game ran.
        Dim home = Path.Combine(DataHome, "wstart-home")
        Dim folder = Path.Combine(home, "share", "ValdaNix", "Easy Gamer Utility")
        Directory.CreateDirectory(folder)
        Dim marker = Path.Combine(home, "game-ran")
        Dim game = GameScript("wstart-game.sh", marker)
        ' GameStart with GameStartDIR names the script to launch, and the script creates the
        ' marker file when it runs.
        File.WriteAllText(Path.Combine(folder, "config.txt"), "GameStart=True" & vbLf & "GameStartDIR=" & game & vbLf & "WindowsStartup=True" & vbLf)
        File.WriteAllText(Path.Combine(folder, "analytics-consent.txt"), "DISABLED")
        ' The loop waits up to 30 seconds for the marker or for the program to end, then counts
        ' visible windows with exactly the main window's title before killing it; 0 means the
        ' window was hidden to the tray.
        Dim output = RunProgram(home, "-wstart", "for i in $(seq 30); do sleep 1; [ -e ""$HOME/game-ran"" ] && break; kill -0 $! 2>/dev/null || break; done; sleep 1; echo shown: $(xdotool search --onlyvisible --name ""^Easy Gamer Utility$"" | wc -l); kill $!")
        Assert.True(File.Exists(marker))
        Assert.Contains("EGUDesktopPosition=", File.ReadAllText(Path.Combine(folder, "config.txt")))
        Assert.Contains("shown: 0", output)
    End Sub

End Class
