Imports Easy_Gamer_Utility.My

''' <summary>
''' Checks the main window's other actions: menus, the tray menu, activation, settings that must
''' survive a second window's load, crash reporting and the update check. Each test undoes what it
''' changes in a Finally, so the window from MainForm stays as later tests expect.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub Upgrade_button_opens_Pricing_on_its_first_tab()
        Dim form = MainForm()
        Dim opened = Ui(Function()
                            ' Form1_Load may already have shown it for a first start.
                            MyProject.Forms.Pricing.Close()
                            form.Main_Upgrade_Pro_Button.PerformClick()
                            Dim pricing = MyProject.Forms.Pricing
                            ' Both conditions are read before Close, in the same call that
                            ' clicked, so the result reflects the window this click opened.
                            Dim result = pricing.Visible AndAlso pricing.TabControl1.SelectedIndex = 0
                            pricing.Close()
                            Return result
                        End Function)
        Assert.True(opened)
    End Sub

    <Fact>
    Public Sub Notification_bell_opens_the_panel_and_its_X_closes_it()
        Dim form = MainForm()
        Ui(Sub() ClickOn(form.Main_Notification_PictureBox))
        Assert.True(Ui(Function() form.Main_Notification_Panel.Visible))
        Ui(Sub() ClickOn(form.Main_Notification_Close_Label))
        Assert.False(Ui(Function() form.Main_Notification_Panel.Visible))
    End Sub

    <Fact>
    Public Sub Chosen_Ubisoft_Connect_moves_its_cache_path_and_comes_back_after_a_restart()
        Dim form = MainForm()
        Dim before = Ui(Function() form.Settings_Ubisoft_Connect_Path_TextBox.Text)
        Dim fresh As Form1 = Nothing
        Try
            ' The cache path is the chosen program's folder with "cache\" appended, as the next
            ' assert shows for the test's path.
            Ui(Sub() form.SetUbisoftConnectPath("D:\Games\Ubisoft\UbisoftConnect.exe"))
            Assert.Equal("D:\Games\Ubisoft\cache\", Ui(Function() globalvariables.ubisoftconnectpath))
            ' A second main window runs the same start-up and reads config.txt back.
            Dim reloaded = Ui(Function()
                                  ' Cleared first, so the value read afterwards can only have come
                                  ' from the new window's load.
                                  globalvariables.ubisoftconnectpath = ""
                                  fresh = New Form1()
                                  fresh.Show()
                                  Return {fresh.Settings_Ubisoft_Connect_Path_TextBox.Text, globalvariables.ubisoftconnectpath}
                              End Function)
            Assert.Equal({"D:\Games\Ubisoft\UbisoftConnect.exe", "D:\Games\Ubisoft\cache\"}, reloaded)
        Finally
            Ui(Sub()
                   If fresh IsNot Nothing Then fresh.Dispose()
                   ' Setting the old path again also writes back the cache path derived from it.
                   form.SetUbisoftConnectPath(before)
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Selecting_a_game_opens_the_Steam_ID3_box_only_for_games_that_need_it()
        Dim form = MainForm()
        Try
            ' The first title selected needs the ID box and enables it; the second does not need
            ' it and disables it.
            Ui(Sub() form.Game_ListBox.SelectedItem = "Elden Ring")
            Assert.True(Ui(Function() form.SteamID_TextBox.Enabled))
            Ui(Sub() form.Game_ListBox.SelectedItem = "GTA V")
            Assert.False(Ui(Function() form.SteamID_TextBox.Enabled))
        Finally
            Ui(Sub()
                   ' The box is enabled again because the second selection left it off.
                   form.Game_ListBox.SelectedIndex = -1
                   form.SteamID_TextBox.Enabled = True
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Main_menu_items_open_their_page_address_and_program()
        Dim form = MainForm()
        Dim page = Ui(Function()
                          form.ToolStripMenuItem7.PerformClick()
                          ' Captured straight after the first item, before the other clicks can
                          ' change the tabs. "3,2" means main tab 3 with network sub-tab 2.
                          Dim shown = form.Main_TabControl.SelectedIndex & "," & form.Network_Tab_TabControl.SelectedIndex
                          form.ToolStripMenuItem13.PerformClick()
                          form.ToolStripMenuItem19.PerformClick()
                          ClickOn(form.Tab_Control_Clean_Label)
                          Return shown
                      End Function)
        Assert.Equal("3,2", page)
        ' WaitFor is used because the page address and the task manager command may reach the log
        ' after the clicks return.
        Assert.True(WaitFor(Function() StubLog().Contains("https://vendor.example/contact-us/") AndAlso StubLog().Contains("taskmgr.exe")))
    End Sub

    <Fact>
    Public Sub Tray_Screenshots_entry_launches_nothing()
        Dim form = MainForm()
        Dim marker = Path.Combine(DataHome, "last-game-started")
        Dim game = GameScript("last-game.sh", marker)
        ' Label36 is pointed at the script, so if the entry started the last game, the marker
        ' would appear.
        Dim lastGame = Ui(Function() form.Label36.Text)
        Try
            Ui(Sub()
                   form.Label36.Text = game
                   ClickTrayEntry(form, form.Screenshots_ToolStripMenuItem)
               End Sub)
            ' A fixed wait is the only way to show that nothing happens, since there is no event
            ' to wait for; two seconds is the time allowed for a launch.
            Threading.Thread.Sleep(2000)
            Assert.False(File.Exists(marker))
        Finally
            Ui(Sub() form.Label36.Text = lastGame)
        End Try
    End Sub

    <Fact>
    Public Sub Activation_with_a_made_up_key_is_refused_and_stays_free()
        Dim form = MainForm()
        Try
            Ui(Sub()
                   form.Settings_Tab_Activate_PRO_Email_TextBox.Text = "player@example.com"
                   form.Settings_Tab_Activate_PRO_TextBox.Text = "MADE-UP-KEY-0000"
                   ' Clicked after this call returns, so a message box shown at once can't hold the test.
                   form.BeginInvoke(New Action(Sub() ClickOn(form.Settings_Tab_Activate_PRO_Button)))
               End Sub)
            ' The refusal is a message box.
            Assert.Contains("could not be activated", CloseMessageBox())
            ' A refused key must leave no licence file and must keep the activate label shown.
            Assert.False(File.Exists(Path.Combine(AppFolder, "licence.txt")))
            Assert.True(Ui(Function() form.Activate_Label.Visible))
        Finally
            Ui(Sub()
                   form.Settings_Tab_Activate_PRO_Email_TextBox.Text = ""
                   form.Settings_Tab_Activate_PRO_TextBox.Text = ""
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Purchase_opens_Pricing_and_its_unlock_button_opens_the_checkout()
        Dim form = MainForm()
        Dim opened = Ui(Function()
                            ' Closed first, so Visible proves this click opened it.
                            MyProject.Forms.Pricing.Close()
                            ClickOn(form.Settings_Tab_Purchase_PRO_Button)
                            Dim pricing = MyProject.Forms.Pricing
                            Dim shown = pricing.Visible
                            ' Selects the first tab, whose Button1 leads to the checkout address
                            ' checked below.
                            pricing.TabControl1.SelectedIndex = 0
                            ClickOn(pricing.Button1)
                            pricing.Close()
                            Return shown
                        End Function)
        Assert.True(opened)
        Assert.True(WaitFor(Function() StubLog().Contains("explorer.exe https://shop.example/software/easy-gamer-utility-pro-checkout/?source=pricingwindow")))
    End Sub

    <Fact>
    Public Sub Price_watch_name_with_a_colon_survives_a_restart_and_monitoring_starts_its_timer()
        Dim form = MainForm()
        Dim fresh As Form1 = Nothing
        Try
            Ui(Sub()
                   ' The name carries a colon and a comma; the reloaded name must come back whole.
                   form.Tab_Control_Monitor_Tab_DataGridView.Rows.Add("1172710", "Dune: Awakening, Deluxe", "1999", "?")
                   form.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.Checked = True
               End Sub)
            ' Ticking the box must start Price_Monitor_Timer at once.
            Assert.True(Ui(Function() form.Price_Monitor_Timer.Enabled))
            Dim names = Ui(Function()
                               ' Saved before the new window is made, since its load reads the
                               ' saved settings.
                               form.SaveSettingsSub()
                               fresh = New Form1()
                               fresh.Show()
                               Return fresh.Tab_Control_Monitor_Tab_DataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("GameName").Value)).ToList()
                           End Function)
            Assert.Contains("Dune: Awakening, Deluxe", names)
        Finally
            Ui(Sub()
                   If fresh IsNot Nothing Then fresh.Dispose()
                   form.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.Checked = False
                   ' ToList copies the matching rows first, because removing rows while
                   ' enumerating Rows would throw; rows are matched by AppID.
                   For Each row In form.Tab_Control_Monitor_Tab_DataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells("AppID").Value) = "1172710").ToList()
                       form.Tab_Control_Monitor_Tab_DataGridView.Rows.Remove(row)
                   Next
                   ' Saved again, so the removed row and the unticked box are what later loads
                   ' read.
                   form.SaveSettingsSub()
               End Sub)
        End Try
    End Sub

    ''' <summary>Opens the tray menu as a right click on the tray icon does, and finds an entry in it.</summary>
    Private Shared Function TrayMenuEntry(form As Form1, name As String) As ToolStripItem
        ' OnOpening is protected, so it is invoked through reflection with a fresh
        ' CancelEventArgs, as opening the menu would raise it. The games are listed at that point,
        ' which is why an entry added just before can be found.
        GetType(ToolStripDropDown).GetMethod("OnOpening", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.ContextMenuStrip1, {New ComponentModel.CancelEventArgs()})
        ' Matches the whole entry text exactly; returns Nothing when no entry has it.
        Return form.ContextMenuStrip1.Items.Cast(Of ToolStripItem)().FirstOrDefault(Function(item) item.Text = name)
    End Function

    ''' <summary>Raises the tray menu's ItemClicked for an entry, as clicking it does; errors of the handler come out unwrapped.</summary>
    Private Shared Sub ClickTrayEntry(form As Form1, entry As ToolStripItem)
        ' A delegate bound to the protected OnItemClicked is called instead of MethodInfo.Invoke,
        ' so an exception of the handler surfaces as itself rather than wrapped in a
        ' TargetInvocationException.
        Dim onItemClicked = GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        CType([Delegate].CreateDelegate(GetType(Action(Of ToolStripItemClickedEventArgs)), form.ContextMenuStrip1, onItemClicked), Action(Of ToolStripItemClickedEventArgs))(New ToolStripItemClickedEventArgs(entry))
    End Sub

    <Fact>
    Public Sub Tray_menu_lists_the_saved_games_and_starts_the_one_clicked()
        Dim form = MainForm()
        Dim marker = Path.Combine(DataHome, "tray-game-started")
        Dim game = GameScript("traygame.sh", marker)
        Dim lastGame = Ui(Function() form.Label36.Text)
        Try
            Dim entry = Ui(Function()
                               form.Launch_Games_ListBox.Items.Add(game)
                               ' The entry is named by the file's name without its extension:
                               ' "traygame.sh" is listed as "traygame".
                               Return TrayMenuEntry(form, "traygame")
                           End Function)
            Assert.NotNull(entry)
            Ui(Sub() ClickTrayEntry(form, entry))
            Assert.True(WaitFor(Function() File.Exists(marker)))
        Finally
            Ui(Sub()
                   ' Stops Timer1, which the launch starts, removes the added game and restores
                   ' the last-game label.
                   form.Timer1.Stop()
                   form.Launch_Games_ListBox.Items.Remove(game)
                   form.Label36.Text = lastGame
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Launching_a_listed_game_whose_file_is_gone_says_so_and_restarts_the_timer()
        Dim form = MainForm()
        ' The file is never created, so both launches below take the missing-game path.
        Dim game = Path.Combine(DataHome, "deletedgame.exe")
        Dim lastGame = Ui(Function() form.Label36.Text)
        Try
            Ui(Sub()
                   form.Launch_Games_ListBox.Items.Add(game)
                   form.Launch_Games_ListBox.SelectedItem = game
                   Dim entry = TrayMenuEntry(form, "deletedgame")
                   ' Clicked after this call returns, so a message box shown at once can't hold the test.
                   form.BeginInvoke(New Action(Sub()
                                                   ClickTrayEntry(form, entry)
                                                   ClickOn(form.Launch_Game_Button)
                                               End Sub))
               End Sub)
            For Each launch In {"tray menu", "Launch Game button"}
                Assert.Contains("could not find the game", CloseMessageBox())
                ' Timer1 must run again after each refusal; the launch text names the failing
                ' launch in the assert message.
                Assert.True(Ui(Function() form.Timer1.Enabled), launch)
            Next
        Finally
            Ui(Sub()
                   form.Timer1.Stop()
                   form.Launch_Games_ListBox.Items.Remove(game)
                   form.Label36.Text = lastGame
               End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Unhandled_error_opens_the_crash_report_with_its_message()
        Dim report = Ui(Function()
                            ' The program's start-up object joins its crash handler to the UI thread's errors,
                            ' which the message loop hands on as here.
                            Dim unused = Easy_Gamer_Utility.My.MyProject.Application
                            System.Windows.Forms.Application.OnThreadException(New IOException("The game folder could not be read."))
                            ' Single also fails if more than one crash window opened.
                            Dim crash = System.Windows.Forms.Application.OpenForms.OfType(Of CrashReporterForm)().Single()
                            Dim text = crash.Error_Message_TextBox.Text
                            crash.Close()
                            Return text
                        End Function)
        Assert.StartsWith("Easy Gamer Utility error occurred:", report)
        Assert.EndsWith("The game folder could not be read.", report)
    End Sub

    <Fact>
    Public Sub Update_check_without_its_server_says_so_and_opens_no_update_window()
        Dim form = MainForm()
        Dim shown = Ui(Function()
                           ' Update windows already open are hidden and both labels are reset to
                           ' their first text, so the values read after the click can only come
                           ' from it.
                           For Each window In System.Windows.Forms.Application.OpenForms.OfType(Of NewUpdateForm)().ToList()
                               window.Hide()
                           Next
                           form.Check_For_Updates_Label.Text = "Check for updates"
                           form.Internet_Connection_Label.Text = "Online status:"
                           ClickOn(form.Check_For_Updates_Label)
                           ' The three results are returned as strings; the last is the
                           ' visible-window check, "False" when no update window is showing.
                           Return {form.Check_For_Updates_Label.Text, form.Internet_Connection_Label.Text, System.Windows.Forms.Application.OpenForms.OfType(Of NewUpdateForm)().Any(Function(window) window.Visible).ToString()}
                       End Function)
        Assert.Equal({"No New Updates", "You are not connected to the internet", "False"}, shown)
    End Sub

End Class
