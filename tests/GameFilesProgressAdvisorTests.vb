''' <summary>
''' Covers the Game Files save folder and its backup, the points game with its saved progress, and
''' the performance advisor scan, all on the main form. Results that arrive later, such as log
''' lines, the progress file or the scan status, are awaited with WaitFor before being read.
''' Selections, paths, timer intervals and list entries changed by a test are put back in Finally so
''' the shared form is left as it was.
''' </summary>
Public Class GameFilesProgressAdvisorTests

    <Fact>
    Public Sub Save_folder_button_opens_it_through_explorer_and_the_backup_copies_it()
        Dim form = MainForm()
        ' The save folder sits under DataHome as Hogwarts Legacy\Saved\SaveGames, the same path
        ' the explorer command must name.
        Dim saves = Path.Combine(DataHome, "Hogwarts Legacy", "Saved", "SaveGames")
        Directory.CreateDirectory(saves)
        File.WriteAllText(Path.Combine(saves, "slot1.sav"), "hogwarts save")
        Dim backups = Path.Combine(DataHome, "save-backups")
        Dim backupPath = Ui(Function() form.SaveDataBackup_Backup_Path_TextBox.Text)
        ' The list control itself is kept so Finally can untick the same item.
        Dim games = Ui(Function() form.SaveDataBackup_Games_Backup_CheckedListBox)
        Try
            Ui(Sub()
                   ClickOn(form.Tab_Control_Game_Files_Label)
                   form.Game_ListBox.SelectedItem = "Hogwarts Legacy"
                   form.Save_Data_Button.PerformClick()
               End Sub)
            Assert.True(WaitFor(Function() StubLog().Split(ControlChars.Lf).Contains("explorer.exe " & DataHome & "\Hogwarts Legacy\Saved\SaveGames")))
            Ui(Sub()
                   form.GameFiles_Tab_SaveData_Backup_Button.PerformClick()
                   ' The path points at a folder under DataHome and only HogwartsLegacy is ticked,
                   ' so the copy lands where the assertion looks.
                   form.SaveDataBackup_Backup_Path_TextBox.Text = backups
                   games.SetItemChecked(games.Items.IndexOf("HogwartsLegacy"), True)
                   form.SaveDataBackup_Backup_Path_Backup_Button.PerformClick()
               End Sub)
            ' All subfolders are searched so the copy is found however the backup nests it; Single
            ' also fails on a second copy.
            Dim copy = Assert.Single(Directory.GetFiles(backups, "slot1.sav", SearchOption.AllDirectories))
            Assert.Equal("hogwarts save", File.ReadAllText(copy))
        Finally
            Ui(Sub()
                   games.SetItemChecked(games.Items.IndexOf("HogwartsLegacy"), False)
                   form.SaveDataBackup_Backup_Path_TextBox.Text = backupPath
                   ' SelectedIndex -1 clears the game choice, and the info box and its label are
                   ' hidden again for later tests.
                   form.Game_ListBox.SelectedIndex = -1
                   form.Info_Textbox.Visible = False
                   form.Info_Textbox_Label.Visible = False
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Game_clicks_earn_points_and_saved_progress_comes_back_in_a_fresh_window()
        Dim form = MainForm()
        Dim progress = Path.Combine(AppFolder, "myprogress.txt")
        Dim fresh As Form1 = Nothing
        Try
            Dim points = Ui(Function()
                                ' The expected total is read before the clicks, so it includes
                                ' whatever points earlier tests left; with 40 points and 5 per
                                ' click it would be 40 + 3 × 5 = 55.
                                Dim expected = globalvariables.CurrentGamePoints + 3 * globalvariables.GamePointsPerClick
                                For i = 1 To 3
                                    ClickOn(form.Game_PictureBox)
                                Next
                                Return {expected.ToString(), form.Game_Points_Label.Text}
                            End Function)
            Assert.Equal(points(0), points(1))
            ' The idle timer saves the progress every tenth tick.
            File.Delete(progress)
            Ui(Sub()
                   ' At 20 ms the tenth tick comes after about 200 ms instead of ten seconds at
                   ' the 1000 ms restored in Finally.
                   form.Game_Timer.Interval = 20
                   ClickOn(form.Game_Idle_Timer_Button)
               End Sub)
            Assert.True(WaitFor(Function() File.Exists(progress)))
            ' Stopped before reading so the file is not rewritten while it is parsed.
            Ui(Sub() form.Game_Timer.Stop())
            ' Each line is key=value; splitting on '=' gives the key as part 0 and the value as
            ' part 1.
            Dim saved = File.ReadAllLines(progress).ToDictionary(Function(line) line.Split("="c)(0), Function(line) line.Split("="c)(1))
            Ui(Sub()
                   fresh = New Form1()
                   fresh.Show()
               End Sub)
            ' The fresh window must show the saved points and "Level: " with the saved level, so
            ' both values were loaded back.
            Assert.True(WaitFor(Function() fresh.Game_Points_Label.Text = saved("CurrentGamePoints") AndAlso fresh.Tab_Control_Game_Progress_Label.Text = "Level: " & saved("CurrentGameLevel"), 60))
        Finally
            Ui(Sub()
                   form.Game_Timer.Stop()
                   form.Game_Timer.Interval = 1000
                   If fresh IsNot Nothing Then fresh.Dispose()
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Performance_advisor_scan_shows_this_machines_issues_and_scores_them()
        Dim form = MainForm()
        ' The game checked is the one selected in the Launch tab's list; this one's folder is gone.
        Dim game = Path.Combine(DataHome, "uninstalled-game", "game.exe")
        Dim cards, descriptions As List(Of String)
        Try
            Ui(Sub()
                   form.Launch_Games_ListBox.Items.Add(game)
                   form.Launch_Games_ListBox.SelectedItem = game
                   ClickOn(form.Tab_Control_Performance_Advisor_Label)
                   form.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.PerformClick()
               End Sub)
            Assert.True(WaitFor(Function() form.Tab_Control_Performance_Advisor_Status_Label.Text.EndsWith(" issue(s) found")))
            ' Each card holds its title as control 0 and its description as control 1.
            cards = Ui(Function() form.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.Controls.Cast(Of Control)().Select(Function(card) card.Controls(0).Text).ToList())
            descriptions = Ui(Function() form.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.Controls.Cast(Of Control)().Select(Function(card) card.Controls(1).Text).ToList())
        Finally
            ' Removed so the Launch list holds only its earlier entries for later tests.
            Ui(Sub() form.Launch_Games_ListBox.Items.Remove(game))
        End Try
        Dim shown = Ui(Function() {form.Tab_Control_Performance_Advisor_Status_Label.Text, form.Tab_Control_Performance_Advisor_Tab_HealthScore_Label.Text})
        ' The CPU check goes by this machine's threads.
        Assert.Contains("Game folder not found (Low)", cards)
        Assert.Contains(Path.GetDirectoryName(game) & " does not exist.", descriptions)
        ' Comparing booleans means the card must appear exactly when this machine has fewer than 4
        ' threads.
        Assert.Equal(Environment.ProcessorCount < 4, cards.Contains("Few CPU threads (Medium)"))
        Assert.Contains("cmd.exe /c powercfg /getactivescheme", StubLog())
        ' 100 less 25 per High, 10 per Medium and 5 per Low issue.
        Dim score = 100 - cards.Sum(Function(card) If(card.EndsWith("(High)"), 25, If(card.EndsWith("(Medium)"), 10, 5)))
        Assert.Equal({cards.Count & " issue(s) found", Math.Max(score, 0).ToString()}, shown)
    End Sub

End Class
