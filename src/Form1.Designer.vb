Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Main_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Clean_Tab_TabControl_Apps_Label = New System.Windows.Forms.Label()
        Me.Clean_Tab_TabControl_Games_Label = New System.Windows.Forms.Label()
        Me.Clean_Tab_TabControl_Cleaner_Label = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Clean_Tab_Menu_Border_Panel = New System.Windows.Forms.Panel()
        Me.Clean_Tab_TabControl_Game_Launchers_Label = New System.Windows.Forms.Label()
        Me.Clean_Tab_TabControl_Panel = New System.Windows.Forms.Panel()
        Me.Clean_Tab_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.RiotClient_Analyze_Button = New System.Windows.Forms.Button()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.RiotClient_Clean_Button = New System.Windows.Forms.Button()
        Me.Ubisoft_Analyze_Button = New System.Windows.Forms.Button()
        Me.Steam_Analyze_Button = New System.Windows.Forms.Button()
        Me.Epic_Analyze_Button = New System.Windows.Forms.Button()
        Me.EA_Analyze_Button = New System.Windows.Forms.Button()
        Me.Battlenet_Analyze_Button = New System.Windows.Forms.Button()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Ubisoft_Clean_Button = New System.Windows.Forms.Button()
        Me.MSStore_Clean_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Steam_Clean_Button = New System.Windows.Forms.Button()
        Me.Epic_Clean_Button = New System.Windows.Forms.Button()
        Me.EA_Clean_Button = New System.Windows.Forms.Button()
        Me.Battlenet_Clean_Button = New System.Windows.Forms.Button()
        Me.Steam_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.Epic_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.Ubisoft_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.EA_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.Battlenet_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.DirectX_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DirectX_Clean_Button = New System.Windows.Forms.Button()
        Me.AMD_Driver_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.AMD_Driver_Clean_Button = New System.Windows.Forms.Button()
        Me.Nvidia_Clean_Button = New System.Windows.Forms.Button()
        Me.Amd_Clean_Button = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Nvidia_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.Intel_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.Nvidia_Driver_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.Amd_Open_Folder_Label = New System.Windows.Forms.Label()
        Me.Intel_Clean_Button = New System.Windows.Forms.Button()
        Me.Nvidia_Driver_Clean_Button = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Game_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Clean_Game_Files_Button = New System.Windows.Forms.Button()
        Me.Analyze_Clean_Game_Files_Button = New System.Windows.Forms.Button()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Software_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Clean_Software_Button = New System.Windows.Forms.Button()
        Me.Analyze_Clean_Software_Button = New System.Windows.Forms.Button()
        Me.TabPage36 = New System.Windows.Forms.TabPage()
        Me.CleanerTab_DataGridView_Search_TextBox_Panel = New System.Windows.Forms.Panel()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.CleanerTab_DataGridView_Search_TextBox = New System.Windows.Forms.TextBox()
        Me.CleanerTab_DataGridView_Apps_Filter_Button = New System.Windows.Forms.Button()
        Me.CleanerTab_DataGridView_Games_Filter_Button = New System.Windows.Forms.Button()
        Me.CleanerTab_DataGridView_All_Filter_Button = New System.Windows.Forms.Button()
        Me.CleanerTab_DataGridView_Back_Button = New System.Windows.Forms.Button()
        Me.CleanerTab_Preview_Grid = New System.Windows.Forms.DataGridView()
        Me.CleanerTab_Panel9 = New System.Windows.Forms.Panel()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.CleanerTab_Panel9_Header_Label = New System.Windows.Forms.Label()
        Me.CleanerTab_Clean_Button = New System.Windows.Forms.Button()
        Me.CleanerTab_Status_Label = New System.Windows.Forms.Label()
        Me.CleanerTab_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.CleanerTab_Analyze_Button = New System.Windows.Forms.Button()
        Me.CleanerTab_Add_Custom_Game_Path_Button = New System.Windows.Forms.Button()
        Me.CleanerTab_Panel8 = New System.Windows.Forms.Panel()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.CleanerTab_Panel8_Header_Label = New System.Windows.Forms.Label()
        Me.CleanerTab_Panel7 = New System.Windows.Forms.Panel()
        Me.CleanerTab_Largest_Game_Size_Label = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.CleanerTab_Largest_Game_Label = New System.Windows.Forms.Label()
        Me.CleanerTab_Panel6 = New System.Windows.Forms.Panel()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.CleanerTab_Items_Label = New System.Windows.Forms.Label()
        Me.CleanerTab_Panel5 = New System.Windows.Forms.Panel()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.CleanerTab_Total_Label = New System.Windows.Forms.Label()
        Me.CleanerTab_DataGridView_Description_Label = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.CleanerTab_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Clean_Tab_TabControl_Graphics_Label = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GameFiles_Tab_IGPU_Detect_Label = New System.Windows.Forms.Label()
        Me.GameFiles_Tab_SaveData_Backup_Button = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Game_Files_Tab_Border_Panel = New System.Windows.Forms.Panel()
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Game_Files_Give_Feedback_Label = New System.Windows.Forms.Label()
        Me.Mods_Button = New System.Windows.Forms.Button()
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Steam_ID3_Help_Label = New System.Windows.Forms.Label()
        Me.SteamID_TextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Config_Button = New System.Windows.Forms.Button()
        Me.Save_Data_Button = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Game_ListBox = New System.Windows.Forms.ListBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.GPU_Tab_Graphics_Name_Label = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Close_Overlays_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Disable_Secondary_Monitors_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button = New System.Windows.Forms.Button()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Auto_Free_Memory_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Free_Memory_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Game_Boost_Auto_Games_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Custom_Auto_Games_Button = New System.Windows.Forms.Button()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Game_Boost_Auto_Games_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Game_Booster_All_Time_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Show_GB_Bar_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Pause_Windows_Updates_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Windows_Game_Mode_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Close_GPU_Panels_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Custom_Close_Services_Button = New System.Windows.Forms.Button()
        Me.Booster_Tab_Custom_Close_Programs_Button = New System.Windows.Forms.Button()
        Me.Booster_Tab_Custom_Close_Services_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Custom_Close_Programs_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Game_Boost_Mode_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Booster_Tab_Game_Boost_Mode_Button_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Game_Boost_Mode_Button = New System.Windows.Forms.Button()
        Me.Booster_Tab_Change_Power_Plan_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Reduce_Priority_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Close_Web_Browsers_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Stop_Windows_Services_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Booster_Tab_Stop_Windows_Explorer_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Overall_ProgressBar_Value_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_HDD_ProgressBar_Value_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Ram_ProgressBar_Value_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Graphics_ProgressBar_Value_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_CPU_ProgressBar_Value_Label = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Overall_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Booster_Tab_HDD_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Ram_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Gaming_Graphics_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Graphics_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Booster_Tab_CPU_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Network_Tab_TabControl_Ping_Tool_Label = New System.Windows.Forms.Label()
        Me.Network_Tab_Menu_Border_Panel = New System.Windows.Forms.Panel()
        Me.Network_Tab_TabControl_Server_Status_Label = New System.Windows.Forms.Label()
        Me.Network_Tab_TabControl_Troubleshoot_Label = New System.Windows.Forms.Label()
        Me.Network_Tab_TabControl_Panel = New System.Windows.Forms.Panel()
        Me.Network_Tab_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Remove_Network_Adapter_CheckBox = New System.Windows.Forms.CheckBox()
        Me.DNS_Clean_Button = New System.Windows.Forms.Button()
        Me.Change_IP_Button = New System.Windows.Forms.Button()
        Me.Remove_Network_Adapters_Label = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Reset_Network_Adapter_Button = New System.Windows.Forms.Button()
        Me.Remove_Network_Adapter_Button = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.DNS_Clean_Label = New System.Windows.Forms.Label()
        Me.Change_IP_Label = New System.Windows.Forms.Label()
        Me.Reset_Network_Adapter_Label = New System.Windows.Forms.Label()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Server_Status_Button = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Local_IP_Label = New System.Windows.Forms.Label()
        Me.Server_Status_Label = New System.Windows.Forms.Label()
        Me.Server_Status_Ping_Label = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Server_Status_IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Server_Status_Quality_Button = New System.Windows.Forms.Button()
        Me.Server_Status_Quality_TextBox1 = New System.Windows.Forms.TextBox()
        Me.Server_Status_Quality_TextBox = New System.Windows.Forms.TextBox()
        Me.Server_Status_Quality_Label = New System.Windows.Forms.Label()
        Me.TabPage34 = New System.Windows.Forms.TabPage()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Ping_Tool_Start_Button = New System.Windows.Forms.Button()
        Me.Ping_Tool_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Ping_Tool_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Internet_Connection_Label = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Launch_Tab_TabControl_Game_Launching2_Label = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Launch_Tab_TabControl_Windows_Launching_Label = New System.Windows.Forms.Label()
        Me.Launch_Tab_TabControl_Force_Game_Priority_Label = New System.Windows.Forms.Label()
        Me.Launch_Tab_TabControl_Game_Launching_Label = New System.Windows.Forms.Label()
        Me.Launch_Tab_TabControl_Panel = New System.Windows.Forms.Panel()
        Me.Launch_Tab_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.Launch_Tab_Game_Launch_Optimise_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Saved_Label2 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Launch_Priority_TrackBar = New System.Windows.Forms.TrackBar()
        Me.Launch_Game_Selected_Label = New System.Windows.Forms.Label()
        Me.Launch_TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Launch_Add_Game_Button = New System.Windows.Forms.Button()
        Me.Launch_Start_Game_Windows_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Launch_Save_Purchase_Pro_Label = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Launch_Remove_Game_Button = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Launch_Priority_Label = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Launch_Games_ListBox = New System.Windows.Forms.ListBox()
        Me.Launch_Save_Priority_Setting_Button = New System.Windows.Forms.Button()
        Me.Launch_Browse_Button1 = New System.Windows.Forms.Button()
        Me.Launch_Game_Button = New System.Windows.Forms.Button()
        Me.Launch_Help_Label = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Launch_Enter_Bios_Button = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Launch_Enter_Troubleshoot_Button = New System.Windows.Forms.Button()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Launch_Force_Priority_Button = New System.Windows.Forms.Button()
        Me.Launch_TextBox2 = New System.Windows.Forms.TextBox()
        Me.Launch_Browse_Button2 = New System.Windows.Forms.Button()
        Me.Launch_Force_Priority_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Force_Game_Priority_ListBox = New System.Windows.Forms.ListBox()
        Me.Launch_Remove_Force_Game_Button = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label = New System.Windows.Forms.Label()
        Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox = New System.Windows.Forms.CheckBox()
        Me.LaunchTab_Game_launching2_Tab_Roblox_Label = New System.Windows.Forms.Label()
        Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox = New System.Windows.Forms.CheckBox()
        Me.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label = New System.Windows.Forms.Label()
        Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar = New System.Windows.Forms.TrackBar()
        Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox = New System.Windows.Forms.CheckBox()
        Me.LaunchTab_Game_launching2_Tab_Xbox_App_Label = New System.Windows.Forms.Label()
        Me.LaunchTab_Game_launching2_Tab_EA_App_Label = New System.Windows.Forms.Label()
        Me.LaunchTab_Game_launching2_Tab_All_Games_Label = New System.Windows.Forms.Label()
        Me.LaunchTab_Game_launching2_Tab_Steam_Label = New System.Windows.Forms.Label()
        Me.LaunchTab_Game_launching2_Tab_ListView = New System.Windows.Forms.ListView()
        Me.LaunchTab_Game_launching2_Tab_ListView_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ClearGameCacheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttemptFixGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddRobloxGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Game_Fixer_Tab_TabControl_Dead_Pixel_Label = New System.Windows.Forms.Label()
        Me.Game_Fixer_Tab_TabControl_GameLauncher_Label = New System.Windows.Forms.Label()
        Me.Game_Fixer_Tab_TabControl_Emulators_Label = New System.Windows.Forms.Label()
        Me.Game_Fixer_Tab_Menu_Border_Panel = New System.Windows.Forms.Panel()
        Me.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label = New System.Windows.Forms.Label()
        Me.Game_Fixer_Tab_TabControl_Games_Label = New System.Windows.Forms.Label()
        Me.Game_Fixer_Tab_TabControl_Panel = New System.Windows.Forms.Panel()
        Me.Game_Fixer_Tab_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Riot_Vanguard_TextBox = New System.Windows.Forms.TextBox()
        Me.Game_Fixer_Riot_Vanguard_Button = New System.Windows.Forms.Button()
        Me.Game_Fixer_Riot_Vanguard_Label = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Games_Fixer_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Game_Fixer_Backup_Folder_Button_Help_Label = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Roblox_Button = New System.Windows.Forms.Button()
        Me.Game_Fixer_Roblox_Label = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Minecraft_Button = New System.Windows.Forms.Button()
        Me.Game_Fixer_Minecraft_Label = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Upgrade_PRO_Label = New System.Windows.Forms.Label()
        Me.Game_Fixer_Backup_Folder_Button = New System.Windows.Forms.Button()
        Me.Game_Fixer_Fortnite_Button = New System.Windows.Forms.Button()
        Me.Game_Fixer_Fortnite_Label = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Warzone_Button = New System.Windows.Forms.Button()
        Me.Game_Fixer_Warzone_Label = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Roblox_App_Button = New System.Windows.Forms.Button()
        Me.Game_Fixer_Roblox_App_Label = New System.Windows.Forms.Label()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Custom_Game_Fixer_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Game_Fixer_Upgrade_PRO_Label2 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button = New System.Windows.Forms.Button()
        Me.Game_Fixer_Attempt_Fix_All_Games_Button = New System.Windows.Forms.Button()
        Me.Game_Fixer_All_Games_Label = New System.Windows.Forms.Label()
        Me.Game_Fixer_Locate_Game_TextBox = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Launcher_Client_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Game_Fixer_Locate_Browse_Button = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Emulators_Fixer_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Game_Fixer_Upgrade_PRO_Label3 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Emulator_Fixer_Backup_Folder_Button = New System.Windows.Forms.Button()
        Me.Emulator_Fixer_NoxPlayer_Button = New System.Windows.Forms.Button()
        Me.Emulator_Fixer_NoxPlayer_Label = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Emulator_Fixer_BlueStacksX_Button = New System.Windows.Forms.Button()
        Me.Emulator_Fixer_BlueStacksX_Label = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Emulator_Fixer_GameLoop_Button = New System.Windows.Forms.Button()
        Me.Emulator_Fixer_GameLoop_Label = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.Dead_Pixel_Tab_Border_Panel = New System.Windows.Forms.Panel()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Dead_PixelTab_Run_Fixer_Button = New System.Windows.Forms.Button()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Dead_PixelTab_Start_Test_Button = New System.Windows.Forms.Button()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.TabPage30 = New System.Windows.Forms.TabPage()
        Me.GameLauncher_Fixer_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Game_Fixer_Upgrade_PRO_Label4 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.GameLauncher_Fixer_Backup_Folder_Button = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.GameLauncher_Fixer_RiotClient_Button = New System.Windows.Forms.Button()
        Me.GameLauncher_Fixer_RiotClient_Label = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Label_Trial2 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Label_Trial = New System.Windows.Forms.Label()
        Me.Game_Fixer_Label_Trial3 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Settings_Tab_TabControl_Resource_Monitor_Alerts_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_TabControl_Activate_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_TabControl_Settings_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_Panel = New System.Windows.Forms.Panel()
        Me.Settings_Tab_Main_TabControl_Panel = New System.Windows.Forms.Panel()
        Me.Settings_Tab_Main_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.Settings_Share_Usage_Analytics_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Resource_Monitor_Alerts_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Disable_System_Tray_Update_Notification_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Saved_Label = New System.Windows.Forms.Label()
        Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.egu_version = New System.Windows.Forms.Label()
        Me.ValdaNix_Label = New System.Windows.Forms.Label()
        Me.ComputerSluggish_Label = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Check_For_Updates_Label = New System.Windows.Forms.Label()
        Me.Settings_Start_With_Windows_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Ubisoft_Connect_Path_TextBox = New System.Windows.Forms.TextBox()
        Me.Settings_Save_Button = New System.Windows.Forms.Button()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Settings_Show_Update_Window_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Settings_Auto_Update_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Main_Feedback_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Main_Notification_PictureBox_Label = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Main_Notification_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_GL2_Enable_Game_Booster_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Settings_Startup_Tab_ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Settings_GL2_Show_Non_Detected_Games_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Settings_Startup_Tab_ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.Settings_Tab_Legacy_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Activate_Panel1 = New System.Windows.Forms.Panel()
        Me.Settings_Tab_Activate_PRO_TextBox_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_Activate_PRO_Email_TextBox_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_Activate_PRO_Email_TextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Settings_Tab_Purchase_PRO_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Activate_PRO_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Activate_PRO_TextBox = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.TabPage33 = New System.Windows.Forms.TabPage()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Resource_Monitor_Log_RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button = New System.Windows.Forms.Button()
        Me.Tweaks_Clear_Cache_Memory_Button = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Tweaks_Panel = New System.Windows.Forms.Panel()
        Me.Tweaks_Notifications_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Tweaks_Hibernate_FastStartUp_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Tweaks_Xbox_Game_Bar_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Tweaks_Ultimate_Power_Plan_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Tweaks_AVX_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Tweaks_MPO_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Tweaks_Run_As_Admin_Label = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Tweaks_Upgrade_PRO_Label = New System.Windows.Forms.Label()
        Me.Tweaks_Create_Restore_Point_Button = New System.Windows.Forms.Button()
        Me.Tweaks_Apply_Button = New System.Windows.Forms.Button()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Game_Points_Per_Click_Label = New System.Windows.Forms.Label()
        Me.Game_TabControl_Unlocks_Label = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Game_TabControl_Upgrades_Label = New System.Windows.Forms.Label()
        Me.Game_Points_Label = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Game_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.Game_Upgrade_Points_Per_Click_Button = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Game_Idle_Timer_Button = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.Settings_Enable_Custom_Background_Color_Blue_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Settings_Enable_Custom_Background_Color_White_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Settings_Enable_Custom_Background_Text_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Settings_Enable_Custom_Background_Text_Color_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Enable_Custom_Background_Color_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Enable_Light_Theme_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Enable_Custom_Background_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.Game_PictureBox = New System.Windows.Forms.PictureBox()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.SaveDataBackup_Save_Selection_Button = New System.Windows.Forms.Button()
        Me.SaveDataBackup_Enable_Auto_Backups_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.SaveDataBackup_Backup_Path_Browse_Button_Label = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.SaveDataBackup_Backup_Path_TextBox = New System.Windows.Forms.TextBox()
        Me.SaveDataBackup_Backup_Path_Backup_Button = New System.Windows.Forms.Button()
        Me.SaveDataBackup_Games_Backup_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.TabPage31 = New System.Windows.Forms.TabPage()
        Me.Tab_Control_Diagnose_Tab_DataGridView_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button = New System.Windows.Forms.Button()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays = New System.Windows.Forms.NumericUpDown()
        Me.Tab_Control_Diagnose_Tab_CheckBoxWarnings = New System.Windows.Forms.CheckBox()
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button = New System.Windows.Forms.Button()
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button = New System.Windows.Forms.Button()
        Me.Tab_Control_Diagnose_Tab_LabelSummary = New System.Windows.Forms.Label()
        Me.Tab_Control_Diagnose_Tab_RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.Tab_Control_Diagnose_Tab_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage32 = New System.Windows.Forms.TabPage()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button = New System.Windows.Forms.Button()
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button = New System.Windows.Forms.Button()
        Me.Tab_Control_Monitor_TextBoxPriceAlertName = New System.Windows.Forms.TextBox()
        Me.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Tab_Control_Monitor_TextBoxTargetPrice = New System.Windows.Forms.TextBox()
        Me.Tab_Control_Monitor_TextBoxAppId = New System.Windows.Forms.TextBox()
        Me.Tab_Control_Monitor_Tab_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage35 = New System.Windows.Forms.TabPage()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Tab_Control_Storage_Tab_Cancel_Button = New System.Windows.Forms.Button()
        Me.Tab_Control_Storage_Tab_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Tab_Control_Storage_Tab_Status_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Storage_Tab_Analyze_Button = New System.Windows.Forms.Button()
        Me.Tab_Control_Storage_Tab_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage37 = New System.Windows.Forms.TabPage()
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel = New System.Windows.Forms.Panel()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel = New System.Windows.Forms.Panel()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button = New System.Windows.Forms.Button()
        Me.Tab_Control_Performance_Advisor_Status_Label = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Settings_Membership_Faq_Button = New System.Windows.Forms.Button()
        Me.Settings_Upgrade_Button = New System.Windows.Forms.Button()
        Me.Settings_Upgrade_Button2 = New System.Windows.Forms.Button()
        Me.Settings_Current_Subscription_Label = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Settings_Contact_Us_Label = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Settings_EGU_PRO_Show_Product_key_Label = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Sign_Out_User_Profiles_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Settings_Give_Feedback_Label = New System.Windows.Forms.Label()
        Me.Info_Textbox = New System.Windows.Forms.TextBox()
        Me.Info_Textbox_Label = New System.Windows.Forms.Label()
        Me.Helpful_Links_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Activate_Label = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Game_Launchers_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Steam_Launcher_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EA_App_Launcher_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UbisoftConnect_Launcher_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Epic_Games_Launcher_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BattleNet_Launcher_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Screenshots_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Steam_Screenshots_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ubisoft_Screenshots_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Game_Boost_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Open_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Close_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Tab_Control_Clean_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Game_Files_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_GPU_Drivers_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Network_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Launch_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Game_Fixer_Label = New System.Windows.Forms.Label()
        Me.Easy_Gamer_Utility_Title_Label = New System.Windows.Forms.Label()
        Me.Close_Label = New System.Windows.Forms.Label()
        Me.Minimize_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Settings_Label = New System.Windows.Forms.Label()
        Me.Buy_Pro_Label = New System.Windows.Forms.Label()
        Me.AD_Site_URL_Label = New System.Windows.Forms.Label()
        Me.AD_Holder_PictureBox_Close_Label = New System.Windows.Forms.Label()
        Me.Timer_Task = New System.Windows.Forms.Timer(Me.components)
        Me.Tab_Control_Tweaks_Label = New System.Windows.Forms.Label()
        Me.EGU_User_Plan_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Tweaks_Pro_Label = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Tab_Control_Game_Progress_Label = New System.Windows.Forms.Label()
        Me.Game_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Game_ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.Tab_Control_Game_Booster_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Custom_Panel = New System.Windows.Forms.Panel()
        Me.Booster_Tab_Custom_Panel_ListBox3 = New System.Windows.Forms.ListBox()
        Me.Booster_Tab_Custom_Panel_ListBox2 = New System.Windows.Forms.ListBox()
        Me.Booster_Tab_Custom_Panel_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Custom_Panel_Close_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Custom_Panel_TextBox = New System.Windows.Forms.TextBox()
        Me.Booster_Tab_Custom_Panel_Add_Button = New System.Windows.Forms.Button()
        Me.Booster_Tab_Custom_Panel_Remove_Button = New System.Windows.Forms.Button()
        Me.Booster_Tab_Custom_Panel_ListBox1 = New System.Windows.Forms.ListBox()
        Me.Tab_Control_Community_Label = New System.Windows.Forms.Label()
        Me.Game_Booster_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Main_Notification_Panel = New System.Windows.Forms.Panel()
        Me.Main_Notification_Close_Label = New System.Windows.Forms.Label()
        Me.Main_Notification_RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.Start_EGU_As_Admin_Button = New System.Windows.Forms.Button()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Game_Booster_Auto_Game_Detect_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Game_Booster_Auto_Free_Memory_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Booster_Tab_Custom_Panel2 = New System.Windows.Forms.Panel()
        Me.Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Custom_Panel2_ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Booster_Tab_Custom_Panel2_Close_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Custom_Panel2_Save_Button = New System.Windows.Forms.Button()
        Me.GL2_Tab_Custom_Panel = New System.Windows.Forms.Panel()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.GL2_Tab_Custom_Panel_Roblox_Game_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.GL2_Tab_Custom_Panel_Roblox_ID_TextBox = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.GL2_Tab_Custom_Panel_Close_Label = New System.Windows.Forms.Label()
        Me.GL2_Tab_Custom_Panel_Roblox_Name_TextBox = New System.Windows.Forms.TextBox()
        Me.GL2_Tab_Custom_Panel_Add_Button = New System.Windows.Forms.Button()
        Me.LaunchTab_Game_launching2_Tab_RobloxListView = New System.Windows.Forms.ListView()
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label = New System.Windows.Forms.Label()
        Me.Game_Fixer_Riot_Vanguard_Custom_Panel = New System.Windows.Forms.Panel()
        Me.Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button = New System.Windows.Forms.Button()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button = New System.Windows.Forms.Button()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Auto_Backup_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Share_EGU_Unlock_Pro_Features_Button_Label = New System.Windows.Forms.Label()
        Me.Share_EGU_Custom_Panel = New System.Windows.Forms.Panel()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Share_EGU_Custom_Panel_Share_Label = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Share_EGU_Custom_Panel_Verify_TextBox = New System.Windows.Forms.TextBox()
        Me.Share_EGU_Custom_Panel_Copy_Link_Button = New System.Windows.Forms.Button()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Share_EGU_Custom_Panel_Close_Label = New System.Windows.Forms.Label()
        Me.Share_EGU_Custom_Panel_Verify_Button = New System.Windows.Forms.Button()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Tab_Control_Diagnose_Label = New System.Windows.Forms.Label()
        Me.Tab_Control_Monitor_Label = New System.Windows.Forms.Label()
        Me.Price_Monitor_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Resource_Monitor_Alerts_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Main_Upgrade_Pro_Button = New System.Windows.Forms.Button()
        Me.Tab_Control_Game_Data_Label = New System.Windows.Forms.Label()
        Me.MainMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunEGUAsAdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tab_Control_Performance_Advisor_Label = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Tab_Control_Settings_PictureBox = New System.Windows.Forms.PictureBox()
        Me.AD_Holder_PictureBox = New System.Windows.Forms.PictureBox()
        Me.EGU_Pro_Logo_PictureBox = New System.Windows.Forms.PictureBox()
        Me.EGU_Logo_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Main_TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Clean_Tab_TabControl_Panel.SuspendLayout()
        Me.Clean_Tab_TabControl.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TabPage36.SuspendLayout()
        Me.CleanerTab_DataGridView_Search_TextBox_Panel.SuspendLayout()
        CType(Me.CleanerTab_Preview_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CleanerTab_Panel9.SuspendLayout()
        Me.CleanerTab_Panel8.SuspendLayout()
        Me.CleanerTab_Panel7.SuspendLayout()
        Me.CleanerTab_Panel6.SuspendLayout()
        Me.CleanerTab_Panel5.SuspendLayout()
        CType(Me.CleanerTab_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Network_Tab_TabControl_Panel.SuspendLayout()
        Me.Network_Tab_TabControl.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage34.SuspendLayout()
        CType(Me.Ping_Tool_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Launch_Tab_TabControl_Panel.SuspendLayout()
        Me.Launch_Tab_TabControl.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        CType(Me.Launch_Priority_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        CType(Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LaunchTab_Game_launching2_Tab_ListView_ContextMenuStrip.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Game_Fixer_Tab_TabControl_Panel.SuspendLayout()
        Me.Game_Fixer_Tab_TabControl.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        CType(Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_White_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage30.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Settings_Tab_Main_TabControl_Panel.SuspendLayout()
        Me.Settings_Tab_Main_TabControl.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        CType(Me.Main_Feedback_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Main_Notification_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage29.SuspendLayout()
        Me.Activate_Panel1.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage33.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Tweaks_Panel.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Game_TabControl.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        CType(Me.Settings_Enable_Custom_Background_Color_Blue_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Settings_Enable_Custom_Background_Color_White_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Settings_Enable_Custom_Background_Text_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Settings_Enable_Custom_Background_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Game_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        CType(Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tab_Control_Diagnose_Tab_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage32.SuspendLayout()
        CType(Me.Tab_Control_Monitor_Tab_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage35.SuspendLayout()
        CType(Me.Tab_Control_Storage_Tab_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage37.SuspendLayout()
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.SuspendLayout()
        CType(Me.Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Booster_Tab_Custom_Panel.SuspendLayout()
        Me.Main_Notification_Panel.SuspendLayout()
        Me.Booster_Tab_Custom_Panel2.SuspendLayout()
        Me.GL2_Tab_Custom_Panel.SuspendLayout()
        Me.Game_Fixer_Riot_Vanguard_Custom_Panel.SuspendLayout()
        Me.Share_EGU_Custom_Panel.SuspendLayout()
        Me.MainMenuStrip.SuspendLayout()
        CType(Me.Tab_Control_Settings_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AD_Holder_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGU_Pro_Logo_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGU_Logo_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Main_TabControl
        '
        Me.Main_TabControl.Controls.Add(Me.TabPage1)
        Me.Main_TabControl.Controls.Add(Me.TabPage2)
        Me.Main_TabControl.Controls.Add(Me.TabPage3)
        Me.Main_TabControl.Controls.Add(Me.TabPage4)
        Me.Main_TabControl.Controls.Add(Me.TabPage5)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub

    Friend WithEvents Main_TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Amd_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents Nvidia_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents Battlenet_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents EA_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents Ubisoft_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents Epic_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents Steam_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Amd_Open_Folder_Label As System.Windows.Forms.Label
    Friend WithEvents Nvidia_Open_Folder_Label As System.Windows.Forms.Label
    Friend WithEvents Battlenet_Open_Folder_Label As System.Windows.Forms.Label
    Friend WithEvents EA_Open_Folder_Label As System.Windows.Forms.Label
    Friend WithEvents Ubisoft_Open_Folder_Label As System.Windows.Forms.Label
    Friend WithEvents Epic_Open_Folder_Label As System.Windows.Forms.Label
    Friend WithEvents Steam_Open_Folder_Label As System.Windows.Forms.Label
    Friend WithEvents Check_For_Updates_Label As System.Windows.Forms.Label
    Friend WithEvents Info_Textbox As System.Windows.Forms.TextBox
    Friend WithEvents Info_Textbox_Label As System.Windows.Forms.Label
    Friend WithEvents Helpful_Links_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SteamID_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Config_Button As System.Windows.Forms.Button
    Friend WithEvents Save_Data_Button As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Game_ListBox As System.Windows.Forms.ListBox
    Friend WithEvents Steam_ID3_Help_Label As System.Windows.Forms.Label
    Friend WithEvents Intel_Open_Folder_Label As System.Windows.Forms.Label
    Friend WithEvents Intel_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents AMD_Driver_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Nvidia_Driver_Open_Folder_Label As System.Windows.Forms.Label
    Friend WithEvents Nvidia_Driver_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents AMD_Driver_Open_Folder_Label As System.Windows.Forms.Label
    Friend WithEvents egu_version As System.Windows.Forms.Label
    Friend WithEvents ValdaNix_Label As System.Windows.Forms.Label
    Friend WithEvents Mods_Button As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Internet_Connection_Label As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Server_Status_Button As Button
    Friend WithEvents Label21 As Label
    Friend WithEvents Change_IP_Button As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents DNS_Clean_Button As Button
    Friend WithEvents Server_Status_Label As Label
    Friend WithEvents Server_Status_IP_TextBox As TextBox
    Friend WithEvents Server_Status_Quality_Label As Label
    Friend WithEvents Server_Status_Quality_TextBox As TextBox
    Friend WithEvents Server_Status_Quality_Button As Button
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Server_Status_Quality_TextBox1 As TextBox
    Friend WithEvents Server_Status_Ping_Label As Label
    Friend WithEvents Local_IP_Label As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Reset_Network_Adapter_Button As Button
    Friend WithEvents DNS_Clean_Label As Label
    Friend WithEvents Change_IP_Label As Label
    Friend WithEvents Reset_Network_Adapter_Label As Label
    Friend WithEvents Activate_Label As Label
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Launch_Force_Priority_CheckBox As CheckBox
    Friend WithEvents Launch_Browse_Button2 As Button
    Friend WithEvents Launch_TextBox2 As TextBox
    Friend WithEvents Launch_Force_Priority_Button As Button
    Friend WithEvents Launch_Add_Game_Button As Button
    Friend WithEvents Launch_TextBox1 As TextBox
    Friend WithEvents Launch_Game_Button As Button
    Friend WithEvents Launch_Priority_TrackBar As TrackBar
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Launch_Save_Priority_Setting_Button As Button
    Friend WithEvents Launch_Browse_Button1 As Button
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Launch_Priority_Label As Label
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents Launch_Games_ListBox As ListBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Launch_Remove_Game_Button As Button
    Friend WithEvents Force_Game_Priority_ListBox As ListBox
    Friend WithEvents Launch_Remove_Force_Game_Button As Button
    Friend WithEvents Label37 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Close_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label42 As Label
    Friend WithEvents Launch_Help_Label As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label47 As Label
    Friend WithEvents Clean_Game_Files_Button As Button
    Friend WithEvents Analyze_Clean_Game_Files_Button As Button
    Friend WithEvents Game_CheckedListBox As CheckedListBox
    Friend WithEvents Remove_Network_Adapter_CheckBox As CheckBox
    Friend WithEvents Label70 As Label
    Friend WithEvents Settings_Saved_Label2 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Game_Fixer_Fortnite_Label As Label
    Friend WithEvents Game_Fixer_Fortnite_Button As Button
    Friend WithEvents Label72 As Label
    Friend WithEvents Game_Fixer_Warzone_Label As Label
    Friend WithEvents Game_Fixer_Warzone_Button As Button
    Friend WithEvents Timer_Task As Timer
    Friend WithEvents Game_Fixer_Upgrade_PRO_Label As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Game_Fixer_Roblox_App_Label As Label
    Friend WithEvents Game_Fixer_Roblox_App_Button As Button
    Friend WithEvents Label79 As Label
    Friend WithEvents Game_Fixer_Locate_Browse_Button As Button
    Friend WithEvents Label78 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Game_Fixer_Launcher_Client_ComboBox As ComboBox
    Friend WithEvents Game_Fixer_Locate_Game_TextBox As TextBox
    Friend WithEvents Game_Fixer_Attempt_Fix_All_Games_Button As Button
    Friend WithEvents Game_Fixer_All_Games_Label As Label
    Friend WithEvents DirectX_Open_Folder_Label As Label
    Friend WithEvents DirectX_Clean_Button As Button
    Friend WithEvents Label80 As Label
    Friend WithEvents GPU_Tab_Graphics_Name_Label As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Tab_Control_Tweaks_Label As Label
    Friend WithEvents Tweaks_Apply_Button As Button
    Friend WithEvents Tweaks_Ultimate_Power_Plan_CheckBox As CheckBox
    Friend WithEvents Tweaks_Create_Restore_Point_Button As Button
    Friend WithEvents Tweaks_Xbox_Game_Bar_CheckBox As CheckBox
    Friend WithEvents Tweaks_MPO_CheckBox As CheckBox
    Friend WithEvents Label85 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Tweaks_Upgrade_PRO_Label As Label
    Friend WithEvents Game_Fixer_Attempt_Deep_Fix_All_Games_Button As Button
    Friend WithEvents Label87 As Label
    Friend WithEvents GPU_Tab_Graphics_Guides_Links_LinkLabel1 As LinkLabel
    Friend WithEvents GPU_Tab_Graphics_Guides_Links_LinkLabel3 As LinkLabel
    Friend WithEvents GPU_Tab_Graphics_Guides_Links_LinkLabel2 As LinkLabel
    Friend WithEvents Label88 As Label
    Friend WithEvents Settings_Auto_Update_CheckBox As CheckBox
    Friend WithEvents EGU_User_Plan_Label As Label
    Friend WithEvents Settings_Membership_Faq_Button As Button
    Friend WithEvents Tweaks_AVX_CheckBox As CheckBox
    Friend WithEvents Tweaks_Run_As_Admin_Label As Label
    Friend WithEvents Settings_Give_Feedback_Label As Label
    Friend WithEvents Settings_Clear_Cache_Windows_Startup_CheckBox As CheckBox
    Friend WithEvents Label89 As Label
    Friend WithEvents Settings_Upgrade_Button2 As Button
    Friend WithEvents Tweaks_Panel As Panel
    Friend WithEvents Label90 As Label
    Friend WithEvents MSStore_Clean_Button As Button
    Friend WithEvents Game_Files_Give_Feedback_Label As Label
    Friend WithEvents Clean_Tab_TabControl_Games_Label As Label
    Friend WithEvents Clean_Tab_TabControl_Panel As Panel
    Friend WithEvents Clean_Tab_TabControl As TabControl
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents Clean_Tab_TabControl_Graphics_Label As Label
    Friend WithEvents Clean_Tab_TabControl_Game_Launchers_Label As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Network_Tab_TabControl_Panel As Panel
    Friend WithEvents Network_Tab_TabControl As TabControl
    Friend WithEvents TabPage12 As TabPage
    Friend WithEvents TabPage13 As TabPage
    Friend WithEvents Network_Tab_TabControl_Server_Status_Label As Label
    Friend WithEvents Network_Tab_TabControl_Troubleshoot_Label As Label
    Friend WithEvents Remove_Network_Adapters_Label As Label
    Friend WithEvents Game_Fixer_Tab_TabControl_Panel As Panel
    Friend WithEvents Game_Fixer_Tab_TabControl As TabControl
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents TabPage15 As TabPage
    Friend WithEvents Game_Fixer_Backup_Folder_Button_Help_Label As Label
    Friend WithEvents Game_Fixer_Label_Trial3 As Label
    Friend WithEvents Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label As Label
    Friend WithEvents Game_Fixer_Tab_TabControl_Games_Label As Label
    Friend WithEvents Launch_Tab_TabControl_Panel As Panel
    Friend WithEvents Launch_Tab_TabControl As TabControl
    Friend WithEvents TabPage16 As TabPage
    Friend WithEvents TabPage17 As TabPage
    Friend WithEvents TabPage18 As TabPage
    Friend WithEvents Launch_Tab_TabControl_Windows_Launching_Label As Label
    Friend WithEvents Launch_Tab_TabControl_Force_Game_Priority_Label As Label
    Friend WithEvents Launch_Tab_TabControl_Game_Launching_Label As Label
    Friend WithEvents Tab_Control_Tweaks_Pro_Label As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Clean_Tab_Menu_Border_Panel As Panel
    Friend WithEvents Network_Tab_Menu_Border_Panel As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Game_Fixer_Tab_Menu_Border_Panel As Panel
    Friend WithEvents Launch_Tab_Game_Launch_Optimise_CheckBox As CheckBox
    Friend WithEvents Settings_Current_Subscription_Label As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Settings_Contact_Us_Label As Label
    Friend WithEvents Settings_EGU_PRO_Show_Product_key_Label As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Settings_Tab_Panel As Panel
    Friend WithEvents TabPage19 As TabPage
    Friend WithEvents Label19 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Software_CheckedListBox As CheckedListBox
    Friend WithEvents Clean_Software_Button As Button
    Friend WithEvents Analyze_Clean_Software_Button As Button
    Friend WithEvents Clean_Tab_TabControl_Apps_Label As Label
    Friend WithEvents Game_Fixer_Tab_TabControl_Emulators_Label As Label
    Friend WithEvents TabPage20 As TabPage
    Friend WithEvents Emulator_Fixer_BlueStacksX_Button As Button
    Friend WithEvents Emulator_Fixer_BlueStacksX_Label As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Emulator_Fixer_GameLoop_Button As Button
    Friend WithEvents Emulator_Fixer_GameLoop_Label As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Emulator_Fixer_Backup_Folder_Button As Button
    Friend WithEvents Emulator_Fixer_NoxPlayer_Button As Button
    Friend WithEvents Emulator_Fixer_NoxPlayer_Label As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Game_Fixer_Upgrade_PRO_Label2 As Label
    Friend WithEvents Game_Fixer_Upgrade_PRO_Label3 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Launch_Tab_TabControl_Game_Launching2_Label As Label
    Friend WithEvents TabPage21 As TabPage
    Friend WithEvents LaunchTab_Game_launching2_Tab_Steam_Label As Label
    Friend WithEvents LaunchTab_Game_launching2_Tab_ListView As ListView
    Friend WithEvents Tweaks_Clear_Cache_Memory_Button As Button
    Friend WithEvents ImageList As ImageList
    Friend WithEvents Settings_GL2_Show_Non_Detected_Games_CheckBox As CheckBox
    Friend WithEvents Settings_Startup_Tab_ComboBox2 As ComboBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Settings_Startup_Tab_ComboBox1 As ComboBox
    Friend WithEvents LaunchTab_Game_launching2_Tab_All_Games_Label As Label
    Friend WithEvents LaunchTab_Game_launching2_Tab_EA_App_Label As Label
    Friend WithEvents LaunchTab_Game_launching2_Tab_Xbox_App_Label As Label
    Friend WithEvents Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox As CheckBox
    Friend WithEvents Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox As CheckBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Settings_GL2_DesktopGL2Forms_Opacity_TrackBar As TrackBar
    Friend WithEvents TabPage22 As TabPage
    Friend WithEvents Game_Points_Label As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Game_TabControl_Upgrades_Label As Label
    Friend WithEvents Tab_Control_Game_Progress_Label As Label
    Friend WithEvents Game_PictureBox As PictureBox
    Friend WithEvents Game_Idle_Timer_Button As Button
    Friend WithEvents Game_Timer As Timer
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Game_TabControl_Unlocks_Label As Label
    Friend WithEvents Game_Upgrade_Points_Per_Click_Button As Button
    Friend WithEvents Game_Points_Per_Click_Label As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Game_TabControl As TabControl
    Friend WithEvents TabPage23 As TabPage
    Friend WithEvents TabPage24 As TabPage
    Friend WithEvents Settings_Enable_Light_Theme_CheckBox As CheckBox
    Friend WithEvents Settings_Enable_Custom_Background_Color_CheckBox As CheckBox
    Friend WithEvents Game_ColorDialog As ColorDialog
    Friend WithEvents Settings_Enable_Custom_Background_Color_PictureBox As PictureBox
    Friend WithEvents Settings_Enable_Custom_Background_Text_Color_PictureBox As PictureBox
    Friend WithEvents Settings_Enable_Custom_Background_Text_Color_CheckBox As CheckBox
    Friend WithEvents Settings_Enable_Custom_Background_Color_White_PictureBox As PictureBox
    Friend WithEvents Settings_Enable_Custom_Background_Color_Blue_PictureBox As PictureBox
    Friend WithEvents Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox As CheckBox
    Friend WithEvents Label45 As Label
    Friend WithEvents TabPage25 As TabPage
    Friend WithEvents LaunchTab_Game_launching2_Tab_Ubisoft_App_Label As Label
    Friend WithEvents Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox As CheckBox
    Friend WithEvents Custom_Game_Fixer_ProgressBar As ProgressBar
    Friend WithEvents Emulators_Fixer_ProgressBar As ProgressBar
    Friend WithEvents Games_Fixer_ProgressBar As ProgressBar
    Friend WithEvents Game_Files_Tab_Border_Panel As Panel
    Friend WithEvents Label48 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label56 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Booster_Tab_HDD_ProgressBar As ProgressBar
    Friend WithEvents Label66 As Label
    Friend WithEvents Booster_Tab_Ram_ProgressBar As ProgressBar
    Friend WithEvents Label61 As Label
    Friend WithEvents Booster_Tab_Gaming_Graphics_ProgressBar As ProgressBar
    Friend WithEvents Label60 As Label
    Friend WithEvents Booster_Tab_Graphics_ProgressBar As ProgressBar
    Friend WithEvents Label57 As Label
    Friend WithEvents Booster_Tab_CPU_ProgressBar As ProgressBar
    Friend WithEvents Label73 As Label
    Friend WithEvents Booster_Tab_Overall_ProgressBar As ProgressBar
    Friend WithEvents Tab_Control_Game_Booster_Label As Label
    Friend WithEvents Booster_Tab_Overall_ProgressBar_Value_Label As Label
    Friend WithEvents Booster_Tab_HDD_ProgressBar_Value_Label As Label
    Friend WithEvents Booster_Tab_Ram_ProgressBar_Value_Label As Label
    Friend WithEvents Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label As Label
    Friend WithEvents Booster_Tab_Graphics_ProgressBar_Value_Label As Label
    Friend WithEvents Booster_Tab_CPU_ProgressBar_Value_Label As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Booster_Tab_Stop_Windows_Services_CheckBox As CheckBox
    Friend WithEvents Booster_Tab_Stop_Windows_Explorer_CheckBox As CheckBox
    Friend WithEvents Booster_Tab_Close_Web_Browsers_CheckBox As CheckBox
    Friend WithEvents Booster_Tab_Game_Boost_Mode_Button As Button
    Friend WithEvents Booster_Tab_Reduce_Priority_CheckBox As CheckBox
    Friend WithEvents Booster_Tab_Change_Power_Plan_CheckBox As CheckBox
    Friend WithEvents Booster_Tab_Sign_Out_User_Profiles_CheckBox As CheckBox
    Friend WithEvents Booster_Tab_Game_Boost_Mode_Button_Label As Label
    Friend WithEvents Booster_Tab_Game_Boost_Mode_ProgressBar As ProgressBar
    Friend WithEvents Booster_Tab_Custom_Close_Services_CheckBox As CheckBox
    Friend WithEvents Booster_Tab_Custom_Close_Programs_CheckBox As CheckBox
    Friend WithEvents Booster_Tab_Custom_Close_Programs_Button As Button
    Friend WithEvents Booster_Tab_Custom_Close_Services_Button As Button
    Friend WithEvents Booster_Tab_Custom_Panel As Panel
    Friend WithEvents Booster_Tab_Custom_Panel_Close_Label As Label
    Friend WithEvents Booster_Tab_Custom_Panel_TextBox As TextBox
    Friend WithEvents Booster_Tab_Custom_Panel_Add_Button As Button
    Friend WithEvents Booster_Tab_Custom_Panel_Remove_Button As Button
    Friend WithEvents Booster_Tab_Custom_Panel_ListBox1 As ListBox
    Friend WithEvents Booster_Tab_Custom_Panel_Label As Label
    Friend WithEvents Booster_Tab_Close_GPU_Panels_CheckBox As CheckBox
    Friend WithEvents Tab_Control_Community_Label As Label
    Friend WithEvents Booster_Tab_Custom_Panel_ListBox2 As ListBox
    Friend WithEvents Tab_Control_Settings_PictureBox As PictureBox
    Friend WithEvents Label83 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Booster_Tab_Windows_Game_Mode_CheckBox As CheckBox
    Friend WithEvents Label91 As Label
    Friend WithEvents Booster_Tab_Pause_Windows_Updates_CheckBox As CheckBox
    Friend WithEvents Game_Fixer_Tab_TabControl_GameLauncher_Label As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Booster_Tab_Show_GB_Bar_CheckBox As CheckBox
    Friend WithEvents Settings_GL2_Enable_Game_Booster_CheckBox As CheckBox
    Friend WithEvents Label94 As Label
    Friend WithEvents Game_Booster_Timer As Timer
    Friend WithEvents Label95 As Label
    Friend WithEvents Booster_Tab_Game_Booster_All_Time_Label As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents LaunchTab_Game_launching2_Tab_ListView_ContextMenuStrip As ContextMenuStrip
    Friend WithEvents ClearGameCacheToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label97 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Main_Notification_PictureBox As PictureBox
    Friend WithEvents Main_Notification_Panel As Panel
    Friend WithEvents Main_Notification_Close_Label As Label
    Friend WithEvents Main_Notification_RichTextBox As RichTextBox
    Friend WithEvents Game_Fixer_Do_Whatever_To_Fix_CheckBox As CheckBox
    Friend WithEvents Start_EGU_As_Admin_Button As Button
    Friend WithEvents Label101 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Main_Notification_PictureBox_Label As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Game_Fixer_Tab_TabControl_Dead_Pixel_Label As Label
    Friend WithEvents Main_Feedback_PictureBox As PictureBox
    Friend WithEvents TabPage26 As TabPage
    Friend WithEvents Dead_PixelTab_Start_Test_Button As System.Windows.Forms.Button
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Dead_PixelTab_Start_Test_Custom_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Orange_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Pink_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Yellow_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Blue_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Green_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Red_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Black_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_White_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Dead_PixelTab_Run_Fixer_Button As System.Windows.Forms.Button
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Dead_Pixel_Tab_Border_Panel As System.Windows.Forms.Panel
    Friend WithEvents Booster_Tab_Game_Boost_Auto_Games_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Booster_Tab_Custom_Auto_Games_Button As System.Windows.Forms.Button
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Booster_Tab_Custom_Panel_ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Game_Booster_Auto_Game_Detect_Timer As System.Windows.Forms.Timer
    Friend WithEvents Booster_Tab_Game_Boost_Auto_Games_Label As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents AttemptFixGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Screenshots_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Steam_Screenshots_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ubisoft_Screenshots_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Game_Boost_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Booster_Tab_Free_Memory_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Booster_Tab_Custom_Auto_Free_Memory_Button As System.Windows.Forms.Button
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Booster_Tab_Auto_Free_Memory_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Game_Booster_Auto_Free_Memory_Timer As System.Windows.Forms.Timer
    Friend WithEvents Booster_Tab_Custom_Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Booster_Tab_Custom_Panel2_ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Booster_Tab_Custom_Panel2_Close_Label As System.Windows.Forms.Label
    Friend WithEvents Booster_Tab_Custom_Panel2_Save_Button As System.Windows.Forms.Button
    Friend WithEvents GameFiles_Tab_SaveData_Backup_Button As System.Windows.Forms.Button
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents LaunchTab_Game_launching2_Tab_Roblox_Label As Label
    Friend WithEvents Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox As CheckBox
    Friend WithEvents AddRobloxGameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GL2_Tab_Custom_Panel As Panel
    Friend WithEvents Label118 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents GL2_Tab_Custom_Panel_Roblox_ID_TextBox As TextBox
    Friend WithEvents Label116 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents GL2_Tab_Custom_Panel_Close_Label As Label
    Friend WithEvents GL2_Tab_Custom_Panel_Roblox_Name_TextBox As TextBox
    Friend WithEvents GL2_Tab_Custom_Panel_Add_Button As Button
    Friend WithEvents LaunchTab_Game_launching2_Tab_RobloxListView As ListView
    Friend WithEvents LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents GL2_Tab_Custom_Panel_Roblox_Game_ComboBox As ComboBox
    Friend WithEvents Tweaks_Enable_Windows_Builtin_Admin_Button As Button
    Friend WithEvents Settings_Ubisoft_Connect_Path_TextBox As TextBox
    Friend WithEvents Label119 As Label
    Friend WithEvents Settings_Ubisoft_Connect_Path_TextBox_Browse_Label As Label
    Friend WithEvents SaveDataBackup_Backup_Path_Browse_Button_Label As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents SaveDataBackup_Backup_Path_TextBox As TextBox
    Friend WithEvents SaveDataBackup_Backup_Path_Backup_Button As Button
    Friend WithEvents SaveDataBackup_Games_Backup_CheckedListBox As CheckedListBox
    Friend WithEvents Label122 As Label
    Friend WithEvents FolderBrowserDialog As FolderBrowserDialog
    Friend WithEvents Settings_Tab_Main_TabControl_Panel As Panel
    Friend WithEvents Settings_Tab_Main_TabControl As TabControl
    Friend WithEvents TabPage28 As TabPage
    Friend WithEvents TabPage29 As TabPage
    Friend WithEvents Settings_Tab_TabControl_Activate_Label As Label
    Friend WithEvents Settings_Tab_TabControl_Settings_Label As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Game_Launchers_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Steam_Launcher_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EA_App_Launcher_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UbisoftConnect_Launcher_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Epic_Games_Launcher_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BattleNet_Launcher_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Tweaks_Hibernate_FastStartUp_CheckBox As CheckBox
    Friend WithEvents Tweaks_Notifications_CheckBox As CheckBox
    Friend WithEvents Ubisoft_Analyze_Button As Button
    Friend WithEvents Steam_Analyze_Button As Button
    Friend WithEvents Epic_Analyze_Button As Button
    Friend WithEvents EA_Analyze_Button As Button
    Friend WithEvents Battlenet_Analyze_Button As System.Windows.Forms.Button
    Friend WithEvents Game_Fixer_Riot_Vanguard_Button As System.Windows.Forms.Button
    Friend WithEvents Game_Fixer_Riot_Vanguard_Label As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Game_Fixer_Riot_Vanguard_Textbox_Browse_Label As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Game_Fixer_Riot_Vanguard_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label As System.Windows.Forms.Label
    Friend WithEvents Game_Fixer_Riot_Vanguard_Custom_Panel As System.Windows.Forms.Panel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button As System.Windows.Forms.Button
    Friend WithEvents RiotClient_Analyze_Button As System.Windows.Forms.Button
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents RiotClient_Clean_Button As System.Windows.Forms.Button
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents GameLauncher_Fixer_ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Game_Fixer_Upgrade_PRO_Label4 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents GameLauncher_Fixer_Backup_Folder_Button As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents GameLauncher_Fixer_RiotClient_Button As System.Windows.Forms.Button
    Friend WithEvents GameLauncher_Fixer_RiotClient_Label As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button As System.Windows.Forms.Button
    Friend WithEvents GameFiles_Tab_IGPU_Detect_Label As System.Windows.Forms.Label
    Friend WithEvents Settings_Disable_System_Tray_Update_Notification_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SaveDataBackup_Save_Selection_Button As Button
    Friend WithEvents SaveDataBackup_Enable_Auto_Backups_CheckBox As CheckBox
    Friend WithEvents Auto_Backup_Timer As Timer
    Friend WithEvents Label93 As Label
    Friend WithEvents Share_EGU_Unlock_Pro_Features_Button_Label As Label
    Friend WithEvents Share_EGU_Custom_Panel As Panel
    Friend WithEvents Share_EGU_Custom_Panel_Copy_Link_Button As Button
    Friend WithEvents Label125 As Label
    Friend WithEvents Label135 As Label
    Friend WithEvents Share_EGU_Custom_Panel_Close_Label As Label
    Friend WithEvents Share_EGU_Custom_Panel_Verify_Button As Button
    Friend WithEvents Share_EGU_Custom_Panel_Verify_TextBox As TextBox
    Friend WithEvents Share_EGU_Custom_Panel_Share_Label As Label
    Friend WithEvents Label140 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents Label141 As Label
    Friend WithEvents Label143 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents TabPage31 As TabPage
    Friend WithEvents Tab_Control_Diagnose_Label As Label
    Friend WithEvents Tab_Control_Diagnose_Tab_WER_Check_Button As Button
    Friend WithEvents Tab_Control_Diagnose_Tab_Error_Check_Button As Button
    Friend WithEvents Tab_Control_Diagnose_Tab_LabelSummary As Label
    Friend WithEvents Tab_Control_Diagnose_Tab_RichTextBox As RichTextBox
    Friend WithEvents Tab_Control_Diagnose_Tab_DataGridView As DataGridView
    Friend WithEvents Tab_Control_Diagnose_Tab_CheckBoxWarnings As CheckBox
    Friend WithEvents Tab_Control_Diagnose_Tab_CheNumericUpDownDays As NumericUpDown
    Friend WithEvents Label120 As Label
    Friend WithEvents Tab_Control_Monitor_Label As Label
    Friend WithEvents TabPage32 As TabPage
    Friend WithEvents Price_Monitor_Timer As Timer
    Friend WithEvents Tab_Control_Monitor_TextBoxAppId As TextBox
    Friend WithEvents Tab_Control_Monitor_Tab_DataGridView As DataGridView
    Friend WithEvents Tab_Control_Monitor_TextBoxTargetPrice As TextBox
    Friend WithEvents Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox As CheckBox
    Friend WithEvents Tab_Control_Monitor_TextBoxPriceAlertName As TextBox
    Friend WithEvents Tab_Control_Monitor_Tab_DataGridView_Add_Button As Button
    Friend WithEvents Tab_Control_Monitor_Tab_DataGridView_Remove_Button As Button
    Friend WithEvents Label139 As Label
    Friend WithEvents Label145 As Label
    Friend WithEvents Settings_Resource_Monitor_Alerts_CheckBox As CheckBox
    Friend WithEvents Resource_Monitor_Alerts_Timer As Timer
    Friend WithEvents TabPage33 As TabPage
    Friend WithEvents Resource_Monitor_Log_RichTextBox As RichTextBox
    Friend WithEvents Settings_Tab_TabControl_Resource_Monitor_Alerts_Label As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents ComputerSluggish_Label As Label
    Friend WithEvents Network_Tab_TabControl_Ping_Tool_Label As Label
    Friend WithEvents TabPage34 As TabPage
    Friend WithEvents Ping_Tool_CheckedListBox As CheckedListBox
    Friend WithEvents Ping_Tool_DataGridView As DataGridView
    Friend WithEvents Ping_Tool_Start_Button As Button
    Friend WithEvents Label147 As Label
    Friend WithEvents Tab_Control_Diagnose_Resource_Monitor_Check_Button As Button
    Friend WithEvents Main_Upgrade_Pro_Button As Button
    Friend WithEvents TabPage35 As TabPage
    Friend WithEvents Tab_Control_Storage_Tab_Analyze_Button As Button
    Friend WithEvents Tab_Control_Storage_Tab_DataGridView As DataGridView
    Friend WithEvents Tab_Control_Storage_Tab_ProgressBar As ProgressBar
    Friend WithEvents Tab_Control_Storage_Tab_Status_Label As Label
    Friend WithEvents Tab_Control_Storage_Tab_Cancel_Button As Button
    Friend WithEvents Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox As CheckBox
    Friend WithEvents Label148 As Label
    Friend WithEvents Tab_Control_Game_Data_Label As Label
    Friend WithEvents Clean_Tab_TabControl_Cleaner_Label As Label
    Friend WithEvents TabPage36 As TabPage
    Friend WithEvents CleanerTab_Analyze_Button As Button

End Class
