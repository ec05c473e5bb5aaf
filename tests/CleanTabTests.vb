Imports Easy_Gamer_Utility.My

Public Class CleanTabTests

    ''' <summary>Clicks a clean button the way Form1_Load does when clearing caches on Windows startup, the program's path without a message box.</summary>
    Private Shared Sub CleanAsOnStartup(button As Button)
        ' The flag is a String holding "True" or "False", not a Boolean.
        Ui(Sub() globalvariables.ClearCacheFilesOnWindowsStartup = "True")
        Try
            ' The Finally sets the flag back even if the click throws, so later clicks take their
            ' usual path.
            Ui(Sub() button.PerformClick())
        Finally
            Ui(Sub() globalvariables.ClearCacheFilesOnWindowsStartup = "False")
        End Try
    End Sub

    <Fact>
    Public Sub Steam_cache_is_analyzed_then_emptied_keeping_its_folder()
        Dim cache = Path.Combine(DataHome, "steam", "htmlcache")
        Directory.CreateDirectory(Path.Combine(cache, "Cache"))
        File.WriteAllBytes(Path.Combine(cache, "Cache", "data_1"), New Byte(2047) {})
        Dim form = MainForm()
        Ui(Sub()
               ClickOn(form.Tab_Control_Clean_Label)
               ClickOn(form.Clean_Tab_TabControl_Game_Launchers_Label)
               form.Steam_Analyze_Button.PerformClick()
           End Sub)
        ' The 2048-byte file is reported as 2 KB, and the line begins with steampath, so the
        ' analyze looked in this test's folder.
        Assert.Contains(globalvariables.steampath & " - 1 files, 2 KB", Ui(Function() form.Info_Textbox.Text))
        CleanAsOnStartup(form.Steam_Clean_Button)
        Assert.True(Directory.Exists(cache))
        ' The folder exists with no entries: the file and the Cache subfolder were removed, the
        ' top folder kept.
        Assert.Empty(Directory.GetFileSystemEntries(cache))
    End Sub

    <Fact>
    Public Sub Nvidia_clean_empties_its_caches_including_the_NVIDIA_Corporation_one()
        ' Three caches under two parent folders; NV_Cache under NVIDIA Corporation is the one the
        ' test name points out.
        Dim caches = {Path.Combine(DataHome, "NVIDIA", "DXCache"), Path.Combine(DataHome, "NVIDIA", "GLCache"), Path.Combine(DataHome, "NVIDIA Corporation", "NV_Cache")}
        For Each cache In caches
            Directory.CreateDirectory(cache)
            File.WriteAllText(Path.Combine(cache, "shader.bin"), "x")
        Next
        Dim form = MainForm()
        ' Saved before being forced on, so Finally can leave later tests the state Form1_Load set.
        Dim wasEnabled = Ui(Function() form.Nvidia_Clean_Button.Enabled)
        Try
            Ui(Sub()
                   ClickOn(form.Tab_Control_Clean_Label)
                   ClickOn(form.Clean_Tab_TabControl_Graphics_Label)
                   ' Form1_Load enables it when it finds the folder; the folders were made after the load.
                   form.Nvidia_Clean_Button.Enabled = True
               End Sub)
            CleanAsOnStartup(form.Nvidia_Clean_Button)
        Finally
            Ui(Sub() form.Nvidia_Clean_Button.Enabled = wasEnabled)
        End Try
        ' Assert.All checks each folder, so a clean that skipped NV_Cache fails even when both
        ' NVIDIA caches were emptied.
        Assert.All(caches, Sub(cache) Assert.Empty(Directory.GetFileSystemEntries(cache)))
    End Sub

    <Fact>
    Public Sub Ticked_app_is_analyzed_and_its_clean_stays_locked_in_the_free_edition()
        ' Built from userappdataroaming so the folder lands where the app looks for Discord's
        ' cache.
        Dim cache = Ui(Function() Path.Combine(globalvariables.userappdataroaming, "discord", "Cache"))
        Directory.CreateDirectory(cache)
        File.WriteAllBytes(Path.Combine(cache, "f_000001"), New Byte(511) {})
        Dim form = MainForm()
        Try
            Ui(Sub()
                   ClickOn(form.Tab_Control_Clean_Label)
                   ClickOn(form.Clean_Tab_TabControl_Apps_Label)
                   ' FindString locates the Discord item by its text, so the test does not depend
                   ' on its position in the list.
                   form.Software_CheckedListBox.SetItemChecked(form.Software_CheckedListBox.FindString("Discord"), True)
                   form.Analyze_Clean_Software_Button.PerformClick()
               End Sub)
            ' 512 bytes stays below 1024 and so is shown in bytes; the path is joined with
            ' backslashes as the app writes it.
            Assert.Contains(globalvariables.userappdataroaming & "\discord\Cache - 1 files, 512 B", Ui(Function() form.Info_Textbox.Text))
            ' Analyze worked, yet Clean stays disabled in the free edition.
            Assert.False(Ui(Function() form.Clean_Software_Button.Enabled))
        Finally
            ' Unticked so later Apps tab analyses do not include Discord.
            Ui(Sub() form.Software_CheckedListBox.SetItemChecked(form.Software_CheckedListBox.FindString("Discord"), False))
        End Try
    End Sub

    <Fact>
    Public Sub Open_folder_label_opens_its_folder_through_explorer()
        Dim form = MainForm()
        Ui(Sub() ClickOn(form.Steam_Open_Folder_Label))
        ' Splitting the log into lines makes Contains need a whole-line match, so a longer command
        ' that merely starts with this path would not pass.
        Assert.True(WaitFor(Function() StubLog().Split(ControlChars.Lf).Contains("explorer.exe " & DataHome & "\steam\htmlcache")))
    End Sub

    <Fact>
    Public Sub Microsoft_Store_clean_runs_wsreset_through_cmd()
        Dim form = MainForm()
        Ui(Sub()
               ClickOn(form.Tab_Control_Clean_Label)
               ClickOn(form.Clean_Tab_TabControl_Game_Launchers_Label)
               form.MSStore_Clean_Button.PerformClick()
           End Sub)
        ' The Store cache is cleared by a command, so the stub log is checked instead of any
        ' folder.
        Assert.True(WaitFor(Function() StubLog().Contains("cmd.exe /c wsreset")))
    End Sub

    <Fact>
    Public Sub Clear_Game_Cache_opens_Pricing_in_the_free_edition()
        Dim form = MainForm()
        Dim opened = Ui(Function()
                            ' Pricing is closed first so Visible reflects this click alone, and
                            ' closed again so it stays shut for other tests.
                            MyProject.Forms.Pricing.Close()
                            form.ClearGameCacheToolStripMenuItem.PerformClick()
                            Dim result = MyProject.Forms.Pricing.Visible
                            MyProject.Forms.Pricing.Close()
                            Return result
                        End Function)
        Assert.True(opened)
    End Sub

End Class
