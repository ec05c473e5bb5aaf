Imports Microsoft.Win32

Public Class NetworkLaunchTests

    <Fact>
    Public Sub DNS_clean_flushes_through_cmd()
        Dim form = MainForm()
        Ui(Sub() ClickOn(form.Tab_Control_Network_Label))
        Ui(Sub() ClickOn(form.Network_Tab_TabControl_Troubleshoot_Label))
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
                         Dim checkedBefore = servers.CheckedIndices.Cast(Of Integer)().ToList()
                         For index = 0 To servers.Items.Count - 1
                             servers.SetItemChecked(index, servers.Items(index).ToString() = "Cloudflare (DNS)")
                         Next
                         form.Ping_Tool_Start_Button.PerformClick()
                         For index = 0 To servers.Items.Count - 1
                             servers.SetItemChecked(index, checkedBefore.Contains(index))
                         Next
                         Return form.Ping_Tool_DataGridView.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(cell) CStr(cell.Value)).ToList()
                     End Function)
        ' EGU_PING_HOST makes the stand-in ping this machine for the server's fixed address.
        Assert.Equal("1.1.1.1", row(1))
        Assert.Equal("0 (0% loss)", row(2))
        Assert.Matches("^\d+ms$", row(5))
    End Sub

    <Fact>
    Public Sub Force_priority_adds_saves_and_removes_a_game()
        Dim form = MainForm()
        Dim game = Path.Combine(DataHome, "forcegame.exe")
        File.WriteAllText(game, "")
        Dim config = Path.Combine(AppFolder, "config.txt")
        Ui(Sub() ClickOn(form.Tab_Control_Launch_Label))
        Ui(Sub() ClickOn(form.Launch_Tab_TabControl_Force_Game_Priority_Label))
        ' The free edition locks these PRO controls; they are unlocked here as a PRO start does,
        ' and locked again afterwards.
        Ui(Sub()
               form.Launch_Force_Priority_Button.Enabled = True
               form.Launch_Remove_Force_Game_Button.Enabled = True
           End Sub)
        Try
            Ui(Sub()
                   form.Launch_TextBox2.Text = game
                   form.Launch_Force_Priority_Button.PerformClick()
               End Sub)
            Assert.True(Ui(Function() form.Force_Game_Priority_ListBox.Items.Contains(game)))
            Assert.Contains("ForceGame=" & game, File.ReadAllLines(config))
            Ui(Sub()
                   form.Force_Game_Priority_ListBox.SelectedItem = game
                   form.Launch_Remove_Force_Game_Button.PerformClick()
               End Sub)
            Assert.False(Ui(Function() form.Force_Game_Priority_ListBox.Items.Contains(game)))
            Assert.DoesNotContain("ForceGame=" & game, File.ReadAllLines(config))
        Finally
            Ui(Sub()
                   form.Launch_TextBox2.Text = ""
                   form.Launch_Force_Priority_Button.Enabled = False
                   form.Launch_Remove_Force_Game_Button.Enabled = False
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Steam_view_lists_the_games_of_a_Steam_library()
        ' The same Steam folder as the widget's test: one library (itself) with one game.
        Dim steamFolder = Path.Combine(DataHome, "Steam")
        Directory.CreateDirectory(Path.Combine(steamFolder, "steamapps"))
        File.WriteAllText(Path.Combine(steamFolder, "steamapps", "libraryfolders.vdf"),
            """libraryfolders""" & vbLf & "{" & vbLf & vbTab & """0""" & vbLf & vbTab & "{" & vbLf &
            vbTab & vbTab & """path""" & vbTab & vbTab & """" & steamFolder.Replace("\", "\\") & """" & vbLf & vbTab & "}" & vbLf & "}" & vbLf)
        File.WriteAllText(Path.Combine(steamFolder, "steamapps", "appmanifest_620.acf"),
            """AppState""" & vbLf & "{" & vbLf & vbTab & """appid""" & vbTab & vbTab & """620""" & vbLf &
            vbTab & """name""" & vbTab & vbTab & """Portal 2""" & vbLf & vbTab & """installdir""" & vbTab & vbTab & """Portal 2""" & vbLf & "}" & vbLf)
        Dim steamKey = Registry.CurrentUser.CreateSubKey("Software\Valve\Steam")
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
            Assert.True(WaitFor(Function() reloaded.LaunchTab_Game_launching2_Tab_RobloxListView.Items.Cast(Of ListViewItem)().Any(Function(item) item.Text = "Brookhaven" AndAlso item.Tag = "roblox://placeId=4924922222"), 60))
        Finally
            Ui(Sub()
                   If reloaded IsNot Nothing Then reloaded.Dispose()
                   For Each item In form.LaunchTab_Game_launching2_Tab_RobloxListView.Items.Cast(Of ListViewItem)().Where(Function(game) game.Text = "Brookhaven").ToList()
                       item.Remove()
                   Next
                   form.SaveSettingsSub()
               End Sub)
            Ui(Sub() ClickOn(form.GL2_Tab_Custom_Panel_Close_Label))
        End Try
    End Sub

End Class
