' Handles the tray icon's context menu and double-click, and the two timers that finish the work
' those handlers start. A menu click quits, starts the boost notification, restores the main
' window with plan- and update-dependent follow-up, or launches a game path taken from
' Launch_Games_ListBox. Launching a game stops and restarts Timer1. Its single tick sets the
' launched process's priority from the trackbar and raises game-fixer targets whose labels hold a
' finished status. Timer_Task is also one-shot: the handlers here set its interval and start it,
' and its tick runs the startup launch, the custom game-fixer launch, the auto-update hand-off or
' the update notice, checked in that order. State moves between these steps through label texts
' and string flags compared by exact value, so any change to those strings must be made everywhere
' they are compared.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on the clicked item's display text, so renaming a menu item in the designer
    ''' changes which branch it takes. Any text not matched by the named cases falls into the Else
    ''' branch and is treated as a game to launch.
    ''' </summary>
    Private Sub ContextMenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked
        Dim ClickedItem = e.ClickedItem.ToString

        If ClickedItem = "Exit" Then
            ' Disposing the tray icon removes it from the notification area first, because End
            ' stops the process at once without raising form closing events.
            NotifyIcon1.Dispose()
            End
        End If

        If ClickedItem = "Turn On Game Boost" Then
            NotificationsForm.Game_Boost_Title_Label.Text = "Turning On Game Boost"
            ' Both boost branches use tab index 5 and the same timer and differ only in the title
            ' text; the work itself is left to Game_Boost_Timer on the notifications form.
            NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 5
            NotificationsForm.Show()
            NotificationsForm.Game_Boost_Timer.Enabled = True
            NotificationsForm.Game_Boost_Timer.Start()
            Me.Show()
            Exit Sub
        End If

        If ClickedItem = "Turn Off Game Boost" Then
            NotificationsForm.Game_Boost_Title_Label.Text = "Turning Off Game Boost"
            NotificationsForm.Main_Notifications_TabControl.SelectedIndex = 5
            NotificationsForm.Show()
            NotificationsForm.Game_Boost_Timer.Enabled = True
            NotificationsForm.Game_Boost_Timer.Start()
            Me.Show()
            Exit Sub
        End If

        ' These items only open a submenu. Returning here keeps them from falling into the Else
        ' branch and being launched as a game.
        If ClickedItem = "Game Launchers" Or ClickedItem = "Screenshots" Then
            Exit Sub
        End If

        If ClickedItem = "Open Easy Gamer Utility" Then
            'Open Easy Gamer Utility
            If MustUpdateEGU = "False" Then
                ' MustUpdateEGU is a string flag, and only the exact text "False" restores the
                ' window; any other value leaves it hidden while the plan checks below still run.
                Me.Show()
                Me.WindowState = FormWindowState.Normal
                Me.ShowInTaskbar = True
                ' The Clean label gets the accent colour and every other tab label is reset to
                ' white, so the restored window always shows Clean highlighted whatever was
                ' highlighted before.
                Tab_Control_Clean_Label.ForeColor = Color.FromArgb(24, 128, 214)
                Tab_Control_Game_Files_Label.ForeColor = Color.White
                Tab_Control_GPU_Drivers_Label.ForeColor = Color.White
                Tab_Control_Network_Label.ForeColor = Color.White
                Tab_Control_Launch_Label.ForeColor = Color.White
                Tab_Control_Game_Fixer_Label.ForeColor = Color.White
                Tab_Control_Settings_Label.ForeColor = Color.White
                Tab_Control_Tweaks_Label.ForeColor = Color.White
            End If

            ' On the Free plan the update notice comes first: if NewUpdateForm has not been shown
            ' yet and an update is reported, it opens and the rest of this branch, including the
            ' ad, is skipped.
            If NewUpdateFormShown = False Then

                'Check if user is on free account and then check what version of EGU to display
                If EGU_User_Plan_Label.Text = "Free" Then
                    'Check for updates
                    If Check_For_Updates_Label.Text = "New Update Available" Then
                        NewUpdateForm.Show()
                        Exit Sub
                    End If
                End If

            End If

            If EGU_User_Plan_Label.Text = "Free" Then
                ' An empty URL path means no ad is shown. Otherwise PictureBox.Load fetches the
                ' image synchronously, and the picture and its close label are moved to fixed
                ' coordinates.
                If globalvariables.ADHolderPictureBoxURLPath <> "" Then
                    AD_Holder_PictureBox.Load(globalvariables.ADHolderPictureBoxURLPath)
                    AD_Holder_PictureBox.Location = New Point(88, 379)
                    AD_Holder_PictureBox_Close_Label.Location = New Point(662, 379)
                End If
            End If

            ' Monthly and Yearly plans apply an update without asking. They set the UpdatingForm
            ' flag and start Timer_Task, and its tick about a second later hides this window and
            ' shows UpdatingForm, unless an earlier check in that tick exits first.
            If EGU_User_Plan_Label.Text = "Monthly" Then
                'Check for updates
                If Check_For_Updates_Label.Text = "New Update Available" Then
                    UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
                    ' While Activate_Label is visible, Timer1_Tick refuses High priority, so this
                    ' also affects game launching.
                    Activate_Label.Visible = True
                    ' The string "1000" is converted implicitly to an interval of 1000 ms.
                    Timer_Task.Interval = "1000"
                    Timer_Task.Start()
                    Exit Sub
                End If
            End If


            If EGU_User_Plan_Label.Text = "Yearly" Then
                'Check for updates
                If Check_For_Updates_Label.Text = "New Update Available" Then
                    UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
                    Activate_Label.Visible = True
                    Timer_Task.Interval = "1000"
                    Timer_Task.Start()
                    Exit Sub
                End If
            End If


            If EGU_User_Plan_Label.Text = "Lifetime" Then

                ' Lifetime plans enable the auto-update checkbox. The update then runs only when
                ' the user has ticked it, and otherwise nothing further happens here.
                Settings_Auto_Update_CheckBox.Enabled = True

                If Check_For_Updates_Label.Text = "New Update Available" Then

                    'Check if settings is set to auto update
                    If Settings_Auto_Update_CheckBox.Checked = True Then
                        UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
                        Activate_Label.Visible = True
                        Timer_Task.Interval = "1000"
                        Timer_Task.Start()
                        Exit Sub
                    End If

                End If

            End If

        Else

            ' The clicked text is matched as a substring of each list item, and the first item in
            ' list order wins. For example, clicking "game" would match "C:\Games\game.exe". With
            ' no match, Label36 keeps whatever path it held before.
            For Each item In Launch_Games_ListBox.Items
                If item.ToString().Contains(ClickedItem) Then
                    Label36.Text = item.ToString()
                    Exit For
                End If
            Next

            ' Timer1 is stopped before the launch and restarted after it, so its single tick comes
            ' a full interval after the game starts and then applies the chosen priority.
            Timer1.Stop()

            Dim Process As New Process() With {
                .StartInfo = New ProcessStartInfo With {
                    .FileName = Label36.Text,
                    .WindowStyle = ProcessWindowStyle.Normal,
                    .UseShellExecute = True
                }
            }
            ' Only Win32Exception is caught, which Process.Start raises when the file cannot be
            ' found or started. Timer1 is restarted on that path too, so its tick still runs.
            Try
                Process.Start()
            Catch ex As System.ComponentModel.Win32Exception
                Timer1.Start()
                MsgBox("Game path is incorrect could not find the game .exe.")
                Exit Sub
            End Try
            ' Disposing the Process object only releases this component's handle; the launched
            ' game keeps running.
            Process.Dispose()
            Timer1.Start()

            Launch_Priority_Label.Text = "Game Launching"

        End If

    End Sub
    Private Sub Close_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Close_ToolStripMenuItem.Click

    End Sub

    Private Sub Open_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Open_ToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Uses the same restore steps as the menu's open item. Here, though, the Free plan takes the
    ''' auto-update path through Timer_Task instead of showing NewUpdateForm, and no ad is loaded.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        'Open Easy Gamer Utility
        If MustUpdateEGU = "False" Then
            Me.Show()
            Me.WindowState = FormWindowState.Normal
            Me.ShowInTaskbar = True
            Tab_Control_Clean_Label.ForeColor = Color.FromArgb(24, 128, 214)
            Tab_Control_Game_Files_Label.ForeColor = Color.White
            Tab_Control_GPU_Drivers_Label.ForeColor = Color.White
            Tab_Control_Network_Label.ForeColor = Color.White
            Tab_Control_Launch_Label.ForeColor = Color.White
            Tab_Control_Game_Fixer_Label.ForeColor = Color.White
            Tab_Control_Settings_Label.ForeColor = Color.White
            Tab_Control_Tweaks_Label.ForeColor = Color.White
        End If

        If EGU_User_Plan_Label.Text = "Free" Then

            'Check for updates
            If Check_For_Updates_Label.Text = "New Update Available" Then
                UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
                Activate_Label.Visible = True
                Timer_Task.Interval = "1000"
                Timer_Task.Start()
                Exit Sub
            End If
        End If

        If EGU_User_Plan_Label.Text = "Monthly" Then
            'Check for updates
            If Check_For_Updates_Label.Text = "New Update Available" Then
                UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
                Activate_Label.Visible = True
                Timer_Task.Interval = "1000"
                Timer_Task.Start()
                Exit Sub
            End If
        End If

        If EGU_User_Plan_Label.Text = "Yearly" Then
            'Check for updates
            If Check_For_Updates_Label.Text = "New Update Available" Then
                UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
                Activate_Label.Visible = True
                Timer_Task.Interval = "1000"
                Timer_Task.Start()
                Exit Sub
            End If
        End If


        If EGU_User_Plan_Label.Text = "Lifetime" Then
            'Enable User to use extra features
            Settings_Auto_Update_CheckBox.Enabled = True

            ' Only a ticked auto-update checkbox starts the update; with it unticked, a reported
            ' update is left for the user to act on.
            If Check_For_Updates_Label.Text = "New Update Available" Then

                'Check if settings is set to auto update
                If Settings_Auto_Update_CheckBox.Checked = True Then
                    UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
                    Activate_Label.Visible = True
                    Timer_Task.Interval = "1000"
                    Timer_Task.Start()
                    Exit Sub
                End If

            End If

        End If

    End Sub


    ''' <summary>
    ''' Runs once per Start because it stops itself first. The game to adjust is found by selecting
    ''' Label36's path in the list, and the trackbar value 0, 1 or 2 then picks Normal, AboveNormal
    ''' or High priority.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()

        Launch_Games_ListBox.SelectedItem = Label36.Text

        If Launch_Priority_TrackBar.Value = 0 Then
            If Launch_Games_ListBox.SelectedIndex <> -1 Then
                ' The process name is the file name without folder or extension, so
                ' "C:\Games\shooter.exe" gives "shooter". Every running process with that name is
                ' changed. When none is running the array is empty and the label keeps its
                ' previous text.
                For Each p As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension(Path.GetFileName(Launch_Games_ListBox.SelectedItem.ToString)))
                    Try
                        p.PriorityClass = ProcessPriorityClass.Normal
                        Launch_Priority_Label.Text = "Now Running In Normal Priority"
                    Catch Ex As Exception
                        ' Setting PriorityClass throws if the process has exited or access is
                        ' denied. The failure only changes the label, and later processes in the
                        ' loop are still tried.
                        Launch_Priority_Label.Text = "Could not change Priority"
                    End Try
                Next
            Else
                Launch_Priority_Label.Text = "No game selected"
            End If
        End If

        If Launch_Priority_TrackBar.Value = 1 Then
            If Launch_Games_ListBox.SelectedIndex <> -1 Then
                For Each p As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension(Path.GetFileName(Launch_Games_ListBox.SelectedItem.ToString)))
                    Try
                        p.PriorityClass = ProcessPriorityClass.AboveNormal
                        Launch_Priority_Label.Text = "Now Running In Above Normal Priority"
                    Catch Ex As Exception
                        Launch_Priority_Label.Text = "Could not change Priority"
                    End Try
                Next
            Else
                Launch_Priority_Label.Text = "No game selected"
            End If
        End If

        If Launch_Priority_TrackBar.Value = 2 Then
            ' High priority is applied only while Activate_Label is hidden; when it is visible,
            ' the message replaces the change.
            If Activate_Label.Visible = False Then
                If Launch_Games_ListBox.SelectedIndex <> -1 Then
                    For Each p As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension(Path.GetFileName(Launch_Games_ListBox.SelectedItem.ToString)))
                        Try
                            p.PriorityClass = ProcessPriorityClass.High
                            Launch_Priority_Label.Text = "Now Running In High Priority"
                        Catch Ex As Exception
                            Launch_Priority_Label.Text = "Could not change Priority"
                        End Try
                    Next
                Else
                    Launch_Priority_Label.Text = "No game selected"
                End If
            Else
                Launch_Priority_Label.Text = "Purchase Pro to launch in high prioroty"
            End If
        End If


        ' Each game-fixer label acts as a status flag. Only its exact "All Done" text makes this
        ' tick raise the named process and mark the label finished. Errors are swallowed, and a
        ' tick that finds no running process leaves the label unchanged.
        If Game_Fixer_Roblox_Label.Text = "All Done, Launching Roblox :)" Then
            For Each p As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension("RobloxPlayerBeta.exe"))
                Try
                    p.PriorityClass = ProcessPriorityClass.AboveNormal
                    Game_Fixer_Roblox_Label.Text = "Finished :)"
                Catch ex As Exception

                End Try
            Next p
        End If

        If Game_Fixer_Roblox_App_Label.Text = "All Done, Launching Roblox :)" Then
            For Each p As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension("Windows10Universal.exe"))
                Try
                    p.PriorityClass = ProcessPriorityClass.AboveNormal
                    Game_Fixer_Roblox_App_Label.Text = "Finished :)"
                Catch ex As Exception

                End Try
            Next p
        End If


        If Game_Fixer_Minecraft_Label.Text = "All Done, Launching Minecraft :)" Then
            For Each p As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension("Minecraft.exe"))
                Try
                    p.PriorityClass = ProcessPriorityClass.AboveNormal
                    Game_Fixer_Minecraft_Label.Text = "Finished :)"
                Catch ex As Exception

                End Try
            Next p
        End If

        If Game_Fixer_Fortnite_Label.Text = "All Done, Launching Fortnite :)" Then
            For Each p As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension("FortniteClient-Win64-Shipping.exe"))
                Try
                    p.PriorityClass = ProcessPriorityClass.AboveNormal
                    Game_Fixer_Fortnite_Label.Text = "Finished :)"
                Catch ex As Exception

                End Try
            Next p
        End If


        If Game_Fixer_Warzone_Label.Text = "All Done, Launching Warzone :)" Then
            For Each p As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension("Call of Duty Launcher.exe"))
                Try
                    p.PriorityClass = ProcessPriorityClass.AboveNormal
                    Game_Fixer_Warzone_Label.Text = "Finished :)"
                Catch ex As Exception

                End Try
            Next p
        End If


        If Game_Fixer_All_Games_Label.Text = "All Done, Launching Game :)" Then
            ' The custom fixer takes the path typed in the locate box, reduces it to a process
            ' name in the same way, and raises it to High rather than AboveNormal.
            For Each p As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension((Game_Fixer_Locate_Game_TextBox.Text)))
                Try
                    p.PriorityClass = ProcessPriorityClass.High
                    Game_Fixer_All_Games_Label.Text = "Finished :)"
                Catch ex As Exception

                End Try
            Next p
        End If

    End Sub

    Private Sub Timer_Task_Tick(sender As Object, e As EventArgs) Handles Timer_Task.Tick

        ' Stopping first makes each Start produce a single tick. The fixer and auto-update
        ' branches below exit when they apply, so later checks wait for another start.
        Timer_Task.Stop()

        ' The startup launch, once Load has scheduled it, takes precedence. On success it exits
        ' before the checks below, so a pending update is not handled on this tick. On failure the
        ' window is shown and the checks below still run. Either way it runs only once.
        If Launch_Start_Game_Windows_CheckBox.Checked = True AndAlso StartupGameLaunchDue = "True" Then
            'Launch selected game to start in windows start
            StartupGameLaunchDue = "False"

            Try
                ' Closing NotificationsForm is inside the Try, so an error there is reported as a
                ' failed launch as well.
                NotificationsForm.Close()

                Dim Process As New Process() With {
                    .StartInfo = New ProcessStartInfo With {
                        .FileName = Launch_Game_Selected_Label.Text,
                        .WindowStyle = ProcessWindowStyle.Normal,
                        .UseShellExecute = True
                    }
                }
                Process.Start()
                Exit Sub

            Catch ex As Exception

                MsgBox("Sorry failed to launch game ensure you have the correct path and .exe selected for the game you want to launch on Windows startup.")
                Me.Show()
                Me.WindowState = FormWindowState.Normal
                Me.ShowInTaskbar = True

            End Try

        End If


        ' This exact label text is the signal, set elsewhere, that this tick should launch the
        ' custom game; any other text skips the whole block.
        If Game_Fixer_All_Games_Label.Text = "Game will start in 20 seconds, try launching it manually if it fails :)" Then

            'Launch game manually
            Try

                ' The "runas" verb with UseShellExecute asks Windows to start the game elevated.
                ' Declining the elevation prompt makes Start throw, and the Catch below handles
                ' it.
                Dim Process As New Process() With {
                    .StartInfo = New ProcessStartInfo With {
                        .FileName = (Game_Fixer_Locate_Game_TextBox.Text),
                        .WindowStyle = ProcessWindowStyle.Normal,
                        .UseShellExecute = True,
                        .Verb = "runas"
                    }
                }
                Process.Start()

                Game_Fixer_All_Games_Label.Text = "All Done, Attempting To Launch Game. Try launching it manually if it fails :)"

                ' The info box is revealed only if earlier steps wrote at least one character into
                ' it.
                If Info_Textbox.TextLength >= 1 Then
                    Info_Textbox_Label.Visible = True
                    Info_Textbox.Visible = True
                End If

                ' Stop then Start restarts Timer1's interval from now, so its tick comes a full
                ' interval after this launch.
                Timer1.Stop()
                Timer1.Start()

            Catch ex As Exception

                ' The error is appended after any existing info text rather than replacing it.
                Info_Textbox.Text &= "Error: Failed to launch game. Try launching it manually and see if the fixes helped :)" & vbNewLine
                Game_Fixer_All_Games_Label.Text = "Finished"

            End Try

            'Start Explorer
            Try
                ' Explorer is started only when no explorer process is running, and this runs
                ' whether or not the game launch succeeded. Any failure is ignored so that the
                ' progress bar reset below still happens.
                If Process.GetProcessesByName("explorer").Length <= 0 Then
                    Dim p As New System.Diagnostics.Process()
                    Dim startInfo As New ProcessStartInfo("cmd", "/c start C:\Windows\explorer.exe") With {
                        .UseShellExecute = True,
                        .CreateNoWindow = True
                    }

                    p.StartInfo = startInfo
                    p.Start()
                End If
            Catch ex As Exception

            End Try

            ' The bar is bumped, hidden, and then set back to 0 (the string is converted
            ' implicitly), which leaves it empty and hidden for the next run.
            Custom_Game_Fixer_ProgressBar.Value += 1
            Custom_Game_Fixer_ProgressBar.Visible = False

            Custom_Game_Fixer_ProgressBar.Value = "0"

            Exit Sub

        End If

        ' The flag set by the tray handlers hides this form and hands control over to
        ' UpdatingForm.
        If UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True" Then
            Hide()
            UpdatingForm.Show()
            UpdatingForm.BringToFront()
            Exit Sub
        End If

        ' Without the auto-update flag, a reported update only shows NewUpdateForm; SendToBack
        ' keeps this window beneath it.
        If Check_For_Updates_Label.Text = "New Update Available" Then
            SendToBack()
            NewUpdateForm.Show()
            NewUpdateForm.BringToFront()
        End If

    End Sub

End Class
