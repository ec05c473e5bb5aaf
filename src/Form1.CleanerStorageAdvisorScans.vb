Imports System.Threading
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	'----------------------------------------------
	'-----ADVANCED CLEANER: FINDING AND CLEANING JUNK----
	'----------------------------------------------

	''' <summary>
	''' The installs the advanced cleaner works on. Left as Nothing, GameInstallDetector is asked each
	''' time; a test sets its own list here.
	''' </summary>
	Friend cleanerGameInstalls As List(Of GameInstallDetector.GameInstall)

	Private Function GetCleanerInstalls() As List(Of GameInstallDetector.GameInstall)
		Return If(cleanerGameInstalls, New GameInstallDetector().GetAllGameInstalls())
	End Function

	''' <summary>
	''' The one place that decides what is junk inside a game folder, grouped by type. Only folder
	''' names below the game folder count, so a game that itself sits under a "logs" folder is not
	''' all junk. An unreadable folder ends that game's scan with what was found so far.
	''' </summary>
	Private Function FindGameJunk(gameFolder As String, token As CancellationToken) As Dictionary(Of String, List(Of FileInfo))
		Dim junk As New Dictionary(Of String, List(Of FileInfo))
		Dim root = New DirectoryInfo(gameFolder)
		Try
			For Each f In root.EnumerateFiles("*", SearchOption.AllDirectories)
				token.ThrowIfCancellationRequested()
				Dim folders = f.DirectoryName.Substring(root.FullName.TrimEnd(Path.DirectorySeparatorChar).Length).ToLower().Split({Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar}, StringSplitOptions.RemoveEmptyEntries)
				Dim ext = f.Extension.ToLower()
				Dim type As String = Nothing
				If ext = ".dmp" OrElse ext = ".mdmp" OrElse folders.Intersect({"crashes", "crashdumps", "crashreports", "dumps"}).Any() Then
					type = "Crash Dumps"
				ElseIf ext = ".log" OrElse folders.Intersect({"logs", "log"}).Any() Then
					type = "Logs"
				ElseIf folders.Intersect({"shadercache", "shader_cache", "d3dscache", "dxcache", "glcache", "pipelinecache"}).Any() Then
					type = "Shader Cache"
				End If
				If type IsNot Nothing Then
					If Not junk.ContainsKey(type) Then junk(type) = New List(Of FileInfo)
					junk(type).Add(f)
				End If
			Next
		Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
		End Try
		Return junk
	End Function

	Friend Function GetCleanerResults(token As CancellationToken, progress As IProgress(Of Integer), status As IProgress(Of String)) As List(Of CleanerResult)
		Dim results As New List(Of CleanerResult)
		Dim installs = GetCleanerInstalls()
		For i = 0 To installs.Count - 1
			token.ThrowIfCancellationRequested()
			Dim game = Path.GetFileName(installs(i).Path.TrimEnd("\"c, "/"c))
			status.Report($"Scanning {game}...")
			For Each kv In FindGameJunk(installs(i).Path, token)
				results.Add(New CleanerResult With {.Launcher = installs(i).Launcher, .Game = game, .Type = kv.Key, .Size = kv.Value.Sum(Function(f) f.Length)})
			Next
			progress.Report((i + 1) * 100 \ installs.Count)
		Next
		Return results
	End Function

	''' <summary>
	''' The files one grid row stands for; cleaning a row deletes exactly these.
	''' </summary>
	Friend Function GetPreviewFiles(launcher As String, game As String, type As String, token As CancellationToken) As List(Of FileInfo)
		Dim install = GetCleanerInstalls().FirstOrDefault(Function(g) g.Launcher = launcher AndAlso Path.GetFileName(g.Path.TrimEnd("\"c, "/"c)) = game)
		If install Is Nothing Then Return New List(Of FileInfo)
		Dim junk = FindGameJunk(install.Path, token)
		Return If(junk.ContainsKey(type), junk(type), New List(Of FileInfo))
	End Function

	''' <summary>
	''' Each target is "launcher|game|type". Files that are locked or in use are skipped and not
	''' counted in the bytes freed.
	''' </summary>
	Friend Function CleanSelectedTargets(targets As List(Of String), token As CancellationToken, progress As IProgress(Of Integer), status As IProgress(Of String)) As Long
		Dim freed As Long = 0
		For i = 0 To targets.Count - 1
			Dim parts = targets(i).Split("|"c)
			status.Report($"Cleaning {parts(1)} ({parts(2)})...")
			For Each f In GetPreviewFiles(parts(0), parts(1), parts(2), token)
				token.ThrowIfCancellationRequested()
				Try
					Dim size = f.Length
					f.Delete()
					freed += size
				Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
				End Try
			Next
			progress.Report((i + 1) * 100 \ targets.Count)
		Next
		Return freed
	End Function

	Private Sub UpdateCleanerStatus(text As String)
		' A report posted just before the scan ended can arrive after its final status, which stays.
		If CleanerTab_Status_Label.Text.StartsWith("Scan ") Then Exit Sub
		CleanerTab_Status_Label.Text = text
	End Sub

	Private Sub UpdateCleanerProgress(value As Integer)
		CleanerTab_ProgressBar.Value = value
	End Sub

	Private Sub CleanerTab_DataGridView_Back_Button_Click(sender As Object, e As EventArgs) Handles CleanerTab_DataGridView_Back_Button.Click
		' Undoes the end of CleanerTab_DataGridView_CellClick: the description comes back in place of the preview.
		CleanerTab_Preview_Grid.Visible = False
		CleanerTab_DataGridView_Back_Button.Visible = False
		CleanerTab_DataGridView_Description_Label.Visible = True
	End Sub

	'----------------------------------------------
	'-----STORAGE TAB: SIZING GAME FOLDERS----
	'----------------------------------------------

	' Where the Xbox app installs games, and the Xbox app's local cache (its game catalog).
	Friend xboxGamesPath As String = "C:\XboxGames"
	Friend catalogPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Packages\Microsoft.GamingApp_8wekyb3d8bbwe\LocalCache"

	''' <summary>
	''' One row per folder directly inside each game's folder, plus one for the catalog. A path
	''' that does not exist adds no rows.
	''' </summary>
	Friend Function GetFolderUsage(xboxGamesPath As String, catalogPath As String, token As CancellationToken, progress As IProgress(Of Integer), status As IProgress(Of String)) As List(Of FolderUsage)
		Dim usages As New List(Of FolderUsage)
		Dim games = If(Directory.Exists(xboxGamesPath), Directory.GetDirectories(xboxGamesPath), New String() {})
		For i = 0 To games.Length - 1
			token.ThrowIfCancellationRequested()
			Dim game = Path.GetFileName(games(i))
			status.Report($"Scanning {game}...")
			For Each folder In Directory.GetDirectories(games(i))
				Dim name = Path.GetFileName(folder)
				usages.Add(New FolderUsage With {.GameName = game, .FolderName = name, .Category = GetFolderCategory(name), .Size = GetFolderSize(folder, token), .FullPath = folder})
			Next
			progress.Report((i + 1) * 100 \ games.Length)
		Next
		If Directory.Exists(catalogPath) Then
			status.Report("Scanning catalog...")
			usages.Add(New FolderUsage With {.GameName = "Xbox app", .FolderName = Path.GetFileName(catalogPath), .Category = "Catalog", .Size = GetFolderSize(catalogPath, token), .FullPath = catalogPath})
		End If
		progress.Report(100)
		Return usages
	End Function

	Private Shared Function GetFolderCategory(folderName As String) As String
		Dim name = folderName.ToLower()
		If name.Contains("screenshot") OrElse name = "captures" Then Return "Screenshots"
		If name = "mods" OrElse name = "mod" Then Return "Mods"
		If name.Contains("dlc") Then Return "DLC"
		If name.Contains("cache") Then Return "Cache"
		If name = "logs" OrElse name = "log" Then Return "Logs"
		Return "Game"
	End Function

	Private Shared Function GetFolderSize(folder As String, token As CancellationToken) As Long
		Dim size As Long = 0
		For Each f In New DirectoryInfo(folder).EnumerateFiles("*", SearchOption.AllDirectories)
			token.ThrowIfCancellationRequested()
			size += f.Length
		Next
		Return size
	End Function

	Private Sub UpdateStorageStatus(text As String)
		' A report posted just before the scan ended can arrive after its final status, which stays.
		If Tab_Control_Storage_Tab_Status_Label.Text.StartsWith("Scan ") Then Exit Sub
		Tab_Control_Storage_Tab_Status_Label.Text = text
	End Sub

	Private Sub UpdateStorageProgress(value As Integer)
		Tab_Control_Storage_Tab_ProgressBar.Value = value
	End Sub

	'----------------------------------------------
	'-----PERFORMANCE ADVISOR: CARDS AND SCORE----
	'----------------------------------------------

	Private Shared Function SeverityColor(severity As String) As Color
		Select Case severity
			Case "High" : Return Color.OrangeRed
			Case "Medium" : Return Color.Gold
			Case Else : Return Color.DeepSkyBlue
		End Select
	End Function

	Private Sub AddIssueCard(issue As PerformanceIssue)
		Dim card As New Panel With {.Size = New Size(Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.Width - 25, 78), .BackColor = Color.FromArgb(30, 35, 50)}
		card.Controls.Add(New Label With {.Text = $"{issue.Title} ({issue.Severity})", .ForeColor = SeverityColor(issue.Severity), .Font = New Font("Segoe UI", 10, FontStyle.Bold), .Location = New Point(10, 6), .AutoSize = True})
		card.Controls.Add(New Label With {.Text = issue.Description, .ForeColor = Color.White, .Font = New Font("Segoe UI", 9), .Location = New Point(10, 30), .Size = New Size(card.Width - 20, 20)})
		card.Controls.Add(New Label With {.Text = "Fix: " & issue.Fix, .ForeColor = Color.Silver, .Font = New Font("Segoe UI", 9, FontStyle.Italic), .Location = New Point(10, 52), .Size = New Size(card.Width - 20, 20)})
		Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.Controls.Add(card)
	End Sub

	''' <summary>
	''' 100 less 25 per High, 10 per Medium and 5 per Low issue, never below 0.
	''' </summary>
	Private Sub UpdateGamingHealthScore(issues As List(Of PerformanceIssue))
		Dim score = 100
		For Each issue In issues
			score -= If(issue.Severity = "High", 25, If(issue.Severity = "Medium", 10, 5))
		Next
		score = Math.Max(score, 0)
		Tab_Control_Performance_Advisor_Tab_HealthScore_Label.Text = score.ToString()
		If score >= 90 Then
			Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.Text = "Excellent"
			Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.ForeColor = Color.LimeGreen
			Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.Text = "Your system is ready for gaming."
		ElseIf score >= 60 Then
			Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.Text = "Good"
			Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.ForeColor = Color.Gold
			Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.Text = "Your system is playable but some issues are holding back performance and stability."
		Else
			Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.Text = "Poor"
			Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.ForeColor = Color.OrangeRed
			Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.Text = "Several issues are likely to cause stutter or crashes. Fix the ones below first."
		End If
	End Sub

End Class

''' <summary>
''' One junk group found by the advanced cleaner: a type of junk in one game.
''' </summary>
Public Class CleanerResult
	Public Property Launcher As String
	Public Property Game As String
	Public Property Type As String
	Public Property Size As Long
End Class

''' <summary>
''' One folder sized by the storage tab.
''' </summary>
Public Class FolderUsage
	Public Property GameName As String
	Public Property FolderName As String
	Public Property Category As String
	Public Property Size As Long
	Public Property FullPath As String
End Class

''' <summary>
''' One finding of the performance advisor. Severity is "High", "Medium" or "Low".
''' </summary>
Public Class PerformanceIssue
	Public Property Title As String
	Public Property Description As String
	Public Property Severity As String
	Public Property Fix As String
End Class

Public Class PerformanceAdvisorCheck

	''' <summary>
	''' Checks this machine's free memory, CPU threads and power plan; with checkGame also that
	''' the game folder exists and how much space its drive has left.
	''' </summary>
	Public Shared Function RunScan(gamePath As String, checkGame As Boolean) As List(Of PerformanceIssue)
		Dim issues As New List(Of PerformanceIssue)

		Dim freeRamGB = My.Computer.Info.AvailablePhysicalMemory / 1024 ^ 3
		If freeRamGB < 4 Then
			issues.Add(New PerformanceIssue With {.Title = "Low free memory", .Severity = If(freeRamGB < 2, "High", "Medium"),
				.Description = $"Only {freeRamGB:0.0} GB of RAM is free.", .Fix = "Close background apps or use the Game Booster before playing."})
		End If

		If Environment.ProcessorCount < 4 Then
			issues.Add(New PerformanceIssue With {.Title = "Few CPU threads", .Severity = "Medium",
				.Description = $"This PC has {Environment.ProcessorCount} CPU thread(s); most games want 4 or more.", .Fix = "Close other programs while gaming and lower CPU-heavy settings."})
		End If

		If checkGame Then
			If Not Directory.Exists(gamePath) Then
				issues.Add(New PerformanceIssue With {.Title = "Game folder not found", .Severity = "Low",
					.Description = $"{gamePath} does not exist.", .Fix = "Check the game is installed, or repair it from its launcher."})
			Else
				Dim freeDiskGB = New DriveInfo(Path.GetPathRoot(Path.GetFullPath(gamePath))).AvailableFreeSpace / 1024 ^ 3
				If freeDiskGB < 20 Then
					issues.Add(New PerformanceIssue With {.Title = "Low disk space", .Severity = If(freeDiskGB < 5, "High", "Medium"),
						.Description = $"Only {freeDiskGB:0.0} GB is free on the game's drive.", .Fix = "Free space with the Cleaner, or move the game to another drive."})
				End If
			End If
		End If

		' a1841308-... is Windows' own Power saver scheme, the same GUID in every language.
		If Form1.RunWindowsCommand("powercfg /getactivescheme").Contains("a1841308-3541-4fab-bc81-f71556f20b4a") Then
			issues.Add(New PerformanceIssue With {.Title = "Power saver plan", .Severity = "Medium",
				.Description = "Windows is on the Power saver plan, which slows the CPU.", .Fix = "Switch to the Balanced or High performance power plan."})
		End If

		Return issues
	End Function

End Class
