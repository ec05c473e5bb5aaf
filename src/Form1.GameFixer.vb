''' <summary>
''' Game Fixer tab: the game, launcher and emulator fixers, the Riot Vanguard helper panel and
''' custom game fixing. Every fixer runs through RunGameFixer, which spends a free attempt and
''' backs each folder up before emptying it.
''' </summary>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every fixer. In the free edition one RT= attempt is used (Game_Fixer_Label_Trial,
    ''' saved through SaveSettingsSub); with none left the PRO prompts show and nothing is touched.
    ''' Each existing folder is listed in Info_Textbox (AnalyzeFolderContents), copied into
    ''' Backups\ddMMyyyy\name-HHmm under its own path with the drive colon dropped, and only then
    ''' emptied with DeleteFolderContents. A folder that cannot be backed up is left as it is.
    ''' </summary>
    Private Function RunGameFixer(name As String, infoLabel As Label, bar As ProgressBar, folders As List(Of String)) As Boolean
        If Activate_Label.Visible = True Then
            Dim attemptsleft As Double = CDbl(Game_Fixer_Label_Trial.Text)
            If attemptsleft > 0 Then
                Game_Fixer_Label_Trial.Text = attemptsleft - 1
                Game_Fixer_Label_Trial3.Text = attemptsleft - 1
                ' Form1_Load reads the count back from RTLog whenever RT= is above 0.
                Try
                    Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\ValdaNix\Easy Gamer Utility").SetValue("RTLog", Game_Fixer_Label_Trial.Text)
                Catch ex As Exception
                End Try
                SaveSettingsSub()
            End If
            If Game_Fixer_Label_Trial.Text = "0" Then
                Game_Fixer_Upgrade_PRO_Label.Visible = True
                Game_Fixer_Upgrade_PRO_Label2.Visible = True
                Game_Fixer_Upgrade_PRO_Label3.Visible = True
                Game_Fixer_Upgrade_PRO_Label4.Visible = True
            End If
            If attemptsleft <= 0 Then Return False
        End If

        Dim backupPath As String = localappdata & "\ValdaNix\Easy Gamer Utility\Backups\" & DateTime.Now.ToString("ddMMyyyy") & "\" & name & "-" & DateTime.Now.ToString("HHmm")
        Dim cleared As Integer = 0
        Info_Textbox.Clear()
        bar.Maximum = folders.Count
        bar.Value = 0
        For Each folder As String In folders
            If Directory.Exists(folder) Then
                AnalyzeFolderContents(folder)
                Try
                    ' Overwrite lets a second run in the same minute add to that backup.
                    My.Computer.FileSystem.CopyDirectory(folder, backupPath & "\" & folder.Replace(":", ""), True)
                    DeleteFolderContents(folder)
                    cleared += 1
                Catch ex As Exception
                    Info_Textbox.Text &= name & " - Could not back up " & folder & ", left it as it was: " & ex.Message & vbNewLine
                End Try
            End If
            bar.Value += 1
        Next
        Info_Textbox.Text &= name & " - " & cleared & " folder(s) backed up and cleared, backups are in " & backupPath & vbNewLine
        Info_Textbox_Label.Visible = True
        Info_Textbox.Visible = True
        infoLabel.Text = "Cleared " & cleared & " folder(s), backup saved :)"
        infoLabel.Visible = True
        Return True
    End Function

    '---------------------------------------------------------------------------------------------
    'Games
    ' The "All Done, Launching ... :)" texts are the ones Timer1 watches to raise the game's
    ' priority once it runs; each launch restarts Timer1 for that.
    Private Sub Game_Fixer_Fortnite_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Fortnite_Button.Click
        ' WindowsClient holds GameUserSettings.ini, the settings Fortnite most often fails to start with.
        If RunGameFixer("Fortnite", Game_Fixer_Fortnite_Label, Games_Fixer_ProgressBar, New List(Of String) From {
            localappdata & "\FortniteGame\Saved\Logs",
            localappdata & "\FortniteGame\Saved\Config\WindowsClient",
            epicgamespath1
        }) Then
            Game_Fixer_Fortnite_Label.Text = "All Done, Launching Fortnite :)"
            Process.Start("explorer.exe", "com.epicgames.launcher://apps/Fortnite?action=launch&silent=true")
            Timer1.Stop()
            Timer1.Start()
        End If
    End Sub

    Private Sub Game_Fixer_Warzone_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Warzone_Button.Click
        ' The players folder holds the game's settings files; the shader caches are the ones the
        ' Game Files clean uses for both install roots.
        If RunGameFixer("Warzone", Game_Fixer_Warzone_Label, Games_Fixer_ProgressBar, New List(Of String) From {
            userprofile & "\Documents\Call of Duty\players",
            "C:\Program Files (x86)\Call of Duty\_retail_\shadercache",
            "C:\Program Files (x86)\Steam\steamapps\common\Call of Duty HQ\shadercache",
            battlenetapppath
        }) Then
            Game_Fixer_Warzone_Label.Text = "All Done, Launching Warzone :)"
            Process.Start("explorer.exe", "steam://rungameid/1962663")
            Timer1.Stop()
            Timer1.Start()
        End If
    End Sub

    Private Sub Game_Fixer_Roblox_App_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Roblox_App_Button.Click
        If RunGameFixer("Roblox Store", Game_Fixer_Roblox_App_Label, Games_Fixer_ProgressBar, New List(Of String) From {
            localappdata & "\Packages\ROBLOXCORPORATION.ROBLOX_55nm5eh3cm0pr\LocalState\logs",
            localappdata & "\Packages\ROBLOXCORPORATION.ROBLOX_55nm5eh3cm0pr\LocalState\http",
            localappdata & "\Packages\ROBLOXCORPORATION.ROBLOX_55nm5eh3cm0pr\TempState"
        }) Then
            Game_Fixer_Roblox_App_Label.Text = "All Done, Launching Roblox :)"
            Process.Start("explorer.exe", "shell:AppsFolder\ROBLOXCORPORATION.ROBLOX_55nm5eh3cm0pr!App")
            Timer1.Stop()
            Timer1.Start()
        End If
    End Sub

    ' The web browser version runs RobloxPlayerBeta.exe, started from the Roblox site.
    Private Sub Game_Fixer_Roblox_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Roblox_Button.Click
        If RunGameFixer("Roblox", Game_Fixer_Roblox_Label, Games_Fixer_ProgressBar, New List(Of String) From {
            localappdata & "\Roblox\logs",
            localappdata & "\Roblox\http"
        }) Then
            Game_Fixer_Roblox_Label.Text = "All Done, Launching Roblox :)"
            Process.Start("explorer.exe", "https://www.roblox.com/home")
            Timer1.Stop()
            Timer1.Start()
        End If
    End Sub

    Private Sub Game_Fixer_Minecraft_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Minecraft_Button.Click
        If RunGameFixer("Minecraft", Game_Fixer_Minecraft_Label, Games_Fixer_ProgressBar, New List(Of String) From {
            userappdataroaming & "\.minecraft\logs",
            userappdataroaming & "\.minecraft\crash-reports"
        }) Then
            Game_Fixer_Minecraft_Label.Text = "All Done, Launching Minecraft :)"
            Process.Start("explorer.exe", "minecraft://")
            Timer1.Stop()
            Timer1.Start()
        End If
    End Sub

    ''' <summary>
    ''' Without a Valorant folder the helper panel opens instead. Otherwise Vanguard's and
    ''' Valorant's logs are cleared and Vanguard's services are set back to their normal start
    ''' types; Vanguard loads again after a restart.
    ''' </summary>
    Private Sub Game_Fixer_Riot_Vanguard_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Riot_Vanguard_Button.Click
        If Directory.Exists(Game_Fixer_Riot_Vanguard_TextBox.Text) = False Then
            Game_Fixer_Riot_Vanguard_Custom_Panel.Location = New Point(150, 120)
            Game_Fixer_Riot_Vanguard_Custom_Panel.Visible = True
            Game_Fixer_Riot_Vanguard_Custom_Panel.BringToFront()
            Exit Sub
        End If
        If RunGameFixer("Riot Vanguard", Game_Fixer_Riot_Vanguard_Label, Games_Fixer_ProgressBar, New List(Of String) From {
            "C:\Program Files\Riot Vanguard\Logs",
            localappdata & "\VALORANT\Saved\Logs"
        }) Then
            RunWindowsCommand("sc config vgc start= demand & sc config vgk start= system & net start vgc")
            Game_Fixer_Riot_Vanguard_Label.Text = "All Done, restart your PC before launching Valorant :)"
        End If
    End Sub

    Private Sub Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label.Click
        Game_Fixer_Riot_Vanguard_Custom_Panel.Visible = False
    End Sub

    Private Sub Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.Click
        Process.Start("explorer.exe", "https://support-valorant.riotgames.com/hc/en-us")
    End Sub

    Private Sub Game_Fixer_Riot_Vanguard_Textbox_Browse_Label_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.Click
        If FolderBrowserDialog.ShowDialog = DialogResult.OK Then
            Game_Fixer_Riot_Vanguard_TextBox.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    Private Sub Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.Click
        If FolderBrowserDialog.ShowDialog = DialogResult.OK Then
            Game_Fixer_Riot_Vanguard_TextBox.Text = FolderBrowserDialog.SelectedPath
            Game_Fixer_Riot_Vanguard_Custom_Panel.Visible = False
        End If
    End Sub

    '---------------------------------------------------------------------------------------------
    'Custom Game Fixing
    Private Sub Game_Fixer_Locate_Browse_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Locate_Browse_Button.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "|*.exe"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Game_Fixer_Locate_Game_TextBox.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Game_Fixer_Attempt_Fix_All_Games_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Attempt_Fix_All_Games_Button.Click
        CustomGameFix(False)
    End Sub

    Private Sub Game_Fixer_Attempt_Deep_Fix_All_Games_Button_Click(sender As Object, e As EventArgs) Handles Game_Fixer_Attempt_Deep_Fix_All_Games_Button.Click
        If Activate_Label.Visible = True Then
            Pricing.TabControl1.SelectedIndex = 0
            If IsMSStoreBuild = True Then
            Else
                Pricing.Show()
            End If
            Exit Sub
        End If
        CustomGameFix(True)
    End Sub

    ''' <summary>
    ''' Clears the DirectX shader cache and the chosen launcher's cache (the deep fix adds the
    ''' graphics drivers' shader caches), then starts the located game. With "Do whatever it
    ''' takes" ticked, Explorer is closed and the game starts as administrator 20 seconds later
    ''' from Timer_Task, which also brings Explorer back and takes the bar's last step.
    ''' </summary>
    Private Sub CustomGameFix(deep As Boolean)
        If File.Exists(Game_Fixer_Locate_Game_TextBox.Text) = False Then
            Game_Fixer_All_Games_Label.Text = "Locate the games .exe first, then choose the launcher it uses."
            Exit Sub
        End If
        Dim folders As New List(Of String) From {localappdata & "\D3DSCache"}
        Select Case Game_Fixer_Launcher_Client_ComboBox.Text
            Case "Steam"
                folders.Add(steampath)
            Case "EA App"
                folders.Add(eaapppath)
            Case "Epic Games Launcher"
                folders.AddRange({epicgamespath1, epicgamespath2, epicgamespath3})
            Case "Battle.net"
                folders.Add(battlenetapppath)
            Case "Ubisoft Connect"
                folders.Add(ubisoftconnectpath)
        End Select
        If deep Then
            folders.AddRange({nvidiapath1, nvidiapath2, nvidiapath3, amdpath1, amdpath2, amdpath3, amdpath4, amdpath5, intelpath})
        End If
        Custom_Game_Fixer_ProgressBar.Visible = True
        If RunGameFixer(Path.GetFileNameWithoutExtension(Game_Fixer_Locate_Game_TextBox.Text), Game_Fixer_All_Games_Label, Custom_Game_Fixer_ProgressBar, folders) = False Then
            Custom_Game_Fixer_ProgressBar.Visible = False
            Exit Sub
        End If
        If Game_Fixer_Launcher_Client_ComboBox.Text = "Xbox App/Microsoft Store" Then
            RunWindowsCommand("wsreset.exe")
            Info_Textbox.Text &= "Microsoft Store cache reset" & vbNewLine
        End If
        If Game_Fixer_Do_Whatever_To_Fix_CheckBox.Checked = True Then
            RunWindowsCommand("taskkill /f /im explorer.exe")
            Custom_Game_Fixer_ProgressBar.Maximum += 1
            Game_Fixer_All_Games_Label.Text = "Game will start in 20 seconds, try launching it manually if it fails :)"
            Timer_Task.Interval = "20000"
            Timer_Task.Start()
        Else
            Game_Fixer_All_Games_Label.Text = "All Done, Launching Game :)"
            Process.Start(Game_Fixer_Locate_Game_TextBox.Text)
            Timer1.Stop()
            Timer1.Start()
        End If
    End Sub

    '---------------------------------------------------------------------------------------------
    'Game Launchers
    Private Sub GameLauncher_Fixer_RiotClient_Button_Click(sender As Object, e As EventArgs) Handles GameLauncher_Fixer_RiotClient_Button.Click
        RunGameFixer("Riot Client", GameLauncher_Fixer_RiotClient_Label, GameLauncher_Fixer_ProgressBar, New List(Of String) From {
            riotclientapppath, riotclientapppath1, riotclientapppath2
        })
    End Sub

    '---------------------------------------------------------------------------------------------
    'Emulators
    Private Sub Emulator_Fixer_BlueStacksX_Button_Click(sender As Object, e As EventArgs) Handles Emulator_Fixer_BlueStacksX_Button.Click
        RunGameFixer("BlueStacks X", Emulator_Fixer_BlueStacksX_Label, Emulators_Fixer_ProgressBar, New List(Of String) From {
            localappdata & "\BlueStacks X\Cache",
            localappdata & "\BlueStacks X\GPUCache",
            programdata & "\BlueStacks_nxt\Logs"
        })
    End Sub

    Private Sub Emulator_Fixer_GameLoop_Button_Click(sender As Object, e As EventArgs) Handles Emulator_Fixer_GameLoop_Button.Click
        RunGameFixer("GameLoop", Emulator_Fixer_GameLoop_Label, Emulators_Fixer_ProgressBar, New List(Of String) From {
            "C:\Temp\TxGameDownload",
            "C:\Program Files\TxGameAssistant\ui\logs"
        })
    End Sub

    Private Sub Emulator_Fixer_NoxPlayer_Button_Click(sender As Object, e As EventArgs) Handles Emulator_Fixer_NoxPlayer_Button.Click
        RunGameFixer("NoxPlayer", Emulator_Fixer_NoxPlayer_Label, Emulators_Fixer_ProgressBar, New List(Of String) From {
            localappdata & "\Nox\log",
            localappdata & "\Nox\crash"
        })
    End Sub

    Private Sub Emulator_Fixer_Backup_Folder_Button_Click(sender As Object, e As EventArgs) Handles Emulator_Fixer_Backup_Folder_Button.Click, Game_Fixer_Backup_Folder_Button.Click, GameLauncher_Fixer_Backup_Folder_Button.Click
        Directory.CreateDirectory(localappdata & "\ValdaNix\Easy Gamer Utility\Backups")
        OpenFolderInExplorer(localappdata & "\ValdaNix\Easy Gamer Utility\Backups\")
    End Sub

End Class
