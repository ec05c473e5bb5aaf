' Runs the booster tab, a small clicker mini-game, the dead-pixel tool and two colour pickers of
' the main form, as event handlers that share form-level fields. Premium actions share one gate:
' when Activate_Label is visible, they open Pricing on its first tab instead of doing the work,
' and they skip showing Pricing on a store build. Booster lists and the auto-free-memory interval
' are edited in two pop-up panels and then saved through SaveSettingsSub. Game level, points and
' points-per-click go to their own text file through SaveGameProgressSub. The dead-pixel buttons
' set up DeadPixelsForm's window, panel and two timers before showing it.
Imports System.IO
Imports System.IO.Compression
Imports System.Media
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick adds one minute to two play-time counters that live only as label text, and saves
    ''' settings on every fifth tick.
    ''' </summary>
    Private Sub Game_Booster_Timer_Tick(sender As Object, e As EventArgs) Handles Game_Booster_Timer.Tick

        ' The label text is the only store of these times, so each tick parses it back into a
        ' TimeSpan. Text that TimeSpan.Parse cannot read throws a FormatException here and stops
        ' the tick.
        Dim tspa As TimeSpan = TimeSpan.Parse(DesktopStatsWidgetForm.Game_Booster_Current_Time_Label.Text)
        Dim ts As TimeSpan = TimeSpan.Parse(DesktopStatsWidgetForm.Game_Booster_All_Time_Label.Text)
        ' Worked example: "01:59:00" plus one minute becomes "02:00:00". Past 24 hours, ToString
        ' writes "1.00:00:00", and Parse reads that form back on the next tick.
        tspa = tspa.Add(TimeSpan.FromMinutes(1)) '1 minutes.
        ts = ts.Add(TimeSpan.FromMinutes(1)) '1 minutes.
        DesktopStatsWidgetForm.Game_Booster_Current_Time_Label.Text = tspa.ToString
        ' The all-time total is written to both the booster tab label and the widget label, so the
        ' two stay in step. The widget label is the one read back on the next tick.
        Booster_Tab_Game_Booster_All_Time_Label.Text = ts.ToString
        DesktopStatsWidgetForm.Game_Booster_All_Time_Label.Text = ts.ToString

        ' The counter runs 1 to 5. The fifth tick resets it to 0 and saves, so the all-time text
        ' is persisted at most five ticks late.
        FreeMemoryTimerRuns += 1

        If FreeMemoryTimerRuns = CDbl("5") Then
            FreeMemoryTimerRuns = CInt("0")
            SaveSettingsSub()
        End If

    End Sub

    ''' <summary>
    ''' Only a change to checked reaches the gate. Unchecking, or any change while
    ''' EGUFirstLoadDontSave holds the string "True", does nothing here.
    ''' </summary>
    Private Sub Booster_Tab_Disable_Secondary_Monitors_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Booster_Tab_Disable_Secondary_Monitors_CheckBox.CheckedChanged

        If EGUFirstLoadDontSave = "True" Then
            Exit Sub
        End If
        ' The box stays checked even when the Pricing window opens instead. Nothing in this
        ' handler reverts it.
        If Booster_Tab_Disable_Secondary_Monitors_CheckBox.Checked = True Then
            If Activate_Label.Visible = True Then
                Pricing.TabControl1.SelectedIndex = 0
                If IsMSStoreBuild = True Then
                Else
                    Pricing.Show()
                End If
            Else
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Same gate as the monitors box: a change while the "True" load flag is set is ignored, and
    ''' checking with Activate_Label visible opens Pricing.
    ''' </summary>
    Private Sub Booster_Tab_Reduce_Priority_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Booster_Tab_Reduce_Priority_CheckBox.CheckedChanged

        If EGUFirstLoadDontSave = "True" Then
            Exit Sub
        End If
        If Booster_Tab_Reduce_Priority_CheckBox.Checked = True Then
            If Activate_Label.Visible = True Then
                Pricing.TabControl1.SelectedIndex = 0
                If IsMSStoreBuild = True Then
                Else
                    Pricing.Show()
                End If
            Else
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Same gate as the other booster boxes. Only the checked state with Activate_Label visible
    ''' reaches the Pricing window.
    ''' </summary>
    Private Sub Booster_Tab_Close_Overlays_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Booster_Tab_Close_Overlays_CheckBox.CheckedChanged

        If EGUFirstLoadDontSave = "True" Then
            Exit Sub
        End If
        If Booster_Tab_Close_Overlays_CheckBox.Checked = True Then
            If Activate_Label.Visible = True Then
                Pricing.TabControl1.SelectedIndex = 0
                If IsMSStoreBuild = True Then
                Else
                    Pricing.Show()
                End If
            Else
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Same gate again, for the booster bar option.
    ''' </summary>
    Private Sub Booster_Tab_Show_GB_Bar_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Booster_Tab_Show_GB_Bar_CheckBox.CheckedChanged

        If EGUFirstLoadDontSave = "True" Then
            Exit Sub
        End If
        If Booster_Tab_Show_GB_Bar_CheckBox.Checked = True Then
            If Activate_Label.Visible = True Then
                Pricing.TabControl1.SelectedIndex = 0
                If IsMSStoreBuild = True Then
                Else
                    Pricing.Show()
                End If
            Else
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Opens the shared custom panel with only the first list box visible. The Add and Remove
    ''' buttons pick their target list by which box is visible, so exactly one must be shown.
    ''' </summary>
    Private Sub Booster_Tab_Custom_Close_Programs_Button_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Custom_Close_Programs_Button.Click

        If Activate_Label.Visible = True Then
            Pricing.TabControl1.SelectedIndex = 0
            If IsMSStoreBuild = True Then
            Else
                Pricing.Show()
            End If
        Else

            ' All three list openers place the panel at the same point (200, 150), because they
            ' reuse one panel.
            Booster_Tab_Custom_Panel.Location = New Point(200, 150)
            Booster_Tab_Custom_Panel.Visible = True
            Booster_Tab_Custom_Panel_ListBox1.Visible = True
            Booster_Tab_Custom_Panel_ListBox2.Visible = False
            Booster_Tab_Custom_Panel_ListBox3.Visible = False
            Booster_Tab_Custom_Panel_Label.Text = "Custom Programs List"
        End If

    End Sub

    ''' <summary>
    ''' Shows the second list box alone, so Add and Remove act on the services list.
    ''' </summary>
    Private Sub Booster_Tab_Custom_Close_Services_Button_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Custom_Close_Services_Button.Click

        If Activate_Label.Visible = True Then
            Pricing.TabControl1.SelectedIndex = 0
            If IsMSStoreBuild = True Then
            Else
                Pricing.Show()
            End If
        Else

            Booster_Tab_Custom_Panel.Location = New Point(200, 150)
            Booster_Tab_Custom_Panel.Visible = True
            Booster_Tab_Custom_Panel_ListBox1.Visible = False
            Booster_Tab_Custom_Panel_ListBox2.Visible = True
            Booster_Tab_Custom_Panel_ListBox3.Visible = False
            Booster_Tab_Custom_Panel_Label.Text = "Custom Services List"
        End If

    End Sub

    ''' <summary>
    ''' Shows the third list box alone, so Add and Remove act on the games list.
    ''' </summary>
    Private Sub Booster_Tab_Custom_Auto_Games_Button_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Custom_Auto_Games_Button.Click

        If Activate_Label.Visible = True Then
            Pricing.TabControl1.SelectedIndex = 0
            If IsMSStoreBuild = True Then
            Else
                Pricing.Show()
            End If
        Else

            Booster_Tab_Custom_Panel.Location = New Point(200, 150)
            Booster_Tab_Custom_Panel.Visible = True
            Booster_Tab_Custom_Panel_ListBox1.Visible = False
            Booster_Tab_Custom_Panel_ListBox2.Visible = False
            Booster_Tab_Custom_Panel_ListBox3.Visible = True
            Booster_Tab_Custom_Panel_Label.Text = "Custom Games List"
        End If

    End Sub

    ''' <summary>
    ''' This gate differs from the others: it blocks only when EGUShareVerified is the string
    ''' "False" and Activate_Label is visible. Exit Sub keeps the interval panel from opening in
    ''' that case.
    ''' </summary>
    Private Sub Booster_Tab_Custom_Auto_Free_Memory_Button_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Custom_Auto_Free_Memory_Button.Click

        If EGUShareVerified = "False" Then
            If Activate_Label.Visible = True Then
                Pricing.TabControl1.SelectedIndex = 0
                If IsMSStoreBuild = True Then
                Else
                    Pricing.Show()
                End If
                Exit Sub
            End If
        End If

        ' Fills the combo from the stored interval. Each value is the minute count times 60,000,
        ' so 15 × 60,000 = 900,000. A stored value outside these four leaves the combo text as it
        ' was.
        If AmountGameBoosterTimerRuns = CDbl("900000") Then
            Booster_Tab_Custom_Panel2_ComboBox1.Text = "15 Minutes"
        End If

        If AmountGameBoosterTimerRuns = CDbl("1800000") Then
            Booster_Tab_Custom_Panel2_ComboBox1.Text = "30 Minutes"
        End If

        If AmountGameBoosterTimerRuns = CDbl("2700000") Then
            Booster_Tab_Custom_Panel2_ComboBox1.Text = "45 Minutes"
        End If

        If AmountGameBoosterTimerRuns = CDbl("3600000") Then
            Booster_Tab_Custom_Panel2_ComboBox1.Text = "60 Minutes"
        End If

        Booster_Tab_Custom_Panel2.Location = New Point(200, 150)
        Booster_Tab_Custom_Panel2.Visible = True

    End Sub

    ''' <summary>
    ''' Adds the text box content to whichever list box is visible. Empty text and duplicates are
    ''' added as they are.
    ''' </summary>
    Private Sub Booster_Tab_Custom_Panel_Add_Button_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Custom_Panel_Add_Button.Click

        If Booster_Tab_Custom_Panel_ListBox1.Visible = True Then
            Booster_Tab_Custom_Panel_ListBox1.Items.Add(Booster_Tab_Custom_Panel_TextBox.Text)
        End If
        If Booster_Tab_Custom_Panel_ListBox2.Visible = True Then
            Booster_Tab_Custom_Panel_ListBox2.Items.Add(Booster_Tab_Custom_Panel_TextBox.Text)
        End If
        If Booster_Tab_Custom_Panel_ListBox3.Visible = True Then
            Booster_Tab_Custom_Panel_ListBox3.Items.Add(Booster_Tab_Custom_Panel_TextBox.Text)
        End If
        ' Settings are saved after every add, so the lists persist without closing the panel.
        SaveSettingsSub()

    End Sub

    ''' <summary>
    ''' A SelectedIndex of -1 means nothing is selected. That case is skipped, and RemoveAt is never
    ''' given -1.
    ''' </summary>
    Private Sub Booster_Tab_Custom_Panel_Remove_Button_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Custom_Panel_Remove_Button.Click

        If Booster_Tab_Custom_Panel_ListBox1.Visible = True Then
            If Booster_Tab_Custom_Panel_ListBox1.SelectedIndex > -1 Then
                Booster_Tab_Custom_Panel_ListBox1.Items.RemoveAt(Booster_Tab_Custom_Panel_ListBox1.SelectedIndex)
            End If
        End If
        If Booster_Tab_Custom_Panel_ListBox2.Visible = True Then
            If Booster_Tab_Custom_Panel_ListBox2.SelectedIndex > -1 Then
                Booster_Tab_Custom_Panel_ListBox2.Items.RemoveAt(Booster_Tab_Custom_Panel_ListBox2.SelectedIndex)
            End If
        End If
        If Booster_Tab_Custom_Panel_ListBox3.Visible = True Then
            If Booster_Tab_Custom_Panel_ListBox3.SelectedIndex > -1 Then
                Booster_Tab_Custom_Panel_ListBox3.Items.RemoveAt(Booster_Tab_Custom_Panel_ListBox3.SelectedIndex)
            End If
        End If
        ' Saves even when nothing was removed.
        SaveSettingsSub()

    End Sub

    ''' <summary>
    ''' Only hides the panel. The list box visibility stays as last set until another opener runs.
    ''' </summary>
    Private Sub Booster_Tab_Custom_Panel_Close_Label_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Custom_Panel_Close_Label.Click

        Booster_Tab_Custom_Panel.Visible = False

    End Sub

    ''' <summary>
    ''' Maps the combo text to the stored interval and the checkbox caption. For example, "30
    ''' Minutes" gives 30 × 60,000 = 1,800,000.
    ''' </summary>
    Private Sub Booster_Tab_Custom_Panel2_Save_Button_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Custom_Panel2_Save_Button.Click

        If Booster_Tab_Custom_Panel2_ComboBox1.Text = "15 Minutes" Then
            Booster_Tab_Auto_Free_Memory_CheckBox.Text = "Auto free memory every 15 minutes"
            AmountGameBoosterTimerRuns = CInt("900000")
        End If
        If Booster_Tab_Custom_Panel2_ComboBox1.Text = "30 Minutes" Then
            Booster_Tab_Auto_Free_Memory_CheckBox.Text = "Auto free memory every 30 minutes"
            AmountGameBoosterTimerRuns = CInt("1800000")
        End If
        If Booster_Tab_Custom_Panel2_ComboBox1.Text = "45 Minutes" Then
            Booster_Tab_Auto_Free_Memory_CheckBox.Text = "Auto free memory every 45 minutes"
            AmountGameBoosterTimerRuns = CInt("2700000")
        End If
        If Booster_Tab_Custom_Panel2_ComboBox1.Text = "60 Minutes" Then
            Booster_Tab_Auto_Free_Memory_CheckBox.Text = "Auto free memory every 60 minutes"
            AmountGameBoosterTimerRuns = CInt("3600000")
        End If
        ' Runs even when the combo text matched none of the four options; the interval then stays
        ' unchanged.
        SaveSettingsSub()

    End Sub

    Private Sub Booster_Tab_Custom_Panel2_Close_Label_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Custom_Panel2_Close_Label.Click

        Booster_Tab_Custom_Panel2.Visible = False

    End Sub

    ''' <summary>
    ''' Writes the mini-game state as three name=value lines, one each for level, points and
    ''' points-per-click.
    ''' </summary>
    Public Sub SaveGameProgressSub()

        ' CreateDirectory does nothing when the folder already exists, so calling it on every save
        ' is harmless.
        IO.Directory.CreateDirectory(localappdata & "\ValdaNix\Easy Gamer Utility\")
        Dim defaultsbp As String = localappdata & "\ValdaNix\Easy Gamer Utility\myprogress.txt"
        ' This StreamWriter constructor overwrites the file rather than appending. The Using block
        ' flushes and closes it, so each save leaves exactly the three current lines.
        Using defaultwriter As StreamWriter = New StreamWriter(defaultsbp)
            defaultwriter.WriteLine("CurrentGameLevel=" & CurrentGameLevel)
            defaultwriter.WriteLine("CurrentGamePoints=" & CurrentGamePoints)
            defaultwriter.WriteLine("GamePointsPerClick=" & GamePointsPerClick)
        End Using

    End Sub

    Private Sub Settings_Enable_Custom_Background_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Settings_Enable_Custom_Background_Color_PictureBox.Click

        ' The colour is applied only when the dialog returns OK; Cancel leaves everything
        ' unchanged. Nothing in this handler persists the choice.
        If Game_ColorDialog.ShowDialog = DialogResult.OK Then
            Settings_Enable_Custom_Background_Color_PictureBox.BackColor = Game_ColorDialog.Color
            Me.BackColor = Game_ColorDialog.Color
        Else
        End If

    End Sub

    ''' <summary>
    ''' One chosen colour is copied to the swatch and to each of the eight tab caption labels listed
    ''' below.
    ''' </summary>
    Private Sub Settings_Enable_Custom_Background_Text_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Settings_Enable_Custom_Background_Text_Color_PictureBox.Click

        If Game_ColorDialog.ShowDialog = DialogResult.OK Then
            Settings_Enable_Custom_Background_Text_Color_PictureBox.BackColor = Game_ColorDialog.Color
            Tab_Control_Clean_Label.ForeColor = Game_ColorDialog.Color
            Tab_Control_Game_Files_Label.ForeColor = Game_ColorDialog.Color
            Tab_Control_GPU_Drivers_Label.ForeColor = Game_ColorDialog.Color
            Tab_Control_Network_Label.ForeColor = Game_ColorDialog.Color
            Tab_Control_Launch_Label.ForeColor = Game_ColorDialog.Color
            Tab_Control_Game_Fixer_Label.ForeColor = Game_ColorDialog.Color
            Tab_Control_Settings_Label.ForeColor = Game_ColorDialog.Color
            Tab_Control_Tweaks_Label.ForeColor = Game_ColorDialog.Color
        Else
        End If

    End Sub

    ''' <summary>
    ''' The two game labels act as tab headers: Upgrades selects page 0 and Unlocks selects page 1.
    ''' </summary>
    Private Sub Game_TabControl_Upgrades_Label_Click(sender As Object, e As EventArgs) Handles Game_TabControl_Upgrades_Label.Click

        Game_TabControl.SelectedIndex = 0

    End Sub

    Private Sub Game_TabControl_Unlocks_Label_Click(sender As Object, e As EventArgs) Handles Game_TabControl_Unlocks_Label.Click

        Game_TabControl.SelectedIndex = 1

    End Sub

    ''' <summary>
    ''' Idle income: each tick earns the same amount as one click and may raise the level.
    ''' </summary>
    Private Sub Game_Timer_Tick(sender As Object, e As EventArgs) Handles Game_Timer.Tick

        ' On every tenth tick, progress is saved before this tick's points are added, so the file
        ' holds the totals from the previous tick.
        AutoSave = AutoSave + 1
        If AutoSave >= 10 Then
            AutoSave = 0
            SaveGameProgressSub()
        End If
        ' Worked example: at level 0 with 98 points and 5 per click, the total becomes 103. That
        ' passes 100, so the level becomes 1 and the points reset to 0.
        CurrentGamePoints = CurrentGamePoints + GamePointsPerClick
        ' The points label is set before any level-up reset, so after a level-up it shows the
        ' pre-reset total until the next update.
        Game_Points_Label.Text = CurrentGamePoints
        ' Thresholds are 100, 500 and 1000 points for levels 1, 2 and 3. Each level-up sets points
        ' to 0, so the later checks cannot also fire in the same tick.
        If CurrentGameLevel = 0 And CurrentGamePoints >= 100 Then
            CurrentGameLevel = CurrentGameLevel + 1
            ' Writing this label also fires its TextChanged handler, which shuts the game down
            ' once the text reads "Level: 3".
            Tab_Control_Game_Progress_Label.Text = "Level: " & CurrentGameLevel
            CurrentGamePoints = 0
        End If
        If CurrentGameLevel = 1 And CurrentGamePoints >= 500 Then
            CurrentGameLevel = CurrentGameLevel + 1
            Tab_Control_Game_Progress_Label.Text = "Level: " & CurrentGameLevel
            CurrentGamePoints = 0
        End If
        If CurrentGameLevel = 2 And CurrentGamePoints >= 1000 Then
            CurrentGameLevel = CurrentGameLevel + 1
            Tab_Control_Game_Progress_Label.Text = "Level: " & CurrentGameLevel
            CurrentGamePoints = 0
        End If

    End Sub

    ''' <summary>
    ''' A click adds points only. Levels are checked solely in the timer tick, so clicked points
    ''' turn into a level only on the next tick, and only while the timer is enabled.
    ''' </summary>
    Private Sub Game_PictureBox_Click(sender As Object, e As EventArgs) Handles Game_PictureBox.Click

        CurrentGamePoints = CurrentGamePoints + GamePointsPerClick
        Game_Points_Label.Text = CurrentGamePoints

    End Sub

    ''' <summary>
    ''' Each press raises the per-click amount by one. No points are spent.
    ''' </summary>
    Private Sub Game_Upgrade_Points_Per_Click_Button_Click(sender As Object, e As EventArgs) Handles Game_Upgrade_Points_Per_Click_Button.Click

        GamePointsPerClick = GamePointsPerClick + 1
        Game_Points_Per_Click_Label.Text = GamePointsPerClick

    End Sub

    ''' <summary>
    ''' Starts idle income. The timer is turned off again only when the max-level text appears.
    ''' </summary>
    Private Sub Game_Idle_Timer_Button_Click(sender As Object, e As EventArgs) Handles Game_Idle_Timer_Button.Click

        Game_Timer.Enabled = True

    End Sub

    Private Sub Tab_Control_Game_Progress_Label_TextChanged(sender As Object, e As EventArgs) Handles Tab_Control_Game_Progress_Label.TextChanged

        ' The exact string "Level: 3" is the end state. It disables the upgrade button and the
        ' idle timer and replaces the points text, although a later picture click still overwrites
        ' that text with a number.
        If Tab_Control_Game_Progress_Label.Text = "Level: 3" Then
            Game_Upgrade_Points_Per_Click_Button.Enabled = False
            Game_Timer.Enabled = False
            Game_Points_Label.Text = "Max Level Reached"
        End If

    End Sub

    Private Sub LaunchTab_Game_launching2_Tab_ListView_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LaunchTab_Game_launching2_Tab_ListView.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Fixer mode uses a normal, resizable window filled by the fixer picture. The test timer is
    ''' stopped before the fixer timer starts, so the two modes never run together.
    ''' </summary>
    Private Sub Dead_PixelTab_Run_Fixer_Button_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Run_Fixer_Button.Click

        DeadPixelsForm.WindowState = FormWindowState.Normal
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.Sizable
        DeadPixelsForm.Dead_Pixel_Test_Timer.Stop()
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = True
        DeadPixelsForm.Show()
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Start()

    End Sub

    ''' <summary>
    ''' Test mode uses a maximized, borderless window with the control panel docked at the bottom
    ''' but hidden. The fixer timer is stopped and the test timer started.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_Button_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Button.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()
        DeadPixelsForm.Dead_Pixel_Test_Timer.Start()

    End Sub

    ''' <summary>
    ''' Solid-colour tests set up the same full-screen window as test mode but start no timer, so
    ''' the chosen background stays fixed.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_White_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_White_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.White
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    ''' <summary>
    ''' Same solid-colour setup with a black background.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_Black_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Black_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Black
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    ''' <summary>
    ''' Same setup with a red background.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_Red_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Red_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Red
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    ''' <summary>
    ''' The green option uses Color.GreenYellow, not Color.Green.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_Green_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Green_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.GreenYellow
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    ''' <summary>
    ''' Same setup with a blue background.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_Blue_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Blue_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Blue
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    ''' <summary>
    ''' Same setup with a yellow background.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_Yellow_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Yellow
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    ''' <summary>
    ''' The pink option uses Color.Fuchsia.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_Pink_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Pink_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Fuchsia
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    ''' <summary>
    ''' Same setup with an orange background.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_Orange_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Orange_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Orange
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    ''' <summary>
    ''' The custom colour option is wired but has an empty body, so clicking it changes nothing.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_Custom_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Custom_Color_PictureBox.Click

    End Sub

    Private Sub Label106_Click(sender As Object, e As EventArgs) Handles Label106.Click

    End Sub

    ''' <summary>
    ''' The handler is wired to the notification box but takes no action on text changes.
    ''' </summary>
    Private Sub Main_Notification_RichTextBox_TextChanged(sender As Object, e As EventArgs) Handles Main_Notification_RichTextBox.TextChanged

    End Sub

End Class
