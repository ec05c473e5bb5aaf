''' <summary>
''' Decides on load whether to reuse an existing installer or fetch a new one. If the installer in
''' the local app data folder was written in the last 10 minutes and is over 100000 bytes, the form
''' shows a cancel button and starts Offline_Update_Timer; otherwise Update_Timer downloads a fresh
''' copy. Both timer paths launch a hidden cmd.exe that installs the package silently, waits five
''' seconds and relaunches EGU.exe, then remove the tray icon and end the process. Cancelling stops
''' the offline timer and deletes the installer.
''' </summary>
Public Class UpdatingForm

    Private Sub UpdatingForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Has already updated in the past and is now confirming installation

        Dim installerPath As String = globalvariables.localappdata & "\ValdaNix\Easy Gamer Utility\EGUSetup.msi"

        If System.IO.File.Exists(installerPath) Then
            Dim LastWriteTime As Date = System.IO.File.GetLastWriteTime(installerPath)
            Dim timeDifference As TimeSpan = DateTime.Now - LastWriteTime

            ' A file written 12 minutes ago fails this check, so it is downloaded again.
            If timeDifference.TotalMinutes < 10 Then
                ' Uses the same size threshold as the post-download check, so a truncated file is
                ' not reused.
                If New System.IO.FileInfo(installerPath).Length > 100000 Then

                    Update_Cancel_Button.Visible = True

                    Analytics.SendEvent("Update - Existing Installer Reused")

                    Update_Message_Label.Text = "The update has already been downloaded. Easy Gamer Utility will now try to install it again."

                    'The installer is ready keep it going

                    Offline_Update_Timer.Start()

                    ' Leaving here keeps Update_Timer from starting, so only one install path
                    ' runs.
                    Exit Sub

                End If
            End If
        End If

        'Start the update process 

        Update_Timer.Start()

    End Sub

    Private Async Sub Update_Timer_Tick(sender As Object, e As EventArgs) Handles Update_Timer.Tick

        ' The timer is stopped first so it cannot tick again while the Await below hands control
        ' back to the message loop.
        Update_Timer.Stop()

        Dim downloadUrl As String = "https://downloads.valdanix.com/EGUSetup.msi"
        Dim downloadPath As String = globalvariables.localappdata & "\ValdaNix\Easy Gamer Utility\EGUSetup.msi"

        Try

            ' The old file is deleted so that a stale or partial copy cannot pass the size check
            ' after the download.
            If System.IO.File.Exists(downloadPath) Then
                System.IO.File.Delete(downloadPath)
            End If

            Using wc As New System.Net.WebClient()
                Await wc.DownloadFileTaskAsync(downloadUrl, downloadPath)
            End Using

            ' Throwing here sends an empty or short download to the same error handling as a
            ' network failure.
            If Not System.IO.File.Exists(downloadPath) OrElse New System.IO.FileInfo(downloadPath).Length <= 100000 Then
                Throw New Exception("The downloaded installer is incomplete.")
            End If

        Catch ex As Exception

            Analytics.SendEvent("Update - Download Failed - Error 01")

            Update_Message_Label.Text = "The update encountered an error. Please try again shortly or download the latest update manually from our website. ERROR CODE: 01"
            ' The form stays open showing the error, and no retry is scheduled because the timer
            ' is already stopped.
            Exit Sub

        End Try

        Dim targetExe As String = System.Windows.Forms.Application.StartupPath & "\EGU.exe"
        Dim msiPath As String = globalvariables.localappdata & "\ValdaNix\Easy Gamer Utility\EGUSetup.msi"

        ' The commands are chained with &&, so the wait and the relaunch of EGU.exe run only if
        ' msiexec reports success.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo With {
            .FileName = "cmd.exe",
            .Arguments = $"/C msiexec /i ""{msiPath}"" /qn /passive /norestart && timeout /t 05 /nobreak && ""{targetExe}""",
            .UseShellExecute = False,
            .CreateNoWindow = True
        }

        Dim process As New System.Diagnostics.Process With {
            .StartInfo = startInfo
        }

        process.Start()

        Update_Timer.Stop()

        ' The tray icon is disposed before End, which stops the process abruptly, so the icon does
        ' not linger in the tray.
        Form1.NotifyIcon1.Dispose()

        End

    End Sub

    ''' <summary>
    ''' Closing this form exits the whole application.
    ''' </summary>
    Private Sub Close_Label_Click(sender As Object, e As EventArgs) Handles Close_Label.Click
        Form1.NotifyIcon1.Dispose()
        End
    End Sub

    ''' <summary>
    ''' This tick is only started from the load path, and it runs the same command using the
    ''' existing installer.
    ''' </summary>
    Private Sub Offline_Update_Timer_Tick(sender As Object, e As EventArgs) Handles Offline_Update_Timer.Tick

        Offline_Update_Timer.Stop()

        Dim targetExe As String = System.Windows.Forms.Application.StartupPath & "\EGU.exe"
        Dim msiPath As String = globalvariables.localappdata & "\ValdaNix\Easy Gamer Utility\EGUSetup.msi"

        Dim startInfo As New System.Diagnostics.ProcessStartInfo With {
            .FileName = "cmd.exe",
            .Arguments = $"/C msiexec /i ""{msiPath}"" /qn /passive /norestart && timeout /t 05 /nobreak && ""{targetExe}""",
            .UseShellExecute = False,
            .CreateNoWindow = True
        }

        Dim process As New System.Diagnostics.Process With {
            .StartInfo = startInfo
        }

        process.Start()

        Update_Timer.Stop()

        Form1.NotifyIcon1.Dispose()

        End

    End Sub

    Private Sub Update_Cancel_Button_Click(sender As Object, e As EventArgs) Handles Update_Cancel_Button.Click

        ' Stopping the timer first keeps the install from launching after the file is removed.
        Offline_Update_Timer.Stop()

        Dim installerPath As String = globalvariables.localappdata & "\ValdaNix\Easy Gamer Utility\EGUSetup.msi"
        Try

            If System.IO.File.Exists(installerPath) Then
                System.IO.File.Delete(installerPath)
            End If

            Update_Message_Label.Text = "The update has been cancelled."

            Analytics.SendEvent("Update - Existing Installer Cancelled")

        Catch ex As Exception

            ' If the delete fails, the update still counts as cancelled because the timer is
            ' already stopped.
            Update_Message_Label.Text = "The update was cancelled, but the downloaded file could not be removed. ERROR CODE: 06"

            Analytics.SendEvent("Update - Cancel File Delete Failed")

        End Try

        ' The button is hidden in both outcomes.
        Update_Cancel_Button.Visible = False

    End Sub

End Class
