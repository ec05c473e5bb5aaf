Imports Microsoft.Win32
Imports Easy_Gamer_Utility.My

Public Class NewFormsTests

    <Fact>
    Public Sub Steam_widget_lists_the_games_of_a_Steam_library()
        ' A Steam folder with one library (itself) holding one installed game.
        Dim steamFolder = Path.Combine(DataHome, "Steam")
        ' The library path written into libraryfolders.vdf points back at the Steam folder itself,
        ' so the widget finds the app manifest inside this same steamapps folder.
        Directory.CreateDirectory(Path.Combine(steamFolder, "steamapps"))
        File.WriteAllText(Path.Combine(steamFolder, "steamapps", "libraryfolders.vdf"),
            """libraryfolders""" & vbLf & "{" & vbLf & vbTab & """0""" & vbLf & vbTab & "{" & vbLf &
            vbTab & vbTab & """path""" & vbTab & vbTab & """" & steamFolder.Replace("\", "\\") & """" & vbLf & vbTab & "}" & vbLf & "}" & vbLf)
        File.WriteAllText(Path.Combine(steamFolder, "steamapps", "appmanifest_620.acf"),
            """AppState""" & vbLf & "{" & vbLf & vbTab & """appid""" & vbTab & vbTab & """620""" & vbLf &
            vbTab & """name""" & vbTab & vbTab & """Portal 2""" & vbLf & vbTab & """installdir""" & vbTab & vbTab & """Portal 2""" & vbLf & "}" & vbLf)
        ' Mono keeps HKCU in the real home folder, so the value is put back afterwards.
        Dim steamKey = Registry.CurrentUser.CreateSubKey("Software\Valve\Steam")
        ' The earlier SteamPath is read first so the Finally block can restore or remove it,
        ' leaving the registry as it was found even when the assertion fails.
        Dim before = steamKey.GetValue("SteamPath")
        steamKey.SetValue("SteamPath", steamFolder)
        Try
            MainForm()
            ' The widget is shown, read and closed inside one Ui call, so its controls are touched
            ' only on the UI thread and only plain strings come back.
            Dim games = Ui(Function()
                               Dim widget = MyProject.Forms.DesktopGL2SteamForm
                               widget.Show()
                               Dim listed = widget.Steam_ListView.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text & " " & item.Tag).ToList()
                               widget.Close()
                               Return listed
                           End Function)
            Assert.Equal({"Portal 2 steam://rungameid/620"}, games)
        Finally
            ' Nothing means the value did not exist before the test, so it is deleted rather than
            ' set.
            If before Is Nothing Then steamKey.DeleteValue("SteamPath") Else steamKey.SetValue("SteamPath", before)
        End Try
    End Sub

    <Fact>
    Public Sub Download_update_button_hands_over_to_UpdatingForm()
        MainForm()
        Dim handedOver = Ui(Function()
                                Dim updating = MyProject.Forms.UpdatingForm
                                MyProject.Forms.NewUpdateForm.Show()
                                MyProject.Forms.NewUpdateForm.Download_Update_Button.PerformClick()
                                ' The click must make UpdatingForm visible, set its auto-update
                                ' label to "True" and start its timer; all three are read together
                                ' into one Boolean on the UI thread.
                                Dim result = updating.Visible AndAlso updating.EGU_Run_Auto_Update_Label.Text = "True" AndAlso updating.Update_Timer.Enabled
                                ' The download is not run here: the timer is stopped before it ticks.
                                updating.Update_Timer.Stop()
                                updating.Hide()
                                ' The main window is shown again, so the tests that follow find
                                ' the same window state.
                                MyProject.Forms.Form1.Show()
                                Return result
                            End Function)
        Assert.True(handedOver)
    End Sub

    <Fact>
    Public Sub Analytics_sends_nothing_without_consent()
        Dim form = MainForm()
        Dim sent = Ui(Function()
                          ' The checkbox's current state is kept and put back afterwards, so later
                          ' tests see the consent setting unchanged.
                          Dim consent = form.Settings_Share_Usage_Analytics_CheckBox.Checked
                          ' Counts are taken as differences from this value, since earlier tests
                          ' may already have sent events; for example, from 3, the send without
                          ' consent leaves 3 (0) and the send with consent gives 4 (1).
                          Dim before = Analytics.EventsSent
                          form.Settings_Share_Usage_Analytics_CheckBox.Checked = False
                          Analytics.SendEvent("Test - Without Consent")
                          Dim withoutConsent = Analytics.EventsSent - before
                          form.Settings_Share_Usage_Analytics_CheckBox.Checked = True
                          Analytics.SendEvent("Test - With Consent")
                          form.Settings_Share_Usage_Analytics_CheckBox.Checked = consent
                          Return {withoutConsent, Analytics.EventsSent - before}
                      End Function)
        Assert.Equal({0, 1}, sent)
    End Sub

End Class
