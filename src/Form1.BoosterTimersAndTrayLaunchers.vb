' Runs a group of Form1 event handlers: timers that watch for listed game processes and trim
' process working sets, menus that list screenshot folders and start game launchers from fixed
' paths, per-game save-folder backups, a store price watch list and a crash diagnose view. Many
' handlers share one gate. While Activate_Label is visible, a feature toggle opens the Pricing
' form instead of changing anything, and the memory feature also passes once EGUShareVerified is
' "True". Checkbox handlers start or stop their timer and then persist through SaveSettingsSub,
' except while EGUFirstLoadDontSave is True. The price watch list lives only in
' Tab_Control_Monitor_Tab_DataGridView, which the add and remove buttons edit and the price timer
' reads on each tick.
Imports System.IO
Imports System.Environment

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only links whose text contains one of two known host strings are opened. Any other link
    ''' clicked in the notification box is ignored.
    ''' </summary>
    Private Sub Main_Notification_RichTextBox_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles Main_Notification_RichTextBox.LinkClicked
        If e.LinkText.Contains("vendorsite.example") Then
            Process.Start(e.LinkText)
        End If

        If e.LinkText.Contains("appsite.example") Then
            Process.Start(e.LinkText)
        End If
    End Sub

    ''' <summary>
    ''' Polls for running games while auto detect is on. The timer turns itself off on the first
    ''' tick after the checkbox is cleared.
    ''' </summary>
    Private Sub Game_Booster_Auto_Game_Detect_Timer_Tick(sender As Object, e As EventArgs) Handles Game_Booster_Auto_Game_Detect_Timer.Tick

        If Activate_Label.Visible = False Then
            If Booster_Tab_Game_Boost_Auto_Games_CheckBox.Checked = True Then
                ' The first matching process turns the boost on and ends this tick's search. The
                ' exact text "Game Boost Currently Off" must match what the boost button sets.
                If Booster_Tab_Game_Boost_Mode_Button_Label.Text = "Game Boost Currently Off" Then
                    ' GetProcessesByName matches the bare process name, so each list entry is
                    ' expected without a file extension. The extra equality check keeps only exact
                    ' name matches.
                    For Each item As String In Booster_Tab_Custom_Panel_ListBox3.Items
                        Dim processName As String = item
                        Dim processes As Process() = Process.GetProcessesByName(processName)
                        For Each proc As Process In processes
                            If proc.ProcessName = processName Then
                                ' Restores and shows the form and selects main tab 2 before
                                ' clicking the boost button. The boost then runs through the same
                                ' path as a manual click.
                                Me.Show()
                                Me.WindowState = FormWindowState.Normal
                                Me.ShowInTaskbar = True
                                Main_TabControl.SelectedIndex = 2
                                Booster_Tab_Game_Boost_Mode_Button.PerformClick()
                                ' Leaving here also skips the stop check below for this tick. That
                                ' is harmless, because reaching here needs the checkbox to be
                                ' checked.
                                Exit Sub
                            End If
                        Next
                    Next
                End If
            End If
        End If
        If Booster_Tab_Game_Boost_Auto_Games_CheckBox.Checked = False Then
            Game_Booster_Auto_Game_Detect_Timer.Stop()
            Game_Booster_Auto_Game_Detect_Timer.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Turns the detect timer on or off and updates the status label to match. Changes made while
    ''' settings load at startup are not saved back.
    ''' </summary>
    Private Sub Booster_Tab_Game_Boost_Auto_Games_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Booster_Tab_Game_Boost_Auto_Games_CheckBox.CheckedChanged
        If Activate_Label.Visible = False Then
            If Booster_Tab_Game_Boost_Auto_Games_CheckBox.Checked = False Then
                Game_Booster_Auto_Game_Detect_Timer.Enabled = False
                Game_Booster_Auto_Game_Detect_Timer.Stop()
                Booster_Tab_Game_Boost_Auto_Games_Label.Text = "Auto Game Detect: Currently Off"
                Booster_Tab_Game_Boost_Auto_Games_Label.ForeColor = System.Drawing.Color.Firebrick
                ' The empty Then branch means the save runs only when EGUFirstLoadDontSave is
                ' False.
                If EGUFirstLoadDontSave = True Then
                Else
                    SaveSettingsSub()
                End If
            ElseIf Booster_Tab_Game_Boost_Auto_Games_CheckBox.Checked = True Then
                Game_Booster_Auto_Game_Detect_Timer.Enabled = True
                Game_Booster_Auto_Game_Detect_Timer.Start()
                Booster_Tab_Game_Boost_Auto_Games_Label.Text = "Auto Game Detect: Currently On"
                Booster_Tab_Game_Boost_Auto_Games_Label.ForeColor = System.Drawing.Color.GreenYellow
                If EGUFirstLoadDontSave = True Then
                Else
                    SaveSettingsSub()
                End If
            End If
        Else
            ' While unactivated, the checkbox still changes, but the timer is left alone. The
            ' Pricing form opens on its first tab, except in store builds.
            If Activate_Label.Visible = True Then
                Pricing.TabControl1.SelectedIndex = 0
                If IsMSStoreBuild = False Then
                    Pricing.Show()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Trims the working set of every process it can open. Access is granted when activated or when
    ''' the share has been verified.
    ''' </summary>
    Private Sub Game_Booster_Auto_Free_Memory_Timer_Tick(sender As Object, e As EventArgs) Handles Game_Booster_Auto_Free_Memory_Timer.Tick
        Dim isUseEGUGlobalVerified As String = "False"
        If Activate_Label.Visible = False Then
            isUseEGUGlobalVerified = "True"
        End If
        If EGUShareVerified = "True" Then
            isUseEGUGlobalVerified = "True"
        End If
        If isUseEGUGlobalVerified = "True" Then
            If Booster_Tab_Auto_Free_Memory_CheckBox.Checked = True Then
                Try
                    Dim processes As Process() = Process.GetProcesses()
                    Dim successCount As Integer = 0
                    Dim failureCount As Integer = 0
                    For Each proc As Process In processes
                        Try
                            ' Passing -1 for both sizes is the Win32 request to remove as many
                            ' pages as possible from the process's working set.
                            Dim success As Boolean = SetProcessWorkingSetSize(proc.Handle, -1, -1)
                            If success Then
                                successCount += 1
                            Else
                                failureCount += 1
                            End If
                        Catch ex As Exception
                            failureCount += 1
                        End Try
                    Next
                    ' The notification is shown after the loop finishes, whatever the success and
                    ' failure counts were.
                    If Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.Checked = True Then
                        NotificationsCurrentTask = "MemoryOptimizer"
                        NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 6
                        NotificationsForm.Show()
                    End If
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub


    ''' <summary>
    ''' Uses the same gate as the memory timer, then applies AmountGameBoosterTimerRuns as the timer
    ''' interval.
    ''' </summary>
    Private Sub Booster_Tab_Auto_Free_Memory_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Booster_Tab_Auto_Free_Memory_CheckBox.CheckedChanged
        Dim isUseEGUGlobalVerified As String = "False"
        If Activate_Label.Visible = False Then
            isUseEGUGlobalVerified = "True"
        End If
        If EGUShareVerified = "True" Then
            isUseEGUGlobalVerified = "True"
        End If
        If isUseEGUGlobalVerified = "True" Then
            If Booster_Tab_Auto_Free_Memory_CheckBox.Checked = False Then
                Game_Booster_Auto_Free_Memory_Timer.Enabled = False
                Game_Booster_Auto_Free_Memory_Timer.Stop()
                If EGUFirstLoadDontSave = True Then
                Else
                    SaveSettingsSub()
                End If
            ElseIf Booster_Tab_Auto_Free_Memory_CheckBox.Checked = True Then
                ' The saved value is a millisecond string. For example, "900000" / 1000 / 60 = 15
                ' minutes. Only the four listed values relabel the checkbox.
                If AmountGameBoosterTimerRuns = "900000" Then
                    Booster_Tab_Auto_Free_Memory_CheckBox.Text = "Auto free memory every 15 minutes"
                    AmountGameBoosterTimerRuns = "900000"
                End If
                If AmountGameBoosterTimerRuns = "1800000" Then
                    Booster_Tab_Auto_Free_Memory_CheckBox.Text = "Auto free memory every 30 minutes"
                    AmountGameBoosterTimerRuns = "1800000"
                End If
                If AmountGameBoosterTimerRuns = "2700000" Then
                    Booster_Tab_Auto_Free_Memory_CheckBox.Text = "Auto free memory every 45 minutes"
                    AmountGameBoosterTimerRuns = "2700000"
                End If
                If AmountGameBoosterTimerRuns = "3600000" Then
                    Booster_Tab_Auto_Free_Memory_CheckBox.Text = "Auto free memory every 60 minutes"
                    AmountGameBoosterTimerRuns = "3600000"
                End If
                ' The string is converted implicitly to the Integer interval. A value outside the
                ' four checked ones still sets the interval, but the checkbox text stays
                ' unchanged.
                Game_Booster_Auto_Free_Memory_Timer.Interval = AmountGameBoosterTimerRuns
                Game_Booster_Auto_Free_Memory_Timer.Enabled = True
                Game_Booster_Auto_Free_Memory_Timer.Start()
                If EGUFirstLoadDontSave = True Then
                Else
                    SaveSettingsSub()
                End If
            End If
        Else
            If Activate_Label.Visible = True Then
                Pricing.TabControl1.SelectedIndex = 0
                If IsMSStoreBuild = False Then
                    Pricing.Show()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The list is cleared and rebuilt each time the menu opens, so folders that appear or vanish
    ''' show up correctly and items never pile up.
    ''' </summary>
    Private Sub Steam_Screenshots_ToolStripMenuItem_DropDownOpening(sender As Object, e As EventArgs) Handles Steam_Screenshots_ToolStripMenuItem.DropDownOpening
        Steam_Screenshots_ToolStripMenuItem.DropDownItems.Clear()
        Try
            For Each mydrive As IO.DriveInfo In AllHardDrives
                Try
                    ' Checks the same fixed folder under every drive root. The inner Try skips any
                    ' drive where that folder does not exist.
                    For Each d As String In Directory.GetDirectories(mydrive.Name & "Program Files (x86)\Steam\userdata\")
                        ' Each account folder holds one subfolder per title under 760\remote. Each
                        ' of these becomes one menu item named after its folder.
                        For Each s As String In Directory.GetDirectories(d & "\760\remote\")
                            Dim btn = New ToolStripMenuItem(Path.GetFileName(s))
                            Dim screenshotsPath = s & "\screenshots\"

                            Steam_Screenshots_ToolStripMenuItem.DropDownItems.Add(btn)
                            btn.BackColor = Color.FromArgb(21, 23, 30)
                            btn.ForeColor = Color.White
                            ' screenshotsPath is declared inside the loop, so each lambda keeps
                            ' its own path. Clicking an item opens that item's folder.
                            AddHandler btn.Click, Sub(clickSender As Object, clickArgs As EventArgs)
                                                      Try
                                                          Process.Start(screenshotsPath)
                                                      Catch ex As Exception
                                                      End Try
                                                  End Sub
                        Next
                    Next
                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the submenu from the subfolders of UbisoftConnect under the user's Pictures folder.
    ''' If that folder is missing, the outer Try leaves the menu empty.
    ''' </summary>
    Private Sub Ubisoft_Screenshots_ToolStripMenuItem_DropDownOpening(sender As Object, e As EventArgs) Handles Ubisoft_Screenshots_ToolStripMenuItem.DropDownOpening
        Ubisoft_Screenshots_ToolStripMenuItem.DropDownItems.Clear()
        Try
            For Each d As String In Directory.GetDirectories(Environment.GetFolderPath(SpecialFolder.MyPictures) & "\UbisoftConnect")
                Dim btn = New ToolStripMenuItem(Path.GetFileName(d))

                Ubisoft_Screenshots_ToolStripMenuItem.DropDownItems.Add(btn)
                btn.BackColor = Color.FromArgb(21, 23, 30)
                btn.ForeColor = Color.White
                AddHandler btn.Click, Sub(clickSender As Object, clickArgs As EventArgs)
                                          Try
                                              Process.Start(d)
                                          Catch ex As Exception
                                          End Try
                                      End Sub
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each launcher handler starts a fixed install path and silently ignores failure, such as a
    ''' launcher that is not installed. Some handlers also serve a second menu item.
    ''' </summary>
    Private Sub Steam_Launcher_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Steam_Launcher_ToolStripMenuItem.Click, ToolStripMenuItem16.Click
        Try
            Process.Start("C:\Program Files (x86)\Steam\Steam.exe")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EA_App_Launcher_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EA_App_Launcher_ToolStripMenuItem.Click, ToolStripMenuItem18.Click
        Try
            Process.Start("C:\Program Files\Electronic Arts\EA Desktop\EA Desktop.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UbisoftConnect_Launcher_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UbisoftConnect_Launcher_ToolStripMenuItem.Click
        Try
            Process.Start("C:\Program Files (x86)\Ubisoft\Ubisoft Game Launcher\UbisoftConnect.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Epic_Games_Launcher_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Epic_Games_Launcher_ToolStripMenuItem.Click, ToolStripMenuItem17.Click
        Try
            Process.Start("C:\Program Files (x86)\Epic Games\Launcher\Engine\Binaries\Win64\EpicGamesLauncher.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BattleNet_Launcher_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BattleNet_Launcher_ToolStripMenuItem.Click, ToolStripMenuItem20.Click
        Try
            Process.Start("C:\Program Files (x86)\Battle.net\Battle.net.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.CheckedChanged

    End Sub


    ''' <summary>
    ''' Main tab 9 holds the save-data backup page.
    ''' </summary>
    Private Sub GameFiles_Tab_SaveData_Backup_Button_Click(sender As Object, e As EventArgs) Handles GameFiles_Tab_SaveData_Backup_Button.Click, ToolStripMenuItem6.Click
        Analytics.SendEvent("Game Files - Open Save Backup Button")
        Main_TabControl.SelectedIndex = 9
    End Sub
    ''' <summary>
    ''' Copies each checked game's save folder into a fresh per-date, per-minute subfolder of the
    ''' chosen path. Results are reported line by line in Info_Textbox.
    ''' </summary>
    Private Sub SaveDataBackup_Backup_Path_Backup_Button_Click(sender As Object, e As EventArgs) Handles SaveDataBackup_Backup_Path_Backup_Button.Click

        Analytics.SendEvent("Save Data Backup - Backup Button Started")
        If SaveDataBackup_Backup_Path_TextBox.Text = Nothing Then
            MsgBox("Choose a backup path!")
            Exit Sub
        End If
        Dim globals As New GameSavePathsClass()
        Info_Textbox.Clear()
        For Each checkedItem In SaveDataBackup_Games_Backup_CheckedListBox.CheckedItems
            Dim gameName As String = checkedItem.ToString()
            ' Looks up a property of GameSavePathsClass whose name equals the checked item's text.
            ' An unknown name gives Nothing, and that game's copy then fails inside the Try.
            Dim savePath = globals.GetType().GetProperty(gameName)?.GetValue(globals, Nothing)
            Try

                ' Trailing backslashes are removed before the path parts are joined with
                ' Path.Combine.
                Dim backupPath As String = SaveDataBackup_Backup_Path_TextBox.Text.TrimEnd("\"c)

                ' 1. Sanitize the game name
                Dim invalidChars = Path.GetInvalidFileNameChars()
                Dim safeGameName = New String(gameName.Where(Function(c) Not invalidChars.Contains(c)).ToArray())

                ' 2. Final full backup path in a dated subfolder (e.g., backupPath\23052024\Game-1430)
                Dim finalBackupPath = Path.Combine(backupPath, DateTime.Now.ToString("ddMMyyyy"), safeGameName & "-" & DateTime.Now.ToString("HHmm"))

                ' Two backups of the same game within the same minute map to the same target
                ' folder.
                My.Computer.FileSystem.CopyDirectory(savePath, finalBackupPath)

                Info_Textbox.Text += gameName & " - Backup successful!" & Environment.NewLine
            Catch ex As Exception

                ' A failure is recorded only for this game. The loop goes on with the rest of the
                ' checked items.
                Info_Textbox.Text += gameName & " - Error during backup: " & ex.Message & Environment.NewLine
            End Try

        Next
        Info_Textbox_Label.Visible = True
        Info_Textbox.Visible = True
        Analytics.SendEvent("Save Data Backup - Backup Button Completed")
    End Sub
    Private Sub SaveDataBackup_Backup_Path_Browse_Button_Label_Click(sender As Object, e As EventArgs) Handles SaveDataBackup_Backup_Path_Browse_Button_Label.Click
        If FolderBrowserDialog.ShowDialog = DialogResult.OK Then
            SaveDataBackup_Backup_Path_TextBox.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    Private Sub SaveDataBackup_Save_Selection_Button_Click(sender As Object, e As EventArgs) Handles SaveDataBackup_Save_Selection_Button.Click
        SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' Runs the backup once, then disables itself, so each start of this timer gives exactly one
    ''' backup.
    ''' </summary>
    Private Sub Auto_Backup_Timer_Tick(sender As Object, e As EventArgs) Handles Auto_Backup_Timer.Tick
        SaveDataBackup_Backup_Path_Backup_Button_Click(SaveDataBackup_Backup_Path_Backup_Button, Nothing)
        Auto_Backup_Timer.Enabled = False
        Auto_Backup_Timer.Stop()
    End Sub

    Private Sub Share_EGU_Custom_Panel_Verify_Button_Click(sender As Object, e As EventArgs) Handles Share_EGU_Custom_Panel_Verify_Button.Click
        If Share_EGU_Custom_Panel_Verify_TextBox.Text = Nothing Then
            MsgBox("You have not put a valid URL location in the share link textbox")
            Exit Sub
        End If
        If isVerified = False Then
            MessageBox.Show("Unable to verify please check the URL you pasted in and try again.")
            isVerified = True
        Else
            MessageBox.Show("That Worked! Thanks for sharing EGU it really helps. You have now unlocked a few more features.")
            ' Setting this to "True" opens the auto free memory features even while Activate_Label
            ' is visible.
            EGUShareVerified = "True"
            Dim currentvalue1 As String = Game_Fixer_Label_Trial.Text
            ' The label text must parse as a number. For example, "3" becomes 5.
            Game_Fixer_Label_Trial.Text = CDbl(currentvalue1) + 2.0
            Game_Fixer_Label_Trial3.Text = CDbl(currentvalue1) + 2.0
            SaveSettingsSub()
            Share_EGU_Custom_Panel.Visible = False
            Share_EGU_Unlock_Pro_Features_Button_Label.Visible = False
            SaveDataBackup_Enable_Auto_Backups_CheckBox.Enabled = True
            Label111.Visible = False
            Label93.Visible = False

        End If
    End Sub

    Private Sub Share_EGU_Custom_Panel_Copy_Link_Button_Click(sender As Object, e As EventArgs) Handles Share_EGU_Custom_Panel_Copy_Link_Button.Click
        ' Copies the share link text from the panel's label.
        Clipboard.SetText(Share_EGU_Custom_Panel_Share_Label.Text)
        MessageBox.Show("Your share link copied to clipboard!")
    End Sub

    Private Sub Share_EGU_Custom_Panel_Close_Label_Click(sender As Object, e As EventArgs) Handles Share_EGU_Custom_Panel_Close_Label.Click
        Share_EGU_Custom_Panel.Visible = False
    End Sub


    ''' <summary>
    ''' Returns the store price in cents, 0 for free titles, or Nothing when the request fails or no
    ''' price can be read.
    ''' </summary>
    Public Function GetSteamPrice(appId As String) As Integer?
        Try
            Dim url As String = $"https://store.steampowered.com/api/appdetails?appids={appId}&cc=us&l=en"
            Dim webClient As New System.Net.WebClient()
            Dim json As String = webClient.DownloadString(url)

            ' Check for free-to-play
            If json.Contains("""is_free"":true") Then
                Return 0
            End If

            ' Try to find "final" price
            Dim finalIndex As Integer = json.IndexOf("""final"":")
            If finalIndex = -1 Then Return Nothing

            Dim priceStr As String = ""
            ' The marker "final": is 8 characters long. Digits are read from just after it. For
            ' example, "final":3999, gives "3999" and the result 3999.
            For i As Integer = finalIndex + 8 To json.Length - 1
                If Char.IsDigit(json(i)) Then
                    priceStr &= json(i)
                Else
                    Exit For
                End If
            Next

            ' An empty digit run, such as a value starting with a quote or a minus sign, returns
            ' Nothing instead of failing in CInt.
            Return If(priceStr = "", CType(Nothing, Integer?), CInt(priceStr))
        Catch
            Return Nothing
        End Try
    End Function

    ' Check price when timer ticks
    Private Sub Price_Monitor_Timer_Tick(sender As Object, e As EventArgs) Handles Price_Monitor_Timer.Tick
        Dim row As DataGridViewRow
        ' Every watched row gets a fresh request on each tick. A row whose price cannot be read
        ' shows "?".
        For Each row In Tab_Control_Monitor_Tab_DataGridView.Rows
            Dim appId As String = row.Cells("AppID").Value.ToString()
            Dim targetPrice As Integer = CInt(row.Cells("TargetPrice").Value)
            Dim gameName As String = row.Cells("GameName").Value.ToString()

            Dim currentPrice As Integer? = GetSteamPrice(appId)

            If currentPrice.HasValue Then
                row.Cells("CurrentPrice").Value = currentPrice.Value

                ' Both values are in cents. For a target of 3999 and a current price of 2999, the
                ' alert fires and the message shows 2999 / 100 = 29.99.
                If currentPrice.Value <= targetPrice Then
                    NotificationsForm.PriceMonitor_GameName_Label.Text = gameName
                    NotificationsForm.PriceMonitor_APPID_Label.Text = $"Game ID {appId} has dropped to $ {currentPrice.Value / 100} or below."
                    NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 8
                    NotificationsForm.Show()
                End If
            Else
                row.Cells("CurrentPrice").Value = "?"
            End If
        Next
    End Sub

    ' Start or stop monitoring when checkbox is toggled
    Private Sub Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.CheckedChanged
        If Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.Checked Then
            Price_Monitor_Timer.Start()
            ' Calling the tick at once fills the current prices without waiting a full interval.
            Price_Monitor_Timer_Tick(Nothing, Nothing)
        Else
            Price_Monitor_Timer.Stop()
        End If
    End Sub


    ' Add game to list
    Private Sub Tab_Control_Monitor_Tab_DataGridView_Add_Button_Click(sender As Object, e As EventArgs) Handles Tab_Control_Monitor_Tab_DataGridView_Add_Button.Click
        Analytics.SendEvent("Monitor - Add Game Button")

        ' Rows.Count counts every row in the grid, so the add stops once it reaches 10.
        If Tab_Control_Monitor_Tab_DataGridView.Rows.Count >= 10 Then
            MessageBox.Show("You can only watch up to 10 games at a time.", "Limit Reached")
            Return
        End If
        If Not String.IsNullOrWhiteSpace(Tab_Control_Monitor_TextBoxAppId.Text) Then
            Dim priceStr As String = Tab_Control_Monitor_TextBoxTargetPrice.Text
            Dim priceValue As Integer = 0
            ' The price is validated as a whole number of cents but stored as trimmed text. The
            ' price timer converts it back with CInt.
            If Integer.TryParse(priceStr, priceValue) Then
                Dim appId As String = Tab_Control_Monitor_TextBoxAppId.Text.Trim()
                Dim targetPrice As String = Tab_Control_Monitor_TextBoxTargetPrice.Text.Trim()
                Dim gameName As String = Tab_Control_Monitor_TextBoxPriceAlertName.Text.Trim()
                Tab_Control_Monitor_Tab_DataGridView.Rows.Add(appId, gameName, targetPrice, "?")
            Else
                MessageBox.Show("Enter a valid AppID and target price (cents) without the dot example (3999).")
            End If
        Else
            MessageBox.Show("Enter a valid AppID and target price (cents) without the dot example (3999).")
        End If
        ' The list is saved even when the input was rejected.
        SaveSettingsSub()
    End Sub

    ' Remove selected game row
    Private Sub Tab_Control_Monitor_Tab_DataGridView_Remove_Button_Click(sender As Object, e As EventArgs) Handles Tab_Control_Monitor_Tab_DataGridView_Remove_Button.Click
        If Tab_Control_Monitor_Tab_DataGridView.SelectedRows.Count > 0 Then
            Tab_Control_Monitor_Tab_DataGridView.Rows.Remove(Tab_Control_Monitor_Tab_DataGridView.SelectedRows(0))
        End If
        SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' Resets every main tab label to white and goes to main tab 6. It then selects settings subtab
    ''' 2 and highlights its label, which replaces the subtab-0 selection made a few lines earlier.
    ''' </summary>
    Private Sub Tab_Control_Diagnose_Resource_Monitor_Check_Button_Click(sender As Object, e As EventArgs) Handles Tab_Control_Diagnose_Resource_Monitor_Check_Button.Click, ToolStripMenuItem10.Click
        Tab_Control_Clean_Label.ForeColor = Color.White
        Tab_Control_Game_Files_Label.ForeColor = Color.White
        Tab_Control_Game_Booster_Label.ForeColor = Color.White
        Tab_Control_Network_Label.ForeColor = Color.White
        Tab_Control_Launch_Label.ForeColor = Color.White
        Tab_Control_Game_Fixer_Label.ForeColor = Color.White
        Tab_Control_Settings_Label.ForeColor = Color.White
        Tab_Control_Tweaks_Label.ForeColor = Color.White
        Tab_Control_Monitor_Label.ForeColor = Color.White
        Tab_Control_Diagnose_Label.ForeColor = Color.White
        Main_TabControl.SelectedIndex = 6
        Settings_Tab_Main_TabControl.SelectedIndex = 0
        Settings_Tab_TabControl_Activate_Label.ForeColor = Color.White
        Settings_Tab_TabControl_Settings_Label.ForeColor = Color.FromArgb(24, 128, 214)

        Settings_Tab_Main_TabControl.SelectedIndex = 2
        Settings_Tab_TabControl_Settings_Label.ForeColor = Color.White
        Settings_Tab_TabControl_Activate_Label.ForeColor = Color.White
        Settings_Tab_TabControl_Resource_Monitor_Alerts_Label.ForeColor = Color.FromArgb(24, 128, 214)
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles Tab_Control_Diagnose_Tab_DataGridView.SelectionChanged
        If Tab_Control_Diagnose_Tab_DataGridView.SelectedRows.Count > 0 Then
            Dim row = Tab_Control_Diagnose_Tab_DataGridView.SelectedRows(0)

            ' WER crash rows keep a report file path in the Message cell, so the file's text is
            ' loaded. Other rows show the Message text itself.
            If row.Cells("Type").Value.ToString() = "WER Crash" Then
                Dim werFile = row.Cells("Message").Value.ToString()

                If IO.File.Exists(werFile) Then
                    Tab_Control_Diagnose_Tab_RichTextBox.Text = IO.File.ReadAllText(werFile)
                Else
                    Tab_Control_Diagnose_Tab_RichTextBox.Text = "(WER report file not found: " & werFile & ")"
                End If
            Else
                Dim crashText = row.Cells("Message").Value.ToString()
                Tab_Control_Diagnose_Tab_RichTextBox.Text = crashText
            End If
        End If
    End Sub

End Class
