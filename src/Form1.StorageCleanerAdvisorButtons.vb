' Handles button and grid clicks for three tabs of the main form: storage analysis, the advanced
' cleaner and the performance advisor. Each handler runs its heavy work through Task.Run on a
' background thread, then writes the awaited result into a grid, labels or a panel once it is back
' on the UI thread. Progress objects carry progress and status text from the background work to
' UI-thread callbacks. The cleaner steps depend on order: Analyze fills the grid, checked rows
' become launcher|game|type keys for Clean, and clicking a row loads a file preview for that same
' triple. When Activate_Label is visible, cleaning opens the pricing form instead, and the storage
' status gets a hint appended.
Imports System.Threading
Imports System.Net.Http
Imports Microsoft.Win32
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	Private Async Sub Tab_Control_Storage_Tab_Analyze_Button_Click(sender As Object, e As EventArgs) Handles Tab_Control_Storage_Tab_Analyze_Button.Click
		Analytics.SendEvent("Storage - Run Analyze Button Started")

		' A new source is made per click and stored in the shared field whose token the background
		' scan reads; the button is disabled next, so a second click cannot replace it mid-scan.
		cancelStorageScan = New CancellationTokenSource()
		Tab_Control_Storage_Tab_ProgressBar.Value = 0
		Tab_Control_Storage_Tab_Status_Label.Text = "Starting scan..."
		Tab_Control_Storage_Tab_Analyze_Button.Enabled = False

		' Progress(Of T) captures the UI synchronization context when it is constructed, so these
		' callbacks run on the UI thread even though reports come from the background thread; they
		' must be created here, before Task.Run.
		Dim reportProgress As New Progress(Of Integer)(AddressOf UpdateStorageProgress)
		Dim reportStatus As New Progress(Of String)(AddressOf UpdateStorageStatus)

		Try
			' Run scan on a background thread so UI stays responsive
			Dim folderUsages = Await Task.Run(Function()
				' Cancellation comes back from the awaited task as OperationCanceledException,
				' which is caught below.
				Return GetFolderUsage(xboxGamesPath, catalogPath, cancelStorageScan.Token, reportProgress, reportStatus)
			End Function)

			' Back on the UI thread now - sort by size

			Dim games = folderUsages _
		.OrderByDescending(Function(x) x.Size) _
		.ToList()

			' Add to grid
			Tab_Control_Storage_Tab_DataGridView.Rows.Clear()

			' Rows are added largest first, because games was sorted by descending size.
			For Each g As FolderUsage In games

				Dim rowIndex = Tab_Control_Storage_Tab_DataGridView.Rows.Add(
			g.GameName,
			g.FolderName,
			g.Category,
			FormatSize(g.Size),
			g.FullPath
		)

				' Rows.Add returns the new row's index, which is used here to style that row.
				Dim row = Tab_Control_Storage_Tab_DataGridView.Rows(rowIndex)

				' Color-code category
				Select Case g.Category
					' Only the Type cell's text colour changes; "Catalog" and any other category
					' keep the grid default.
					Case "Screenshots"
						row.Cells("Type").Style.ForeColor = Color.DeepSkyBlue
					Case "Mods"
						row.Cells("Type").Style.ForeColor = Color.OrangeRed
					Case "DLC"
						row.Cells("Type").Style.ForeColor = Color.LimeGreen
					Case "Cache"
						row.Cells("Type").Style.ForeColor = Color.Gold
					Case "Logs"
						row.Cells("Type").Style.ForeColor = Color.Silver
					Case Else
						' leave default (Catalog or unknown)
				End Select

			Next

			Tab_Control_Storage_Tab_Status_Label.Text = "Scan complete"

			' Mention PRO (non-invasive scanning)
			If Activate_Label.Visible = True Then
				' The hint is appended to "Scan complete" only when Activate_Label is visible.
				Tab_Control_Storage_Tab_Status_Label.Text &= " (PRO scans all drives)"
			End If

		Catch ex As OperationCanceledException

			Tab_Control_Storage_Tab_Status_Label.Text = "Scan cancelled"
			Tab_Control_Storage_Tab_ProgressBar.Value = 0

		Finally
			' The button is re-enabled after success, cancellation or any other exception; other
			' exceptions still propagate out of the Async Sub.
			Tab_Control_Storage_Tab_Analyze_Button.Enabled = True
		End Try

		' This line is reached after success or cancellation, but not after any other exception.
		Analytics.SendEvent("Storage - Run Analyze Button Completed")
	End Sub

	'----------------------------------------------
	'-----THE ADVANCED CLEANER CODE STARTS HERE----
	'----------------------------------------------

	Private Async Sub CleanerTab_Analyze_Button_Click(sender As Object, e As EventArgs) Handles CleanerTab_Analyze_Button.Click

		Analytics.SendEvent("Advanced Cleaner - Analyze Button")

		' Unlike the storage tab, this grid is cleared before the scan, so a cancelled scan leaves
		' it empty.
		CleanerTab_DataGridView.Rows.Clear()
		CleanerTab_ProgressBar.Value = 0
		CleanerTab_Status_Label.Text = "Starting scan..."

		cancelCleanerScan = New CancellationTokenSource()
		CleanerTab_Analyze_Button.Enabled = False

		Dim reportProgress As New Progress(Of Integer)(AddressOf UpdateCleanerProgress)
		Dim reportStatus As New Progress(Of String)(AddressOf UpdateCleanerStatus)

		Try

			Dim results = Await Task.Run(Function()
				Return GetCleanerResults(cancelCleanerScan.Token, reportProgress, reportStatus)
			End Function)

			' Add results to UI
			For Each r In results
				' The leading False fills the Select checkbox column unchecked; the value order
				' must match the grid's column order.
				CleanerTab_DataGridView.Rows.Add(False, r.Launcher, r.Game, r.Type, FormatSize(r.Size))
			Next

			' For an empty result the total is 0, the count is 0 and largest is Nothing, so the
			' largest-game labels keep their previous text.
			Dim totalSize = results.Sum(Function(x) x.Size)
			Dim totalItems = results.Count
			Dim largest = results.OrderByDescending(Function(x) x.Size).FirstOrDefault()

			CleanerTab_Status_Label.Text = "Scan complete"
			CleanerTab_Total_Label.Text = FormatSize(totalSize)
			CleanerTab_Items_Label.Text = totalItems

			If largest IsNot Nothing Then
				CleanerTab_Largest_Game_Label.Text = largest.Game
				CleanerTab_Largest_Game_Size_Label.Text = $" ({FormatSize(largest.Size)})"
			End If

		Catch ex As OperationCanceledException
			CleanerTab_Status_Label.Text = "Scan cancelled"
			CleanerTab_ProgressBar.Value = 0
		Finally
			CleanerTab_Analyze_Button.Enabled = True
		End Try

	End Sub


	Private Async Sub CleanerTab_Clean_Button_Click(sender As Object, e As EventArgs) Handles CleanerTab_Clean_Button.Click

		Analytics.SendEvent("Advanced Cleaner - Clean Button")

		' While the label is visible, the clean is stopped before any selection is read.
		If Activate_Label.Visible = True Then
			Pricing.Show()
			Exit Sub
		End If

		' ===== BUILD SELECTION LIST =====
		Dim selectedTargets As New List(Of String)

		For Each row As DataGridViewRow In CleanerTab_DataGridView.Rows
			' Convert.ToBoolean turns Nothing into False, so checkbox cells that were never
			' touched count as unchecked.
			If Convert.ToBoolean(row.Cells("Select").Value) = True Then

				Dim launcher = row.Cells("Launcher").Value.ToString()
				Dim game = row.Cells("Game").Value.ToString()
				Dim type = row.Cells("Type").Value.ToString()

				' A key such as "Steam|X|Cache" is built from the three cell texts; the row update
				' after cleaning rebuilds the same format to match rows, so both must stay
				' identical.
				selectedTargets.Add($"{launcher}|{game}|{type}")
			End If
		Next

		' Stop if nothing selected
		If selectedTargets.Count = 0 Then
			MessageBox.Show("Select at least one item to clean")
			Exit Sub
		End If

		' ===== CONFIRM =====
		If MessageBox.Show("Are you sure you want to clean junk files?", "Confirm Clean", MessageBoxButtons.YesNo) = DialogResult.No Then
			Exit Sub
		End If

		' ===== UI RESET =====
		CleanerTab_ProgressBar.Value = 0
		CleanerTab_Status_Label.Text = "Cleaning..."

		' This source is local and never cancelled here, so the catch below fires only if
		' CleanSelectedTargets raises cancellation itself.
		Dim cleanCancellation As New CancellationTokenSource()

		Dim reportProgress As New Progress(Of Integer)(AddressOf UpdateCleanerProgress)
		Dim reportStatus As New Progress(Of String)(AddressOf UpdateCleanerStatus)

		Try
			' Run cleanup on background thread
			Dim cleaned = Await Task.Run(Function()
				Return CleanSelectedTargets(
					selectedTargets,
					cleanCancellation.Token,
					reportProgress,
					reportStatus
				)
			End Function)

			' ===== UI UPDATE AFTER CLEAN =====
			CleanerTab_Status_Label.Text = $"✔ Cleaned {FormatSize(cleaned)}"
			' The totals are reset to zero rather than recomputed from the rows that remain.
			CleanerTab_Total_Label.Text = "0 MB"
			CleanerTab_Items_Label.Text = "0"

			CleanerTab_Largest_Game_Label.Text = "-"
			CleanerTab_Largest_Game_Size_Label.Text = ""
			' ===== UPDATE ROWS (THIS MAKES IT FEEL REAL) =====
			For Each row As DataGridViewRow In CleanerTab_DataGridView.Rows

				' Rows are matched against selectedTargets, not their checkbox state as read after
				' the clean finishes.
				If selectedTargets.Contains($"{row.Cells("Launcher").Value}|{row.Cells("Game").Value}|{row.Cells("Type").Value}") Then

					' Cleaned rows stay in the grid, greyed out and unchecked, with their size
					' shown as "0 KB".
					row.Cells("Size").Value = "0 KB"

					row.DefaultCellStyle.ForeColor = Color.Gray
					row.Cells("Select").Value = False

				End If

			Next

		Catch ex As OperationCanceledException
			CleanerTab_Status_Label.Text = "Clean cancelled"
		End Try

	End Sub

	' ================================
	' GRID CELL -> PREVIEW CLICK HANDLER
	' ================================

	Private Async Sub CleanerTab_DataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles CleanerTab_DataGridView.CellClick

		' Ignore header click
		If e.RowIndex < 0 Then Exit Sub

		' Ignore clicks on the checkbox column
		If CleanerTab_DataGridView.Columns(e.ColumnIndex).Name = "Select" Then Exit Sub

		Dim row = CleanerTab_DataGridView.Rows(e.RowIndex)

		Dim launcher As String = row.Cells("Launcher").Value.ToString()
		Dim game As String = row.Cells("Game").Value.ToString()
		Dim type As String = row.Cells("Type").Value.ToString()

		' The status text is replaced when the preview has loaded.
		CleanerTab_Status_Label.Text = "Loading preview..."

		Dim previewCancellation As New CancellationTokenSource()

		Dim files = Await Task.Run(Function()
			Return GetPreviewFiles(launcher, game, type, previewCancellation.Token)
		End Function)

		' Fill preview grid
		CleanerTab_Preview_Grid.Rows.Clear()

		Dim totalSize As Long = 0

		For Each f In files
			' Each entry's Length is added to totalSize, which is shown in the status label after
			' the loop.
			totalSize += f.Length

			CleanerTab_Preview_Grid.Rows.Add(
		f.Name,
		FormatSize(f.Length),
		f.DirectoryName
	)
		Next

		CleanerTab_Status_Label.Text = $"Preview loaded ({FormatSize(totalSize)})"

		' The preview grid is shown over the main view, with the back button visible and the
		' description hidden.
		CleanerTab_Preview_Grid.Visible = True
		CleanerTab_DataGridView_Back_Button.Visible = True
		CleanerTab_DataGridView_Description_Label.Visible = False

	End Sub

	'----------------------------------------------
	'-----THE PERFORMANCE ADVISOR CODE STARTS HERE-----
	'----------------------------------------------

	Private Async Sub Tab_Control_Performance_Advisor_Tab_Run_Scan_Button_Click(sender As Object, e As EventArgs) Handles Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.Click

		Analytics.SendEvent("Performance Advisor - Run Scan Button Started")

		' Clear previous results
		Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.Controls.Clear()

		Tab_Control_Performance_Advisor_Status_Label.Text = "Scanning system..."

		' Run scan on background thread. The game checked is the one selected in the Launch tab's
		' list; with none selected only the PC is checked.
		Dim gameExe As String = CStr(Launch_Games_ListBox.SelectedItem)
		' With nothing selected, CStr gives Nothing, GetDirectoryName(Nothing) returns Nothing,
		' and Nothing <> "" is False in VB, so RunScan gets (Nothing, False). A selection such as
		' "C:\Games\a.exe" gives ("C:\Games", True).
		Dim issues = Await Task.Run(Function() PerformanceAdvisorCheck.RunScan(Path.GetDirectoryName(gameExe), gameExe <> ""))

		' Display each issue as a card in the FlowLayoutPanel
		For Each issue In issues
			AddIssueCard(issue)
		Next

		' The health score is computed from the same issues list that produced the cards.
		UpdateGamingHealthScore(issues)

		Tab_Control_Performance_Advisor_Status_Label.Text = issues.Count.ToString & " issue(s) found"

		' Show Gaming Health Score so the user can view their score after running the performance advisor
		Tab_Control_Performance_Advisor_Tab_HealthScore_Label.Visible = True
		Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.Visible = True
		Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.Visible = True
		Label158.Visible = True
		Analytics.SendEvent("Performance Advisor - Run Scan Button Completed")

	End Sub

End Class
