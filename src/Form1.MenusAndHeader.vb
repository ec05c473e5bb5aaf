Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------------------------------------------------------------------------------
    'Main window

    Private Sub Main_Upgrade_Pro_Button_Click(sender As Object, e As EventArgs) Handles Main_Upgrade_Pro_Button.Click, Settings_Upgrade_Button2.Click, ToolStripMenuItem11.Click, Settings_Tab_Purchase_PRO_Button.Click
        ' Same prompt as the PRO gates: Pricing on its first tab, never shown in a store build.
        Pricing.TabControl1.SelectedIndex = 0
        If IsMSStoreBuild = False Then
            Pricing.Show()
        End If
    End Sub

    '---------------------------------------------------------------------------------------------------------------------------
    'Main menu: Tools pages and the Quick Launch items the GB bar also opens

    Private Sub Advanced_Cleaner_Menu_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        Tab_Control_Clean_Label_Click(Tab_Control_Clean_Label, Nothing)
        Clean_Tab_TabControl_Cleaner_Label_Click(Clean_Tab_TabControl_Cleaner_Label, Nothing)
    End Sub

    Private Sub Ping_Tool_Menu_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        Tab_Control_Network_Label_Click(Tab_Control_Network_Label, Nothing)
        Network_Tab_TabControl_Ping_Tool_Label_Click(Network_Tab_TabControl_Ping_Tool_Label, Nothing)
    End Sub

    Private Sub Game_Launcher_Menu_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        Tab_Control_Launch_Label_Click(Tab_Control_Launch_Label, Nothing)
        Launch_Tab_TabControl_Game_Launching2_Label_Click(Launch_Tab_TabControl_Game_Launching2_Label, Nothing)
    End Sub

    Private Sub Force_Game_Priority_Menu_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        Tab_Control_Launch_Label_Click(Tab_Control_Launch_Label, Nothing)
        Launch_Tab_TabControl_Force_Game_Priority_Label_Click(Launch_Tab_TabControl_Force_Game_Priority_Label, Nothing)
    End Sub

    Private Sub Xbox_App_Menu_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem21.Click
        DesktopStatsWidgetForm.Open_Xbox_Button_Click(sender, e)
    End Sub

    Private Sub Task_Manager_Menu_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click
        DesktopStatsWidgetForm.Open_Task_Manager_Button_Click(sender, e)
    End Sub

    Private Sub Main_Notification_PictureBox_Click(sender As Object, e As EventArgs) Handles Main_Notification_PictureBox.Click, Main_Notification_PictureBox_Label.Click
        ' Form1_Load has already placed the panel under the bell.
        Main_Notification_Panel.Visible = True
        Main_Notification_Panel.BringToFront()
    End Sub

    Private Sub Main_Notification_Close_Label_Click(sender As Object, e As EventArgs) Handles Main_Notification_Close_Label.Click
        Main_Notification_Panel.Visible = False
    End Sub

    Private Sub Main_Feedback_PictureBox_Click(sender As Object, e As EventArgs) Handles Main_Feedback_PictureBox.Click, Settings_Give_Feedback_Label.Click, Game_Files_Give_Feedback_Label.Click, ToolStripMenuItem14.Click
        ' Feedback, bug reports and game requests all go to the feedback page.
        Process.Start("explorer.exe", "https://vendor.example/feedback/")
    End Sub

    Private Sub Share_EGU_Unlock_Pro_Features_Button_Label_Click(sender As Object, e As EventArgs) Handles Share_EGU_Unlock_Pro_Features_Button_Label.Click
        ' The panel waits outside the window until asked for; its Verify, Copy Link and close
        ' controls do the rest.
        Share_EGU_Custom_Panel.Location = New Point(150, 150)
        Share_EGU_Custom_Panel.Visible = True
        Share_EGU_Custom_Panel.BringToFront()
    End Sub

    Private Sub Start_EGU_As_Admin_Button_Click(sender As Object, e As EventArgs) Handles Start_EGU_As_Admin_Button.Click, RunEGUAsAdminToolStripMenuItem.Click
        ' The "runas" verb asks Windows for elevation, which needs UseShellExecute = True. Declining
        ' the prompt makes Start throw, and this copy keeps running.
        Try
            Dim Process As New Process() With {
                .StartInfo = New ProcessStartInfo With {
                    .FileName = Application.ExecutablePath,
                    .UseShellExecute = True,
                    .Verb = "runas"
                }
            }
            Process.Start()
            NotifyIcon1.Dispose()
            End
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Start_EGU_As_Admin_Button_MouseHover(sender As Object, e As EventArgs) Handles Start_EGU_As_Admin_Button.MouseHover
        ' Label103 is the button's hint; it sits right-aligned just above the button as in the designer.
        Label103.Location = New Point(Start_EGU_As_Admin_Button.Right - Label103.Width, Start_EGU_As_Admin_Button.Top - 44)
        Label103.Visible = True
        Label103.BringToFront()
    End Sub

    Private Sub Start_EGU_As_Admin_Button_MouseLeave(sender As Object, e As EventArgs) Handles Start_EGU_As_Admin_Button.MouseLeave
        Label103.Visible = False
    End Sub

    Private Sub Check_For_Updates_Label_Click(sender As Object, e As EventArgs) Handles Check_For_Updates_Label.Click
        ' Without a known update, the server is asked again with the rule Form1_Load uses: the
        ' version literal there, the same comparison and the same labels.
        If Check_For_Updates_Label.Text <> "New Update Available" Then
            Try
                Dim webClient As New System.Net.WebClient
                webClient.Headers.Add("User-Agent", "EGUUpdaterBot/" & My.Application.Info.Version.ToString)
                Check_For_Updates_Label.Text = "No New Updates"
                For Each line In webClient.DownloadString("https://downloads.vendor.example/egulatestversion.txt").Split(Environment.NewLine)
                    If line.Contains("newversion=") Then
                        Dim CheckUpdate As String = line.Replace("newversion=", "").Trim
                        If New Version(CheckUpdate) > New Version("1.3.111.0") Then
                            Check_For_Updates_Label.Text = "New Update Available"
                            Check_For_Updates_Label.ForeColor = Color.FromArgb(67, 255, 65)
                            NewUpdateForm.New_Version_Label.Text = "New Version Available " & CheckUpdate
                            NewUpdateForm.Needs_To_Update_Label.Text = CheckUpdate
                            EGULatestVersion = CheckUpdate
                        End If
                        Internet_Connection_Label.Text = "You are connected to the internet"
                        Internet_Connection_Label.ForeColor = Color.FromArgb(67, 255, 65)
                    End If
                Next
            Catch ex As Exception
                Check_For_Updates_Label.Text = "No New Updates"
                Internet_Connection_Label.Text = "You are not connected to the internet"
                Internet_Connection_Label.ForeColor = Color.Red
            End Try
        End If
        If Check_For_Updates_Label.Text = "New Update Available" Then
            NewUpdateForm.Show()
        End If
    End Sub

    '---------------------------------------------------------------------------------------------------------------------------
    'Settings

    Private Sub Settings_Save_Button_Click(sender As Object, e As EventArgs) Handles Settings_Save_Button.Click
        SaveSettingsSub()
        Settings_Saved_Label.Visible = True
    End Sub

    Private Sub Settings_Resource_Monitor_Alerts_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Settings_Resource_Monitor_Alerts_CheckBox.CheckedChanged
        ' Form1_Load starts the timer itself for the saved setting.
        If EGUFirstLoadDontSave = "True" Then
            Exit Sub
        End If
        If Settings_Resource_Monitor_Alerts_CheckBox.Checked = True Then
            Resource_Monitor_Alerts_Timer.Start()
            Resource_Monitor_Log_RichTextBox.AppendText("Resource Monitor started..." & Environment.NewLine)
        Else
            Resource_Monitor_Alerts_Timer.Stop()
        End If
    End Sub

    ''' <summary>
    ''' A key goes through the same check-license request as every start. Only a licence the
    ''' server confirms is written to licence.txt, which Form1_Load checks and applies at the next
    ''' start; anything else leaves the free edition as it is.
    ''' </summary>
    Friend Async Sub ActivatePro(email As String, productKey As String)
        email = email.Trim()
        productKey = productKey.Trim()
        If email = "" OrElse productKey = "" Then
            MsgBox("Please enter your email and product key.")
            Exit Sub
        End If
        Dim activated As Boolean = False
        Try
            activated = Await CheckLicenceAsync(email, productKey, "Easy Gamer Utility PRO")
        Catch ex As Exception
            activated = False
        End Try
        If activated = False Then
            MsgBox("Your product key could not be activated. Check your email, product key and internet connection.")
            Exit Sub
        End If
        File.WriteAllLines(Path.Combine(localappdata, "ValdaNix", "Easy Gamer Utility", "licence.txt"), {"email=" & email, "product-key=" & productKey, "product=Easy Gamer Utility PRO"})
        MsgBox("Easy Gamer Utility PRO activated, Now restart Easy Gamer Utility")
    End Sub

    ' Where productkey.txt exists, Form1_Load hides the key box and the key comes from that file.
    Private Sub Settings_Tab_Activate_PRO_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Activate_PRO_Button.Click
        Dim productKeyFilePath As String = Path.Combine(localappdata, "ValdaNix", "Easy Gamer Utility", "productkey.txt")
        ActivatePro(Settings_Tab_Activate_PRO_Email_TextBox.Text, If(File.Exists(productKeyFilePath), File.ReadAllText(productKeyFilePath), Settings_Tab_Activate_PRO_TextBox.Text))
    End Sub

    ' Once Form1_Load has made it "Change PRO Key", it opens the Activate PRO page.
    Private Sub Settings_Upgrade_Button_Click(sender As Object, e As EventArgs) Handles Settings_Upgrade_Button.Click
        If Settings_Upgrade_Button.Text = "Change PRO Key" Then
            Tab_Control_Settings_PictureBox_Click(sender, e)
            Settings_Tab_TabControl_Activate_Label_Click(sender, e)
        Else
            Main_Upgrade_Pro_Button_Click(sender, e)
        End If
    End Sub

    Private Sub Settings_Contact_Us_Label_Click(sender As Object, e As EventArgs) Handles Settings_Contact_Us_Label.Click, ToolStripMenuItem13.Click
        Process.Start("explorer.exe", "https://vendor.example/contact-us/")
    End Sub

    Private Sub Settings_Membership_Faq_Button_Click(sender As Object, e As EventArgs) Handles Settings_Membership_Faq_Button.Click
        Process.Start("explorer.exe", "https://vendor.example/membership-faqs/")
    End Sub

    Private Sub Settings_Ubisoft_Connect_Path_TextBox_Browse_Label_Click(sender As Object, e As EventArgs) Handles Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "UbisoftConnect.exe|UbisoftConnect.exe"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            SetUbisoftConnectPath(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Takes a chosen UbisoftConnect.exe the way Form1_Load takes the saved one, so the Ubisoft
    ''' cache buttons work on its cache folder at once, and saves it for the next start.
    ''' </summary>
    Friend Sub SetUbisoftConnectPath(exePath As String)
        Settings_Ubisoft_Connect_Path_TextBox.Text = exePath
        ubisoftconnectTextBoxpath = Settings_Ubisoft_Connect_Path_TextBox.Text.Replace("UbisoftConnect.exe", "cache\")
        ubisoftconnectpath = ubisoftconnectTextBoxpath
        SaveSettingsSub()
    End Sub

    '---------------------------------------------------------------------------------------------------------------------------
    'Game Files tab

    Private Sub Game_ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Game_ListBox.SelectedIndexChanged
        ' Only these games build a save or config folder from the Steam ID3, so the box is open
        ' for them alone. The button captions are left as the last click set them.
        SteamID_TextBox.Enabled = {"CSGO", "ARMORED CORE VI FIRES OF RUBICON", "Elden Ring", "Marvel Spider-Man 2"}.Contains(Game_ListBox.Text)
    End Sub

    Private Sub Steam_ID3_Help_Label_Click(sender As Object, e As EventArgs) Handles Steam_ID3_Help_Label.Click
        Process.Start("explorer.exe", "https://vendor.example/how-to-find-your-steam-id3/")
    End Sub

    Private Sub Info_Textbox_Label_Click(sender As Object, e As EventArgs) Handles Info_Textbox_Label.Click
        Info_Textbox.Visible = False
        Info_Textbox_Label.Visible = False
    End Sub

    ' The guides behind Helpful_Links_ComboBox, in the order of its items. The three driver guide
    ' links of the Game Files tab are items 1 to 3.
    Private ReadOnly HelpfulLinksAddresses As String() = {
        "https://vendor.example/how-to-speed-up-windows/",
        "https://vendor.example/how-to-update-nvidia-driver/",
        "https://vendor.example/how-to-update-amd-driver/",
        "https://vendor.example/how-to-update-intel-driver/",
        "https://vendor.example/how-to-install-old-nvidia-driver/",
        "https://vendor.example/how-to-install-old-amd-driver/",
        "https://vendor.example/windows-11-ultimate-power-plan/",
        "https://vendor.example/windows-10-ultimate-power-plan/"}

    Private Sub Helpful_Links_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Helpful_Links_ComboBox.SelectedIndexChanged
        If Helpful_Links_ComboBox.SelectedIndex >= 0 Then
            Process.Start("explorer.exe", HelpfulLinksAddresses(Helpful_Links_ComboBox.SelectedIndex))
        End If
    End Sub

    Private Sub GPU_Tab_Graphics_Guides_Links_LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GPU_Tab_Graphics_Guides_Links_LinkLabel1.LinkClicked
        Process.Start("explorer.exe", HelpfulLinksAddresses(1))
    End Sub

    Private Sub GPU_Tab_Graphics_Guides_Links_LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GPU_Tab_Graphics_Guides_Links_LinkLabel2.LinkClicked
        Process.Start("explorer.exe", HelpfulLinksAddresses(2))
    End Sub

    Private Sub GPU_Tab_Graphics_Guides_Links_LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GPU_Tab_Graphics_Guides_Links_LinkLabel3.LinkClicked
        Process.Start("explorer.exe", HelpfulLinksAddresses(3))
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The link beside the card's name goes to its maker's driver downloads.
        Dim gpuName As String = GPU_Tab_Graphics_Name_Label.Text.ToUpper
        If gpuName.Contains("NVIDIA") Then
            Process.Start("explorer.exe", "https://www.nvidia.com/Download/index.aspx")
        ElseIf gpuName.Contains("AMD") OrElse gpuName.Contains("RADEON") Then
            Process.Start("explorer.exe", "https://www.amd.com/en/support")
        ElseIf gpuName.Contains("INTEL") Then
            Process.Start("explorer.exe", "https://www.intel.com/content/www/us/en/download-center/home.html")
        End If
    End Sub

End Class
