Imports System.Net.Http
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Threading
Imports Microsoft.Win32
Imports System.Net.NetworkInformation
Imports System.Management
Imports System.Threading.Thread
Imports System.Reflection


Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Set on the first pass through Load and never cleared in this class, so the body below runs
    ''' at most once per form instance even if Load is raised again.
    ''' </summary>
    Private FormLoaded As Boolean

    ''' <summary>
    ''' Startup for the main form. Order matters throughout: theme first, then the update check, the
    ''' licence check, config.txt, the offers, the command-line switches, the cache-folder probes
    ''' and the progress file. Later steps read labels and flags that earlier steps set.
    ''' </summary>
    Private Async Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono raises Load again for each new window handle (ShowInTaskbar makes one); it runs once.
        If FormLoaded Then Exit Sub
        ' The flag is set before the first Await, so a second Load raised while the licence
        ' request is still pending also returns at once instead of running the setup twice.
        FormLoaded = True
        ' It stays True if Load stops early, for example when a tab page index below is missing,
        ' because only the last line of this method sets it back to False.
        EGUFirstLoadDontSave = True
        ' The year comes from the local clock at each start, so the notice updates itself when the
        ' year changes without any stored value.
        ValdaNix_Label.Text = "© " + Date.Now.Year.ToString + " ValdaNix"
        Easy_Gamer_Utility_Title_Label.ForeColor = Color.FromArgb(13, 215, 248)
        ' These forms are reached through their Visual Basic default instances, so naming them
        ' here creates them before they are ever shown, and the styling set now is what they show
        ' later.
        NewUpdateForm.Easy_Gamer_Utility_Title_Label.ForeColor = Color.FromArgb(13, 215, 248)
        UpdatingForm.Easy_Gamer_Utility_Title_Label.ForeColor = Color.FromArgb(13, 215, 248)
        Main_TabControl.Appearance = TabAppearance.FlatButtons
        ' FlatButtons with a fixed 0x1 item size shrinks the tab strip so the page headers do not
        ' show. Pages are switched through the label click handlers instead.
        Main_TabControl.ItemSize = New Size(0, 1)
        Main_TabControl.SizeMode = TabSizeMode.Fixed
        ' The same three settings are repeated for every nested tab control and for the tab
        ' controls on the notifications and stats-widget forms, so all of them switch pages only
        ' from code.
        Clean_Tab_TabControl.Appearance = TabAppearance.FlatButtons
        Clean_Tab_TabControl.ItemSize = New Size(0, 1)
        Clean_Tab_TabControl.SizeMode = TabSizeMode.Fixed
        Network_Tab_TabControl.Appearance = TabAppearance.FlatButtons
        Network_Tab_TabControl.ItemSize = New Size(0, 1)
        Network_Tab_TabControl.SizeMode = TabSizeMode.Fixed
        Game_Fixer_Tab_TabControl.Appearance = TabAppearance.FlatButtons
        Game_Fixer_Tab_TabControl.ItemSize = New Size(0, 1)
        Game_Fixer_Tab_TabControl.SizeMode = TabSizeMode.Fixed
        Launch_Tab_TabControl.Appearance = TabAppearance.FlatButtons
        Launch_Tab_TabControl.ItemSize = New Size(0, 1)
        Launch_Tab_TabControl.SizeMode = TabSizeMode.Fixed
        Settings_Tab_Main_TabControl.Appearance = TabAppearance.FlatButtons
        Settings_Tab_Main_TabControl.ItemSize = New Size(0, 1)
        Settings_Tab_Main_TabControl.SizeMode = TabSizeMode.Fixed
        NotificationsForm.Main_Notifications_TabControl.Appearance = TabAppearance.FlatButtons
        NotificationsForm.Main_Notifications_TabControl.ItemSize = New Size(0, 1)
        NotificationsForm.Main_Notifications_TabControl.SizeMode = TabSizeMode.Fixed
        DesktopStatsWidgetForm.Main_Notifications_TabControl.Appearance = TabAppearance.FlatButtons
        DesktopStatsWidgetForm.Main_Notifications_TabControl.ItemSize = New Size(0, 1)
        DesktopStatsWidgetForm.Main_Notifications_TabControl.SizeMode = TabSizeMode.Fixed
        ' The indexes must exist. Removing a page in the designer makes these lines throw and
        ' stops the load.
        Main_TabControl.TabPages(0).BackColor = Color.FromArgb(27, 31, 39)
        ' Counting the indexes used, the main control needs at least 14 pages, the clean control
        ' 5, network 3, fixer 5, launch 4, settings 3, the notifications form 9 and the
        ' stats-widget form 1.
        Main_TabControl.TabPages(1).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(2).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(3).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(4).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(5).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(6).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(7).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(8).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(9).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(10).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(11).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(12).BackColor = Color.FromArgb(27, 31, 39)
        Main_TabControl.TabPages(13).BackColor = Color.FromArgb(27, 31, 39)
        Clean_Tab_TabControl.TabPages(0).BackColor = Color.FromArgb(27, 31, 39)
        Clean_Tab_TabControl.TabPages(1).BackColor = Color.FromArgb(27, 31, 39)
        Clean_Tab_TabControl.TabPages(2).BackColor = Color.FromArgb(27, 31, 39)
        Clean_Tab_TabControl.TabPages(3).BackColor = Color.FromArgb(27, 31, 39)
        Clean_Tab_TabControl.TabPages(4).BackColor = Color.FromArgb(27, 31, 39)
        Network_Tab_TabControl.TabPages(0).BackColor = Color.FromArgb(27, 31, 39)
        Network_Tab_TabControl.TabPages(1).BackColor = Color.FromArgb(27, 31, 39)
        Network_Tab_TabControl.TabPages(2).BackColor = Color.FromArgb(27, 31, 39)
        Game_Fixer_Tab_TabControl.TabPages(0).BackColor = Color.FromArgb(27, 31, 39)
        Game_Fixer_Tab_TabControl.TabPages(1).BackColor = Color.FromArgb(27, 31, 39)
        Game_Fixer_Tab_TabControl.TabPages(2).BackColor = Color.FromArgb(27, 31, 39)
        Game_Fixer_Tab_TabControl.TabPages(3).BackColor = Color.FromArgb(27, 31, 39)
        Game_Fixer_Tab_TabControl.TabPages(4).BackColor = Color.FromArgb(27, 31, 39)
        Launch_Tab_TabControl.TabPages(0).BackColor = Color.FromArgb(27, 31, 39)
        Launch_Tab_TabControl.TabPages(1).BackColor = Color.FromArgb(27, 31, 39)
        Launch_Tab_TabControl.TabPages(2).BackColor = Color.FromArgb(27, 31, 39)
        Launch_Tab_TabControl.TabPages(3).BackColor = Color.FromArgb(27, 31, 39)
        Settings_Tab_Main_TabControl.TabPages(0).BackColor = Color.FromArgb(27, 31, 39)
        Settings_Tab_Main_TabControl.TabPages(1).BackColor = Color.FromArgb(27, 31, 39)
        Settings_Tab_Main_TabControl.TabPages(2).BackColor = Color.FromArgb(27, 31, 39)
        NotificationsForm.Main_Notifications_TabControl.TabPages(0).BackColor = Color.FromArgb(27, 31, 39)
        NotificationsForm.Main_Notifications_TabControl.TabPages(1).BackColor = Color.FromArgb(27, 31, 39)
        NotificationsForm.Main_Notifications_TabControl.TabPages(2).BackColor = Color.FromArgb(27, 31, 39)
        NotificationsForm.Main_Notifications_TabControl.TabPages(3).BackColor = Color.FromArgb(27, 31, 39)
        NotificationsForm.Main_Notifications_TabControl.TabPages(4).BackColor = Color.FromArgb(27, 31, 39)
        NotificationsForm.Main_Notifications_TabControl.TabPages(5).BackColor = Color.FromArgb(27, 31, 39)
        NotificationsForm.Main_Notifications_TabControl.TabPages(6).BackColor = Color.FromArgb(27, 31, 39)
        NotificationsForm.Main_Notifications_TabControl.TabPages(7).BackColor = Color.FromArgb(27, 31, 39)
        NotificationsForm.Main_Notifications_TabControl.TabPages(8).BackColor = Color.FromArgb(27, 31, 39)
        DesktopStatsWidgetForm.Main_Notifications_TabControl.TabPages(0).BackColor = Color.FromArgb(27, 31, 39)
        TabPage36.AutoScroll = False
        ' The main window and most side forms take 21,23,30 as the outer colour while tab pages
        ' take 27,31,39; the update, updating and game-launch forms swap the pair, with 27,31,39
        ' on the form and 21,23,30 on Panel1.
        Me.BackColor = Color.FromArgb(21, 23, 30)
        NewUpdateForm.BackColor = Color.FromArgb(27, 31, 39)
        NewUpdateForm.Panel1.BackColor = Color.FromArgb(21, 23, 30)
        UpdatingForm.BackColor = Color.FromArgb(27, 31, 39)
        UpdatingForm.Panel1.BackColor = Color.FromArgb(21, 23, 30)
        NotificationsForm.BackColor = Color.FromArgb(21, 23, 30)
        NotificationsForm.Panel1.BackColor = Color.FromArgb(21, 23, 30)
        Pricing.BackColor = Color.FromArgb(21, 23, 30)
        ActivateWindow.BackColor = Color.FromArgb(21, 23, 30)
        DesktopStatsWidgetForm.BackColor = Color.FromArgb(21, 23, 30)
        GameLaunchingForm.BackColor = Color.FromArgb(27, 31, 39)
        GameLaunchingForm.Panel1.BackColor = Color.FromArgb(21, 23, 30)
        Settings_Tab_Panel.BackColor = Color.FromArgb(21, 23, 30)
        Main_Notification_Panel.BackColor = Color.FromArgb(21, 23, 30)
        ' The context menu and each fixed item in it are styled one by one; game entries inserted
        ' later from config.txt are new menu items and get no colour from these lines.
        ContextMenuStrip1.BackColor = Color.FromArgb(21, 23, 30)
        ContextMenuStrip1.ForeColor = Color.White
        Steam_Screenshots_ToolStripMenuItem.BackColor = Color.FromArgb(21, 23, 30)
        Steam_Screenshots_ToolStripMenuItem.ForeColor = Color.White
        Ubisoft_Screenshots_ToolStripMenuItem.BackColor = Color.FromArgb(21, 23, 30)
        Ubisoft_Screenshots_ToolStripMenuItem.ForeColor = Color.White
        ClearGameCacheToolStripMenuItem.BackColor = Color.FromArgb(21, 23, 30)
        ClearGameCacheToolStripMenuItem.ForeColor = Color.White
        Steam_Launcher_ToolStripMenuItem.BackColor = Color.FromArgb(21, 23, 30)
        Steam_Launcher_ToolStripMenuItem.ForeColor = Color.White
        EA_App_Launcher_ToolStripMenuItem.BackColor = Color.FromArgb(21, 23, 30)
        EA_App_Launcher_ToolStripMenuItem.ForeColor = Color.White
        UbisoftConnect_Launcher_ToolStripMenuItem.BackColor = Color.FromArgb(21, 23, 30)
        UbisoftConnect_Launcher_ToolStripMenuItem.ForeColor = Color.White
        Epic_Games_Launcher_ToolStripMenuItem.BackColor = Color.FromArgb(21, 23, 30)
        Epic_Games_Launcher_ToolStripMenuItem.ForeColor = Color.White
        BattleNet_Launcher_ToolStripMenuItem.BackColor = Color.FromArgb(21, 23, 30)
        BattleNet_Launcher_ToolStripMenuItem.ForeColor = Color.White
        ' MainMenuStrip is the form property, not a control field, so it must already point at a
        ' strip when Load runs or these lines throw NullReferenceException.
        MainMenuStrip.BackColor = Color.FromArgb(20, 25, 32)
        MainMenuStrip.ForeColor = Color.FromArgb(220, 230, 240)
        MainMenuStrip.Font = New Font("Segoe UI", 10)
        ' Every top-level menu entry must be a ToolStripMenuItem. Any other item type in
        ' MainMenuStrip.Items makes this loop throw InvalidCastException.
        For Each item As ToolStripMenuItem In MainMenuStrip.Items
            StyleMenuItem(item)
        Next
        ' This second pass runs after StyleMenuItem has handled every top-level item. Turning off
        ' the image and check margins removes the blank left gutter of each drop-down; a drop-down
        ' of any other type is left untouched.
        For Each item As ToolStripMenuItem In MainMenuStrip.Items
            If TypeOf item.DropDown Is ToolStripDropDownMenu Then
                Dim dropDown As ToolStripDropDownMenu = DirectCast(item.DropDown, ToolStripDropDownMenu)
                dropDown.ShowImageMargin = False
                dropDown.ShowCheckMargin = False

            End If
        Next
        Launch_Priority_TrackBar.BackColor = Color.FromArgb(27, 31, 39)
        ' All action buttons share 24,128,214. Within this list only the deep-fix-all button
        ' differs, using 218,165,32, and the three cleaner-tab buttons at the end take their own
        ' colours.
        Steam_Analyze_Button.BackColor = Color.FromArgb(24, 128, 214)
        Epic_Analyze_Button.BackColor = Color.FromArgb(24, 128, 214)
        Ubisoft_Analyze_Button.BackColor = Color.FromArgb(24, 128, 214)
        EA_Analyze_Button.BackColor = Color.FromArgb(24, 128, 214)
        Battlenet_Analyze_Button.BackColor = Color.FromArgb(24, 128, 214)
        Steam_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        Epic_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        Ubisoft_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        EA_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        Battlenet_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        Nvidia_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        Amd_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        Intel_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        DirectX_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        Save_Data_Button.BackColor = Color.FromArgb(24, 128, 214)
        Config_Button.BackColor = Color.FromArgb(24, 128, 214)
        Mods_Button.BackColor = Color.FromArgb(24, 128, 214)
        Analyze_Clean_Game_Files_Button.BackColor = Color.FromArgb(24, 128, 214)
        Clean_Game_Files_Button.BackColor = Color.FromArgb(24, 128, 214)
        Analyze_Clean_Software_Button.BackColor = Color.FromArgb(24, 128, 214)
        Clean_Software_Button.BackColor = Color.FromArgb(24, 128, 214)
        Nvidia_Driver_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        AMD_Driver_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        DNS_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        Change_IP_Button.BackColor = Color.FromArgb(24, 128, 214)
        Reset_Network_Adapter_Button.BackColor = Color.FromArgb(24, 128, 214)
        Server_Status_Button.BackColor = Color.FromArgb(24, 128, 214)
        Server_Status_Quality_Button.BackColor = Color.FromArgb(24, 128, 214)
        Launch_Browse_Button1.BackColor = Color.FromArgb(24, 128, 214)
        Launch_Add_Game_Button.BackColor = Color.FromArgb(24, 128, 214)
        Launch_Remove_Game_Button.BackColor = Color.FromArgb(24, 128, 214)
        Launch_Game_Button.BackColor = Color.FromArgb(24, 128, 214)
        Launch_Save_Priority_Setting_Button.BackColor = Color.FromArgb(24, 128, 214)
        Launch_Browse_Button2.BackColor = Color.FromArgb(24, 128, 214)
        Launch_Force_Priority_Button.BackColor = Color.FromArgb(24, 128, 214)
        Launch_Remove_Force_Game_Button.BackColor = Color.FromArgb(24, 128, 214)
        Game_Fixer_Roblox_Button.BackColor = Color.FromArgb(24, 128, 214)
        Settings_Upgrade_Button.BackColor = Color.FromArgb(24, 128, 214)
        Settings_Save_Button.BackColor = Color.FromArgb(24, 128, 214)
        NewUpdateForm.Download_Update_Button.BackColor = Color.FromArgb(24, 128, 214)
        NewUpdateForm.Close_Form_Button.BackColor = Color.FromArgb(24, 128, 214)
        Launch_Enter_Troubleshoot_Button.BackColor = Color.FromArgb(24, 128, 214)
        Launch_Enter_Bios_Button.BackColor = Color.FromArgb(24, 128, 214)
        Game_Fixer_Minecraft_Button.BackColor = Color.FromArgb(24, 128, 214)
        Game_Fixer_Backup_Folder_Button.BackColor = Color.FromArgb(24, 128, 214)
        Remove_Network_Adapter_Button.BackColor = Color.FromArgb(24, 128, 214)
        Game_Fixer_Fortnite_Button.BackColor = Color.FromArgb(24, 128, 214)
        Game_Fixer_Warzone_Button.BackColor = Color.FromArgb(24, 128, 214)
        Game_Fixer_Roblox_App_Button.BackColor = Color.FromArgb(24, 128, 214)
        Emulator_Fixer_BlueStacksX_Button.BackColor = Color.FromArgb(24, 128, 214)
        Emulator_Fixer_GameLoop_Button.BackColor = Color.FromArgb(24, 128, 214)
        Emulator_Fixer_NoxPlayer_Button.BackColor = Color.FromArgb(24, 128, 214)
        Emulator_Fixer_Backup_Folder_Button.BackColor = Color.FromArgb(24, 128, 214)
        Game_Fixer_Attempt_Deep_Fix_All_Games_Button.BackColor = Color.FromArgb(218, 165, 32)
        NotificationsForm.Game_Launch_Tab_Cancel_Cancel_Launch_Button.BackColor = Color.FromArgb(24, 128, 214)
        NotificationsForm.Game_Launch_Tab_Delay_Launch_Button.BackColor = Color.FromArgb(24, 128, 214)
        NotificationsForm.AD_Popup_Button.BackColor = Color.FromArgb(24, 128, 214)
        NotificationsForm.Feedback_Popup_Button.BackColor = Color.FromArgb(24, 128, 214)
        Game_Fixer_Locate_Browse_Button.BackColor = Color.FromArgb(24, 128, 214)
        Game_Fixer_Attempt_Fix_All_Games_Button.BackColor = Color.FromArgb(24, 128, 214)
        Tweaks_Create_Restore_Point_Button.BackColor = Color.FromArgb(24, 128, 214)
        Tweaks_Apply_Button.BackColor = Color.FromArgb(24, 128, 214)
        Tweaks_Clear_Cache_Memory_Button.BackColor = Color.FromArgb(24, 128, 214)
        Settings_Membership_Faq_Button.BackColor = Color.FromArgb(24, 128, 214)
        Settings_Upgrade_Button2.BackColor = Color.FromArgb(24, 128, 214)
        MSStore_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        ActivateWindow.Settings_Tab_Activate_PRO_Button.BackColor = Color.FromArgb(24, 128, 214)
        Dead_PixelTab_Start_Test_Button.BackColor = Color.FromArgb(24, 128, 214)
        Dead_PixelTab_Run_Fixer_Button.BackColor = Color.FromArgb(24, 128, 214)
        SaveDataBackup_Backup_Path_Backup_Button.BackColor = Color.FromArgb(24, 128, 214)
        GameFiles_Tab_SaveData_Backup_Button.BackColor = Color.FromArgb(24, 128, 214)
        GameLauncher_Fixer_RiotClient_Button.BackColor = Color.FromArgb(24, 128, 214)
        Game_Fixer_Riot_Vanguard_Button.BackColor = Color.FromArgb(24, 128, 214)
        Settings_Tab_Activate_PRO_Button.BackColor = Color.FromArgb(24, 128, 214)
        Settings_Tab_Purchase_PRO_Button.BackColor = Color.FromArgb(24, 128, 214)
        RiotClient_Clean_Button.BackColor = Color.FromArgb(24, 128, 214)
        RiotClient_Analyze_Button.BackColor = Color.FromArgb(24, 128, 214)
        ' 0,122,204 here is also the colour of the cleaner header and total labels, and 40,167,69
        ' matches the items label and Label156, so each button and its summary share a colour.
        CleanerTab_Analyze_Button.BackColor = Color.FromArgb(0, 122, 204)
        CleanerTab_Clean_Button.BackColor = Color.FromArgb(40, 167, 69)
        CleanerTab_DataGridView_Back_Button.BackColor = Color.FromArgb(40, 167, 69)
        ' BorderSize and BorderColor on FlatAppearance only take effect while FlatStyle is Flat,
        ' so that line must stay for the coloured outline to show.
        With Main_Upgrade_Pro_Button
            .BackColor = Color.FromArgb(30, 35, 45)
            .ForeColor = Color.FromArgb(255, 200, 0)
            .FlatStyle = FlatStyle.Flat
            .FlatAppearance.BorderSize = 2
            .FlatAppearance.BorderColor = Color.FromArgb(255, 200, 0)
            .Font = New Font("Segoe UI Semibold", 9.5, FontStyle.Bold)
            .Cursor = Cursors.Hand
        End With
        '-----------------------------------------------------
        Game_ListBox.BackColor = Color.FromArgb(34, 40, 45)
        Game_CheckedListBox.BackColor = Color.FromArgb(34, 40, 45)
        Software_CheckedListBox.BackColor = Color.FromArgb(34, 40, 45)
        Server_Status_IP_TextBox.BackColor = Color.FromArgb(34, 40, 45)
        Server_Status_Quality_TextBox.BackColor = Color.FromArgb(34, 40, 45)
        Launch_TextBox1.BackColor = Color.FromArgb(34, 40, 45)
        Launch_Games_ListBox.BackColor = Color.FromArgb(34, 40, 45)
        Launch_TextBox2.BackColor = Color.FromArgb(34, 40, 45)
        Force_Game_Priority_ListBox.BackColor = Color.FromArgb(34, 40, 45)
        SteamID_TextBox.BackColor = Color.FromArgb(34, 40, 45)
        Helpful_Links_ComboBox.BackColor = Color.FromArgb(34, 40, 45)
        Server_Status_Quality_TextBox1.BackColor = Color.FromArgb(34, 40, 45)
        Info_Textbox.BackColor = Color.FromArgb(34, 40, 45)
        Info_Textbox_Label.BackColor = Color.FromArgb(34, 40, 45)
        NewUpdateForm.Update_Info_TextBox.BackColor = Color.FromArgb(34, 40, 45)
        Settings_Tab_Activate_PRO_Email_TextBox.BackColor = Color.FromArgb(34, 40, 45)
        Settings_Tab_Activate_PRO_TextBox.BackColor = Color.FromArgb(34, 40, 45)
        Game_Fixer_Locate_Game_TextBox.BackColor = Color.FromArgb(34, 40, 45)
        Game_Fixer_Launcher_Client_ComboBox.BackColor = Color.FromArgb(34, 40, 45)
        Game_Fixer_Riot_Vanguard_TextBox.BackColor = Color.FromArgb(34, 40, 45)
        Settings_Ubisoft_Connect_Path_TextBox.BackColor = Color.FromArgb(34, 40, 45)
        SaveDataBackup_Games_Backup_CheckedListBox.BackColor = Color.FromArgb(34, 40, 45)
        SaveDataBackup_Backup_Path_TextBox.BackColor = Color.FromArgb(34, 40, 45)
        Tab_Control_Diagnose_Tab_CheNumericUpDownDays.BackColor = Color.FromArgb(34, 40, 45)
        Tab_Control_Monitor_TextBoxAppId.BackColor = Color.FromArgb(34, 40, 45)
        Tab_Control_Monitor_TextBoxPriceAlertName.BackColor = Color.FromArgb(34, 40, 45)
        Tab_Control_Monitor_TextBoxTargetPrice.BackColor = Color.FromArgb(34, 40, 45)
        Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.BackColor = Color.FromArgb(34, 40, 45)
        Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.BackColor = Color.FromArgb(34, 40, 45)
        '-----------------------------------------------------
        CleanerTab_Panel5.BackColor = Color.FromArgb(20, 25, 35)
        CleanerTab_Panel6.BackColor = Color.FromArgb(20, 25, 35)
        CleanerTab_Panel7.BackColor = Color.FromArgb(20, 25, 35)
        CleanerTab_Panel8.BackColor = Color.FromArgb(20, 25, 35)
        CleanerTab_Panel9.BackColor = Color.FromArgb(20, 25, 35)
        CleanerTab_Panel8_Header_Label.ForeColor = Color.FromArgb(0, 122, 204)
        CleanerTab_Total_Label.ForeColor = Color.FromArgb(0, 122, 204)
        CleanerTab_Panel9_Header_Label.ForeColor = Color.FromArgb(0, 122, 204)
        CleanerTab_Items_Label.ForeColor = Color.FromArgb(40, 167, 69)
        CleanerTab_Largest_Game_Label.ForeColor = Color.FromArgb(255, 165, 0)
        ' The filter buttons, the search box and its panel take 30,35,45 and keep it, unlike the
        ' five panels just above them.
        CleanerTab_DataGridView_All_Filter_Button.BackColor = Color.FromArgb(30, 35, 45)
        CleanerTab_DataGridView_Games_Filter_Button.BackColor = Color.FromArgb(30, 35, 45)
        CleanerTab_DataGridView_Apps_Filter_Button.BackColor = Color.FromArgb(30, 35, 45)
        CleanerTab_DataGridView_Search_TextBox.BackColor = Color.FromArgb(30, 35, 45)
        CleanerTab_DataGridView_Search_TextBox_Panel.BackColor = Color.FromArgb(30, 35, 45)
        ' These lines run after the 20,25,35 colour above, so the panels end up 30,35,50.
        CleanerTab_Panel5.BackColor = Color.FromArgb(30, 35, 50)
        CleanerTab_Panel6.BackColor = Color.FromArgb(30, 35, 50)
        CleanerTab_Panel7.BackColor = Color.FromArgb(30, 35, 50)
        CleanerTab_Panel8.BackColor = Color.FromArgb(30, 35, 50)
        CleanerTab_Panel9.BackColor = Color.FromArgb(30, 35, 50)
        ' Fonts are set in code, so font changes made in the designer for these three labels are
        ' replaced at every load.
        CleanerTab_Total_Label.Font = New Font("Segoe UI", 14, FontStyle.Bold)
        CleanerTab_Items_Label.Font = New Font("Segoe UI", 12, FontStyle.Bold)
        CleanerTab_Largest_Game_Label.Font = New Font("Segoe UI", 12, FontStyle.Bold)
        Tab_Control_Clean_Label.ForeColor = Color.FromArgb(24, 128, 214)
        Clean_Tab_TabControl_Game_Launchers_Label.ForeColor = Color.FromArgb(24, 128, 214)
        ' Label47, Label68, Label19 and Label156 are hidden again by the PRO branch further down,
        ' so these colours are seen only while the licence is not confirmed.
        Label47.BackColor = Color.FromArgb(24, 128, 214)
        Label68.BackColor = Color.FromArgb(24, 128, 214)
        Label19.BackColor = Color.FromArgb(24, 128, 214)
        Label156.BackColor = Color.FromArgb(40, 167, 69)
        '-----------------------------------------------------
        DesktopGL2SteamForm.BackColor = Color.FromArgb(21, 23, 30)
        DesktopGL2EAAppForm.BackColor = Color.FromArgb(21, 23, 30)
        DesktopGL2XboxAppForm.BackColor = Color.FromArgb(21, 23, 30)
        DesktopGL2UbisoftAppForm.BackColor = Color.FromArgb(21, 23, 30)
        DesktopGL2RobloxForm.BackColor = Color.FromArgb(21, 23, 30)
        '-----------------------------------------------------
        DesktopGL2SteamForm.Steam_ListView.BackColor = Color.FromArgb(21, 23, 30)
        DesktopGL2EAAppForm.EAApp_ListView.BackColor = Color.FromArgb(21, 23, 30)
        DesktopGL2XboxAppForm.Xbox_ListView.BackColor = Color.FromArgb(21, 23, 30)
        DesktopGL2UbisoftAppForm.Ubisoft_ListView.BackColor = Color.FromArgb(21, 23, 30)
        DesktopGL2RobloxForm.Roblox_ListView.BackColor = Color.FromArgb(21, 23, 30)
        '-----------------------------------------------------
        With Tab_Control_Storage_Tab_DataGridView
            ' Columns are cleared and rebuilt here, so designer columns are replaced. Path is kept
            ' but hidden.
            .Columns.Clear()
            ' Each column gets both a Name and a header; Columns("Path") below and any lookup by
            ' column name depend on the Name, not the header text.
            .Columns.Add("Game", "Game")
            .Columns.Add("Folder", "Folder")
            .Columns.Add("Type", "Type")
            .Columns.Add("Size", "Size")
            .Columns.Add("Path", "Path")
            .Columns("Path").Visible = False
            ' Fill shares the grid width among the visible columns, so the hidden Path column
            ' takes no space while still holding a value for each row.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End With
        ' The rebuilt grid ends with six columns in the order Select, Launcher, Game, Type, Size,
        ' Path, and rows added by position must follow that order.
        With CleanerTab_DataGridView
            .Columns.Clear()

            ' Add checkbox column manually
            Dim chk As New DataGridViewCheckBoxColumn()
            ' The name Select is what lookups by name use; the header text Select all is only what
            ' the user sees.
            chk.Name = "Select"
            chk.HeaderText = "Select all"
            chk.Width = 40
            ' The checkbox column is added first so it sits at index 0, ahead of the text columns.
            .Columns.Add(chk)

            ' Then add the normal text columns
            .Columns.Add("Launcher", "Launcher / App")
            .Columns.Add("Game", "Game")
            .Columns.Add("Type", "Type")
            .Columns.Add("Size", "Size")
            .Columns.Add("Path", "Path")
            .Columns("Path").Visible = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End With
        ' Unlike the two grids above, this preview grid keeps Path visible and is read-only, and
        ' its location and size are fixed in code, replacing whatever the designer set.
        With CleanerTab_Preview_Grid
            .Columns.Clear()
            .Columns.Add("File", "File")
            .Columns.Add("Size", "Size")
            .Columns.Add("Path", "Path")
            .Columns("Path").Visible = True
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .ReadOnly = True
            .Location = New Point(6, 119)
            .Size = New Size(712, 160)
        End With
        '-----------------------------------------------------
        ' Setup the DataGridView columns
        With Tab_Control_Monitor_Tab_DataGridView
            ' The four columns are in the order AppID, GameName, TargetPrice, CurrentPrice; the
            ' price watch list restore in the config loop adds rows by position in that order,
            ' with ? in the last cell.
            .Columns.Clear()
            .Columns.Add("AppID", "AppID")
            .Columns.Add("GameName", "Game Name")
            .Columns.Add("TargetPrice", "Target Price ($)")
            .Columns.Add("CurrentPrice", "Current Price ($)")

            ' Adjust column widths
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .RowHeadersVisible = False
            .ShowCellToolTips = False
            .AllowUserToAddRows = False

            ' =========================
            ' DEFAULT CELL STYLES
            ' =========================

            ' Cell colors
            .Font = New Font("Segoe UI", 10)
            ' Rows alternate between white and 245,245,250, and selection draws 200,220,255 with
            ' black text, so this grid stays light although the rest of the window is dark.
            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(245, 245, 250)

            ' Header styling
            .ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(235, 235, 240)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI Semibold", 10, FontStyle.Bold)
            ' Header colours take effect only when the system visual styles are turned off for
            ' headers.
            .EnableHeadersVisualStyles = False
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None

            ' Selection color (blueish)
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(200, 220, 255)
            .DefaultCellStyle.SelectionForeColor = Color.Black
        End With
        ' FullRowSelect together with MultiSelect off means at most one whole row is selected at a
        ' time, so code working on the selection sees zero or one row.
        Tab_Control_Monitor_Tab_DataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Tab_Control_Monitor_Tab_DataGridView.MultiSelect = False
        '-----------------------------------------------------
        If EGUUsingAdmin() = True Then
            ' When EGUUsingAdmin reports elevation, the start-as-admin button and the four labels
            ' around it are hidden; otherwise they keep their designer visibility.
            Start_EGU_As_Admin_Button.Visible = False
            Label101.Visible = False
            Label102.Visible = False
            Label51.Visible = False
            Label103.Visible = False
        End If
        '-----------------------------------------------------
        Dim props As PropertyInfo() = (New GameSavePathsClass()).GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
        For Each prop In props
            SaveDataBackup_Games_Backup_CheckedListBox.Items.Add(prop.Name)
        Next
        '-----------------------------------------------------
        egu_version.Text = "Version: " + My.Application.Info.Version.ToString
        ' The version compared against the server is this literal, not the assembly version shown
        ' in the label above.
        Dim currentsoftwareversion As String = "1.3.111.0"
        ' Store builds skip the update check entirely, so the update and internet labels keep
        ' their designer text.
        If Not IsMSStoreBuild Then
            Try
                Dim webClient As New System.Net.WebClient
                ' This and the later requests each send a User-Agent naming the calling step plus
                ' the assembly version.
                webClient.Headers.Add("User-Agent", "EGUUpdaterBot/" & My.Application.Info.Version.ToString)
                ' Keys are found with Contains, so a key may sit anywhere on a line, and lines
                ' with no known key are ignored.
                Dim UpdateChecklines As String() = webClient.DownloadString("https://downloads.vendor.example/egulatestversion.txt").Split(Environment.NewLine)
                For Each line In UpdateChecklines
                    ' The internet label turns green only inside this branch, so a reply that
                    ' downloads but carries no newversion= line leaves both the update and
                    ' internet labels at their designer text.
                    If line.Contains("newversion=") Then
                        'Main notifications tab new update info
                        Dim CheckUpdate As String
                        CheckUpdate = line.Replace("newversion=", "").Trim
                        ' New Version throws on a malformed version, and the Catch below then reports
                        ' "not connected" just as it does for a network failure.
                        If New Version(CheckUpdate) > New Version(currentsoftwareversion) Then
                            Check_For_Updates_Label.Text = "New Update Available"
                            Check_For_Updates_Label.ForeColor = Color.FromArgb(67, 255, 65)
                            NewUpdateForm.New_Version_Label.Text = "New Version Available " & CheckUpdate
                            NewUpdateForm.Needs_To_Update_Label.Text = CheckUpdate
                            ' EGULatestVersion and the update form labels change only when the
                            ' server version is newer; an equal or older one leaves them as they
                            ' were. Later steps test the text of Check_For_Updates_Label to learn
                            ' that an update is waiting.
                            EGULatestVersion = CheckUpdate
                        End If
                        'Main notifications internet connection info
                        Internet_Connection_Label.Text = "You are connected to the internet"
                        Internet_Connection_Label.ForeColor = Color.FromArgb(67, 255, 65)
                    End If
                    'New Update Info
                    Dim updatetext As String = ""
                    'PRO
                    If line.Contains("proupdateinfo=") Then
                        ' The PRO text replaces the box content and the free text is appended to
                        ' it. The proupdateinfo= line must therefore come before freeupdateinfo=
                        ' in the file for both to stay. Commas in either value become line breaks.
                        Dim Index As Integer = line.IndexOf("proupdateinfo=") + "proupdateinfo=".Length
                        ' Substring starts just after the key, so any text before the key on the
                        ' same line is dropped. For example proupdateinfo=Faster scan,New tab
                        ' gives Faster scan and New tab on two lines.
                        updatetext = line.Substring(Index).Trim
                        updatetext = updatetext.Replace(",", vbNewLine).Trim
                        NewUpdateForm.Update_Info_TextBox.Text = "Changes To PRO Version:" & Environment.NewLine
                        NewUpdateForm.Update_Info_TextBox.Text += updatetext
                    End If
                    'FREE
                    If line.Contains("freeupdateinfo=") Then
                        Dim Index As Integer = line.IndexOf("freeupdateinfo=") + "freeupdateinfo=".Length
                        updatetext = line.Substring(Index).Trim
                        updatetext = updatetext.Replace(",", vbNewLine).Trim
                        ' The free section is appended, with a blank line and its own heading,
                        ' after whatever the box already holds.
                        NewUpdateForm.Update_Info_TextBox.Text &= Environment.NewLine & Environment.NewLine & "Changes To Free Version:" & Environment.NewLine
                        NewUpdateForm.Update_Info_TextBox.Text += updatetext
                    End If
                Next
            Catch Ex As Exception
                ' Any failure, whether network, server text or number conversion, shows "No New
                ' Updates" and marks the connection as down.
                Check_For_Updates_Label.Text = "No New Updates"
                'Main notifications internet connection info
                Internet_Connection_Label.Text = "You are not connected to the internet"
                ' The Catch overwrites both labels even if a newer version was already found on an
                ' earlier line, but EGULatestVersion and the update form keep the values set
                ' before the failure.
                Internet_Connection_Label.ForeColor = Color.Red
            End Try
        End If
        '-----------------------------------------------------
        ' Before any logic, reset the variable
        GlobalActivatePro = "False"
        Try

            ' localappdata is a field set outside this method; the licence file and every other
            ' settings file read here sit under it in the same folder.
            Dim licencePath As String = System.IO.Path.Combine(localappdata, "ValdaNix", "Easy Gamer Utility", "licence.txt")
            If Not System.IO.File.Exists(licencePath) Then
                ' No licence file, do NOT set Pro true
                GoTo SkipActivation
            End If

            Dim email As String = ""
            Dim productKey As String = ""
            Dim product As String = ""
            ' Keys are matched case-insensitively at the start of each line. If a key appears more
            ' than once, the last occurrence wins.
            For Each line In System.IO.File.ReadAllLines(licencePath)
                ' A product-key= line never passes the product= test, because its eighth character
                ' is a hyphen rather than =, so each line fills at most one of the three values.
                If line.StartsWith("email=", StringComparison.OrdinalIgnoreCase) Then
                    ' Only spaces after the = are trimmed; a line written with a space before the
                    ' = does not start with the key and is ignored.
                    email = line.Substring("email=".Length).Trim()
                End If
                If line.StartsWith("product-key=", StringComparison.OrdinalIgnoreCase) Then
                    productKey = line.Substring("product-key=".Length).Trim()
                End If
                If line.StartsWith("product=", StringComparison.OrdinalIgnoreCase) Then
                    product = line.Substring("product=".Length).Trim()
                End If
            Next

            ' Only proceed if all required info is present
            If email = "" OrElse product = "" Then
                ' The product key is not tested here, so a file with an email and a product but no
                ' key still goes to the server, sending an empty key.
                GoTo SkipActivation
            End If

            ' Load is an Async Sub, so it hands control back to WinForms at the first Await here
            ' and the form can appear before the licence reply arrives. The code after the Await
            ' then resumes on the UI thread. The WebClient downloads above and below are
            ' synchronous and hold the UI thread until they finish or fail.
            If Await CheckLicenceAsync(email, productKey, product) Then
                ' This is the only place in the method that sets the flag to True, and it happens
                ' only when the server confirms; every later check compares against the text True
                ' or False.
                GlobalActivatePro = "True"
            End If

' This label is reached both by the GoTo jumps and after the request completes. When no licence
' was confirmed and productkey.txt exists, ActivateProForm opens and the key box is hidden,
' leaving only the email field in its place.
SkipActivation:
            Dim productKeyFilePath As String = System.IO.Path.Combine(localappdata, "ValdaNix", "Easy Gamer Utility", "productkey.txt")

            ' Only the key file's existence is checked; its contents are not read here.
            If GlobalActivatePro = "False" AndAlso System.IO.File.Exists(productKeyFilePath) Then
                ' Show opens the window modeless and without an owner, so Load carries on while it
                ' is open.
                ActivateWindow.Show()
                Settings_Tab_Activate_PRO_TextBox.Visible = False
                Settings_Tab_Activate_PRO_TextBox_Label.Visible = False
                ' The email box and its label move to y 92, into the space the hidden key box
                ' leaves.
                Settings_Tab_Activate_PRO_Email_TextBox.Location = New Point(150, 92)
                Settings_Tab_Activate_PRO_Email_TextBox_Label.Location = New Point(102, 92)
            End If

        Catch ex As TaskCanceledException
            ' An exception thrown before the SkipActivation label, such as a failed or timed-out
            ' request, lands in one of these Catch blocks and skips the productkey.txt prompt as
            ' well. All three leave the free state.
            GlobalActivatePro = "False"
        Catch ex As HttpRequestException
            GlobalActivatePro = "False"
        Catch ex As Exception
            GlobalActivatePro = "False"
        End Try
        '---------------------------------------------------------------------------------------------------------------------------
        If Activate_Label.Visible = False Then
            ' The old-keys list is checked only while Activate_Label is hidden. EGUProProductKey
            ' is searched for anywhere in the downloaded text, not line by line, and any download
            ' or search error is swallowed and leaves the label unchanged.
            Try
                Dim webClient As New System.Net.WebClient
                webClient.Headers.Add("User-Agent", "EGUProBot/" & My.Application.Info.Version.ToString)
                Dim BadKeys As String = webClient.DownloadString("https://downloads.vendor.example/egu-old-keys.txt")
                If BadKeys.Contains(EGUProProductKey) Then
                    ' Activate_Label visibility is the free-mode flag that the config loop, the
                    ' server info block and the startup cache clean read, so changing it here
                    ' changes how those steps behave.
                    Activate_Label.Visible = True
                End If
            Catch ex As Exception

            End Try


        End If
        ' The Pro layout is applied only when the licence server confirmed the licence during this
        ' load.
        If GlobalActivatePro = "True" Then 'EGU Pro
            ' This branch also hides Activate_Label, so the later steps that test it take their
            ' non-free path for this start.
            Me.Text = "Easy Gamer Utility PRO"
            Easy_Gamer_Utility_Title_Label.Text = "Easy Gamer Utility PRO"
            GlobalActivatePro = "True"
            Activate_Label.Visible = False
            Main_Upgrade_Pro_Button.Visible = False

            'Network 1
            Server_Status_Button.Enabled = True
            Server_Status_Quality_Button.Enabled = True
            Label22.ForeColor = Color.White
            Server_Status_IP_TextBox.Enabled = True
            Label26.ForeColor = Color.White
            Server_Status_Quality_TextBox.Enabled = True
            Server_Status_Label.ForeColor = Color.White
            Server_Status_Quality_Label.ForeColor = Color.White
            Server_Status_Ping_Label.ForeColor = Color.White
            Label25.ForeColor = Color.White
            Local_IP_Label.ForeColor = Color.White
            'Network 2
            Server_Status_Quality_TextBox1.Enabled = True
            Remove_Network_Adapter_Button.Enabled = True
            Remove_Network_Adapter_CheckBox.ForeColor = Color.White
            Label32.ForeColor = Color.White
            'Launch Tab
            Launch_TextBox2.Enabled = True
            Launch_Browse_Button2.Enabled = True
            Launch_Force_Priority_Button.Enabled = True
            ' This checkbox caption turns red rather than white, the only one in this branch to do
            ' so.
            Launch_Force_Priority_CheckBox.ForeColor = Color.Red
            Force_Game_Priority_ListBox.Enabled = True
            Label37.ForeColor = Color.White
            Label42.ForeColor = Color.White
            Launch_Remove_Force_Game_Button.Enabled = True
            Launch_Enter_Troubleshoot_Button.Enabled = True
            Launch_Enter_Bios_Button.Enabled = True
            Launch_Start_Game_Windows_CheckBox.ForeColor = Color.White
            Label54.ForeColor = Color.White
            Label69.ForeColor = Color.White
            Label59.ForeColor = Color.White
            ' The context menu item is renamed here; in free mode it keeps its designer text.
            ClearGameCacheToolStripMenuItem.Text = "Clear Game Cache"
            'Settings Tab
            Tweaks_Create_Restore_Point_Button.Enabled = True
            Tweaks_Apply_Button.Enabled = True
            Tweaks_Clear_Cache_Memory_Button.Enabled = True
            Clean_Game_Files_Button.Enabled = True
            Clean_Software_Button.Enabled = True
            SaveDataBackup_Enable_Auto_Backups_CheckBox.Enabled = True
            Game_Fixer_Label_Trial.Visible = False
            Game_Fixer_Label_Trial2.Visible = False
            Game_Fixer_Label_Trial3.Visible = False
            Settings_Show_Update_Window_CheckBox.Enabled = True
            Settings_Clear_Cache_Windows_Startup_CheckBox.Enabled = True
            Settings_GL2_Enable_Game_Booster_CheckBox.Enabled = True
            ' These numbered labels are hidden only on this path, except Label111 and Label93,
            ' which the share unlock below also hides, and Label91, which the IsMSStoreBuild block
            ' also hides.
            Label39.Visible = False
            Label47.Visible = False
            Label156.Visible = False
            Label40.Visible = False
            Tab_Control_Tweaks_Pro_Label.Visible = False
            Label52.Visible = False
            Label55.Visible = False
            Label68.Visible = False
            Label87.Visible = False
            Label89.Visible = False
            Label19.Visible = False
            Label76.Visible = False
            Label82.Visible = False
            Label83.Visible = False
            Label91.Visible = False
            Label94.Visible = False
            Label96.Visible = False
            Label104.Visible = False
            Label111.Visible = False
            Label93.Visible = False
            Label162.Visible = False
            Label165.Visible = False
            Label166.Visible = False
            Label97.Visible = False
            Label98.Visible = False
            Label99.Visible = False
            ' The ad picture and its close label are hidden together, so no close control is left
            ' behind without its picture.
            AD_Holder_PictureBox.Visible = False
            AD_Holder_PictureBox_Close_Label.Visible = False
            ' Hiding the ad picture lets the window shrink to 750x530. The Store-build block
            ' further down sets 750x545 afterwards, and that later size wins.
            Me.Size = New Size(750, 530)
            ' In free mode this label is filled from the server's upgradeinfo= line instead, so
            ' only PRO starts show the feedback text.
            Buy_Pro_Label.Text = "Got Feedback For EGU Click Here"
            ' The plan comes from EGU_User_Plan_Label, which is set outside this method. Only the
            ' exact texts Monthly, Yearly and Lifetime change the layout, and only Lifetime
            ' enables the auto-update checkbox.
            If EGU_User_Plan_Label.Text = "Monthly" Then
                'Settings Tab
                Settings_Current_Subscription_Label.Text = "Current Subscription: Monthly"
                ' Monthly and Yearly get the same layout: the upgrade button becomes a key-change
                ' button, the second upgrade button hides and the FAQ button moves to 241,63 and
                ' shows.
                Settings_Upgrade_Button.Text = "Change PRO Key"
                Settings_Upgrade_Button2.Visible = False
                Settings_Membership_Faq_Button.Location = New Point(241, 63)
                Settings_Membership_Faq_Button.Visible = True
            End If
            If EGU_User_Plan_Label.Text = "Yearly" Then
                'Settings Tab
                Settings_Current_Subscription_Label.Text = "Current Subscription: Yearly"
                Settings_Upgrade_Button.Text = "Change PRO Key"
                Settings_Upgrade_Button2.Visible = False
                Settings_Membership_Faq_Button.Location = New Point(241, 63)
                Settings_Membership_Faq_Button.Visible = True
            End If
            ' Lifetime hides both upgrade buttons and leaves the FAQ button where the designer put
            ' it.
            If EGU_User_Plan_Label.Text = "Lifetime" Then
                'Settings Tab
                Settings_Auto_Update_CheckBox.Enabled = True
                Label100.Visible = False
                Settings_Current_Subscription_Label.Text = "Current Subscription: Lifetime"
                Settings_Upgrade_Button.Visible = False
                Settings_Upgrade_Button2.Visible = False
            End If
        End If
        '---------------------------------------------------------------------------------------------------------------------------
        'Load Configuration Settings
        Try
            ' Every key below is tested with Contains on every line, and Replace removes the key
            ' wherever it appears, so a new key must not occur inside another key or inside any
            ' value. Any conversion failure, such as a non-Boolean or non-numeric value, an
            ' out-of-range trackbar value or a missing comma part, jumps to the Catch below and
            ' skips every remaining line.
            For Each line As String In File.ReadLines(localappdata & "\ValdaNix\Easy Gamer Utility\config.txt")
                ' The variable starts as the whole line and each matched branch strips its key, so
                ' for example Priority_Bar=3 becomes 3 before it is used.
                Dim eguconfigfilepath As String = line
                ' This runs on the whole line, key included, and is used only for GamePath
                ' entries. For example, GamePath=C:\Games\foo.exe gives foo.
                Dim gamenameNOextension As String = Path.GetFileNameWithoutExtension(eguconfigfilepath)
                ' Each game path goes to the launch list in file order, while its menu entry is
                ' inserted at index 0 of the whole context menu, above the fixed items styled
                ' earlier.
                If line.Contains("GamePath=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GamePath=", "")
                    Launch_Games_ListBox.Items.Add(eguconfigfilepath)
                    ' Each game is inserted at position 0, so the context menu lists games in the
                    ' reverse of their order in the file.
                    ContextMenuStrip1.Items.Insert(0, New ToolStripMenuItem(gamenameNOextension))
                End If
                If line.Contains("GameStart=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GameStart=", "")
                    ' The string is converted to Boolean by Visual Basic rules. Text that is
                    ' neither a Boolean nor a number raises InvalidCastException into the Catch
                    ' below.
                    Launch_Start_Game_Windows_CheckBox.Checked = eguconfigfilepath
                End If
                ' This text is later copied into the notifications form as the game name when a
                ' -wstart or -tswstart start has a startup game set.
                If line.Contains("GameStartDIR=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GameStartDIR=", "")
                    Launch_Game_Selected_Label.Text = eguconfigfilepath
                End If
                If line.Contains("GameOptimiseStart=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GameOptimiseStart=", "")
                    Launch_Tab_Game_Launch_Optimise_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("Priority_Bar=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("Priority_Bar=", "")
                    ' TrackBar.Value throws when the number lies outside Minimum..Maximum, which
                    ' ends the config load in the Catch.
                    Launch_Priority_TrackBar.Value = eguconfigfilepath
                End If
                ' The share flag stays text and is compared with True after the loop to unlock
                ' auto backups and hide the share button.
                If line.Contains("EGU_Shared=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("EGU_Shared=", "")
                    EGUShareVerified = eguconfigfilepath
                End If
                ' Force-priority entries are appended in file order with no duplicate check, so a
                ' repeated line shows twice.
                If line.Contains("ForceGame=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("ForceGame=", "")
                    Force_Game_Priority_ListBox.Items.Add(eguconfigfilepath)
                End If
                ' The -wstart and -tswstart switches below read this checkbox to decide whether to
                ' hide the window to the tray.
                If line.Contains("WindowsStartup=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("WindowsStartup=", "")
                    Settings_Start_With_Windows_CheckBox.Checked = eguconfigfilepath
                End If

                If line.Contains("EGUDesktopPosition=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("EGUDesktopPosition=", "")
                    ' The value must be "x,y". A missing second part throws
                    ' IndexOutOfRangeException, and a non-integer throws FormatException.
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim x As Integer = Integer.Parse(parts(0))
                    Dim y As Integer = Integer.Parse(parts(1))
                    Dim position As New Point(x, y)
                    ' ✅ Check if point is within any screen
                    Dim inBounds As Boolean = Screen.AllScreens.Any(Function(monitor) monitor.Bounds.Contains(position))
                    ' ✅ Only set location if within bounds
                    If inBounds Then
                        ' StartPosition must be Manual, or WinForms ignores Location when the form
                        ' is first shown.
                        Me.StartPosition = FormStartPosition.Manual
                        Me.Location = position
                    Else
                        ' fallback to center screen
                        Me.StartPosition = FormStartPosition.CenterScreen
                    End If
                End If

                ' The RT= value fills both trial labels. When it is above zero, the RTLog value
                ' under HKLM replaces it if that key can be opened. Registry errors are ignored
                ' and the file value is kept. CDbl throws on non-numeric text.
                If line.Contains("RT=") Then
                    ' The value reaches both trial labels before any registry read, so when the
                    ' registry cannot be read the file value is what shows.
                    eguconfigfilepath = eguconfigfilepath.Replace("RT=", "")
                    Game_Fixer_Label_Trial.Text = eguconfigfilepath
                    Game_Fixer_Label_Trial3.Text = eguconfigfilepath
                    ' A value of 0 or less skips the registry, so for example RT=0 keeps 0 and, in
                    ' free mode, shows the upgrade prompts.
                    If CDbl(eguconfigfilepath) > 0 Then
                        Dim regPath As String = "SOFTWARE\ValdaNix\Easy Gamer Utility"
                        Dim keyName As String = "RTLog"
                        Try
                            ' OpenSubKey opens the key read-only and returns Nothing when the key
                            ' is absent, which leaves the file value in place.
                            Dim regKey = Registry.LocalMachine.OpenSubKey(regPath)
                            If regKey IsNot Nothing Then
                                Dim value = regKey.GetValue(keyName)
                                Game_Fixer_Label_Trial.Text = CStr(value)
                                Game_Fixer_Label_Trial3.Text = CStr(value)
                                ' The registry value also replaces the working value, so the "0"
                                ' test below compares the registry text rather than the file text.
                                eguconfigfilepath = CStr(value)
                                regKey.Close()
                            End If
                        Catch ex As Exception
                            ' Ignore errors
                        End Try
                    End If
                    If Activate_Label.Visible Then
                        ' The upgrade prompts appear only in free mode and only when the value is
                        ' exactly the text "0".
                        If eguconfigfilepath = "0" Then
                            Game_Fixer_Upgrade_PRO_Label.Visible = True
                            Game_Fixer_Upgrade_PRO_Label2.Visible = True
                            Game_Fixer_Upgrade_PRO_Label3.Visible = True
                        End If
                    End If

                End If
                ' This and the NU= line are applied only outside free mode. In free mode these
                ' checkboxes keep their designer state. Activate_Label must therefore hold its
                ' final value before this loop runs.
                If line.Contains("WindowsStartupClearCache=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("WindowsStartupClearCache=", "")
                    If Not Activate_Label.Visible Then
                        Settings_Clear_Cache_Windows_Startup_CheckBox.Checked = eguconfigfilepath
                    End If
                End If
                If line.Contains("NU=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("NU=", "")
                    If Not Activate_Label.Visible Then
                        Settings_Show_Update_Window_CheckBox.Checked = eguconfigfilepath
                    End If
                End If
                ' adpopupdate holds a date or the text Not Shown; the ad popup logic below reads
                ' it with CDate whenever it is not blank, so a stored date must be one the current
                ' culture can parse.
                If line.Contains("APU=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("APU=", "")
                    adpopupdate = eguconfigfilepath
                End If
                ' feedbackpopupdate follows the same rule and drives the four-day feedback repeat
                ' below.
                If line.Contains("APU2=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("APU2=", "")
                    feedbackpopupdate = eguconfigfilepath
                End If
                ' This stored number is compared with the server's pushadpopup value further down
                ' to tell whether a new ad has been pushed.
                If line.Contains("APU3=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("APU3=", "")
                    pushadpopup = eguconfigfilepath
                End If
                ' Auto-update is restored only for a Lifetime plan outside free mode.
                If line.Contains("EGUAUTO=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("EGUAUTO=", "")
                    If Not Activate_Label.Visible Then
                        If EGU_User_Plan_Label.Text = "Lifetime" Then
                            Settings_Auto_Update_CheckBox.Checked = eguconfigfilepath
                        End If
                    End If
                End If
                If line.Contains("GL2ShowInstalled=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2ShowInstalled=", "")
                    Settings_GL2_Show_Non_Detected_Games_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("GL2EnableGameBooster=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2EnableGameBooster=", "")
                    Settings_GL2_Enable_Game_Booster_CheckBox.Checked = eguconfigfilepath
                End If
                ' The tray update notice relies on the update check above having run first. It
                ' opens only when an update is available and the executable was last written at
                ' least 30 days ago, for example 45 days gives 45 >= 30. File errors skip the
                ' notice.
                If line.Contains("DisableSTrayUpdateNotifications=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("DisableSTrayUpdateNotifications=", "")
                    ' The checkbox is set first and then read straight back, so the notice check
                    ' below uses the value from this line.
                    Settings_Disable_System_Tray_Update_Notification_CheckBox.Checked = eguconfigfilepath
                    If Settings_Disable_System_Tray_Update_Notification_CheckBox.Checked = False Then
                        If Check_For_Updates_Label.Text = "New Update Available" Then
                            Try
                                Dim lastModified As DateTime = IO.File.GetLastWriteTime(Application.ExecutablePath)
                                Dim daysSinceModified As TimeSpan = DateTime.Now - lastModified
                                If daysSinceModified.TotalDays >= 30 Then
                                    ' Tab 7 of the notifications form holds the update notice;
                                    ' Show opens it modeless and Load carries on.
                                    NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 7
                                    NotificationsForm.Show()
                                End If
                            Catch ex As Exception
                                ' In case of error (e.g. permissions), skip automatic update notify
                            End Try
                        End If
                    End If
                End If
                If line.Contains("EnableResourceMonitorAlerts=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("EnableResourceMonitorAlerts=", "")
                    Settings_Resource_Monitor_Alerts_CheckBox.Checked = eguconfigfilepath

                    ' The monitor timer starts during load whenever the saved setting is on.
                    If Settings_Resource_Monitor_Alerts_CheckBox.Checked = True Then
                        ' Nothing in this method stops the timer, so a False value simply leaves
                        ' it in its designer state.
                        Resource_Monitor_Alerts_Timer.Start()
                        Resource_Monitor_Log_RichTextBox.AppendText("Resource Monitor started..." & Environment.NewLine)

                    End If

                End If
                If line.Contains("EnableAnalytics=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("EnableAnalytics=", "")
                    Settings_Share_Usage_Analytics_CheckBox.Checked = eguconfigfilepath
                End If
                ' In free mode each widget is opened only while the shared counter is at most 2,
                ' and each opened widget adds 1. Widgets listed earlier in the file take the slots
                ' first. Outside free mode every enabled widget opens and the counter is not
                ' touched.
                If line.Contains("GL2EnableSteamDesktop=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2EnableSteamDesktop=", "")
                    ' The checkbox takes the saved value whether or not the widget opens, so a
                    ' widget held back by the free-mode limit still shows as enabled in settings.
                    Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Checked = eguconfigfilepath
                    If eguconfigfilepath = "True" Then
                        If Activate_Label.Visible Then
                            'Only Enable if upto 2 are enabled
                            If CDbl(GL2WidgetsCurrentlyEnabled) <= 2 Then
                                DesktopGL2SteamForm.Show()
                                ' SendToBack keeps the desktop widget behind the other open
                                ' windows.
                                DesktopGL2SteamForm.SendToBack()
                                ' For example, if the counter starts at 0, the checks pass at 0, 1
                                ' and 2, so three widgets open in free mode and a fourth enabled
                                ' one is skipped.
                                GL2WidgetsCurrentlyEnabled = CDbl(GL2WidgetsCurrentlyEnabled) + 1
                            End If
                        End If
                        If Not Activate_Label.Visible Then
                            DesktopGL2SteamForm.Show()
                            DesktopGL2SteamForm.SendToBack()
                        End If
                    End If
                End If
                If line.Contains("GL2EnableEAAppDesktop=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2EnableEAAppDesktop=", "")
                    Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Checked = eguconfigfilepath
                    If eguconfigfilepath = "True" Then
                        If Activate_Label.Visible Then
                            'Only Enable if upto 2 are enabled
                            If CDbl(GL2WidgetsCurrentlyEnabled) <= 2 Then
                                DesktopGL2EAAppForm.Show()
                                DesktopGL2EAAppForm.SendToBack()
                                GL2WidgetsCurrentlyEnabled = CDbl(GL2WidgetsCurrentlyEnabled) + 1
                            End If
                        End If
                        If Not Activate_Label.Visible Then
                            DesktopGL2EAAppForm.Show()
                            DesktopGL2EAAppForm.SendToBack()
                        End If
                    End If
                End If
                If line.Contains("GL2EnableXboxAppDesktop=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2EnableXboxAppDesktop=", "")
                    Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Checked = eguconfigfilepath
                    If eguconfigfilepath = "True" Then
                        If Activate_Label.Visible Then
                            'Only Enable if upto 2 are enabled
                            If CDbl(GL2WidgetsCurrentlyEnabled) <= 2 Then
                                DesktopGL2XboxAppForm.Show()
                                DesktopGL2XboxAppForm.SendToBack()
                                GL2WidgetsCurrentlyEnabled = CDbl(GL2WidgetsCurrentlyEnabled) + 1
                            End If
                        End If
                        If Not Activate_Label.Visible Then
                            DesktopGL2XboxAppForm.Show()
                            DesktopGL2XboxAppForm.SendToBack()
                        End If
                    End If
                End If
                If line.Contains("GL2EnableUbisoftAppDesktop=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2EnableUbisoftAppDesktop=", "")
                    Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Checked = eguconfigfilepath
                    If eguconfigfilepath = "True" Then
                        If Activate_Label.Visible Then
                            'Only Enable if upto 2 are enabled
                            If CDbl(GL2WidgetsCurrentlyEnabled) <= 2 Then
                                DesktopGL2UbisoftAppForm.Show()
                                DesktopGL2UbisoftAppForm.SendToBack()
                                GL2WidgetsCurrentlyEnabled = CDbl(GL2WidgetsCurrentlyEnabled) + 1
                            End If
                        End If
                        If Not Activate_Label.Visible Then
                            DesktopGL2UbisoftAppForm.Show()
                            DesktopGL2UbisoftAppForm.SendToBack()
                        End If
                    End If
                End If
                ' The value must hold name##tag. Without ## the index 1 lookup throws, which ends
                ' the config load. The name is used as both the item text and its image key.
                If line.Contains("RobloxListViewList=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("RobloxListViewList=", "")
                    Dim boosterSep = "##"
                    Dim robloxvalue = eguconfigfilepath
                    Dim lvItem As ListViewItem = Nothing
                    Dim robloxparts = robloxvalue.Split(New String() {boosterSep}, StringSplitOptions.None)
                    Dim robloxkey = robloxparts(0)
                    lvItem = New ListViewItem(robloxparts(0)) With {
                                .ImageKey = robloxparts(0),
                                .Tag = robloxparts(1)
                            }
                    ' Each entry is appended, so the order follows the file and a repeated line
                    ' gives a repeated item; the image key must name an image in the list view's
                    ' image list for an icon to show.
                    LaunchTab_Game_launching2_Tab_RobloxListView.Items.Add(lvItem)
                End If
                If line.Contains("GL2EnableRobloxDesktop=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2EnableRobloxDesktop=", "")
                    Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Checked = eguconfigfilepath
                    If eguconfigfilepath = "True" Then
                        If Activate_Label.Visible Then
                            'Only Enable if upto 2 are enabled
                            If CDbl(GL2WidgetsCurrentlyEnabled) <= 2 Then
                                DesktopGL2RobloxForm.Show()
                                DesktopGL2RobloxForm.SendToBack()
                                GL2WidgetsCurrentlyEnabled = CDbl(GL2WidgetsCurrentlyEnabled) + 1
                            End If
                        End If
                        If Not Activate_Label.Visible Then
                            DesktopGL2RobloxForm.Show()
                            DesktopGL2RobloxForm.SendToBack()
                        End If
                    End If
                End If
                If line.Contains("GL2DesktopWidgetsOpacity=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2DesktopWidgetsOpacity=", "")
                    ' The opacity trackbar throws when the number is outside its Minimum to
                    ' Maximum range, which ends the config load in the Catch.
                    Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value = eguconfigfilepath
                End If
                ' Size and position lines may come before or after the widget's Show line. Setting
                ' Size and Location directly works in either case.
                If line.Contains("GL2SteamDesktopSize=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2SteamDesktopSize=", "")
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim w As Integer = Integer.Parse(parts(0))
                    Dim H As Integer = Integer.Parse(parts(1))
                    ' Size lines are parsed like positions; for example 320,240 gives a widget 320
                    ' wide and 240 high, and a missing part or a non-number ends the config load.
                    DesktopGL2SteamForm.Size = New Size(w, H)
                End If
                If line.Contains("GL2SteamDesktopPosition=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2SteamDesktopPosition=", "")
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim x As Integer = Integer.Parse(parts(0))
                    Dim y As Integer = Integer.Parse(parts(1))

                    ' Setting StartPosition to Manual before the widget is first shown makes
                    ' WinForms use this Location. For example 100,200 puts the widget's corner
                    ' there; unlike the main window, no on-screen test is made.
                    DesktopGL2SteamForm.StartPosition = FormStartPosition.Manual
                    DesktopGL2SteamForm.Location = New Point(x, y)
                End If
                If line.Contains("GL2EAAppDesktopSize=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2EAAppDesktopSize=", "")
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim w As Integer = Integer.Parse(parts(0))
                    Dim H As Integer = Integer.Parse(parts(1))
                    DesktopGL2EAAppForm.Size = New Size(w, H)
                End If
                If line.Contains("GL2EAAppDesktopPosition=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2EAAppDesktopPosition=", "")
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim x As Integer = Integer.Parse(parts(0))
                    Dim y As Integer = Integer.Parse(parts(1))

                    DesktopGL2EAAppForm.StartPosition = FormStartPosition.Manual
                    DesktopGL2EAAppForm.Location = New Point(x, y)
                End If
                If line.Contains("GL2XboxAppDesktopSize=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2XboxAppDesktopSize=", "")
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim w As Integer = Integer.Parse(parts(0))
                    Dim H As Integer = Integer.Parse(parts(1))
                    DesktopGL2XboxAppForm.Size = New Size(w, H)
                End If
                If line.Contains("GL2XboxAppDesktopPosition=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2XboxAppDesktopPosition=", "")
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim x As Integer = Integer.Parse(parts(0))
                    Dim y As Integer = Integer.Parse(parts(1))

                    DesktopGL2XboxAppForm.StartPosition = FormStartPosition.Manual
                    DesktopGL2XboxAppForm.Location = New Point(x, y)
                End If
                If line.Contains("GL2UbisoftAppDesktopSize=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2UbisoftAppDesktopSize=", "")
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim w As Integer = Integer.Parse(parts(0))
                    Dim H As Integer = Integer.Parse(parts(1))
                    DesktopGL2UbisoftAppForm.Size = New Size(w, H)
                End If
                If line.Contains("GL2UbisoftAppDesktopPosition=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2UbisoftAppDesktopPosition=", "")
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim x As Integer = Integer.Parse(parts(0))
                    Dim y As Integer = Integer.Parse(parts(1))

                    DesktopGL2UbisoftAppForm.StartPosition = FormStartPosition.Manual
                    DesktopGL2UbisoftAppForm.Location = New Point(x, y)
                End If
                If line.Contains("GL2RobloxDesktopSize=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2RobloxDesktopSize=", "")
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim w As Integer = Integer.Parse(parts(0))
                    Dim H As Integer = Integer.Parse(parts(1))
                    DesktopGL2RobloxForm.Size = New Size(w, H)
                End If
                If line.Contains("GL2RobloxDesktopPosition=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GL2RobloxDesktopPosition=", "")
                    Dim parts As String() = eguconfigfilepath.Split(","c)
                    Dim x As Integer = Integer.Parse(parts(0))
                    Dim y As Integer = Integer.Parse(parts(1))

                    DesktopGL2RobloxForm.StartPosition = FormStartPosition.Manual
                    DesktopGL2RobloxForm.Location = New Point(x, y)
                End If
                ' The startup tab is opened by calling the label's click handler with Nothing as
                ' EventArgs, so those handlers must not read e.
                If line.Contains("EGUStartUp1=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("EGUStartUp1=", "")
                    Settings_Startup_Tab_ComboBox1.Text = eguconfigfilepath
                    ' Only the exact texts tested here switch tabs; any other value still fills
                    ' the combo box but leaves the designer's start page.
                    If eguconfigfilepath = "Clean Tab" Then
                        Tab_Control_Clean_Label_Click(Tab_Control_Clean_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Files Tab" Then
                        Tab_Control_Game_Files_Label_Click(Tab_Control_Game_Files_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Graphics Tab" Then
                        Tab_Control_GPU_Drivers_Label_Click(Tab_Control_GPU_Drivers_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Network Tab" Then
                        Tab_Control_Network_Label_Click(Tab_Control_Network_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Launch Tab" Then
                        Tab_Control_Launch_Label_Click(Tab_Control_Launch_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Fix Tab" Then
                        Tab_Control_Game_Fixer_Label_Click(Tab_Control_Game_Fixer_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Tweaks Tab" Then
                        Tab_Control_Tweaks_Label_Click(Tab_Control_Tweaks_Label, Nothing)
                    End If
                End If
                If line.Contains("EGUStartUp2=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("EGUStartUp2=", "")
                    ' Each handler runs at the moment its line is read, so it sees only the
                    ' settings from lines earlier in the file.
                    Settings_Startup_Tab_ComboBox2.Text = eguconfigfilepath
                    If eguconfigfilepath = "Game Launchers" Then
                        Clean_Tab_TabControl_Game_Launchers_Label_Click(Clean_Tab_TabControl_Game_Launchers_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Graphics" Then
                        Clean_Tab_TabControl_Graphics_Label_Click(Clean_Tab_TabControl_Graphics_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Games Apps" Then
                        Clean_Tab_TabControl_Games_Label_Click(Clean_Tab_TabControl_Games_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Apps" Then
                        ' The Apps value calls the software handler and passes the Apps label as
                        ' sender.
                        Clean_Tab_TabControl_Software_Label_Click(Clean_Tab_TabControl_Apps_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Troubleshoot" Then
                        Network_Tab_TabControl_Troubleshoot_Label_Click(Network_Tab_TabControl_Troubleshoot_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Server Status" Then
                        Network_Tab_TabControl_Server_Status_Label_Click(Network_Tab_TabControl_Server_Status_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Game Launching" Then
                        Launch_Tab_TabControl_Game_Launching_Label_Click(Launch_Tab_TabControl_Game_Launching_Label, Nothing)
                    End If
                    If eguconfigfilepath = "GL2" Then
                        Launch_Tab_TabControl_Game_Launching2_Label_Click(Launch_Tab_TabControl_Game_Launching2_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Windows Launching" Then
                        Launch_Tab_TabControl_Windows_Launching_Label_Click(Launch_Tab_TabControl_Windows_Launching_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Force Game High Priority" Then
                        Launch_Tab_TabControl_Force_Game_Priority_Label_Click(Launch_Tab_TabControl_Force_Game_Priority_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Games" Then
                        Game_Fixer_Tab_TabControl_Games_Label_Click(Game_Fixer_Tab_TabControl_Games_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Emulators" Then
                        Game_Fixer_Tab_TabControl_Emulators_Label_Click(Game_Fixer_Tab_TabControl_Emulators_Label, Nothing)
                    End If
                    If eguconfigfilepath = "Custom Game Fixing" Then
                        Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label_Click(Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label, Nothing)
                    End If
                End If
                If line.Contains("SettingsUbisoftConnectPath=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("SettingsUbisoftConnectPath=", "")
                    Settings_Ubisoft_Connect_Path_TextBox.Text = eguconfigfilepath
                    ' This turns the executable path into its cache folder. For example,
                    ' C:\Ubisoft\UbisoftConnect.exe becomes C:\Ubisoft\cache\.
                    ubisoftconnectTextBoxpath = Settings_Ubisoft_Connect_Path_TextBox.Text.Replace("UbisoftConnect.exe", "cache\")
                    ' Both variables get the same cache path; a path that does not contain the
                    ' executable name being replaced is passed on unchanged.
                    ubisoftconnectpath = ubisoftconnectTextBoxpath
                End If
                If line.Contains("SaveDataBackupPathBackup=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("SaveDataBackupPathBackup=", "")
                    ' The backup path is shown as saved and is not checked for existence here.
                    SaveDataBackup_Backup_Path_TextBox.Text = eguconfigfilepath
                End If
                If line.Contains("SaveDataBackupCheckedList=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("SaveDataBackupCheckedList=", "")
                    ' Names must match a property name exactly. Names not in the list are ignored.
                    Dim index As Integer = SaveDataBackup_Games_Backup_CheckedListBox.Items.IndexOf(eguconfigfilepath)
                    If index <> -1 Then
                        SaveDataBackup_Games_Backup_CheckedListBox.SetItemChecked(index, True)
                    End If
                End If
                If line.Contains("SaveDataBackupEnableAutoBackupsChecked=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("SaveDataBackupEnableAutoBackupsChecked=", "")
                    SaveDataBackup_Enable_Auto_Backups_CheckBox.Checked = eguconfigfilepath
                    If SaveDataBackup_Enable_Auto_Backups_CheckBox.Checked = True Then
                        ' Enabled = True and Start both start a WinForms timer, so the timer runs
                        ' from load whenever the saved value is true.
                        Auto_Backup_Timer.Enabled = True
                        Auto_Backup_Timer.Start()
                    End If
                End If
                If line.Contains("BoosterStopWServices=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterStopWServices=", "")
                    ' The booster lines only restore checkbox states; nothing in this method acts
                    ' on them.
                    Booster_Tab_Stop_Windows_Services_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterStopWExplorer=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterStopWExplorer=", "")
                    Booster_Tab_Stop_Windows_Explorer_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterShowGBBar=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterShowGBBar=", "")
                    Booster_Tab_Show_GB_Bar_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterCloseGPUPanels=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterCloseGPUPanels=", "")
                    Booster_Tab_Close_GPU_Panels_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterCloseWebBrowsers=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterCloseWebBrowsers=", "")
                    Booster_Tab_Close_Web_Browsers_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterChangePowerPlan=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterChangePowerPlan=", "")
                    Booster_Tab_Change_Power_Plan_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterGameMode=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterGameMode=", "")
                    Booster_Tab_Windows_Game_Mode_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterPauseWUpdates=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterPauseWUpdates=", "")
                    Booster_Tab_Pause_Windows_Updates_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterSecondaryMonitors=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterSecondaryMonitors=", "")
                    Booster_Tab_Disable_Secondary_Monitors_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterReducePriority=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterReducePriority=", "")
                    Booster_Tab_Reduce_Priority_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterCustomPrograms=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterCustomPrograms=", "")
                    Booster_Tab_Custom_Close_Programs_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterCustomServices=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterCustomServices=", "")
                    Booster_Tab_Custom_Close_Services_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterAutoGame=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterAutoGame=", "")
                    Booster_Tab_Game_Boost_Auto_Games_CheckBox.Checked = eguconfigfilepath
                End If
                ' The value is an interval in milliseconds and goes into both the counter and the
                ' timer. A value of zero or less makes Interval throw, which ends the config load.
                If line.Contains("BoosterAutoFreeMemoryTimer=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterAutoFreeMemoryTimer=", "")
                    ' The same text feeds both the run counter and the timer Interval; for example
                    ' 60000 makes the timer tick every 60 seconds.
                    AmountGameBoosterTimerRuns = eguconfigfilepath
                    Game_Booster_Auto_Free_Memory_Timer.Interval = eguconfigfilepath
                End If
                ' A BoosterAutoFreeMemoryTimer= line does not contain BoosterAutoFreeMemory=,
                ' since Timer comes before its =, so the two keys never trigger each other.
                If line.Contains("BoosterAutoFreeMemory=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterAutoFreeMemory=", "")
                    Booster_Tab_Auto_Free_Memory_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("ShowBoosterAutoFreeMemoryNotification=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("ShowBoosterAutoFreeMemoryNotification=", "")
                    Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("BoosterCustomList1=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterCustomList1=", "")
                    ' The list is comma-separated and empty parts are skipped. For example,
                    ' a.exe,,b.exe, adds a.exe and b.exe. Items are appended without clearing, so
                    ' a repeated key adds the entries again.
                    Dim items As String() = eguconfigfilepath.Split(","c)
                    For Each item In items
                        If item.Length >= 1 Then
                            ' Empty items are skipped but spaces are kept, so a.exe, b.exe adds
                            ' b.exe with a leading space.
                            Booster_Tab_Custom_Panel_ListBox1.Items.Add(item)
                        End If
                    Next
                End If
                If line.Contains("BoosterCustomList2=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterCustomList2=", "")
                    Dim items As String() = eguconfigfilepath.Split(","c)
                    For Each item In items
                        If item.Length >= 1 Then
                            Booster_Tab_Custom_Panel_ListBox2.Items.Add(item)
                        End If
                    Next
                End If
                If line.Contains("BoosterCustomList3=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterCustomList3=", "")
                    Dim items As String() = eguconfigfilepath.Split(","c)
                    For Each item In items
                        If item.Length >= 1 Then
                            Booster_Tab_Custom_Panel_ListBox3.Items.Add(item)
                        End If
                    Next
                End If
                If line.Contains("BoosterTotalRunTime=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("BoosterTotalRunTime=", "")
                    ' The same all-time text is shown on the booster tab and on the desktop stats
                    ' widget, without any number check.
                    Booster_Tab_Game_Booster_All_Time_Label.Text = eguconfigfilepath
                    DesktopStatsWidgetForm.Game_Booster_All_Time_Label.Text = eguconfigfilepath
                End If
                If line.Contains("MonitorPriceWatchList=") Then
                    ' The key is cut off by length rather than replaced, so this line must start
                    ' with the key. Each entry is AppID:Name:TargetPrice, for example
                    ' 730:Game:9.99. Entries with fewer than three parts are dropped, and the
                    ' current price shows ? until it is refreshed.
                    Dim value As String = eguconfigfilepath.Substring("MonitorPriceWatchList=".Length)
                    Dim saved As String() = value.Split(","c)
                    ' The grid is cleared first, so a repeated key replaces the earlier rows
                    ' instead of adding to them.
                    Tab_Control_Monitor_Tab_DataGridView.Rows.Clear()
                    For Each entry In saved
                        Dim parts = entry.Split(":"c)
                        If parts.Length >= 3 Then
                            ' Parts beyond the third are ignored. The name is decoded after the
                            ' split, so %3A and %2C let a name hold : and , without breaking the
                            ' format; for example 730:A%3AB:9.99 gives the name A:B.
                            Tab_Control_Monitor_Tab_DataGridView.Rows.Add(parts(0), parts(1).Replace("%3A", ":").Replace("%2C", ","), parts(2), "?")
                        End If
                    Next
                End If
                If line.Contains("EnablePriceMonitor=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("EnablePriceMonitor=", "")
                    Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.Checked = eguconfigfilepath
                End If
                If line.Contains("EGUGameLightTheme=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("EGUGameLightTheme=", "")
                    ' Only the checkbox is restored; nothing in this method applies theme colours
                    ' from it.
                    Settings_Enable_Light_Theme_CheckBox.Checked = eguconfigfilepath
                End If
            Next
        Catch ex As Exception
            ' Any failure, including a missing config.txt, marks the config as new, and lines read
            ' before a failure keep the values they already set.
            NewConfigFile = "True"
            If Activate_Label.Visible Then
                If EGUStartedWithWindows = "False" Then
                    If IsMSStoreBuild = False Then
                        ' The pricing window opens only in free mode, on a manual start and
                        ' outside IsMSStoreBuild.
                        Pricing.Show()
                    End If
                End If
            End If
            ' SaveSettingsSub runs here while EGUFirstLoadDontSave is still True.
            SaveSettingsSub()
        End Try
        '---------------------------------------------------------------------------------------------------------------------------
        ' This is where the App Info will go
        If Activate_Label.Visible = True Then
            Try
                Dim webClient As New System.Net.WebClient
                webClient.Headers.Add("User-Agent", "EGUFreeBot/" & My.Application.Info.Version.ToString) ' Basic User-Agent
                ' This request runs only in free mode and blocks the UI thread like the update
                ' check. Any failure in this block, from download to a bad date or image, is
                ' swallowed by the empty Catch and skips the rest of the block, popups included.
                Dim CheckReader As String = webClient.DownloadString("https://downloads.vendor.example/eguinfo.txt")
                Dim CheckReader_Lines As String = ""
                For Each line In CheckReader.Split(Environment.NewLine)
                    'UPGRADE INFO
                    If line.Contains("upgradeinfo=") Then
                        CheckReader_Lines = line.Replace("upgradeinfo=", "").Trim
                        ' This removes the stray Â that appears when UTF-8 text such as a currency
                        ' symbol is decoded with a single-byte code page.
                        CheckReader_Lines = CheckReader_Lines.Replace("Â", "").Trim
                        Buy_Pro_Label.Text = CheckReader_Lines
                    End If
                    'AD HOLDER PICTUREBOX
                    If line.Contains("adimageurlinfo=") Then
                        CheckReader_Lines = line.Replace("adimageurlinfo=", "").Trim
                        ' A blank image URL moves on to the next line without changing the ad
                        ' picture.
                        If CheckReader_Lines = "" Then
                            Continue For
                        Else
                            ' When started manually, the ad image loads at once. When started with
                            ' Windows, only its URL is kept in ADHolderPictureBoxURLPath.
                            ' EGUStartedWithWindows still holds its value from before the
                            ' command-line switches below are read.
                            If Not CBool(EGUStartedWithWindows) Then
                                ' PictureBox.Load downloads synchronously and throws on a bad URL
                                ' or image, which ends this whole block through the Catch.
                                AD_Holder_PictureBox.Load(CheckReader_Lines)
                            Else
                                ADHolderPictureBoxURLPath = CheckReader_Lines
                            End If
                        End If
                    End If
                    'AD POPUP IMAGE
                    If line.Contains("adimagepopupurlinfo=") Then
                        CheckReader_Lines = line.Replace("adimagepopupurlinfo=", "").Trim
                        If CheckReader_Lines = "" Then
                            Continue For
                        Else
                            ' Only the URL is kept here; the image is loaded when the popup is
                            ' actually shown below.
                            ADPOPUPHolderPictureBoxURLPath = CheckReader_Lines
                        End If
                    End If
                    'AD SITE LINK
                    If line.Contains("adsiteurlinfo=") Then
                        CheckReader_Lines = line.Replace("adsiteurlinfo=", "").Trim
                        AD_Site_URL_Label.Text = CheckReader_Lines
                    End If
                    'Notifications Tab AD Popup Label
                    If line.Contains("adpopuptitle=") Then
                        CheckReader_Lines = line.Replace("adpopuptitle=", "").Trim
                        NotificationsForm.AD_Popup_Title_Label.Text = CheckReader_Lines
                    End If
                    If line.Contains("adpopupinfo=") Then
                        CheckReader_Lines = line.Replace("adpopupinfo=", "").Trim
                        CheckReader_Lines = CheckReader_Lines.Replace("Â", "").Trim
                        NotificationsForm.AD_Popup_Info_Label.Text = CheckReader_Lines
                    End If
                    If line.Contains("adpopupbutton=") Then
                        CheckReader_Lines = line.Replace("adpopupbutton=", "").Trim
                        NotificationsForm.AD_Popup_Button.Text = CheckReader_Lines
                    End If
                    If line.Contains("ADPOPUpWindowShow=") Then
                        CheckReader_Lines = line.Replace("ADPOPUpWindowShow=", "").Trim
                        ' Kept as text; the popups below are considered only when it is exactly
                        ' True.
                        ADPOPUpWindowShow = CheckReader_Lines
                    End If
                    If line.Contains("pushadpopup=") Then
                        CheckReader_Lines = line.Replace("pushadpopup=", "").Trim
                        ' A blank server value counts as 0. The stored pushadpopup must be
                        ' numeric, or CInt throws and the popups are skipped.
                        If CheckReader_Lines = Nothing Then
                            CheckReader_Lines = 0
                        End If
                        Dim number As Integer
                        Dim newnumber As Integer
                        ' For example, a server value of 5 with 3 stored gives 5 > 3, so 5 is
                        ' stored and the date resets; an equal or lower number changes nothing.
                        number = CInt(CheckReader_Lines)
                        newnumber = CInt(pushadpopup)
                        ' A higher server number is stored and resets the ad date to Not Shown, so
                        ' the popup is shown again.
                        If number > newnumber Then
                            pushadpopup = CheckReader_Lines
                            'Push Ad Popup again for new ad popup window show
                            adpopupdate = "Not Shown"
                        End If
                    End If
                    '-----------------------------------------
                    'Notifications Tab Feedback Popup Label
                    If line.Contains("feedbackpopuptitle=") Then
                        CheckReader_Lines = line.Replace("feedbackpopuptitle=", "").Trim
                        NotificationsForm.Feedback_Popup_Title_Label.Text = CheckReader_Lines
                    End If
                    If line.Contains("feedbackpopupinfo=") Then
                        CheckReader_Lines = line.Replace("feedbackpopupinfo=", "").Trim
                        NotificationsForm.Feedback_Popup_Info_Label.Text = CheckReader_Lines
                    End If
                    If line.Contains("feedbackpopupbutton=") Then
                        CheckReader_Lines = line.Replace("feedbackpopupbutton=", "").Trim
                        NotificationsForm.Feedback_Popup_Button.Text = CheckReader_Lines
                    End If
                    'Pro Pricing Tab Info
                    If line.Contains("profeatureslist=") Then
                        CheckReader_Lines = line.Replace("profeatureslist=", "").Trim
                        ' Commas in the feature list become line breaks, so each feature sits on
                        ' its own line.
                        Pricing.Pro_Features_List_Label.Text = CheckReader_Lines.Replace(",", vbCrLf).Trim
                    End If
                    If line.Contains("pricinglifetime=") Then
                        CheckReader_Lines = line.Replace("pricinglifetime=", "").Trim
                        CheckReader_Lines = CheckReader_Lines.Replace("Â", "").Trim
                        ' The price text goes to a field and two labels on the pricing form; it
                        ' stays text and is never parsed as a number.
                        ProLifetimePrice = CheckReader_Lines
                        Pricing.Pro_Lifetime_Price_Label.Text = CheckReader_Lines
                        Pricing.Pro_Lifetime_Price_Label2.Text = CheckReader_Lines
                    End If
                    If line.Contains("pricingyearly=") Then
                        CheckReader_Lines = line.Replace("pricingyearly=", "").Trim
                        CheckReader_Lines = CheckReader_Lines.Replace("Â", "").Trim
                        ProYearlyPrice = CheckReader_Lines
                        Pricing.Pro_Yearly_Price_Label.Text = CheckReader_Lines
                        Pricing.Pro_Yearly_Price_Label2.Text = CheckReader_Lines
                    End If
                    If line.Contains("pricingmonthly=") Then
                        'Pricing Info for later
                        CheckReader_Lines = line.Replace("pricingmonthly=", "").Trim
                        CheckReader_Lines = CheckReader_Lines.Replace("Â", "").Trim
                        ProMonthlyPrice = CheckReader_Lines
                        Pricing.Pro_Monthly_Price_Label.Text = CheckReader_Lines
                        Pricing.Pro_Monthly_Price_Label2.Text = CheckReader_Lines
                    End If
                Next
                '--------------------------------------------------------- (NOTIFICATIONS/ADS) Stuff
                If ADPOPUpWindowShow = "True" Then
                    ' Ads are considered only when the server enabled them and sent a title.
                    If NotificationsForm.AD_Popup_Title_Label.Text.Length >= 1 Then
                        'Check config file if ad is shown so if user re-downloads ad will be cleared.
                        Dim localadsfilepath As String = localappdata + "\ValdaNix\Easy Gamer Utility\notificationconfig.txt"
                        If File.Exists(localadsfilepath) Then
                            ' The local file is checked for the title immediately followed by the
                            ' info text. A match blanks the saved ad date, so the Not Shown branch
                            ' below does not run.
                            If File.ReadAllText(localadsfilepath).Contains(NotificationsForm.AD_Popup_Title_Label.Text & NotificationsForm.AD_Popup_Info_Label.Text) Then
                                adpopupdate = ""
                            End If
                        End If
                        '-------------------------------------------------------
                        If adpopupdate = "Not Shown" Then
                            ' Without a popup image URL, the text popup is shown. With one, the
                            ' texts and button are hidden and only the image is shown. Either way,
                            ' tab 2 is opened and the shown state is saved.
                            If ADPOPUPHolderPictureBoxURLPath = "" Then
                                ' Tab 2 of the notifications form holds the ad popup, and
                                ' AD_Popup_Shown_Label records that an ad appeared during this
                                ' start.
                                NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 2
                                NotificationsForm.Show()
                                NotificationsForm.AD_Popup_Shown_Label.Text = "True"
                                SaveSettingsSub()
                            Else
                                NotificationsForm.AD_Popup_Title_Label.Visible = False
                                NotificationsForm.AD_Popup_Info_Label.Visible = False
                                NotificationsForm.AD_Popup_Button.Visible = False
                                NotificationsForm.AD_Popup_PictureBox.Load(ADPOPUPHolderPictureBoxURLPath)
                                ' The image is moved to -1,0, against the top-left of the page,
                                ' once the texts and button around it are hidden.
                                NotificationsForm.AD_Popup_PictureBox.Location = New Point(-1, 0)
                                NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 2
                                NotificationsForm.Show()
                                NotificationsForm.AD_Popup_Shown_Label.Text = "True"
                                SaveSettingsSub()
                            End If
                        End If
                        'Show Every 7 Days
                        If adpopupdate <> "" Then
                        'dateValue1 is the reference point
                        Dim dateValue1 As Date = Date.Now
                        'elapsedTime is the difference in days.
                        Dim elapsedTime As TimeSpan = dateValue1.Subtract(CDate(adpopupdate))
                        ' Days counts whole days and drops the remainder. For example, 6 days and
                        ' 23 hours gives 6, so the popup waits; 7 days gives 7, so it shows.
                        If elapsedTime.Days >= 7 Then
                            ' This repeat path chooses between text and image exactly as the Not
                            ' Shown path above does.
                            If ADPOPUPHolderPictureBoxURLPath = "" Then
                                NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 2
                                NotificationsForm.Show()
                                NotificationsForm.AD_Popup_Shown_Label.Text = "True"
                                SaveSettingsSub()
                            Else
                                NotificationsForm.AD_Popup_Title_Label.Visible = False
                                NotificationsForm.AD_Popup_Info_Label.Visible = False
                                NotificationsForm.AD_Popup_Button.Visible = False
                                NotificationsForm.AD_Popup_PictureBox.Load(ADPOPUPHolderPictureBoxURLPath)
                                NotificationsForm.AD_Popup_PictureBox.Location = New Point(-1, 0)
                                NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 2
                                NotificationsForm.Show()
                                NotificationsForm.AD_Popup_Shown_Label.Text = "True"
                                SaveSettingsSub()
                            End If
                        End If
                        End If
                    End If

                    'FEEDBACK POPUP WINDOW WORKAROUND
                    If NotificationsForm.AD_Popup_Shown_Label.Text = "False" Then

                        ' This block runs only while AD_Popup_Shown_Label reads False, so an ad
                        ' shown above holds back the feedback popup for this start.
                        If feedbackpopupdate = "Not Shown" Then
                            ' The visible check keeps the feedback popup from switching a
                            ' notifications form that is already open, such as the update notice,
                            ' to another tab.
                            If NotificationsForm.Visible = False Then
                                If NotificationsForm.Feedback_Popup_Title_Label.Text.Length >= 1 Then
                                    NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 3
                                    NotificationsForm.Show()
                                    NotificationsForm.Feedback_Popup_Shown_Label.Text = "True"
                                    SaveSettingsSub()
                                End If
                            End If
                        End If
                        'Show Every 4 Days -Only pushes popup feedback on main app form load after update
                        'dateValue1 is the reference point
                        If NotificationsForm.Visible = False Then
                            ' Once the first-time branch just above has opened the form, Visible
                            ' is True and this repeat check is skipped; otherwise the saved date
                            ' is read with CDate.
                            If NotificationsForm.Feedback_Popup_Title_Label.Text.Length >= 1 Then
                                Dim dateValue1 As Date = Date.Now
                                'elapsedTime is the difference in days.
                                Dim elapsedTime As TimeSpan = dateValue1.Subtract(CDate(feedbackpopupdate))
                                ' The feedback popup repeats once at least 4 whole days have
                                ' passed since the saved date, and it opens on tab 3.
                                If elapsedTime.Days >= 4 Then
                                    NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 3
                                    NotificationsForm.Show()
                                    NotificationsForm.Feedback_Popup_Shown_Label.Text = "True"
                                    SaveSettingsSub()
                                End If
                            End If
                        End If
                    End If
                End If
            Catch Ex As Exception
            End Try
        End If

        '---------------------------------------------------------------------------------------------------------------------------
        ' Load last activated Environment Command
        Dim GetArgs As String() = Environment.GetCommandLineArgs()
        ' Argument 0 is the program path, so a plain start has a length of 1. The first recognised
        ' switch wins because each branch leaves the loop.
        If GetArgs.Length > 1 Then
            '' Gets the last environment command from the last launched app
            For Each EnvironmentCommand As String In GetArgs
                ' Started by the Windows startup entry. The window is hidden to the tray only if
                ' start-with-Windows is enabled, once it has been shown (posted, as a minimised
                ' window that ShowInTaskbar rebuilds during Load never maps under Mono). If a game
                ' is set to start with Windows, tab 1 opens and Timer_Task is started with 5 s.
                If EnvironmentCommand.ToLower() = "-wstart" Then
                    ' The earlier steps read EGUStartedWithWindows before these switches set it.
                    ' The Pricing window, the ad image load and the widget counter therefore saw
                    ' the value it held on entry.
                    EGUStartedWithWindows = "True"
                    If Settings_Start_With_Windows_CheckBox.Checked = True Then
                        BeginInvoke(Sub()
                                        Me.WindowState = FormWindowState.Minimized
                                        Me.ShowInTaskbar = False
                                        Me.Hide()
                                    End Sub)
                    End If
                    If Launch_Start_Game_Windows_CheckBox.Checked = True Then
                        ' The game label read from GameStartDIR= becomes the name on the launch
                        ' notice, which is tab 1 of the notifications form.
                        NotificationsForm.Game_Launch_Tab_Game_Name_Label.Text = Launch_Game_Selected_Label.Text
                        NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 1
                        NotificationsForm.Show()
                        ' Interval receives the text 5000, which Visual Basic converts to the
                        ' integer 5000 milliseconds.
                        Timer_Task.Interval = "5000"
                        Timer_Task.Start()
                        ' StartupGameLaunchDue is set only on the two start-with-Windows switch
                        ' paths, never on a manual start.
                        StartupGameLaunchDue = "True"
                    End If
                    ' The shortcut in the Startup folder is removed once these checks have run.
                    ' The same removal at the end of Load covers every other start mode.
                    SaveSettingsSub()

                    'Delete EGU Shortcut from startup after checks are done.
                    Dim startupPath As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Startup), "EGU.lnk")
                    If System.IO.File.Exists(startupPath) Then
                        System.IO.File.Delete(startupPath)
                    End If
                    Exit For
                ElseIf EnvironmentCommand.ToLower() = "-tswstart" Then
                    ' This does the same as -wstart but without saving or removing the shortcut in
                    ' this branch.
                    EGUStartedWithWindows = "True"
                    '(-tswstart stands for TEMPORARY START WITH WINDOWS)
                    If Settings_Start_With_Windows_CheckBox.Checked = True Then
                        BeginInvoke(Sub()
                                        Me.WindowState = FormWindowState.Minimized
                                        Me.ShowInTaskbar = False
                                        Me.Hide()
                                    End Sub)
                    End If
                    If Launch_Start_Game_Windows_CheckBox.Checked = True Then
                        NotificationsForm.Game_Launch_Tab_Game_Name_Label.Text = Launch_Game_Selected_Label.Text
                        NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 1
                        NotificationsForm.Show()
                        Timer_Task.Interval = "5000"
                        Timer_Task.Start()
                        StartupGameLaunchDue = "True"
                    End If
                    Exit For
                ElseIf EnvironmentCommand.ToLower() = "-reset" Then
                    ' config.txt is deleted and the program ends, as the tray menu's Exit ends it,
                    ' before the end of this load could write the values read from it back.
                    File.Delete(localappdata & "\ValdaNix\Easy Gamer Utility\config.txt")
                    MsgBox("Reset complete, Now restart Easy Gamer Utility")
                    ' Disposing the tray icon first takes it out of the notification area; End
                    ' would otherwise leave it there until the mouse passes over it.
                    NotifyIcon1.Dispose()
                    End
                End If
            Next
        End If
        ' On a manual start, an available update starts Timer_Task with 1 s after marking
        ' UpdatingForm to run the automatic update. Timer_Task is shared with the game launch
        ' above (5 s), and the last Interval and Start set here are what it runs with.
        If EGUStartedWithWindows = "False" Then ' Opened Manually by user
            ' Any plan text other than Yearly or Lifetime, free mode included, auto-updates
            ' whenever an update is waiting; Yearly does the same in its own branch, and Lifetime
            ' only with the auto-update checkbox ticked, so a Lifetime start with the box clear
            ' gets no timer.
            If Check_For_Updates_Label.Text = "New Update Available" AndAlso EGU_User_Plan_Label.Text <> "Yearly" AndAlso EGU_User_Plan_Label.Text <> "Lifetime" Then
                'Run Auto Upgrade
                UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
                Activate_Label.Visible = True
                ' The 5000 set for a startup game never meets this 1000, because that game path
                ' needs a start-with-Windows switch while this branch needs a manual start.
                Timer_Task.Interval = "1000"
                Timer_Task.Start()
            ElseIf EGU_User_Plan_Label.Text = "Yearly" Then
                If Check_For_Updates_Label.Text = "New Update Available" Then
                    'Run Auto Upgrade
                    UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
                    Activate_Label.Visible = True
                    Timer_Task.Interval = "1000"
                    Timer_Task.Start()
                End If
            ElseIf EGU_User_Plan_Label.Text = "Lifetime" Then
                If Check_For_Updates_Label.Text = "New Update Available" Then
                    If Settings_Auto_Update_CheckBox.Checked = True Then
                        'Run Auto Upgrade
                        UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
                        Activate_Label.Visible = True
                        Timer_Task.Interval = "1000"
                        Timer_Task.Start()
                    End If
                End If
            Else
                If EGUStartedWithWindows = "False" Then
                    'Manually started
                Else
                    ' Started with windows
                    If Settings_Show_Update_Window_CheckBox.Checked = False Then
                        If Check_For_Updates_Label.Text = "New Update Available" Then
                            'This should only be run on Windows Start and if Show Update is disabled
                            Timer_Task.Interval = "2000"
                            Timer_Task.Start()
                        End If
                    End If
                End If
            End If
        End If
        '---------------------------------------------------------------------------------------------------------------------------
        ' Future Update GUI 
        If EGUShareVerified = "True" Then
            ' A verified share unlocks auto backups and hides the share button and two labels, the
            ' same two labels the PRO branch hides.
            Share_EGU_Unlock_Pro_Features_Button_Label.Visible = False
            SaveDataBackup_Enable_Auto_Backups_CheckBox.Enabled = True
            Label111.Visible = False
            Label93.Visible = False
        End If

        '---------------------------------------------------------------------------------------------------------------------------
        'Cleaner Tab
        Try
            ' Missing folders throw inside GetDirectories, so they show "Not Found" and the button
            ' keeps its designer state. An empty folder shows "Folder Empty" with only the
            ' open-folder label enabled. The Clean button is enabled only when the folder has
            ' content.
            If My.Computer.FileSystem.GetDirectories(nvidiapath).count > 0 Then
                With Nvidia_Clean_Button
                    .Text = "Clean"
                    .Enabled = True
                End With
                ' The open-folder label is enabled whenever the folder exists, empty or not, so
                ' only a missing folder leaves it in its designer state.
                Nvidia_Open_Folder_Label.Enabled = True
            Else
                Nvidia_Clean_Button.Text = "Folder Empty"
                Nvidia_Open_Folder_Label.Enabled = True
            End If
        Catch ex As Exception
            ' On a missing folder only the text changes; the button's Enabled state stays as the
            ' designer set it.
            Nvidia_Clean_Button.Text = "Not Found"
        End Try
        Try
            ' The next probe repeats the same three outcomes for its own cache path.
            If My.Computer.FileSystem.GetDirectories(amdpath).count > 0 Then
                With Amd_Clean_Button
                    .Text = "Clean"
                    .Enabled = True
                End With
                Amd_Open_Folder_Label.Enabled = True
            Else
                Amd_Clean_Button.Text = "Folder Empty"
                Amd_Open_Folder_Label.Enabled = True
            End If
        Catch ex As Exception
            Amd_Clean_Button.Text = "Not Found"
        End Try
        Try
            ' The Intel cache is judged by its files, while the other caches are judged by their
            ' subfolders.
            If My.Computer.FileSystem.GetFiles(intelpath).count > 0 Then
                With Intel_Clean_Button
                    .Text = "Clean"
                    .Enabled = True
                End With
                Intel_Open_Folder_Label.Enabled = True
            Else
                Intel_Clean_Button.Text = "Folder Empty"
                Intel_Open_Folder_Label.Enabled = True
            End If
        Catch ex As Exception
            Intel_Clean_Button.Text = "Not Found"
        End Try
        Try
            ' The driver folders use the same subfolder test as the cache folders above.
            If My.Computer.FileSystem.GetDirectories(nvidiadriverpath).count > 0 Then
                With Nvidia_Driver_Clean_Button
                    .Text = "Clean"
                    .Enabled = True
                End With
                Nvidia_Driver_Open_Folder_Label.Enabled = True
            Else
                Nvidia_Driver_Clean_Button.Text = "Folder Empty"
                Nvidia_Driver_Open_Folder_Label.Enabled = True
            End If
        Catch ex As Exception
            Nvidia_Driver_Clean_Button.Text = "Not Found"
        End Try
        Try
            If My.Computer.FileSystem.GetDirectories(amddriverpath).count > 0 Then
                With AMD_Driver_Clean_Button
                    .Text = "Clean"
                    .Enabled = True
                End With
                AMD_Driver_Open_Folder_Label.Enabled = True
            Else
                AMD_Driver_Clean_Button.Text = "Folder Empty"
                AMD_Driver_Open_Folder_Label.Enabled = True
            End If
        Catch ex As Exception
            AMD_Driver_Clean_Button.Text = "Not Found"
        End Try
        Try
            ' This cache folder is built directly from localappdata rather than from a separate
            ' path field.
            If My.Computer.FileSystem.GetDirectories(localappdata + "\D3DSCache").count > 0 Then
                With DirectX_Clean_Button
                    .Text = "Clean"
                    .Enabled = True
                End With
                DirectX_Open_Folder_Label.Enabled = True
            Else
                DirectX_Clean_Button.Text = "Folder Empty"
                DirectX_Open_Folder_Label.Enabled = True
            End If
        Catch ex As Exception
            DirectX_Clean_Button.Text = "Not Found"
        End Try
        '---------------------------------------------------------------------------------------------------------------------------
        'Info Box placement on Game Clean page
        Info_Textbox.Location = New System.Drawing.Point(8, 290)
        Info_Textbox.BringToFront()
        Info_Textbox_Label.Location = New System.Drawing.Point(680, 300)
        Info_Textbox_Label.BringToFront()
        Info_Textbox.Size = New Size(736, 236)
        ' The notification panel is moved to 388,27 and brought to the front of its container's
        ' z-order.
        Main_Notification_Panel.Location = New System.Drawing.Point(388, 27)
        Main_Notification_Panel.BringToFront()
        '-------------------------------------------------------------Clear Cache on start up
        If Activate_Label.Visible = False Then
            If EGUStartedWithWindows = "True" Then
                If Settings_Clear_Cache_Windows_Startup_CheckBox.Checked = True Then
                    ' The flag is "True" only while these click handlers run and goes back to
                    ' "False" right after them.
                    ClearCacheFilesOnWindowsStartup = "True"
                    ' The summary label is emptied first so it lists only the cleans from this
                    ' start.
                    NotificationsForm.Clean_Files_Tab_Files_Removed_Label.Text = ""
                    If Nvidia_Clean_Button.Enabled = True Then
                        Nvidia_Clean_Button_Click(Nvidia_Clean_Button, EventArgs.Empty)
                        ' Each line is added after the click, whatever the cleaning did.
                        NotificationsForm.Clean_Files_Tab_Files_Removed_Label.Text &= "NVIDIA Cache Files Removed" & Environment.NewLine
                    End If
                    If Amd_Clean_Button.Enabled = True Then
                        Amd_Clean_Button_Click(Amd_Clean_Button, EventArgs.Empty)
                        NotificationsForm.Clean_Files_Tab_Files_Removed_Label.Text &= "AMD Cache Files Removed" & Environment.NewLine
                    End If
                    If Intel_Clean_Button.Enabled = True Then
                        Intel_Clean_Button_Click(Intel_Clean_Button, EventArgs.Empty)
                        NotificationsForm.Clean_Files_Tab_Files_Removed_Label.Text &= "Intel Cache Files Removed" & Environment.NewLine
                    End If
                    If DirectX_Clean_Button.Enabled = True Then
                        DirectX_Clean_Button_Click(DirectX_Clean_Button, EventArgs.Empty)
                        NotificationsForm.Clean_Files_Tab_Files_Removed_Label.Text &= "DirectX Cache Files Removed" & Environment.NewLine
                    End If
                    'Just show window
                    If NotificationsForm.Visible = False Then
                        ' Tab 4 shows the list of removed caches; if another notice already has
                        ' the form open, that notice stays and this tab is not selected.
                        NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 4
                        NotificationsForm.Show()
                    End If
                    ClearCacheFilesOnWindowsStartup = "False"
                End If
            End If
        End If

        '-------------------------------------------------------------Get Game Level Information
        Try
            ' A missing progress file or a non-numeric value skips the rest of this block,
            ' including LoadGameUnlocks.
            For Each line As String In File.ReadLines(localappdata & "\ValdaNix\Easy Gamer Utility\myprogress.txt")
                Dim eguconfigfilepath As String = line
                Dim gamenameNOextension As String = Path.GetFileNameWithoutExtension(eguconfigfilepath)
                If line.Contains("CurrentGameLevel=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("CurrentGameLevel=", "")
                    ' CInt rounds half to the nearest even number, so CurrentGameLevel=2.5 gives
                    ' level 2 and 3.5 gives 4.
                    CurrentGameLevel = CInt(eguconfigfilepath)
                    Tab_Control_Game_Progress_Label.Text = "Level: " & CurrentGameLevel
                End If
                If line.Contains("CurrentGamePoints=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("CurrentGamePoints=", "")
                    CurrentGamePoints = CInt(eguconfigfilepath)
                    ' The points label takes the integer through implicit conversion to text.
                    Game_Points_Label.Text = CurrentGamePoints
                End If
                If line.Contains("GamePointsPerClick=") Then
                    eguconfigfilepath = eguconfigfilepath.Replace("GamePointsPerClick=", "")
                    GamePointsPerClick = CInt(eguconfigfilepath)
                    Game_Points_Per_Click_Label.Text = GamePointsPerClick
                End If
            Next
            'Check and unlock game clean devs codes
            LoadGameUnlocks()
        Catch ex As Exception
        End Try

        '---------------------------------------------------------------------------------------------------------------------------

        'BUILD INFO AND NDS STUFF just incase on different version of EGU
        'Disable all unbugged and free features in EGU
        If IsMSStoreBuild Then
            ' With IsMSStoreBuild set, the upgrade, ad, update and notification controls are
            ' hidden whatever plan or licence was found above, and the size set here replaces the
            ' PRO size.
            Main_Upgrade_Pro_Button.Visible = False
            AD_Holder_PictureBox.Visible = False
            Label91.Visible = False
            Check_For_Updates_Label.Visible = False
            Main_Notification_PictureBox.Visible = False
            Main_Notification_PictureBox_Label.Visible = False
            Main_Feedback_PictureBox.Visible = False
            Settings_Tab_TabControl_Activate_Label.Visible = False
            Tab_Control_Tweaks_Label.Visible = False
            Tab_Control_Tweaks_Pro_Label.Visible = False
            Me.Size = New Size(750, 545)
        End If

        '---------------------------------------------------------------------------------------------------------------------------
        ' Delete EGU Auto Start From Startup Items
        Dim startupShortcutPath As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Startup), "EGU.lnk")
        ' This removal covers every start other than -wstart, which already deleted the shortcut;
        ' settings are saved only when a shortcut was actually removed.
        If System.IO.File.Exists(startupShortcutPath) Then
            System.IO.File.Delete(startupShortcutPath)
            SaveSettingsSub()
        End If

        '---------------------------------------------------------------------------------------------------------------------------
        ' Analytics consent is asked until the user has chosen once
        If Not File.Exists(localappdata & "\ValdaNix\Easy Gamer Utility\analytics-consent.txt") Then
            ' Only the consent file's existence is checked, not its contents, so any file there
            ' stops the prompt.
            AnalyticsForm.Show()
        End If

        '---------------------------------------------------------------------------------------------------------------------------
        'Save Settings
        SaveSettingsSub()

        ' EGUFirstLoadDontSave is True for everything between its first line and here, including
        ' the SaveSettingsSub calls and click handlers run during load.
        EGUFirstLoadDontSave = False
    End Sub

    ''' <summary>
    ''' The licence server's check-license request, made at every start and by the Activate
    ''' buttons: True only when the server answers valid or success. Errors are thrown.
    ''' </summary>
    Friend Async Function CheckLicenceAsync(email As String, productKey As String, product As String) As Task(Of Boolean)
        ' Clean up any stray quotes or newlines
        Dim cleanEmail As String = email.Replace("\", "\\").Replace("""", "\""").Replace(vbCr, "").Replace(vbLf, "")
        ' The same escaping is applied to each value. Backslashes are doubled before quotes are
        ' escaped, so the backslash added before a quote is not doubled again; for example a"b
        ' becomes a\"b, and line breaks are dropped rather than escaped.
        Dim cleanProductKey As String = productKey.Replace("\", "\\").Replace("""", "\""").Replace(vbCr, "").Replace(vbLf, "")
        Dim cleanProduct As String = product.Replace("\", "\\").Replace("""", "\""").Replace(vbCr, "").Replace(vbLf, "")

        ' Build the JSON string
        Dim jsonBody As String = "{""email"":""" & cleanEmail & """,""product_key"":""" & cleanProductKey & """,""product"":""" & cleanProduct & """}"


        ' A new HttpClient is made for each check and disposed when the Using block ends.
        Using httpClient As New HttpClient()
            ' A timeout surfaces as TaskCanceledException, which the callers turn into
            ' free mode.
            httpClient.Timeout = TimeSpan.FromSeconds(15)
            ' StringContent sends the body as UTF-8 with the application/json content type.
            Using content As New System.Net.Http.StringContent(jsonBody, System.Text.Encoding.UTF8, "application/json")
                Dim response As HttpResponseMessage = Await httpClient.PostAsync("https://vendor.example/wp-json/sr-license-manager/v1/check-license", content)
                ' The body is read even on an error status, but it counts only when the status is
                ' a success.
                Dim result As String = Await response.Content.ReadAsStringAsync()
                ' Now check for activation
                Dim normalized = result.Replace(" ", "").Replace(vbCr, "").Replace(vbLf, "").ToLower()
                ' A non-success status returns False even when the body carries a valid or success
                ' flag.
                If response.IsSuccessStatusCode Then
                    If normalized.Contains("""valid"":true") OrElse normalized.Contains("""success"":true") Then
                        Return True
                    End If
                End If
            End Using
        End Using
        ' False also covers a success status with neither flag, for example a reply of
        ' {"valid":false}.
        Return False
    End Function
End Class
