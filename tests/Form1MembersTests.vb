''' <summary>
''' Calls Form1's members and controls directly to check settings saving, folder analyze and clean,
''' size formatting and page navigation. The settings test saves through the Settings page, then
''' builds a second Form1 whose start-up reads config.txt back, so what one window writes is what
''' the next one loads. Changed control values and config.txt are restored in Finally, with the file
''' deleted if it did not exist before, so other tests see the settings they started with.
''' </summary>
Public Class Form1MembersTests

    <Fact>
    Public Sub Save_Settings_button_saves_what_comes_back_in_a_fresh_window()
        Dim form = MainForm()
        Dim config = Path.Combine(AppFolder, "config.txt")
        ' Nothing here stands for a missing file, which Finally deletes instead of writing back.
        Dim savedConfig = If(File.Exists(config), File.ReadAllText(config), Nothing)
        ' The two start tab choices and the backup path are kept so Finally can put them back.
        Dim startTabs = Ui(Function() {form.Settings_Startup_Tab_ComboBox1.Text, form.Settings_Startup_Tab_ComboBox2.Text, form.SaveDataBackup_Backup_Path_TextBox.Text})
        Dim fresh As Form1 = Nothing
        Try
            Dim monitoring = Ui(Function()
                                    form.Launch_Games_ListBox.Items.Add("C:\Games\Test Game.exe")
                                    ' Two names go into the custom list so the reload below also
                                    ' shows their order is kept.
                                    form.Booster_Tab_Custom_Panel_ListBox1.Items.Add("first.exe")
                                    form.Booster_Tab_Custom_Panel_ListBox1.Items.Add("second.exe")
                                    form.SaveDataBackup_Backup_Path_TextBox.Text = "D:\Backups"
                                    form.Settings_Startup_Tab_ComboBox1.Text = "Network Tab"
                                    form.Settings_Startup_Tab_ComboBox2.Text = "Server Status"
                                    form.Settings_Resource_Monitor_Alerts_CheckBox.Checked = True
                                    ClickOn(form.Settings_Save_Button)
                                    ' Saving with alerts ticked starts the resource monitor timer
                                    ' at once, and that state is returned for the check below.
                                    Return form.Resource_Monitor_Alerts_Timer.Enabled
                                End Function)
            Assert.True(monitoring)
            ' A second main window runs the same start-up and reads config.txt back.
            Ui(Sub()
                   fresh = New Form1()
                   fresh.Show()
               End Sub)
            Dim loaded = Ui(Function() {String.Join("|", fresh.Launch_Games_ListBox.Items.Cast(Of String)),
                                        String.Join("|", fresh.Booster_Tab_Custom_Panel_ListBox1.Items.Cast(Of String)),
                                        fresh.SaveDataBackup_Backup_Path_TextBox.Text,
                                        fresh.Settings_Startup_Tab_ComboBox1.Text & "," & fresh.Settings_Startup_Tab_ComboBox2.Text,
                                        fresh.Main_TabControl.SelectedIndex & "," & fresh.Network_Tab_TabControl.SelectedIndex,
                                        fresh.Settings_Resource_Monitor_Alerts_CheckBox.Checked.ToString()})
            ' "3,1" are the indexes of the Network Tab page and its Server Status page, so the
            ' saved start tabs are applied at start-up and not only shown in the combo boxes.
            Assert.Equal({"C:\Games\Test Game.exe", "first.exe|second.exe", "D:\Backups", "Network Tab,Server Status", "3,1", "True"}, loaded)
            Ui(Sub() form.Settings_Resource_Monitor_Alerts_CheckBox.Checked = False)
            ' Unticking stops the timer without another save.
            Assert.False(Ui(Function() form.Resource_Monitor_Alerts_Timer.Enabled))
        Finally
            Ui(Sub()
                   If fresh IsNot Nothing Then fresh.Dispose()
                   form.Settings_Resource_Monitor_Alerts_CheckBox.Checked = False
                   form.Settings_Saved_Label.Visible = False
                   form.Launch_Games_ListBox.Items.Remove("C:\Games\Test Game.exe")
                   form.Booster_Tab_Custom_Panel_ListBox1.Items.Remove("first.exe")
                   form.Booster_Tab_Custom_Panel_ListBox1.Items.Remove("second.exe")
                   form.Settings_Startup_Tab_ComboBox1.Text = startTabs(0)
                   form.Settings_Startup_Tab_ComboBox2.Text = startTabs(1)
                   form.SaveDataBackup_Backup_Path_TextBox.Text = startTabs(2)
               End Sub)
            ' Put back even if an assertion failed, so later fresh windows load the original
            ' settings.
            If savedConfig Is Nothing Then File.Delete(config) Else File.WriteAllText(config, savedConfig)
        End Try
    End Sub

    <Fact>
    Public Sub Folder_analyze_reports_and_clean_empties_but_keeps_the_folder()
        Dim folder = Path.Combine(DataHome, "clean-me")
        Directory.CreateDirectory(Path.Combine(folder, "sub", "deeper"))
        ' 1536 + 512 + 512 = 2560 bytes, shown as 2.5 KB; two of the files sit in nested folders,
        ' so the count and size include subfolders.
        File.WriteAllBytes(Path.Combine(folder, "a.log"), New Byte(1535) {})
        File.WriteAllBytes(Path.Combine(folder, "sub", "b.tmp"), New Byte(511) {})
        File.WriteAllBytes(Path.Combine(folder, "sub", "deeper", "c.dmp"), New Byte(511) {})
        Dim form = MainForm()

        Dim report = Ui(Function()
                            form.Info_Textbox.Clear()
                            form.AnalyzeFolderContents(folder)
                            ' A missing folder is passed over without a line or an error.
                            form.AnalyzeFolderContents(Path.Combine(DataHome, "no-such-folder"))
                            Return form.Info_Textbox.Text
                        End Function)
        ' The whole text equals this single line, so the missing folder added nothing.
        Assert.Equal(folder & " - 3 files, 2.5 KB" & Environment.NewLine, report)
        ' Analyze only reads: all three files are still there.
        Assert.Equal(3, Directory.GetFiles(folder, "*", SearchOption.AllDirectories).Length)

        Ui(Sub()
               form.DeleteFolderContents(folder)
               ' Deleting from a missing folder must not throw, or the call would fail the test.
               form.DeleteFolderContents(Path.Combine(DataHome, "no-such-folder"))
           End Sub)
        Assert.True(Directory.Exists(folder))
        Assert.Empty(Directory.GetFileSystemEntries(folder))
    End Sub

    <Fact>
    Public Sub Sizes_are_shown_in_the_largest_whole_unit()
        Dim form = MainForm()
        ' 512 stays in bytes below 1024; 1536 / 1024 = 1.5 KB; 3355443 / 1048576 is about 3.2 MB;
        ' 1181116006 / 1073741824 is about 1.1 GB, each with one decimal place.
        Assert.Equal("512 B", form.FormatSize(512))
        Assert.Equal("1.5 KB", form.FormatSize(1536))
        Assert.Equal("3.2 MB", form.FormatSize(3355443))
        Assert.Equal("1.1 GB", form.FormatSize(1181116006))
    End Sub

    <Fact>
    Public Sub A_navigation_label_opens_its_page_and_is_highlighted()
        Dim form = MainForm()
        Dim shown = Ui(Function()
                           ClickOn(form.Tab_Control_Game_Data_Label)
                           Dim main = form.Main_TabControl.SelectedTab.Text & "," & form.Tab_Control_Game_Data_Label.ForeColor.ToArgb() & "," & form.Tab_Control_Clean_Label.ForeColor.ToArgb()
                           ClickOn(form.Network_Tab_TabControl_Ping_Tool_Label)
                           Dim network = form.Network_Tab_TabControl.SelectedTab.Text
                           ' The network page text is read before Troubleshoot is clicked, so the
                           ' Ping Tool value is not overwritten.
                           ClickOn(form.Network_Tab_TabControl_Troubleshoot_Label)
                           ClickOn(form.Tab_Control_Clean_Label)
                           Return {main, network, CurrentTab}
                       End Function)
        ' The Game Data label opens the page titled Storage, colored RGB 24,128,214 while the
        ' Clean label shows white; CurrentTab follows the last label clicked.
        Assert.Equal({"Storage," & Color.FromArgb(24, 128, 214).ToArgb() & "," & Color.White.ToArgb(), "Ping Tool", "Clean Cache"}, shown)
    End Sub

End Class
