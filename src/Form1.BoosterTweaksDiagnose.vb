Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '----------------------------------------------
    '-----GAME BOOSTER----
    '----------------------------------------------

    ' Process names as GetProcessesByName takes them, without .exe.
    Private ReadOnly boostWebBrowsers As String() = {"chrome", "firefox", "msedge", "opera", "brave", "iexplore"}
    Private ReadOnly boostGPUPanels As String() = {"nvcplui", "RadeonSoftware", "IGCC"}
    Private ReadOnly boostOverlays As String() = {"GameBar", "GameBarFTServer", "NVIDIA Share", "obs64", "Medal", "RTSS"}
    ' Processes whose priority the boost lowered, so turning it off puts back only those.
    Private ReadOnly boostLoweredProcesses As New List(Of Process)

    ''' <summary>
    ''' The one toggle behind the tab button, the GB bar button, the tray menu and auto game detect.
    ''' The label text is the state: "Game Boost Currently Off" turns the boost on, anything else
    ''' turns it off again with the same options.
    ''' </summary>
    Friend Sub Booster_Tab_Game_Boost_Mode_Button_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Game_Boost_Mode_Button.Click

        If Booster_Tab_Game_Boost_Mode_Button_Label.Text = "Game Boost Currently Off" Then
            ApplyGameBoostOptions(True)
            Booster_Tab_Game_Boost_Mode_Button.Text = "Turn off Game Boost Mode"
            Booster_Tab_Game_Boost_Mode_Button_Label.Text = "Game Boost Currently On"
            Booster_Tab_Game_Boost_Mode_Button_Label.ForeColor = System.Drawing.Color.GreenYellow
            Game_Boost_ToolStripMenuItem.Text = "Turn Off Game Boost"
            Booster_Tab_Game_Boost_Mode_ProgressBar.Style = ProgressBarStyle.Marquee
            ' Game_Booster_Timer_Tick adds a minute to this session time on every tick.
            DesktopStatsWidgetForm.Game_Booster_Current_Time_Label.Text = "00:00:00"
            Game_Booster_Timer.Start()
        Else
            Game_Booster_Timer.Stop()
            ApplyGameBoostOptions(False)
            Booster_Tab_Game_Boost_Mode_Button.Text = "Turn on Game Boost Mode"
            Booster_Tab_Game_Boost_Mode_Button_Label.Text = "Game Boost Currently Off"
            Booster_Tab_Game_Boost_Mode_Button_Label.ForeColor = System.Drawing.Color.Firebrick
            Game_Boost_ToolStripMenuItem.Text = "Turn On Game Boost"
            Booster_Tab_Game_Boost_Mode_ProgressBar.Style = ProgressBarStyle.Blocks
            ' The timer saves only every fifth minute, so the all-time total is saved here too.
            SaveSettingsSub()
        End If

    End Sub

    ''' <summary>
    ''' Applies (turnOn) or undoes every checked booster option. Options whose checkbox opens
    ''' Pricing in the free edition run only while Activate_Label is hidden.
    ''' </summary>
    Private Sub ApplyGameBoostOptions(turnOn As Boolean)

        If Booster_Tab_Stop_Windows_Services_CheckBox.Checked = True Then
            SetBoostServices({"SysMain", "WSearch", "Spooler", "DiagTrack", "MapsBroker"}, turnOn)
        End If

        If Booster_Tab_Stop_Windows_Explorer_CheckBox.Checked = True Then
            ' The taskbar is part of explorer.exe, so it goes and comes back with it.
            If turnOn Then
                RunWindowsCommand("taskkill /f /im explorer.exe")
            Else
                RunWindowsCommand("start C:\Windows\explorer.exe")
            End If
        End If

        If Booster_Tab_Close_GPU_Panels_CheckBox.Checked = True Then
            If turnOn Then
                ' The last open panel is remembered so it can be opened again afterwards.
                For Each panel As Process In boostGPUPanels.SelectMany(Function(name) Process.GetProcessesByName(name))
                    Try
                        CurrentGPUPanelPath = panel.MainModule.FileName
                    Catch ex As Exception
                    End Try
                Next
                CloseBoostPrograms(boostGPUPanels)
            ElseIf CurrentGPUPanelPath <> "" Then
                Try
                    Process.Start(CurrentGPUPanelPath)
                Catch ex As Exception
                End Try
                CurrentGPUPanelPath = ""
            End If
            SetBoostServices({"NVDisplay.ContainerLocalSystem", """AMD External Events Utility"""}, turnOn)
        End If

        ' Browsers are not reopened; only their update services come back.
        If Booster_Tab_Close_Web_Browsers_CheckBox.Checked = True Then
            If turnOn Then
                CloseBoostPrograms(boostWebBrowsers)
            End If
            SetBoostServices({"edgeupdate", "gupdate", "MozillaMaintenance"}, turnOn)
        End If

        If Booster_Tab_Close_Overlays_CheckBox.Checked = True AndAlso Activate_Label.Visible = False Then
            If turnOn Then
                CloseBoostPrograms(boostOverlays)
            End If
        End If

        ' Entries are matched as Game_Booster_Auto_Game_Detect_Timer_Tick matches the games list: by process name, so "game.exe"
        ' and "game" both close game.exe.
        If Booster_Tab_Custom_Close_Programs_CheckBox.Checked = True AndAlso Activate_Label.Visible = False Then
            If turnOn Then
                CloseBoostPrograms(Booster_Tab_Custom_Panel_ListBox1.Items.Cast(Of Object).Select(Function(item) Path.GetFileNameWithoutExtension(item.ToString)).ToArray())
            End If
        End If

        If Booster_Tab_Custom_Close_Services_CheckBox.Checked = True AndAlso Activate_Label.Visible = False Then
            SetBoostServices(Booster_Tab_Custom_Panel_ListBox2.Items.Cast(Of Object).Select(Function(item) """" & item.ToString & """").ToArray(), turnOn)
        End If

        If Booster_Tab_Change_Power_Plan_CheckBox.Checked = True Then
            If turnOn Then
                ' "Power Scheme GUID: 381b4222-... (Balanced)" gives the GUID to go back to.
                Dim output As String = RunWindowsCommand("powercfg /getactivescheme")
                Dim found = System.Text.RegularExpressions.Regex.Match(output, "[0-9a-fA-F]{8}(-[0-9a-fA-F]{4}){3}-[0-9a-fA-F]{12}")
                currentpowerplanguid = found.Value
                ' 8c5e7fda-... is Windows' own High performance scheme.
                RunWindowsCommand("powercfg /setactive 8c5e7fda-e8bf-4a96-9a85-a6e23a8c635c")
            ElseIf currentpowerplanguid <> "" Then
                RunWindowsCommand("powercfg /setactive " & currentpowerplanguid)
            End If
        End If

        If Booster_Tab_Windows_Game_Mode_CheckBox.Checked = True Then
            If turnOn Then
                ' Windows treats a missing value as Game Mode on.
                CurrentGameModeOption = CStr(If(Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\GameBar", "AutoGameModeEnabled", Nothing), 1))
                RunWindowsCommand("reg add HKCU\Software\Microsoft\GameBar /v AutoGameModeEnabled /t REG_DWORD /d 1 /f")
            ElseIf CurrentGameModeOption <> "" Then
                RunWindowsCommand("reg add HKCU\Software\Microsoft\GameBar /v AutoGameModeEnabled /t REG_DWORD /d " & CurrentGameModeOption & " /f")
            End If
        End If

        If Booster_Tab_Pause_Windows_Updates_CheckBox.Checked = True Then
            SetBoostServices({"wuauserv", "UsoSvc", "BITS"}, turnOn)
        End If

        If Booster_Tab_Disable_Secondary_Monitors_CheckBox.Checked = True AndAlso Activate_Label.Visible = False Then
            RunWindowsCommand(If(turnOn, "DisplaySwitch.exe /internal", "DisplaySwitch.exe /extend"))
        End If

        If Booster_Tab_Reduce_Priority_CheckBox.Checked = True AndAlso Activate_Label.Visible = False Then
            If turnOn Then
                ' Background apps are the processes without a window, this program excepted.
                Dim thisProcess As Integer = Process.GetCurrentProcess().Id
                For Each p As Process In Process.GetProcesses()
                    Try
                        If p.Id <> thisProcess AndAlso p.MainWindowHandle = IntPtr.Zero AndAlso p.PriorityClass = ProcessPriorityClass.Normal Then
                            p.PriorityClass = ProcessPriorityClass.BelowNormal
                            boostLoweredProcesses.Add(p)
                        End If
                    Catch ex As Exception
                    End Try
                Next
            Else
                For Each p As Process In boostLoweredProcesses
                    Try
                        p.PriorityClass = ProcessPriorityClass.Normal
                    Catch ex As Exception
                    End Try
                Next
                boostLoweredProcesses.Clear()
            End If
        End If

        If Booster_Tab_Free_Memory_CheckBox.Checked = True AndAlso turnOn Then
            FreeUpMemory()
        End If

        ' The GB bar is the desktop widget. The box, a PRO option, keeps it away while Explorer and
        ' the taskbar are paused.
        If turnOn Then
            If Not (Booster_Tab_Show_GB_Bar_CheckBox.Checked AndAlso Booster_Tab_Stop_Windows_Explorer_CheckBox.Checked AndAlso Activate_Label.Visible = False) Then
                DesktopStatsWidgetForm.Show()
            End If
        Else
            DesktopStatsWidgetForm.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Runs a Windows command line through cmd.exe as the Network tab's server status does and returns what it printed.
    ''' </summary>
    Friend Shared Function RunWindowsCommand(commandline As String) As String
        Dim command As New Process()
        Dim commandstart As New ProcessStartInfo("cmd.exe", " /c " & commandline)
        commandstart.UseShellExecute = False
        commandstart.RedirectStandardOutput = True
        commandstart.CreateNoWindow = True
        command.StartInfo = commandstart
        command.Start()
        Using reader As StreamReader = command.StandardOutput
            Return reader.ReadToEnd
        End Using
    End Function

    ''' <summary>
    ''' Stops the services for the boost, or starts them again. Names with spaces come quoted.
    ''' </summary>
    Private Sub SetBoostServices(services As String(), turnOn As Boolean)
        For Each service As String In services
            RunWindowsCommand(If(turnOn, "net stop ", "net start ") & service)
        Next
    End Sub

    ''' <summary>
    ''' Ends every running process of these names. One that has exited or cannot be ended is
    ''' skipped.
    ''' </summary>
    Private Sub CloseBoostPrograms(processNames As String())
        For Each processName As String In processNames
            For Each p As Process In Process.GetProcessesByName(processName)
                Try
                    p.Kill()
                Catch ex As Exception
                End Try
            Next
        Next
    End Sub

    ''' <summary>
    ''' Trims the working set of every process it may open, as Game_Booster_Auto_Free_Memory_Timer_Tick
    ''' does.
    ''' </summary>
    Private Sub FreeUpMemory()
        For Each proc As Process In Process.GetProcesses()
            Try
                SetProcessWorkingSetSize(proc.Handle, -1, -1)
            Catch ex As Exception
            End Try
        Next
    End Sub

    '----------------------------------------------
    '-----TWEAKS (PRO: the buttons are enabled only for PRO)----
    '----------------------------------------------

    Private Sub Tweaks_Apply_Button_Click(sender As Object, e As EventArgs) Handles Tweaks_Apply_Button.Click

        If TweaksRunAsAdmin() = False Then Exit Sub
        If Tweaks_Ultimate_Power_Plan_CheckBox.Checked = True Then
            ' e9a42b02-... is Windows' hidden Ultimate Performance scheme; duplicating it adds it.
            RunWindowsCommand("powercfg -duplicatescheme e9a42b02-d5df-448d-aa00-03f14749eb61")
        End If
        If Tweaks_Xbox_Game_Bar_CheckBox.Checked = True Then
            RunWindowsCommand("reg add HKCU\Software\Microsoft\Windows\CurrentVersion\GameDVR /v AppCaptureEnabled /t REG_DWORD /d 0 /f")
            RunWindowsCommand("reg add HKCU\System\GameConfigStore /v GameDVR_Enabled /t REG_DWORD /d 0 /f")
        End If
        If Tweaks_MPO_CheckBox.Checked = True Then
            RunWindowsCommand("reg add HKLM\SOFTWARE\Microsoft\Windows\Dwm /v OverlayTestMode /t REG_DWORD /d 5 /f")
        End If
        If Tweaks_AVX_CheckBox.Checked = True Then
            RunWindowsCommand("bcdedit /set xsavedisable 0")
        End If
        If Tweaks_Hibernate_FastStartUp_CheckBox.Checked = True Then
            ' Fast start up is a kind of hibernation, so this turns off both.
            RunWindowsCommand("powercfg /hibernate off")
        End If
        If Tweaks_Notifications_CheckBox.Checked = True Then
            RunWindowsCommand("reg add HKCU\Software\Microsoft\Windows\CurrentVersion\PushNotifications /v ToastEnabled /t REG_DWORD /d 0 /f")
        End If
        MsgBox("Tweaks applied. Restart your PC for every tweak to take effect.")

    End Sub

    ''' <summary>
    ''' The tweaks change machine settings, which Windows allows only to an elevated program. When
    ''' this one is not, the warning label says so and False comes back.
    ''' </summary>
    Private Function TweaksRunAsAdmin() As Boolean
        If EGUUsingAdmin() = False Then
            Tweaks_Run_As_Admin_Label.Text = "Start Easy Gamer Utility as admin to use tweaks."
            Tweaks_Run_As_Admin_Label.Visible = True
            Return False
        End If
        Return True
    End Function

    Private Sub Tweaks_Clear_Cache_Memory_Button_Click(sender As Object, e As EventArgs) Handles Tweaks_Clear_Cache_Memory_Button.Click

        FreeUpMemory()
        MsgBox("Cache memory cleared.")

    End Sub

    Private Sub Tweaks_Create_Restore_Point_Button_Click(sender As Object, e As EventArgs) Handles Tweaks_Create_Restore_Point_Button.Click

        If TweaksRunAsAdmin() = False Then Exit Sub
        RunWindowsCommand("powershell -Command ""Checkpoint-Computer -Description 'Easy Gamer Utility' -RestorePointType MODIFY_SETTINGS""")
        MsgBox("Restore point created.")

    End Sub

    Private Sub Tweaks_Enable_Windows_Builtin_Admin_Button_Click(sender As Object, e As EventArgs) Handles Tweaks_Enable_Windows_Builtin_Admin_Button.Click

        If TweaksRunAsAdmin() = False Then Exit Sub
        RunWindowsCommand("net user administrator /active:yes")
        MsgBox("The built-in Administrator account is enabled. It shows on the sign-in screen after you sign out.")

    End Sub

    '----------------------------------------------
    '-----DIAGNOSE----
    '----------------------------------------------

    ''' <summary>
    ''' Recent errors (and warnings when the box is ticked) of the Application event log, newest
    ''' first, back to the number of days chosen.
    ''' </summary>
    Private Sub Tab_Control_Diagnose_Tab_Error_Check_Button_Click(sender As Object, e As EventArgs) Handles Tab_Control_Diagnose_Tab_Error_Check_Button.Click

        Dim since As DateTime = DateTime.Now.AddDays(-Tab_Control_Diagnose_Tab_CheNumericUpDownDays.Value)
        ResetDiagnoseGrid()
        Try
            Using applicationLog As New EventLog("Application")
                Dim entries As EventLogEntryCollection = applicationLog.Entries
                Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.Maximum = entries.Count
                ' Entries are stored oldest first, so reading back from the end stops at the first
                ' one older than the chosen days.
                For i As Integer = entries.Count - 1 To 0 Step -1
                    Dim entry As EventLogEntry = entries(i)
                    If entry.TimeGenerated < since Then Exit For
                    Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.Value += 1
                    If entry.EntryType = EventLogEntryType.Error OrElse (entry.EntryType = EventLogEntryType.Warning AndAlso Tab_Control_Diagnose_Tab_CheckBoxWarnings.Checked = True) Then
                        AddDiagnoseRow(entry.TimeGenerated, entry.Source, entry.EntryType.ToString, entry.Message)
                    End If
                Next
                Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.Value = Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.Maximum
            End Using
            Tab_Control_Diagnose_Tab_LabelSummary.Text = Tab_Control_Diagnose_Tab_DataGridView.Rows.Count & " error(s) in the last " & Tab_Control_Diagnose_Tab_CheNumericUpDownDays.Value & " day(s)"
        Catch ex As Exception
            Tab_Control_Diagnose_Tab_LabelSummary.Text = "The Application event log could not be read: " & ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Windows Error Reporting crash reports (Report.wer) from the last days chosen. The Message
    ''' cell holds the report's path, which DataGridView1_SelectionChanged opens.
    ''' </summary>
    Private Sub Tab_Control_Diagnose_Tab_WER_Check_Button_Click(sender As Object, e As EventArgs) Handles Tab_Control_Diagnose_Tab_WER_Check_Button.Click

        Dim since As DateTime = DateTime.Now.AddDays(-Tab_Control_Diagnose_Tab_CheNumericUpDownDays.Value)
        ResetDiagnoseGrid()
        Dim reports As New List(Of String)
        For Each werFolder As String In {localappdata & "\Microsoft\Windows\WER\ReportArchive", localappdata & "\Microsoft\Windows\WER\ReportQueue"}
            If Directory.Exists(werFolder) Then
                reports.AddRange(Directory.GetFiles(werFolder, "Report.wer", SearchOption.AllDirectories))
            End If
        Next
        Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.Maximum = reports.Count
        For Each report As String In reports
            Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.Value += 1
            If File.GetLastWriteTime(report) >= since Then
                ' The report's folder is named after the crash, e.g. AppCrash_game.exe_....
                AddDiagnoseRow(File.GetLastWriteTime(report), Path.GetFileName(Path.GetDirectoryName(report)), "WER Crash", report)
            End If
        Next
        Tab_Control_Diagnose_Tab_LabelSummary.Text = Tab_Control_Diagnose_Tab_DataGridView.Rows.Count & " crash report(s) in the last " & Tab_Control_Diagnose_Tab_CheNumericUpDownDays.Value & " day(s)"

    End Sub

    ''' <summary>
    ''' Empties the diagnose grid and gives it the columns both checks fill.
    ''' </summary>
    Private Sub ResetDiagnoseGrid()
        Tab_Control_Diagnose_Tab_RichTextBox.Text = ""
        Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.Value = 0
        With Tab_Control_Diagnose_Tab_DataGridView
            ' Without the new-row line every row has a Type and Message for the selection handler.
            .AllowUserToAddRows = False
            .Rows.Clear()
            .Columns.Clear()
            .Columns.Add("Time", "Time")
            .Columns.Add("Source", "Source")
            .Columns.Add("Type", "Type")
            .Columns.Add("Message", "Message")
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .RowHeadersVisible = False
            .ReadOnly = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End With
    End Sub

    Private Sub AddDiagnoseRow(ParamArray values As Object())
        ' The cells are filled before the row goes in: adding the first row selects it, and
        ' DataGridView1_SelectionChanged reads its Type and Message.
        Dim row As New DataGridViewRow()
        row.CreateCells(Tab_Control_Diagnose_Tab_DataGridView, values)
        Tab_Control_Diagnose_Tab_DataGridView.Rows.Add(row)
    End Sub

    '----------------------------------------------
    '-----RESOURCE MONITOR ALERTS----
    '----------------------------------------------

    ''' <summary>
    ''' Logs each process over the CPU threshold (percent of the whole CPU since the last tick) or
    ''' the RAM threshold (MB of working set). A process is first seen with no CPU figure, so CPU
    ''' alerts start from its second tick.
    ''' </summary>
    Private Sub Resource_Monitor_Alerts_Timer_Tick(sender As Object, e As EventArgs) Handles Resource_Monitor_Alerts_Timer.Tick

        ' Nothing else sets the thresholds, so the first tick does.
        If processCpuUsage Is Nothing Then
            processCpuUsage = New Dictionary(Of Integer, (LastUpdate As DateTime, CpuTime As TimeSpan))
            CpuThreshold = 80
            RamThresholdMB = 512
        End If
        ' Only processes running now are kept, so ended ones drop out.
        Dim seen As New Dictionary(Of Integer, (LastUpdate As DateTime, CpuTime As TimeSpan))
        For Each proc As Process In Process.GetProcesses()
            Try
                Dim checkedAt As DateTime = DateTime.Now
                Dim cpuTime As TimeSpan = proc.TotalProcessorTime
                If processCpuUsage.ContainsKey(proc.Id) Then
                    Dim last = processCpuUsage(proc.Id)
                    Dim cpuPercent As Double = (cpuTime - last.CpuTime).TotalMilliseconds / (checkedAt - last.LastUpdate).TotalMilliseconds / Environment.ProcessorCount * 100
                    If cpuPercent > CpuThreshold Then
                        Resource_Monitor_Log_RichTextBox.AppendText(checkedAt.ToString("HH:mm:ss") & " High CPU: " & proc.ProcessName & " (PID " & proc.Id & ") used " & Math.Round(cpuPercent) & "% CPU" & Environment.NewLine)
                    End If
                End If
                seen(proc.Id) = (checkedAt, cpuTime)
                Dim ramMB As Double = proc.WorkingSet64 / 1048576
                If ramMB > RamThresholdMB Then
                    Resource_Monitor_Log_RichTextBox.AppendText(checkedAt.ToString("HH:mm:ss") & " High RAM: " & proc.ProcessName & " (PID " & proc.Id & ") is using " & Math.Round(ramMB) & " MB" & Environment.NewLine)
                End If
            Catch ex As Exception
                ' Processes this program may not read, or that ended meanwhile, are skipped.
            End Try
        Next
        processCpuUsage = seen

    End Sub

    '----------------------------------------------
    '-----STORAGE----
    '----------------------------------------------

    Private Sub Tab_Control_Storage_Tab_Cancel_Button_Click(sender As Object, e As EventArgs) Handles Tab_Control_Storage_Tab_Cancel_Button.Click

        ' Nothing to cancel before the first scan. The scan itself shows "Scan cancelled".
        If cancelStorageScan IsNot Nothing Then
            cancelStorageScan.Cancel()
        End If

    End Sub

    Private Sub Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox.CheckedChanged

        Tab_Control_Storage_Tab_DataGridView.Columns("Path").Visible = Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox.Checked

    End Sub

End Class
