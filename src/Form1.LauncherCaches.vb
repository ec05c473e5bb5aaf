Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds a line per folder to Info_Textbox with what cleaning it would free. Nothing is
    ''' deleted.
    ''' </summary>
    Private Sub AnalyzeCacheFolders(ParamArray folders As String())
        For Each folder As String In folders
            AnalyzeFolderContents(folder)
        Next
    End Sub

    ''' <summary>
    ''' Empties each folder, keeping the folder itself, then says so. While Form1_Load clears the
    ''' caches on Windows startup (ClearCacheFilesOnWindowsStartup = "True") no message is shown;
    ''' the notifications window lists what was removed instead.
    ''' </summary>
    Private Sub CleanCacheFolders(name As String, ParamArray folders As String())
        For Each folder As String In folders
            DeleteFolderContents(folder)
        Next
        If ClearCacheFilesOnWindowsStartup <> "True" Then
            MessageBox.Show(name & " files removed!", "Easy Gamer Utility")
        End If
    End Sub

    ''' <summary>
    ''' Opens the folder through explorer.exe. The path goes quoted and without its trailing
    ''' backslash, which Windows reads the same way and Mono's argument parser does not drop.
    ''' </summary>
    Friend Sub OpenFolderInExplorer(folder As String)
        Process.Start("explorer.exe", """" & folder.TrimEnd("\"c) & """")
    End Sub

    'Game launchers
    Private Sub Steam_Analyze_Button_Click(sender As Object, e As EventArgs) Handles Steam_Analyze_Button.Click
        AnalyzeCacheFolders(steampath)
    End Sub

    Private Sub Steam_Clean_Button_Click(sender As Object, e As EventArgs) Handles Steam_Clean_Button.Click
        CleanCacheFolders("Steam cache", steampath)
    End Sub

    Private Sub Steam_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles Steam_Open_Folder_Label.Click
        OpenFolderInExplorer(steampath)
    End Sub

    ' epicgamespath holds the three webcache folders (epicgamespath1..3), so it covers them.
    Private Sub Epic_Analyze_Button_Click(sender As Object, e As EventArgs) Handles Epic_Analyze_Button.Click
        AnalyzeCacheFolders(epicgamespath)
    End Sub

    Private Sub Epic_Clean_Button_Click(sender As Object, e As EventArgs) Handles Epic_Clean_Button.Click
        CleanCacheFolders("Epic Games Launcher cache", epicgamespath)
    End Sub

    Private Sub Epic_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles Epic_Open_Folder_Label.Click
        OpenFolderInExplorer(epicgamespath)
    End Sub

    Private Sub Ubisoft_Analyze_Button_Click(sender As Object, e As EventArgs) Handles Ubisoft_Analyze_Button.Click
        AnalyzeCacheFolders(ubisoftconnectpath)
    End Sub

    Private Sub Ubisoft_Clean_Button_Click(sender As Object, e As EventArgs) Handles Ubisoft_Clean_Button.Click
        CleanCacheFolders("Ubisoft Connect cache", ubisoftconnectpath)
    End Sub

    Private Sub Ubisoft_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles Ubisoft_Open_Folder_Label.Click
        OpenFolderInExplorer(ubisoftconnectpath)
    End Sub

    Private Sub EA_Analyze_Button_Click(sender As Object, e As EventArgs) Handles EA_Analyze_Button.Click
        AnalyzeCacheFolders(eaapppath)
    End Sub

    Private Sub EA_Clean_Button_Click(sender As Object, e As EventArgs) Handles EA_Clean_Button.Click
        CleanCacheFolders("EA App cache", eaapppath)
    End Sub

    Private Sub EA_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles EA_Open_Folder_Label.Click
        OpenFolderInExplorer(eaapppath)
    End Sub

    Private Sub Battlenet_Analyze_Button_Click(sender As Object, e As EventArgs) Handles Battlenet_Analyze_Button.Click
        AnalyzeCacheFolders(battlenetapppath)
    End Sub

    Private Sub Battlenet_Clean_Button_Click(sender As Object, e As EventArgs) Handles Battlenet_Clean_Button.Click
        CleanCacheFolders("Battle.net cache", battlenetapppath)
    End Sub

    Private Sub Battlenet_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles Battlenet_Open_Folder_Label.Click
        OpenFolderInExplorer(battlenetapppath)
    End Sub

    Private Sub RiotClient_Analyze_Button_Click(sender As Object, e As EventArgs) Handles RiotClient_Analyze_Button.Click
        AnalyzeCacheFolders(riotclientapppath, riotclientapppath1, riotclientapppath2)
    End Sub

    Private Sub RiotClient_Clean_Button_Click(sender As Object, e As EventArgs) Handles RiotClient_Clean_Button.Click
        CleanCacheFolders("Riot Client cache", riotclientapppath, riotclientapppath1, riotclientapppath2)
    End Sub

    ''' <summary>
    ''' The Microsoft Store keeps its cache to itself; Windows' own wsreset clears it and then
    ''' opens the Store.
    ''' </summary>
    Private Sub MSStore_Clean_Button_Click(sender As Object, e As EventArgs) Handles MSStore_Clean_Button.Click
        RunWindowsCommand("wsreset")
    End Sub

    'Graphics. Form1_Load enables these clean buttons only when their folder has content, and
    'clicks them itself when clearing the caches on Windows startup.
    ' nvidiapath3 sits under "NVIDIA Corporation", outside nvidiapath, so it is listed on its own.
    Private Sub Nvidia_Clean_Button_Click(sender As Object, e As EventArgs) Handles Nvidia_Clean_Button.Click
        CleanCacheFolders("NVIDIA cache", nvidiapath1, nvidiapath2, nvidiapath3)
    End Sub

    Private Sub Nvidia_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles Nvidia_Open_Folder_Label.Click
        OpenFolderInExplorer(nvidiapath)
    End Sub

    Private Sub Amd_Clean_Button_Click(sender As Object, e As EventArgs) Handles Amd_Clean_Button.Click
        CleanCacheFolders("AMD cache", amdpath1, amdpath2, amdpath3, amdpath4, amdpath5)
    End Sub

    Private Sub Amd_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles Amd_Open_Folder_Label.Click
        OpenFolderInExplorer(amdpath)
    End Sub

    Private Sub Intel_Clean_Button_Click(sender As Object, e As EventArgs) Handles Intel_Clean_Button.Click
        CleanCacheFolders("Intel cache", intelpath)
    End Sub

    Private Sub Intel_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles Intel_Open_Folder_Label.Click
        OpenFolderInExplorer(intelpath)
    End Sub

    Private Sub DirectX_Clean_Button_Click(sender As Object, e As EventArgs) Handles DirectX_Clean_Button.Click
        CleanCacheFolders("DirectX Shader cache", localappdata & "\D3DSCache")
    End Sub

    Private Sub DirectX_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles DirectX_Open_Folder_Label.Click
        OpenFolderInExplorer(localappdata & "\D3DSCache")
    End Sub

    Private Sub Nvidia_Driver_Clean_Button_Click(sender As Object, e As EventArgs) Handles Nvidia_Driver_Clean_Button.Click
        CleanCacheFolders("NVIDIA old driver", nvidiadriverpath)
    End Sub

    Private Sub Nvidia_Driver_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles Nvidia_Driver_Open_Folder_Label.Click
        OpenFolderInExplorer(nvidiadriverpath)
    End Sub

    Private Sub AMD_Driver_Clean_Button_Click(sender As Object, e As EventArgs) Handles AMD_Driver_Clean_Button.Click
        CleanCacheFolders("AMD old driver", amddriverpath)
    End Sub

    Private Sub AMD_Driver_Open_Folder_Label_Click(sender As Object, e As EventArgs) Handles AMD_Driver_Open_Folder_Label.Click
        OpenFolderInExplorer(amddriverpath)
    End Sub

    'Apps
    ''' <summary>
    ''' The cache, log and crash folders of every ticked app in Software_CheckedListBox. Keyed by
    ''' the list's item text, so both must keep the same names.
    ''' </summary>
    Private Function CheckedSoftwareFolders() As String()
        Dim softwarepaths As New Dictionary(Of String, String()) From {
            {"Andy Android Emulator", {localappdata & "\Andy\Logs"}},
            {"BlueStacks X", {localappdata & "\BlueStacks X\Cache", localappdata & "\BlueStacks X\Logs"}},
            {"Discord", {userappdataroaming & "\discord\Cache", userappdataroaming & "\discord\Code Cache", userappdataroaming & "\discord\GPUCache"}},
            {"GameLoop", {"C:\Temp\TxGameDownload"}},
            {"NoxPlayer", {localappdata & "\Nox\log"}},
            {"OBS Studio", {userappdataroaming & "\obs-studio\logs", userappdataroaming & "\obs-studio\crashes"}}
        }
        Return Software_CheckedListBox.CheckedItems.Cast(Of String).SelectMany(Function(app) softwarepaths(app)).ToArray()
    End Function

    Private Sub Analyze_Clean_Software_Button_Click(sender As Object, e As EventArgs) Handles Analyze_Clean_Software_Button.Click
        AnalyzeCacheFolders(CheckedSoftwareFolders())
    End Sub

    ' The button is enabled only for PRO (Form1_Load). The warning is the one the games' clean
    ' button gives.
    Private Sub Clean_Software_Button_Click(sender As Object, e As EventArgs) Handles Clean_Software_Button.Click
        If MessageBox.Show("Before cleaning junk files run an analyze to ensure you are happy with the files that will be removed. Would you like to proceed with cleaning your apps junk files?", "Easy Gamer Utility", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            CleanCacheFolders("Apps junk", CheckedSoftwareFolders())
        End If
    End Sub

    ''' <summary>
    ''' "Clear Game Cache (PRO)" on the Game Launcher 2 list: cleans the selected game's junk files
    ''' through the Games page's clean button, with only that game ticked.
    ''' </summary>
    Private Sub ClearGameCacheToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearGameCacheToolStripMenuItem.Click
        If Activate_Label.Visible = True Then
            Pricing.Show()
            Exit Sub
        End If
        If LaunchTab_Game_launching2_Tab_ListView.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        Dim gameindex As Integer = Game_CheckedListBox.FindString(LaunchTab_Game_launching2_Tab_ListView.SelectedItems(0).Text)
        If gameindex = -1 Then
            MessageBox.Show("Easy Gamer Utility does not know this game's junk files yet.", "Easy Gamer Utility")
            Exit Sub
        End If
        For i As Integer = 0 To Game_CheckedListBox.Items.Count - 1
            Game_CheckedListBox.SetItemChecked(i, i = gameindex)
        Next
        Clean_Game_Files_Button_Click(sender, e)
    End Sub

    ''' <summary>
    ''' A PRO option: Form1_Load enables the box only for PRO and reads WindowsStartupClearCache=
    ''' back only then.
    ''' </summary>
    Private Sub Settings_Clear_Cache_Windows_Startup_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Settings_Clear_Cache_Windows_Startup_CheckBox.CheckedChanged
        If EGUFirstLoadDontSave = "True" Then
            Exit Sub
        End If
        If Activate_Label.Visible = True Then
            Pricing.Show()
            Exit Sub
        End If
        SaveSettingsSub()
    End Sub

End Class
