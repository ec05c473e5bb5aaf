''' <summary>
''' Holds process-wide shared state: standard folder paths read from Environment special folders,
''' launcher and GPU cache paths built from them, and string flags, counters and text values that
''' other code reads and overwrites. Module fields initialize in declaration order when the module
''' is first touched, so every path built from localappdata or programdata sees those values already
''' filled in. Most flags are Strings holding "True", "False" or digit text rather than Booleans or
''' numbers, so readers must compare against that exact text. The Ubisoft cache path reads a Form1
''' control during this same initialization, so it captures the text box content at that moment
''' only.
''' </summary>
Public Module globalvariables
    ' ---------------------------
    ' Build flavour (MS Store vs Website)
    ' ---------------------------
    Public ReadOnly IsMSStoreBuild As Boolean = IsMicrosoftStoreVersion()

    ''' <summary>
    ''' Checks for a marker file next to the executable on every call, while IsMSStoreBuild caches
    ''' the first result at module initialization, so later changes to the file only show through a
    ''' direct call.
    ''' </summary>
    Public Function IsMicrosoftStoreVersion() As Boolean
        Try
            Return IO.File.Exists(IO.Path.Combine(Application.StartupPath, "msstore.txt"))
        Catch
            ' Any exception from building the path or probing the file counts as a non-Store build
            ' instead of failing module initialization.
            Return False
        End Try
    End Function
    ' ---------------------------
    'LOCAL
    ' ---------------------------
    Public localappdata As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
    ' ---------------------------
    'PROGRAMDATA
    ' ---------------------------
    Public programdata As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
    ' ---------------------------
    'USER PROFILE
    ' ---------------------------
    Public userprofile As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
    ' ---------------------------
    'USER DOCUMENTS 
    ' ---------------------------
    Public userdocuments As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    ' ---------------------------
    'USER APPDATA ROAMING
    ' ---------------------------
    Public userappdataroaming As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    '------------
    'WINDOWSFOLDER
    '------------
    Public windowsfolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Windows)
    ' ---------------------------
    ' SteamCachePath globalvariable
    ' ---------------------------
    Public steampath As String = localappdata & "\steam\htmlcache\"
    ' ---------------------------
    ' EpicGamesLauncherCachepath 
    ' ---------------------------
    Public epicgamespath As String = localappdata & "\EpicGamesLauncher\Saved\"
    ''' <summary>
    ''' The three webcache folders sit inside epicgamespath, so clearing the parent also covers
    ''' them. Each path ends in a backslash so callers can append file names directly.
    ''' </summary>
    Public epicgamespath1 As String = localappdata & "\EpicGamesLauncher\Saved\webcache\"
    Public epicgamespath2 As String = localappdata & "\EpicGamesLauncher\Saved\webcache_4147\"
    Public epicgamespath3 As String = localappdata & "\EpicGamesLauncher\Saved\webcache_4430\"
    ' ---------------------------
    ' UbisoftConnectLauncherPath globalvariable
    ' ---------------------------
    Public ubisoftconnectTextBoxpath As String = Form1.Settings_Ubisoft_Connect_Path_TextBox.Text.Replace("UbisoftConnect.exe", "cache\")
    ''' <summary>
    ''' Strings are immutable, so this holds the same text as ubisoftconnectTextBoxpath until one of
    ''' them is reassigned. If the text box lacked the executable name, Replace leaves its text
    ''' unchanged, and an empty box gives an empty path. For example, "D:\X\UbisoftConnect.exe"
    ''' becomes "D:\X\cache\".
    ''' </summary>
    Public ubisoftconnectpath As String = ubisoftconnectTextBoxpath
    ' ---------------------------
    ' EA AppCacheFilesPath globalvariable
    ' ---------------------------
    Public eaapppath As String = programdata & "\" & "EA Desktop\"
    ' ---------------------------
    ' BattleNetAppCacheFilesPath globalvariable
    ' ---------------------------
    Public battlenetapppath As String = programdata & "\" & "Blizzard Entertainment\Battle.net\Cache\"
    ' ---------------------------
    ' RiotClientAppCacheFilesPath globalvariable
    ' ---------------------------
    Public riotclientapppath As String = localappdata & "\" & "Riot Games\Riot Client\Crashes\"
    ''' <summary>
    ''' The Crashes, HttpCache and Logs folders are siblings under the same client folder and are
    ''' kept as separate paths.
    ''' </summary>
    Public riotclientapppath1 As String = localappdata & "\" & "Riot Games\Riot Client\HttpCache\"
    Public riotclientapppath2 As String = localappdata & "\" & "Riot Games\Riot Client\Logs\"
    ' ---------------------------
    ' NVIDIAAppCacheFilesPath globalvariable
    ' ---------------------------
    Public nvidiapath As String = localappdata & "\" & "NVIDIA\"
    Public nvidiapath1 As String = localappdata & "\" & "NVIDIA\DXCache\"
    Public nvidiapath2 As String = localappdata & "\" & "NVIDIA\GLCache\"
    ''' <summary>
    ''' This one sits under a different top folder than nvidiapath, so clearing nvidiapath does not
    ''' reach it.
    ''' </summary>
    Public nvidiapath3 As String = localappdata & "\" & "NVIDIA Corporation\NV_Cache\"
    ' ---------------------------
    ' AMDAppCacheFilesPath globalvariable
    ' ---------------------------
    Public amdpath As String = localappdata & "\" & "AMD\"
    Public amdpath1 As String = localappdata & "\" & "AMD\DX9Cache\"
    Public amdpath2 As String = localappdata & "\" & "AMD\DXCache\"
    Public amdpath3 As String = localappdata & "\" & "AMD\DXcCache\"
    Public amdpath4 As String = localappdata & "\" & "AMD\GLCache\"
    ''' <summary>
    ''' Every AMD cache folder here lies inside amdpath, each named for one shader cache type.
    ''' </summary>
    Public amdpath5 As String = localappdata & "\" & "AMD\VkCache\"
    ' ---------------------------
    ' IntelAppCacheFilesPath globalvariable
    ' ---------------------------
    Public intelpath As String = localappdata & "low" & "\" & "Intel\ShaderCache\"
    ' --- GPU Driver Installer FilePaths
    Public nvidiadriverpath As String = "C:\NVIDIA\"
    ''' <summary>
    ''' Both driver installer folders are fixed to drive C and do not follow the user's profile or
    ''' system drive.
    ''' </summary>
    Public amddriverpath As String = "C:\AMD\"
    ' ---------------------------
    ' CONFIG
    ' ---------------------------
    Public NewConfigFile As String = "False"
    ' ---------------------------
    ' ADPOPUP SYSTEM
    ' ---------------------------
    Public adpopupdate As String = "Not Shown"
    ''' <summary>
    ''' Kept as digit text, not a number, so checks must compare strings such as "0".
    ''' </summary>
    Public pushadpopup As String = "0"
    Public ADPOPUPHolderPictureBoxURLPath As String = ""
    ''' <summary>
    ''' Holds "True" or "False" as text, like the other window flags in this module.
    ''' </summary>
    Public ADPOPUpWindowShow As String = "False"
    Public ADHolderPictureBoxURLPath As String = ""
    '-----------------------
    'GAME LEVEL SYSTEM(REMOVED AFTER 1.4)
    '-----------------------
    Public CurrentGameLevel As Integer = "0"
    ''' <summary>
    ''' These Integer fields start from string literals that VB converts at module initialization,
    ''' so "1" becomes 1. Non-numeric text here would throw when the module loads.
    ''' </summary>
    Public CurrentGamePoints As Integer = "1"
    Public GamePointsPerClick As Integer = "1"
    '-----------------------
    'SIDEBAR INFO
    '-----------------------
    Public EGUStartedWithWindows As String = "False"
    ' "True" from the moment Load schedules the start-with-Windows game until Timer_Task starts it.
    Public StartupGameLaunchDue As String = "False"
    ''' <summary>
    ''' Another text flag that starts as "False".
    ''' </summary>
    Public EGUFirstLoadDontSave As String = "False"
    ' ---------------------------
    ' UPDATE SYSTEM variables
    ' ---------------------------
    Public feedbackpopupdate As String = "Not Shown"
    ''' <summary>
    ''' MustUpdateEGU and NewUpdateFormShown both start as "False" and change only when assigned.
    ''' </summary>
    Public MustUpdateEGU As String = "False"
    Public NewUpdateFormShown As String = "False"
    ' ---------------------------
    ' NOTIFICATIONS SYSTEM
    ' ---------------------------
    Public NotificationsCurrentTask As String = ""
    ''' <summary>
    ''' Holds text, so "True" must match exactly to count as enabled.
    ''' </summary>
    Public ClearCacheFilesOnWindowsStartup As String = "False"
    '-----------------------
    'VERIFY EGU SHARE ONLY ONCE FOR EVERY USER IF GOTO USE.VB & per computer and not per person.
    '-----------------------
    Public EGUShareVerified As String = "False"
    ' ---------------------------
    ' PRO/PREMIUM VARIABLES 
    ' ---------------------------
    Public ProLifetimePrice As String = "Error"
    ''' <summary>
    ''' These are placeholder texts ("Error", "N/A") until real values are assigned, so any display
    ''' shows them as they are.
    ''' </summary>
    Public ProYearlyPrice As String = "Error"
    Public ProMonthlyPrice As String = "Error"
    Public EGUProProductKey As String = "N/A"
    ' ---------------------------
    ' APP GLOBAL VARIABLES
    ' ---------------------------
    Public GL2AllGamesLabelSelected As String = "False"
    ''' <summary>
    ''' Digit text counting enabled widgets, stored as a String.
    ''' </summary>
    Public GL2WidgetsCurrentlyEnabled As String = "0"
    Public Booster_Tab_Custom_Programs_List As String = ""
    Public Booster_Tab_Custom_Services_List As String = ""
    ''' <summary>
    ''' Starts empty, so an empty string means no power plan GUID has been recorded yet.
    ''' </summary>
    Public currentpowerplanguid As String = ""
    Public CurrentGameModeOption As String = ""
    Public CurrentGPUPanelPath As String = ""
    Public GlobalCommunityShow As String = "False"
    ''' <summary>
    ''' Both community and in-app-file flags start as "False" text.
    ''' </summary>
    Public GlobalReadInAppFile As String = "False"
    ' ---------------------------
    ' GameBoosterTimer 
    ' ---------------------------
    Public AmountGameBoosterTimerRuns As Integer = "900000"
    ' ---------------------------
    ' FreeMemoryTimer 
    ' ---------------------------
    Public FreeMemoryTimerRuns As Integer = "0"
    ' ---------------------------
    ' HardDrive Information Timer 
    ' ---------------------------
    Public AllHardDrives As IO.DriveInfo() = IO.DriveInfo.GetDrives()
    '------------
    'CHECK FOR UPDATES
    '------------
    Public EGULatestVersion As String = "0.0.0.0"
    '------------
    'USERS ADD CUSTOM PATHS INTO COMBOBOX AND RESETCACHEFILES SUB'S
    '------------
    Public UserCustomJunkPaths As String = ""
    ''' <summary>
    ''' Starts as "unknown" until a tab name is stored.
    ''' </summary>
    Public CurrentTab As String = "unknown"
    '------------
    'GLOBAL.BindingSource.ActivatePro para so we can test/push updates on stable 1.3 branch
    '------------
    Public GlobalActivatePro As String = "False"
    '------------
    'AUTO SAVE
    '------------
    Public AutoSave As Integer = 0
End Module
