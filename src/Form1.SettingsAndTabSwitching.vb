Imports System.Security.Principal

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes config.txt with every key the config loop in Form1_Load reads back, one key=value
    ''' line each, replacing the old file. Lines are read back in file order, so the order here
    ''' matters where one line's handler changes what another line set.
    ''' </summary>
    Public Sub SaveSettingsSub()

        IO.Directory.CreateDirectory(localappdata & "\ValdaNix\Easy Gamer Utility\")
        Using configwriter As StreamWriter = New StreamWriter(localappdata & "\ValdaNix\Easy Gamer Utility\config.txt")
            For Each game In Launch_Games_ListBox.Items
                configwriter.WriteLine("GamePath=" & game)
            Next
            ' GameStart comes before GameStartDIR: ticking the box on load clears the selected
            ' game label, which the GameStartDIR line then fills again.
            configwriter.WriteLine("GameStart=" & Launch_Start_Game_Windows_CheckBox.Checked)
            configwriter.WriteLine("GameStartDIR=" & Launch_Game_Selected_Label.Text)
            configwriter.WriteLine("GameOptimiseStart=" & Launch_Tab_Game_Launch_Optimise_CheckBox.Checked)
            configwriter.WriteLine("Priority_Bar=" & Launch_Priority_TrackBar.Value)
            configwriter.WriteLine("EGU_Shared=" & EGUShareVerified)
            For Each game In Force_Game_Priority_ListBox.Items
                configwriter.WriteLine("ForceGame=" & game)
            Next
            configwriter.WriteLine("WindowsStartup=" & Settings_Start_With_Windows_CheckBox.Checked)
            configwriter.WriteLine("EGUDesktopPosition=" & Me.Location.X & "," & Me.Location.Y)
            configwriter.WriteLine("RT=" & Game_Fixer_Label_Trial.Text)
            configwriter.WriteLine("WindowsStartupClearCache=" & Settings_Clear_Cache_Windows_Startup_CheckBox.Checked)
            configwriter.WriteLine("NU=" & Settings_Show_Update_Window_CheckBox.Checked)
            ' A popup shown during this run is saved with today's date, from which Form1_Load
            ' counts the days before showing it again.
            configwriter.WriteLine("APU=" & If(NotificationsForm.AD_Popup_Shown_Label.Text = "True", Date.Now.ToString, adpopupdate))
            configwriter.WriteLine("APU2=" & If(NotificationsForm.Feedback_Popup_Shown_Label.Text = "True", Date.Now.ToString, feedbackpopupdate))
            configwriter.WriteLine("APU3=" & pushadpopup)
            configwriter.WriteLine("EGUAUTO=" & Settings_Auto_Update_CheckBox.Checked)
            configwriter.WriteLine("GL2ShowInstalled=" & Settings_GL2_Show_Non_Detected_Games_CheckBox.Checked)
            configwriter.WriteLine("GL2EnableGameBooster=" & Settings_GL2_Enable_Game_Booster_CheckBox.Checked)
            configwriter.WriteLine("DisableSTrayUpdateNotifications=" & Settings_Disable_System_Tray_Update_Notification_CheckBox.Checked)
            configwriter.WriteLine("EnableResourceMonitorAlerts=" & Settings_Resource_Monitor_Alerts_CheckBox.Checked)
            configwriter.WriteLine("EnableAnalytics=" & Settings_Share_Usage_Analytics_CheckBox.Checked)
            configwriter.WriteLine("GL2EnableSteamDesktop=" & Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Checked)
            configwriter.WriteLine("GL2EnableEAAppDesktop=" & Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Checked)
            configwriter.WriteLine("GL2EnableXboxAppDesktop=" & Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Checked)
            configwriter.WriteLine("GL2EnableUbisoftAppDesktop=" & Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Checked)
            For Each item As ListViewItem In LaunchTab_Game_launching2_Tab_RobloxListView.Items
                configwriter.WriteLine("RobloxListViewList=" & item.Text & "##" & item.Tag)
            Next
            configwriter.WriteLine("GL2EnableRobloxDesktop=" & Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Checked)
            configwriter.WriteLine("GL2DesktopWidgetsOpacity=" & Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value)
            configwriter.WriteLine("GL2SteamDesktopSize=" & DesktopGL2SteamForm.Width & "," & DesktopGL2SteamForm.Height)
            configwriter.WriteLine("GL2SteamDesktopPosition=" & DesktopGL2SteamForm.Left & "," & DesktopGL2SteamForm.Top)
            configwriter.WriteLine("GL2EAAppDesktopSize=" & DesktopGL2EAAppForm.Width & "," & DesktopGL2EAAppForm.Height)
            configwriter.WriteLine("GL2EAAppDesktopPosition=" & DesktopGL2EAAppForm.Left & "," & DesktopGL2EAAppForm.Top)
            configwriter.WriteLine("GL2XboxAppDesktopSize=" & DesktopGL2XboxAppForm.Width & "," & DesktopGL2XboxAppForm.Height)
            configwriter.WriteLine("GL2XboxAppDesktopPosition=" & DesktopGL2XboxAppForm.Left & "," & DesktopGL2XboxAppForm.Top)
            configwriter.WriteLine("GL2UbisoftAppDesktopSize=" & DesktopGL2UbisoftAppForm.Width & "," & DesktopGL2UbisoftAppForm.Height)
            configwriter.WriteLine("GL2UbisoftAppDesktopPosition=" & DesktopGL2UbisoftAppForm.Left & "," & DesktopGL2UbisoftAppForm.Top)
            configwriter.WriteLine("GL2RobloxDesktopSize=" & DesktopGL2RobloxForm.Width & "," & DesktopGL2RobloxForm.Height)
            configwriter.WriteLine("GL2RobloxDesktopPosition=" & DesktopGL2RobloxForm.Left & "," & DesktopGL2RobloxForm.Top)
            ' The sub-tab line goes first: the main-tab line, read last, opens its page after it.
            configwriter.WriteLine("EGUStartUp2=" & Settings_Startup_Tab_ComboBox2.Text)
            configwriter.WriteLine("EGUStartUp1=" & Settings_Startup_Tab_ComboBox1.Text)
            configwriter.WriteLine("SettingsUbisoftConnectPath=" & Settings_Ubisoft_Connect_Path_TextBox.Text)
            configwriter.WriteLine("SaveDataBackupPathBackup=" & SaveDataBackup_Backup_Path_TextBox.Text)
            For Each checkedItem In SaveDataBackup_Games_Backup_CheckedListBox.CheckedItems
                configwriter.WriteLine("SaveDataBackupCheckedList=" & checkedItem)
            Next
            configwriter.WriteLine("SaveDataBackupEnableAutoBackupsChecked=" & SaveDataBackup_Enable_Auto_Backups_CheckBox.Checked)
            configwriter.WriteLine("BoosterStopWServices=" & Booster_Tab_Stop_Windows_Services_CheckBox.Checked)
            configwriter.WriteLine("BoosterStopWExplorer=" & Booster_Tab_Stop_Windows_Explorer_CheckBox.Checked)
            configwriter.WriteLine("BoosterShowGBBar=" & Booster_Tab_Show_GB_Bar_CheckBox.Checked)
            configwriter.WriteLine("BoosterCloseGPUPanels=" & Booster_Tab_Close_GPU_Panels_CheckBox.Checked)
            configwriter.WriteLine("BoosterCloseWebBrowsers=" & Booster_Tab_Close_Web_Browsers_CheckBox.Checked)
            configwriter.WriteLine("BoosterChangePowerPlan=" & Booster_Tab_Change_Power_Plan_CheckBox.Checked)
            configwriter.WriteLine("BoosterGameMode=" & Booster_Tab_Windows_Game_Mode_CheckBox.Checked)
            configwriter.WriteLine("BoosterPauseWUpdates=" & Booster_Tab_Pause_Windows_Updates_CheckBox.Checked)
            configwriter.WriteLine("BoosterSecondaryMonitors=" & Booster_Tab_Disable_Secondary_Monitors_CheckBox.Checked)
            configwriter.WriteLine("BoosterReducePriority=" & Booster_Tab_Reduce_Priority_CheckBox.Checked)
            configwriter.WriteLine("BoosterCustomPrograms=" & Booster_Tab_Custom_Close_Programs_CheckBox.Checked)
            configwriter.WriteLine("BoosterCustomServices=" & Booster_Tab_Custom_Close_Services_CheckBox.Checked)
            configwriter.WriteLine("BoosterAutoGame=" & Booster_Tab_Game_Boost_Auto_Games_CheckBox.Checked)
            ' The interval comes before the auto free memory box, whose handler starts the timer
            ' with it.
            configwriter.WriteLine("BoosterAutoFreeMemoryTimer=" & AmountGameBoosterTimerRuns)
            configwriter.WriteLine("BoosterAutoFreeMemory=" & Booster_Tab_Auto_Free_Memory_CheckBox.Checked)
            configwriter.WriteLine("ShowBoosterAutoFreeMemoryNotification=" & Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.Checked)
            configwriter.WriteLine("BoosterCustomList1=" & String.Join(",", Booster_Tab_Custom_Panel_ListBox1.Items.Cast(Of Object)))
            configwriter.WriteLine("BoosterCustomList2=" & String.Join(",", Booster_Tab_Custom_Panel_ListBox2.Items.Cast(Of Object)))
            configwriter.WriteLine("BoosterCustomList3=" & String.Join(",", Booster_Tab_Custom_Panel_ListBox3.Items.Cast(Of Object)))
            configwriter.WriteLine("BoosterTotalRunTime=" & Booster_Tab_Game_Booster_All_Time_Label.Text)
            ' Each watched game is AppID:Name:TargetPrice, the form the loop splits again; a ":" or
            ' "," in the name is written as %3A or %2C, which the loop turns back.
            configwriter.WriteLine("MonitorPriceWatchList=" & String.Join(",", Tab_Control_Monitor_Tab_DataGridView.Rows.Cast(Of DataGridViewRow).
                Select(Function(row) row.Cells("AppID").Value & ":" & (row.Cells("GameName").Value & "").Replace(":", "%3A").Replace(",", "%2C") & ":" & row.Cells("TargetPrice").Value)))
            configwriter.WriteLine("EnablePriceMonitor=" & Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.Checked)
            configwriter.WriteLine("EGUGameLightTheme=" & Settings_Enable_Light_Theme_CheckBox.Checked)
        End Using

    End Sub

    ''' <summary>
    ''' Deletes every file and subfolder inside the folder but keeps the folder itself. A missing
    ''' folder is skipped, and so is anything locked or in use; the rest is still removed.
    ''' </summary>
    Friend Sub DeleteFolderContents(folderPath As String)

        If Not Directory.Exists(folderPath) Then
            Exit Sub
        End If
        Try
            For Each filePath In Directory.GetFiles(folderPath)
                Try
                    File.Delete(filePath)
                Catch ex As Exception
                    ' In use or read-only: left in place.
                End Try
            Next
            For Each subFolder In Directory.GetDirectories(folderPath)
                Try
                    ' A linked folder is removed as a link, without emptying the folder it points to.
                    If (File.GetAttributes(subFolder) And FileAttributes.ReparsePoint) = 0 Then
                        DeleteFolderContents(subFolder)
                    End If
                    ' This fails, and the folder stays, while something inside it was skipped.
                    Directory.Delete(subFolder)
                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception
            ' The folder cannot be read.
        End Try

    End Sub

    ''' <summary>
    ''' Adds a line to Info_Textbox with how many files the folder holds and their total size,
    ''' which is what DeleteFolderContents would free. Nothing is deleted. A missing folder adds
    ''' no line.
    ''' </summary>
    Friend Sub AnalyzeFolderContents(folderPath As String)

        If Not Directory.Exists(folderPath) Then
            Exit Sub
        End If
        Dim fileCount As Integer = 0
        Dim totalSize As Long = 0
        Try
            For Each foundFile In New DirectoryInfo(folderPath).EnumerateFiles("*", SearchOption.AllDirectories)
                fileCount += 1
                totalSize += foundFile.Length
            Next
        Catch ex As Exception
            ' Counting stops at a folder that cannot be read.
        End Try
        Info_Textbox.Text &= folderPath & " - " & fileCount & " files, " & FormatSize(totalSize) & Environment.NewLine
        Info_Textbox_Label.Visible = True
        Info_Textbox.Visible = True

    End Sub

    ''' <summary>
    ''' Size text in 1024 steps with at most one decimal, e.g. 512 B, 1.5 KB, 3.2 MB, 1.1 GB.
    ''' </summary>
    Friend Function FormatSize(bytes As Long) As String

        If bytes >= 1073741824 Then
            Return (bytes / 1073741824).ToString("0.#") & " GB"
        End If
        If bytes >= 1048576 Then
            Return (bytes / 1048576).ToString("0.#") & " MB"
        End If
        If bytes >= 1024 Then
            Return (bytes / 1024).ToString("0.#") & " KB"
        End If
        Return bytes & " B"

    End Function

    ''' <summary>
    ''' True when the program runs elevated. Where the Windows role check cannot run, running as
    ''' root counts as elevated.
    ''' </summary>
    Friend Function EGUUsingAdmin() As Boolean

        Try
            Return New WindowsPrincipal(WindowsIdentity.GetCurrent()).IsInRole(WindowsBuiltInRole.Administrator)
        Catch ex As Exception
            Return Environment.UserName = "root"
        End Try

    End Function

    ''' <summary>
    ''' Gives a main menu entry and everything under it the menu colours Form1_Load sets on
    ''' MainMenuStrip.
    ''' </summary>
    Private Sub StyleMenuItem(item As ToolStripItem)

        item.BackColor = Color.FromArgb(20, 25, 32)
        item.ForeColor = Color.FromArgb(220, 230, 240)
        If TypeOf item Is ToolStripDropDownItem Then
            For Each child As ToolStripItem In DirectCast(item, ToolStripDropDownItem).DropDownItems
                StyleMenuItem(child)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Every unlock on the game's Unlocks page is a level 2 reward, so they are usable from
    ''' level 2 on.
    ''' </summary>
    Friend Sub LoadGameUnlocks()

        For Each unlock As Control In TabPage24.Controls
            unlock.Enabled = CurrentGameLevel >= 2
        Next

    End Sub

    '---------------------------------------------------------------------------------------------------------------------------
    'Tab navigation. Form1_Load calls some of these with Nothing as EventArgs, so none reads e.

    ''' <summary>
    ''' Opens a page of the given TabControl, highlights its label in blue and turns the other
    ''' labels of that row white, and records the page for analytics.
    ''' </summary>
    Private Sub ShowTab(tabs As TabControl, page As Integer, selectedLabel As Control)

        For Each navLabel In TabLabels(tabs)
            navLabel.ForeColor = Color.White
        Next
        selectedLabel.ForeColor = Color.FromArgb(24, 128, 214)
        tabs.SelectedIndex = page
        CurrentTab = tabs.TabPages(page).Text

    End Sub

    Private Function TabLabels(tabs As TabControl) As Control()

        If tabs Is Clean_Tab_TabControl Then
            Return {Clean_Tab_TabControl_Game_Launchers_Label, Clean_Tab_TabControl_Graphics_Label, Clean_Tab_TabControl_Games_Label, Clean_Tab_TabControl_Apps_Label, Clean_Tab_TabControl_Cleaner_Label}
        End If
        If tabs Is Network_Tab_TabControl Then
            Return {Network_Tab_TabControl_Troubleshoot_Label, Network_Tab_TabControl_Server_Status_Label, Network_Tab_TabControl_Ping_Tool_Label}
        End If
        If tabs Is Launch_Tab_TabControl Then
            Return {Launch_Tab_TabControl_Game_Launching_Label, Launch_Tab_TabControl_Windows_Launching_Label, Launch_Tab_TabControl_Force_Game_Priority_Label, Launch_Tab_TabControl_Game_Launching2_Label}
        End If
        If tabs Is Game_Fixer_Tab_TabControl Then
            Return {Game_Fixer_Tab_TabControl_Games_Label, Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label, Game_Fixer_Tab_TabControl_Emulators_Label, Game_Fixer_Tab_TabControl_Dead_Pixel_Label, Game_Fixer_Tab_TabControl_GameLauncher_Label}
        End If
        If tabs Is Settings_Tab_Main_TabControl Then
            Return {Settings_Tab_TabControl_Settings_Label, Settings_Tab_TabControl_Activate_Label, Settings_Tab_TabControl_Resource_Monitor_Alerts_Label}
        End If
        Return {Tab_Control_Clean_Label, Tab_Control_Game_Files_Label, Tab_Control_GPU_Drivers_Label, Tab_Control_Game_Booster_Label, Tab_Control_Network_Label, Tab_Control_Launch_Label,
            Tab_Control_Game_Fixer_Label, Tab_Control_Settings_Label, Tab_Control_Tweaks_Label, Tab_Control_Game_Progress_Label, Tab_Control_Community_Label, Tab_Control_Diagnose_Label,
            Tab_Control_Monitor_Label, Tab_Control_Game_Data_Label, Tab_Control_Performance_Advisor_Label}

    End Function

    ' Main_TabControl pages: 0 Clean Cache, 1 Game Files, 2 Booster, 3 Network, 4 Launch, 5 Game Fixer,
    ' 6 Settings, 7 Tweaks, 8 Game, 9 Save Data Backup, 10 Diagnose, 11 Monitor, 12 Storage,
    ' 13 Performance Advisor.
    Private Sub Tab_Control_Clean_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Clean_Label.Click
        ShowTab(Main_TabControl, 0, Tab_Control_Clean_Label)
    End Sub

    Private Sub Tab_Control_Game_Files_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Game_Files_Label.Click
        ShowTab(Main_TabControl, 1, Tab_Control_Game_Files_Label)
    End Sub

    ' The GPU name, driver detection and driver guides (the GPU_Tab_ controls) sit on the Game Files page.
    Private Sub Tab_Control_GPU_Drivers_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_GPU_Drivers_Label.Click
        ShowTab(Main_TabControl, 1, Tab_Control_GPU_Drivers_Label)
    End Sub

    Private Sub Tab_Control_Game_Booster_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Game_Booster_Label.Click
        ShowTab(Main_TabControl, 2, Tab_Control_Game_Booster_Label)
    End Sub

    Private Sub Tab_Control_Network_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Network_Label.Click
        ShowTab(Main_TabControl, 3, Tab_Control_Network_Label)
    End Sub

    Private Sub Tab_Control_Launch_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Launch_Label.Click
        ShowTab(Main_TabControl, 4, Tab_Control_Launch_Label)
    End Sub

    Private Sub Tab_Control_Game_Fixer_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Game_Fixer_Label.Click
        ShowTab(Main_TabControl, 5, Tab_Control_Game_Fixer_Label)
    End Sub

    ''' <summary>
    ''' Opening Settings leaves every main label white and starts on its Settings sub-page, the
    ''' steps Tab_Control_Diagnose_Resource_Monitor_Check_Button_Click repeats.
    ''' </summary>
    Private Sub Tab_Control_Settings_PictureBox_Click(sender As Object, e As EventArgs) Handles Tab_Control_Settings_PictureBox.Click, Tab_Control_Settings_Label.Click, ToolStripMenuItem4.Click
        ShowTab(Main_TabControl, 6, Tab_Control_Settings_PictureBox)
        ShowTab(Settings_Tab_Main_TabControl, 0, Settings_Tab_TabControl_Settings_Label)
    End Sub

    Private Sub Tab_Control_Tweaks_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Tweaks_Label.Click
        ShowTab(Main_TabControl, 7, Tab_Control_Tweaks_Label)
    End Sub

    Private Sub Tab_Control_Game_Progress_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Game_Progress_Label.Click
        ShowTab(Main_TabControl, 8, Tab_Control_Game_Progress_Label)
    End Sub

    Private Sub Tab_Control_Community_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Community_Label.Click
        ShowTab(Main_TabControl, 8, Tab_Control_Community_Label)
    End Sub

    Private Sub Tab_Control_Diagnose_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Diagnose_Label.Click
        ShowTab(Main_TabControl, 10, Tab_Control_Diagnose_Label)
    End Sub

    Private Sub Tab_Control_Monitor_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Monitor_Label.Click
        ShowTab(Main_TabControl, 11, Tab_Control_Monitor_Label)
    End Sub

    Private Sub Tab_Control_Game_Data_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Game_Data_Label.Click
        ShowTab(Main_TabControl, 12, Tab_Control_Game_Data_Label)
    End Sub

    Private Sub Tab_Control_Performance_Advisor_Label_Click(sender As Object, e As EventArgs) Handles Tab_Control_Performance_Advisor_Label.Click
        ShowTab(Main_TabControl, 13, Tab_Control_Performance_Advisor_Label)
    End Sub

    'Clean tab pages: 0 Game Launchers, 1 Graphics, 2 Games, 3 Apps, 4 Cleaner
    Private Sub Clean_Tab_TabControl_Game_Launchers_Label_Click(sender As Object, e As EventArgs) Handles Clean_Tab_TabControl_Game_Launchers_Label.Click
        ShowTab(Clean_Tab_TabControl, 0, Clean_Tab_TabControl_Game_Launchers_Label)
    End Sub

    Private Sub Clean_Tab_TabControl_Graphics_Label_Click(sender As Object, e As EventArgs) Handles Clean_Tab_TabControl_Graphics_Label.Click
        ShowTab(Clean_Tab_TabControl, 1, Clean_Tab_TabControl_Graphics_Label)
    End Sub

    Private Sub Clean_Tab_TabControl_Games_Label_Click(sender As Object, e As EventArgs) Handles Clean_Tab_TabControl_Games_Label.Click
        ShowTab(Clean_Tab_TabControl, 2, Clean_Tab_TabControl_Games_Label)
    End Sub

    Private Sub Clean_Tab_TabControl_Software_Label_Click(sender As Object, e As EventArgs) Handles Clean_Tab_TabControl_Apps_Label.Click
        ShowTab(Clean_Tab_TabControl, 3, Clean_Tab_TabControl_Apps_Label)
    End Sub

    Private Sub Clean_Tab_TabControl_Cleaner_Label_Click(sender As Object, e As EventArgs) Handles Clean_Tab_TabControl_Cleaner_Label.Click
        ShowTab(Clean_Tab_TabControl, 4, Clean_Tab_TabControl_Cleaner_Label)
    End Sub

    'Network tab pages: 0 Troubleshoot, 1 Server Status, 2 Ping Tool
    Private Sub Network_Tab_TabControl_Troubleshoot_Label_Click(sender As Object, e As EventArgs) Handles Network_Tab_TabControl_Troubleshoot_Label.Click
        ShowTab(Network_Tab_TabControl, 0, Network_Tab_TabControl_Troubleshoot_Label)
    End Sub

    Private Sub Network_Tab_TabControl_Server_Status_Label_Click(sender As Object, e As EventArgs) Handles Network_Tab_TabControl_Server_Status_Label.Click
        ShowTab(Network_Tab_TabControl, 1, Network_Tab_TabControl_Server_Status_Label)
    End Sub

    Private Sub Network_Tab_TabControl_Ping_Tool_Label_Click(sender As Object, e As EventArgs) Handles Network_Tab_TabControl_Ping_Tool_Label.Click
        ShowTab(Network_Tab_TabControl, 2, Network_Tab_TabControl_Ping_Tool_Label)
    End Sub

    'Launch tab pages: 0 Game Launching, 1 Windows Launching, 2 Force Game High Priority, 3 Game Launching 2
    Private Sub Launch_Tab_TabControl_Game_Launching_Label_Click(sender As Object, e As EventArgs) Handles Launch_Tab_TabControl_Game_Launching_Label.Click
        ShowTab(Launch_Tab_TabControl, 0, Launch_Tab_TabControl_Game_Launching_Label)
    End Sub

    Private Sub Launch_Tab_TabControl_Windows_Launching_Label_Click(sender As Object, e As EventArgs) Handles Launch_Tab_TabControl_Windows_Launching_Label.Click
        ShowTab(Launch_Tab_TabControl, 1, Launch_Tab_TabControl_Windows_Launching_Label)
    End Sub

    Private Sub Launch_Tab_TabControl_Force_Game_Priority_Label_Click(sender As Object, e As EventArgs) Handles Launch_Tab_TabControl_Force_Game_Priority_Label.Click
        ShowTab(Launch_Tab_TabControl, 2, Launch_Tab_TabControl_Force_Game_Priority_Label)
    End Sub

    Private Sub Launch_Tab_TabControl_Game_Launching2_Label_Click(sender As Object, e As EventArgs) Handles Launch_Tab_TabControl_Game_Launching2_Label.Click
        ShowTab(Launch_Tab_TabControl, 3, Launch_Tab_TabControl_Game_Launching2_Label)
    End Sub

    'Game Fixer tab pages: 0 Games, 1 Custom Game Fixing, 2 Emulators, 3 Dead Pixel, 4 Game Launchers
    Private Sub Game_Fixer_Tab_TabControl_Games_Label_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Tab_TabControl_Games_Label.Click
        ShowTab(Game_Fixer_Tab_TabControl, 0, Game_Fixer_Tab_TabControl_Games_Label)
    End Sub

    Private Sub Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label.Click
        ShowTab(Game_Fixer_Tab_TabControl, 1, Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label)
    End Sub

    Private Sub Game_Fixer_Tab_TabControl_Emulators_Label_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Tab_TabControl_Emulators_Label.Click
        ShowTab(Game_Fixer_Tab_TabControl, 2, Game_Fixer_Tab_TabControl_Emulators_Label)
    End Sub

    Private Sub Game_Fixer_Tab_TabControl_Dead_Pixel_Label_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Tab_TabControl_Dead_Pixel_Label.Click
        ShowTab(Game_Fixer_Tab_TabControl, 3, Game_Fixer_Tab_TabControl_Dead_Pixel_Label)
    End Sub

    Private Sub Game_Fixer_Tab_TabControl_GameLauncher_Label_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Tab_TabControl_GameLauncher_Label.Click
        ShowTab(Game_Fixer_Tab_TabControl, 4, Game_Fixer_Tab_TabControl_GameLauncher_Label)
    End Sub

    'Settings tab pages: 0 Settings, 1 Activate, 2 Resource Monitor
    Private Sub Settings_Tab_TabControl_Settings_Label_Click(sender As Object, e As EventArgs) Handles Settings_Tab_TabControl_Settings_Label.Click
        ShowTab(Settings_Tab_Main_TabControl, 0, Settings_Tab_TabControl_Settings_Label)
    End Sub

    Private Sub Settings_Tab_TabControl_Activate_Label_Click(sender As Object, e As EventArgs) Handles Settings_Tab_TabControl_Activate_Label.Click
        ShowTab(Settings_Tab_Main_TabControl, 1, Settings_Tab_TabControl_Activate_Label)
    End Sub

    Private Sub Settings_Tab_TabControl_Resource_Monitor_Alerts_Label_Click(sender As Object, e As EventArgs) Handles Settings_Tab_TabControl_Resource_Monitor_Alerts_Label.Click
        ShowTab(Settings_Tab_Main_TabControl, 2, Settings_Tab_TabControl_Resource_Monitor_Alerts_Label)
    End Sub

End Class
