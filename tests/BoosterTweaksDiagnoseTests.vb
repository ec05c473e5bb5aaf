''' <summary>
''' Drives the main form through the Booster, Tweaks, Diagnose and Storage pages and the resource
''' monitor, checking labels, grids, timers and the commands recorded by StubLog. Background work is
''' awaited with WaitFor on a label or log entry instead of being read straight after a click.
''' Changes to shared state, such as checkboxes, timer intervals, config.txt, the scan path or
''' MONO_EVENTLOG_TYPE, are undone in Finally blocks so later tests on the same form start from the
''' usual settings. Free-edition locks show up as what does not happen: a process left running,
''' buttons left disabled, commands missing from the log.
''' </summary>
Public Class BoosterTweaksDiagnoseTests

    <Fact>
    Public Sub GBBarBoostButtonTurnsTheBoostOnAndOffWhileAnotherPageShows()
        Dim f = MainForm()
        Try
            Ui(Sub()
                   ' With Stop Windows Services ticked, turning the boost on is expected to stop
                   ' SysMain and turning it off to start it again, which the log checks below look
                   ' for.
                   f.Booster_Tab_Stop_Windows_Services_CheckBox.Checked = True
                   ' Moving to the Network page first shows the widget's button works while the
                   ' Booster page is not on screen.
                   ClickOn(f.Tab_Control_Network_Label)
                   Easy_Gamer_Utility.My.MyProject.Forms.DesktopStatsWidgetForm.Show()
                   ClickOn(Easy_Gamer_Utility.My.MyProject.Forms.DesktopStatsWidgetForm.Booster_Tab_Game_Boost_Mode_Button)
               End Sub)
            ' The main form's menu item and timer change after a click on the widget, so both
            ' places share the same boost state.
            Assert.Equal("Turn Off Game Boost", Ui(Function() f.Game_Boost_ToolStripMenuItem.Text))
            Assert.True(Ui(Function() f.Game_Booster_Timer.Enabled))
            Assert.True(WaitFor(Function() StubLog().Contains("net stop SysMain")))

            Ui(Sub() ClickOn(Easy_Gamer_Utility.My.MyProject.Forms.DesktopStatsWidgetForm.Booster_Tab_Game_Boost_Mode_Button))

            Assert.Equal("Game Boost Currently Off", Ui(Function() f.Booster_Tab_Game_Boost_Mode_Button_Label.Text))
            Assert.False(Ui(Function() f.Game_Booster_Timer.Enabled))
            Assert.True(WaitFor(Function() StubLog().Contains("net start SysMain")))
        Finally
            Ui(Sub()
                   ' Unticked and hidden even after a failed assertion, so later boosts leave
                   ' services alone and the widget does not stay open.
                   f.Booster_Tab_Stop_Windows_Services_CheckBox.Checked = False
                   Easy_Gamer_Utility.My.MyProject.Forms.DesktopStatsWidgetForm.Hide()
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub CustomCloseListFromConfigIsNotAppliedInTheFreeEdition()
        ' A copy of sleep under a name no other process has, so closing by name would close only it.
        Dim program = Path.Combine(DataHome, "egubooster9")
        ' The copy needs the execute bit before it can be started directly, since File.Copy gives
        ' it none of its own.
        File.Copy("/bin/sleep", program, True)
        Process.Start("chmod", "+x """ & program & """").WaitForExit()
        ' Sleeping 60 seconds outlasts the two second wait below by far.
        Dim started = Process.Start(New ProcessStartInfo(program, "60") With {.UseShellExecute = False})
        Dim config = Path.Combine(AppFolder, "config.txt")
        ' The main form is obtained before config.txt is read, so the text saved here can be
        ' written back unchanged in Finally.
        MainForm()
        Dim savedConfig = File.ReadAllText(config)
        Dim fresh As Form1 = Nothing
        Try
            ' Lines in key=value form with LF endings set the custom close list; only a new Form1
            ' reads them, since they are added after the main form loaded.
            File.AppendAllText(config, "BoosterCustomPrograms=True" & vbLf & "BoosterCustomList1=egubooster9.exe" & vbLf)
            Ui(Sub()
                   fresh = New Form1()
                   fresh.Show()
               End Sub)
            ' The ticked box and the listed name prove the config was loaded, so the process
            ' surviving below comes from the edition lock and not from an unread list.
            Assert.True(WaitFor(Function() fresh.Booster_Tab_Custom_Close_Programs_CheckBox.Checked AndAlso fresh.Booster_Tab_Custom_Panel_ListBox1.Items.Contains("egubooster9.exe")))
            ' The handler is called directly on the fresh form rather than through a click on the
            ' main one.
            Ui(Sub() fresh.Booster_Tab_Game_Boost_Mode_Button_Click(fresh.Booster_Tab_Game_Boost_Mode_Button, EventArgs.Empty))
            ' WaitForExit(2000) returning False means the process still runs after two seconds, so
            ' the boost did not close it by name.
            Assert.False(started.WaitForExit(2000))
            ' A second call turns the boost off again before the form is disposed.
            Ui(Sub() fresh.Booster_Tab_Game_Boost_Mode_Button_Click(fresh.Booster_Tab_Game_Boost_Mode_Button, EventArgs.Empty))
        Finally
            Ui(Sub()
                   If fresh IsNot Nothing Then fresh.Dispose()
               End Sub)
            ' Writing the earlier text back drops the two appended keys, so later fresh windows do
            ' not load this close list.
            File.WriteAllText(config, savedConfig)
            If Not started.HasExited Then started.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ErrorCheckListsARecentApplicationError()
        ' Under Mono the event log is kept in files when MONO_EVENTLOG_TYPE says so.
        Environment.SetEnvironmentVariable("MONO_EVENTLOG_TYPE", "local:" & Path.Combine(DataHome, "eventlog"))
        Try
            ' A new GUID makes the message unique, so the assertion can only match the entry
            ' written in this run.
            Dim message = "Faulting application name: eguh9game.exe, report " & Guid.NewGuid().ToString()
            ' CreateEventSource fails for a source that is already registered, hence the
            ' SourceExists check.
            If Not EventLog.SourceExists("EGU Test") Then EventLog.CreateEventSource("EGU Test", "Application")
            EventLog.WriteEntry("EGU Test", message, EventLogEntryType.Error)
            Dim f = MainForm()

            Ui(Sub()
                   f.Main_TabControl.SelectedTab = f.TabPage31
                   f.Tab_Control_Diagnose_Tab_Error_Check_Button.PerformClick()
               End Sub)

            ' The grid is read right after the click with no wait, so the test relies on the error
            ' check filling it before PerformClick returns.
            Dim rows = Ui(Function() f.Tab_Control_Diagnose_Tab_DataGridView.Rows.Cast(Of DataGridViewRow)().
                Select(Function(r) $"{r.Cells("Type").Value}|{r.Cells("Message").Value}").ToList())
            ' The Type cell shows Error because the entry was written as EventLogEntryType.Error.
            Assert.Contains("Error|" & message, rows)
        Finally
            ' Cleared even on failure, so later event log use does not go to this test's file
            ' store.
            Environment.SetEnvironmentVariable("MONO_EVENTLOG_TYPE", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub WerCheckListsCrashReportsByTheirPath()
        ' The folders follow the WER report archive layout under DataHome: one AppCrash folder
        ' holding a Report.wer file.
        Dim report = Path.Combine(DataHome, "Microsoft", "Windows", "WER", "ReportArchive", "AppCrash_eguh9game.exe_1", "Report.wer")
        Directory.CreateDirectory(Path.GetDirectoryName(report))
        File.WriteAllText(report, "EventType=APPCRASH")
        Dim f = MainForm()

        Ui(Sub()
               f.Main_TabControl.SelectedTab = f.TabPage31
               f.Tab_Control_Diagnose_Tab_WER_Check_Button.PerformClick()
           End Sub)

        Dim rows = Ui(Function() f.Tab_Control_Diagnose_Tab_DataGridView.Rows.Cast(Of DataGridViewRow)().
            Select(Function(r) (Type:=r.Cells("Type").Value.ToString(), Message:=r.Cells("Message").Value.ToString())).ToList())
        ' Assert.Single also fails if any other report is listed, so this one must be the only
        ' crash found.
        Dim row = Assert.Single(rows)
        Assert.Equal("WER Crash", row.Type)
        ' The Message cell holds the report's path; reading that file gives back the written text,
        ' proving the path points at this report.
        Assert.Equal("EventType=APPCRASH", File.ReadAllText(row.Message))
    End Sub

    <Fact>
    Public Sub ResourceMonitorLogsAProcessOverTheRamThreshold()
        ' perl holding 600 MB, over the 512 MB the monitor alerts at.
        Dim hog = Process.Start(New ProcessStartInfo("perl", "-e ""$x = 'a' x (600 * 1048576); sleep 60""") With {.UseShellExecute = False})
        Dim f = MainForm()
        Try
            Ui(Sub()
                   ' A 200 ms interval lets the alert fire within the wait instead of after the
                   ' 15000 ms restored in Finally.
                   f.Resource_Monitor_Alerts_Timer.Interval = 200
                   f.Resource_Monitor_Alerts_Timer.Start()
               End Sub)
            ' Matching the PID from hog.Id ties the alert to this process and not to some other
            ' large one.
            Assert.True(WaitFor(Function() f.Resource_Monitor_Log_RichTextBox.Text.Contains("High RAM: perl (PID " & hog.Id & ")")))
        Finally
            Ui(Sub()
                   f.Resource_Monitor_Alerts_Timer.Stop()
                   f.Resource_Monitor_Alerts_Timer.Interval = 15000
               End Sub)
            ' Killing perl frees its memory so it cannot set off the monitor in later tests.
            hog.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub CancelStopsARunningStorageScan()
        ' Enough files that sizing them is still going on when Cancel is pressed.
        Dim content = Path.Combine(DataHome, "XboxGamesToCancel", "Big Game", "Content")
        Directory.CreateDirectory(content)
        ' Only the number of files matters here, for the time spent listing and sizing them; each
        ' holds one byte.
        For i = 1 To 3000
            File.WriteAllBytes(Path.Combine(content, $"part{i}.bin"), {0})
        Next
        Dim f = MainForm()
        Dim before = Ui(Function() f.xboxGamesPath)
        Try
            Ui(Sub()
                   ' Two GetDirectoryName calls step up from Content past Big Game to
                   ' XboxGamesToCancel, the folder that holds the game folders.
                   f.xboxGamesPath = Path.GetDirectoryName(Path.GetDirectoryName(content))
                   f.Main_TabControl.SelectedTab = f.TabPage35
                   f.Tab_Control_Storage_Tab_Analyze_Button.PerformClick()
                   ' Cancel is clicked in the same call right after Analyze, before the scan can
                   ' finish, so the status must end as cancelled rather than complete.
                   f.Tab_Control_Storage_Tab_Cancel_Button.PerformClick()
               End Sub)
            Assert.True(WaitFor(Function() f.Tab_Control_Storage_Tab_Status_Label.Text = "Scan cancelled"))
        Finally
            ' The earlier scan path comes back so other storage tests scan their own folders.
            Ui(Sub() f.xboxGamesPath = before)
        End Try
    End Sub

    <Fact>
    Public Sub TweaksApplyAndRestorePointStayLockedAndRunNothingInTheFreeEdition()
        Dim f = MainForm()
        Try
            Ui(Sub()
                   ClickOn(f.Tab_Control_Tweaks_Label)
                   ' A ticked tweak gives Apply something to run, which the powercfg check below
                   ' would catch.
                   f.Tweaks_Ultimate_Power_Plan_CheckBox.Checked = True
                   ' Clicked after this call returns, so a message box a tweak would show can't hold the test.
                   f.BeginInvoke(New Action(Sub()
                                                f.Tweaks_Apply_Button.PerformClick()
                                                f.Tweaks_Create_Restore_Point_Button.PerformClick()
                                            End Sub))
               End Sub)
            ' Runs after the clicks, or inside a message box they opened, which is closed.
            Dim ran = Ui(Function()
                             Dim boxes = Application.OpenForms.Cast(Of Form)().Where(Function(w) w.GetType().Name = "MessageBoxForm").ToList()
                             boxes.ForEach(Sub(box) box.Close())
                             ' Either the admin label or any message box counts as a sign that a
                             ' click ran something.
                             Return f.Tweaks_Run_As_Admin_Label.Visible OrElse boxes.Any()
                         End Function)
            Assert.False(ran)
            ' PerformClick raises Click only on an enabled button, so both staying disabled means
            ' neither handler ran.
            Assert.False(Ui(Function() f.Tweaks_Apply_Button.Enabled OrElse f.Tweaks_Create_Restore_Point_Button.Enabled))
            Assert.DoesNotContain("powercfg -duplicatescheme", StubLog())
            Assert.DoesNotContain("Checkpoint-Computer", StubLog())
        Finally
            ' Unticked again so a later Apply does not carry out this tweak.
            Ui(Sub() f.Tweaks_Ultimate_Power_Plan_CheckBox.Checked = False)
        End Try
    End Sub

End Class
