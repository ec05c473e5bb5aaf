Imports System.Threading

Public Class AdvancedCleanerStorageTests

    ''' <summary>
    ''' Creates the parent folders first, so a file several levels deep can be written in one call;
    ''' the file holds size zero bytes, so its length is exactly size.
    ''' </summary>
    Private Shared Sub WriteFile(file As String, size As Integer)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllBytes(file, New Byte(size - 1) {})
    End Sub

    <Fact>
    Public Sub AdvancedCleanerFindsAndCleansJunkOfAnInstalledGame()
        ' The install mixes files that must stay, the game and crash reporter executables, with
        ' junk of three kinds: install.log and Saved\Logs, Saved\Crashes, and ShaderCache.
        Dim game = Path.Combine(DataHome, "cleaner", "Test Game")
        WriteFile(Path.Combine(game, "Game.exe"), 1000)
        WriteFile(Path.Combine(game, "CrashReportClient", "CrashReportClient.exe"), 800)
        WriteFile(Path.Combine(game, "install.log"), 200)
        WriteFile(Path.Combine(game, "Saved", "Logs", "session.txt"), 300)
        WriteFile(Path.Combine(game, "Saved", "Crashes", "crash.dmp"), 500)
        WriteFile(Path.Combine(game, "ShaderCache", "shaders.bin"), 700)
        Dim f = MainForm()

        ' A second click while the scan runs starts no second scan, whose rows would be added twice.
        Dim scanning = Ui(Function()
                              ' Pointing the cleaner at this one install keeps games found on the
                              ' machine out of the grid, so every row comes from this folder.
                              f.cleanerGameInstalls = New List(Of GameInstallDetector.GameInstall) From {New GameInstallDetector.GameInstall With {.Path = game, .Launcher = "Steam"}}
                              f.Main_TabControl.SelectedTab = f.TabPage1
                              f.Clean_Tab_TabControl.SelectedTab = f.TabPage36
                              f.CleanerTab_Analyze_Button.PerformClick()
                              f.CleanerTab_Analyze_Button.PerformClick()
                              Return Not f.CleanerTab_Analyze_Button.Enabled
                          End Function)
        Assert.True(scanning)
        ' Waiting for both the status text and the re-enabled button means the scan has finished
        ' adding rows before the grid is read.
        Assert.True(WaitFor(Function() f.CleanerTab_Status_Label.Text = "Scan complete" AndAlso f.CleanerTab_Analyze_Button.Enabled))
        Dim targets = Ui(Function() f.CleanerTab_DataGridView.Rows.Cast(Of DataGridViewRow)().
            Select(Function(r) $"{r.Cells("Launcher").Value}|{r.Cells("Game").Value}|{r.Cells("Type").Value}").OrderBy(Function(t) t).ToList())
        ' The rows are sorted as text, so the check does not depend on the order the scan adds
        ' them; exactly three rows also shows the second click added none.
        Assert.Equal({"Steam|Test Game|Crash Dumps", "Steam|Test Game|Logs", "Steam|Test Game|Shader Cache"}, targets)

        ' The row strings read from the grid are handed back as the targets to clean; the two
        ' Progress objects report to nothing.
        Dim freed = f.CleanSelectedTargets(targets, CancellationToken.None, New Progress(Of Integer), New Progress(Of String))

        ' The junk adds up as 200 + 300 + 500 + 700 = 1700 bytes; the 1000 and 800 byte
        ' executables are not counted.
        Assert.Equal(1700L, freed)
        Assert.Equal({"CrashReportClient.exe", "Game.exe"}, Directory.GetFiles(game, "*", SearchOption.AllDirectories).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub StorageScanSizesEachGameFolderByCategory()
        ' The form's Xbox and catalog paths are set to these folders below, so the scan reads them
        ' instead of the machine's own.
        Dim xbox = Path.Combine(DataHome, "XboxGames")
        WriteFile(Path.Combine(xbox, "Test Game", "Content", "game.bin"), 5000)
        WriteFile(Path.Combine(xbox, "Test Game", "Mods", "pack", "mod.pak"), 3000)
        WriteFile(Path.Combine(xbox, "Test Game", "Screenshots", "shot.png"), 2000)
        WriteFile(Path.Combine(xbox, "Test Game", "ShaderCache", "cache.bin"), 1000)
        Dim catalog = Path.Combine(DataHome, "GamingApp", "LocalCache")
        WriteFile(Path.Combine(catalog, "catalog.json"), 500)
        Dim f = MainForm()

        Ui(Sub()
               f.xboxGamesPath = xbox
               f.catalogPath = catalog
               f.Main_TabControl.SelectedTab = f.TabPage35
               f.Tab_Control_Storage_Tab_Analyze_Button.PerformClick()
           End Sub)
        Assert.True(WaitFor(Function() f.Tab_Control_Storage_Tab_Status_Label.Text.StartsWith("Scan complete")))

        ' Rows come largest first, so their order shows each folder was sized with its subfolders.
        Dim rows = Ui(Function() f.Tab_Control_Storage_Tab_DataGridView.Rows.Cast(Of DataGridViewRow)().
            Select(Function(r) $"{r.Cells("Game").Value}|{r.Cells("Folder").Value}|{r.Cells("Type").Value}").ToList())
        ' Content 5000, Mods 3000, Screenshots 2000, ShaderCache 1000, then the catalog's 500;
        ' Mods holds its file two levels down in pack, so it ranks second only if nested files are
        ' counted.
        Assert.Equal({"Test Game|Content|Game", "Test Game|Mods|Mods", "Test Game|Screenshots|Screenshots", "Test Game|ShaderCache|Cache", "Xbox app|LocalCache|Catalog"}, rows)
    End Sub

End Class
