Imports Microsoft.Win32

''' <summary>
''' Covers the network page's commands and the launch page's game lists. Commands are checked in the
''' text StubLog returns. The game lists are fed from files under DataHome and from registry keys
''' that the tests make and remove again.
''' </summary>
Public Class NetworkLaunchTests

    <Fact>
    Public Sub DNS_clean_flushes_through_cmd()
        Dim form = MainForm()
        Ui(Sub() ClickOn(form.Tab_Control_Network_Label))
        Ui(Sub() ClickOn(form.Network_Tab_TabControl_Troubleshoot_Label))
        ' No WaitFor is used here, so the command must already be in the log once the click
        ' returns.
        Ui(Sub() form.DNS_Clean_Button.PerformClick())
        Assert.Contains("cmd.exe /c ipconfig /flushdns", StubLog())
        Assert.True(Ui(Function() form.DNS_Clean_Label.Visible))
    End Sub

    <Fact>
    Public Sub Ping_tool_shows_results_for_a_ticked_server()
        Dim form = MainForm()
        Ui(Sub() ClickOn(form.Tab_Control_Network_Label))
        Ui(Sub() ClickOn(form.Network_Tab_TabControl_Ping_Tool_Label))
        Dim row = Ui(Function()
                         Dim servers = form.Ping_Tool_CheckedListBox
                         ' The ticks are kept and put back after the start, so only the test's
                         ' server runs and later tests see the old choice.
                         Dim checkedBefore = servers.CheckedIndices.Cast(Of Integer)().ToList()
                         For index = 0 To servers.Items.Count - 1
                             ' Ticks only the item with exactly this text and clears every other.
                             servers.SetItemChecked(index, servers.Items(index).ToString() = "Cloudflare (DNS)")
                         Next
                         form.Ping_Tool_Start_Button.PerformClick()
                         For index = 0 To servers.Items.Count - 1
                             servers.SetItemChecked(index, checkedBefore.Contains(index))
                         Next
                         ' Reads the first result row as text; the asserts use cell 1 for the
                         ' address, cell 2 for losses and cell 5 for the time in milliseconds.
                         Return form.Ping_Tool_DataGridView.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(cell) CStr(cell.Value)).ToList()
                     End Function)
        ' EGU_PING_HOST makes the stand-in ping this machine for the server's fixed address.
        Assert.Equal("1.1.1.1", row(1))
        Assert.Equal("0 (0% loss)", row(2))
        Assert.Matches("^\d+ms$", row(5))
    End Sub

    <Fact>
    Public Sub Change_IP_and_Reset_adapter_run_their_commands_through_cmd()
        Dim form = MainForm()
        Ui(Sub() ClickOn(form.Tab_Control_Network_Label))
        Ui(Sub() ClickOn(form.Network_Tab_TabControl_Troubleshoot_Label))
        Ui(Sub()
               form.Change_IP_Button.PerformClick()
               form.Reset_Network_Adapter_Button.PerformClick()
           End Sub)
        Assert.Contains("cmd.exe /c ipconfig /release & ipconfig /renew", StubLog())
        Assert.Contains("cmd.exe /c netsh winsock reset & netsh int ip reset", StubLog())
        Assert.True(Ui(Function() form.Change_IP_Label.Visible AndAlso form.Reset_Network_Adapter_Label.Visible))
    End Sub

    <Fact>
    Public Sub Force_priority_stays_locked_in_the_free_edition()
        Dim form = MainForm()
        Dim game = Path.Combine(DataHome, "forcegame.exe")
        ' An empty file is enough, since only its path is given to the force button.
        File.WriteAllText(game, "")
        Dim config = Path.Combine(AppFolder, "config.txt")
        Ui(Sub() ClickOn(form.Tab_Control_Launch_Label))
        Ui(Sub() ClickOn(form.Launch_Tab_TabControl_Force_Game_Priority_Label))
        Try
            Dim listed = Ui(Function()
                                ' A game listed from config.txt stays listed, and the chosen one is not added.
                                form.Force_Game_Priority_ListBox.Items.Add("listedgame.exe")
                                form.Force_Game_Priority_ListBox.SelectedItem = "listedgame.exe"
                                form.Launch_TextBox2.Text = game
                                form.Launch_Force_Priority_Button.PerformClick()
                                form.Launch_Remove_Force_Game_Button.PerformClick()
                                Return form.Force_Game_Priority_ListBox.Items.Cast(Of String)().ToList()
                            End Function)
            Assert.Equal({"listedgame.exe"}, listed)
            ' In the free edition, both buttons stay disabled.
            Assert.False(Ui(Function() form.Launch_Force_Priority_Button.Enabled OrElse form.Launch_Remove_Force_Game_Button.Enabled))
            ' The config must hold no line naming the chosen game.
            Assert.DoesNotContain("ForceGame=" & game, File.ReadAllLines(config))
        Finally
            Ui(Sub()
                   form.Launch_TextBox2.Text = ""
                   form.Force_Game_Priority_ListBox.Items.Remove("listedgame.exe")
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Steam_view_lists_the_games_of_a_Steam_library()
        ' The same Steam folder as the widget's test: one library (itself) with one game.
        Dim steamFolder = Path.Combine(DataHome, "Steam")
        Directory.CreateDirectory(Path.Combine(steamFolder, "steamapps"))
        ' Backslashes in the path are doubled, as the library file's quoted strings escape them.
        File.WriteAllText(Path.Combine(steamFolder, "steamapps", "libraryfolders.vdf"),
            """libraryfolders""" & vbLf & "{" & vbLf & vbTab & """0""" & vbLf & vbTab & "{" & vbLf &
            vbTab & vbTab & """path""" & vbTab & vbTab & """" & steamFolder.Replace("\", "\\") & """" & vbLf & vbTab & "}" & vbLf & "}" & vbLf)
        ' The manifest's name gives the listed text, and its appid gives the run address the list
        ' puts in each item's Tag.
        File.WriteAllText(Path.Combine(steamFolder, "steamapps", "appmanifest_620.acf"),
            """AppState""" & vbLf & "{" & vbLf & vbTab & """appid""" & vbTab & vbTab & """620""" & vbLf &
            vbTab & """name""" & vbTab & vbTab & """Portal 2""" & vbLf & vbTab & """installdir""" & vbTab & vbTab & """Portal 2""" & vbLf & "}" & vbLf)
        Dim steamKey = Registry.CurrentUser.CreateSubKey("Software\Valve\Steam")
        ' The old SteamPath is kept so the Finally can restore or remove it.
        Dim before = steamKey.GetValue("SteamPath")
        steamKey.SetValue("SteamPath", steamFolder)
        Try
            Dim form = MainForm()
            Ui(Sub() ClickOn(form.Tab_Control_Launch_Label))
            Ui(Sub() ClickOn(form.Launch_Tab_TabControl_Game_Launching2_Label))
            Ui(Sub() ClickOn(form.LaunchTab_Game_launching2_Tab_Steam_Label))
            Dim games = Ui(Function() form.LaunchTab_Game_launching2_Tab_ListView.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text & " " & item.Tag).ToList())
            Assert.Equal({"Portal 2 steam://rungameid/620"}, games)
            Assert.True(Ui(Function() form.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Visible))
        Finally
            If before Is Nothing Then steamKey.DeleteValue("SteamPath") Else steamKey.SetValue("SteamPath", before)
        End Try
    End Sub

    <Fact>
    Public Sub Added_Roblox_game_survives_a_save_and_reload()
        Dim form = MainForm()
        Ui(Sub() ClickOn(form.Tab_Control_Launch_Label))
        Ui(Sub() ClickOn(form.Launch_Tab_TabControl_Game_Launching2_Label))
        Ui(Sub() ClickOn(form.LaunchTab_Game_launching2_Tab_Roblox_Label))
        Ui(Sub() ClickOn(form.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label))
        Assert.True(Ui(Function() form.GL2_Tab_Custom_Panel.Visible))
        Ui(Sub()
               ' The chosen title from the list is added with its place address as the item's Tag.
               form.GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.SelectedItem = "Brookhaven"
               form.GL2_Tab_Custom_Panel_Add_Button.PerformClick()
           End Sub)
        Dim reloaded As Form1 = Nothing
        Try
            Assert.Contains("Brookhaven roblox://placeId=4924922222", Ui(Function() form.LaunchTab_Game_launching2_Tab_ListView.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text & " " & item.Tag).ToList()))
            ' A second window loads config.txt as a fresh start does.
            Ui(Sub()
                   reloaded = New Form1()
                   reloaded.Show()
               End Sub)
            ' Polled with WaitFor, since the new window may fill this list after Show returns.
            Assert.True(WaitFor(Function() reloaded.LaunchTab_Game_launching2_Tab_RobloxListView.Items.Cast(Of ListViewItem)().Any(Function(item) item.Text = "Brookhaven" AndAlso item.Tag = "roblox://placeId=4924922222"), 60))
        Finally
            Ui(Sub()
                   If reloaded IsNot Nothing Then reloaded.Dispose()
                   ' Every copy of the title is removed, using ToList first so that removing does
                   ' not disturb the enumeration, and the settings are then saved without it.
                   For Each item In form.LaunchTab_Game_launching2_Tab_RobloxListView.Items.Cast(Of ListViewItem)().Where(Function(game) game.Text = "Brookhaven").ToList()
                       item.Remove()
                   Next
                   form.SaveSettingsSub()
               End Sub)
            Ui(Sub() ClickOn(form.GL2_Tab_Custom_Panel_Close_Label))
        End Try
    End Sub

    ''' <summary>The first key of the path under HKLM that is not there yet, which removing undoes the test's keys.</summary>
    Private Shared Function FirstNewKey(keyPath As String) As String
        ' Checks the path's prefixes from the shortest. For "SOFTWARE\A\B", with SOFTWARE present
        ' and A absent, it returns "SOFTWARE\A", so deleting that key removes everything the test
        ' adds. When every level exists, the full path comes back and only that key's tree would
        ' go. It must be called before the keys are created.
        Dim parts = keyPath.Split("\"c)
        For i = 1 To parts.Length
            ' Each opened key is disposed at once; only whether it exists is needed.
            Using existing = Registry.LocalMachine.OpenSubKey(String.Join("\", parts.Take(i)))
                If existing Is Nothing Then Return String.Join("\", parts.Take(i))
            End Using
        Next
        Return keyPath
    End Function

    <Fact>
    Public Sub EA_and_Ubisoft_views_list_the_games_in_the_registry()
        ' Mono keeps HKLM for the whole machine: the keys made here are removed again.
        Dim eaGame = "SOFTWARE\WOW6432Node\Microsoft\Windows\CurrentVersion\Uninstall\EGU Test Game"
        Dim ubisoftGame = "SOFTWARE\WOW6432Node\Ubisoft\Launcher\Installs\99901"
        ' Worked out before CreateSubKey, while the test's keys do not exist yet.
        Dim made = {FirstNewKey(eaGame), FirstNewKey(ubisoftGame)}
        Try
            Using key = Registry.LocalMachine.CreateSubKey(eaGame)
                key.SetValue("DisplayName", "EGU Test Game")
                ' The icon value is a quoted path followed by an icon index; the list must show
                ' just the path.
                key.SetValue("DisplayIcon", """C:\Games\EGU Test\game.exe"",0")
                key.SetValue("UninstallString", "C:\ProgramData\EA Desktop\EAInstaller\Cleanup.exe")
            End Using
            Using key = Registry.LocalMachine.CreateSubKey(ubisoftGame)
                ' The folder uses forward slashes and ends with one. The list must show its last
                ' folder name as the title, with a launch address built from the key name 99901.
                key.SetValue("InstallDir", "C:/Ubisoft/games/EGU Test Cry/")
            End Using
            Dim form = MainForm()
            ' Clicks a view and returns its items as "text tag" strings to compare with the
            ' expected entries.
            Dim listed = Function(view As Label) Ui(Function()
                                                        ClickOn(view)
                                                        Return form.LaunchTab_Game_launching2_Tab_ListView.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text & " " & item.Tag).ToList()
                                                    End Function)
            Ui(Sub() ClickOn(form.Tab_Control_Launch_Label))
            Ui(Sub() ClickOn(form.Launch_Tab_TabControl_Game_Launching2_Label))
            Assert.Contains("EGU Test Game C:\Games\EGU Test\game.exe", listed(form.LaunchTab_Game_launching2_Tab_EA_App_Label))
            Assert.Contains("EGU Test Cry uplay://launch/99901/0", listed(form.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label))
        Finally
            For Each key In made
                ' False keeps this quiet when a key was never made because the test failed
                ' earlier.
                Registry.LocalMachine.DeleteSubKeyTree(key, False)
            Next
        End Try
    End Sub

End Class
