' Collects the handlers behind the form's server-status and game-launcher controls. Server checks
' run cmd.exe hidden, read all of its output, then parse that text into label text and colours.
' Games are picked from disk, kept in a list box and a context menu, and started through the shell
' with Timer1 paused around the start. Saving launcher settings goes through SaveSettingsSub after
' checks that depend on whether Activate_Label is visible, and on Launch_Game_Selected_Label,
' which the list box and checkbox handlers fill and clear.
Imports System.IO
Imports System.Net

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Server_Status_Button_Click(sender As Object, e As EventArgs) Handles Server_Status_Button.Click
        Dim command As New Process()
        ' Double quotes are stripped from the typed address so it stays inside the one quoted
        ' argument. With -n 2, "Received = 2" below means both echo requests were answered.
        Dim commandstart As New ProcessStartInfo("cmd.exe", " /c ping -n 2 """ & Server_Status_IP_TextBox.Text.Replace("""", "") & """")
        commandstart.UseShellExecute = False
        commandstart.RedirectStandardOutput = True
        commandstart.CreateNoWindow = True
        command.StartInfo = commandstart
        command.Start()
        Dim output As String
        ' Output is read to the end before WaitForExit, because waiting first can stall once the
        ' redirected pipe buffer fills.
        Using reader As StreamReader = command.StandardOutput
            output = reader.ReadToEnd
        End Using
        command.WaitForExit()
        command.Dispose()
        If output.Contains("Received = 2") = True Then
            Server_Status_Label.Text = "Status: Server Online"
            Server_Status_Label.ForeColor = Color.Green
        Else
            Server_Status_Label.Text = "Status: Server Offline"
            Server_Status_Label.ForeColor = Color.Red
        End If
        If output.Contains("Average =") = True Then
            Dim key As String = "Average ="
            Dim chr As Integer = InStr(output, key)
            ' InStr is 1-based, so chr + key.Length skips the key plus the following space. For
            ' "Average = 23ms" followed by CR LF, sw becomes "23ms" plus CR LF.
            Dim sw As String = output.Substring(chr + key.Length)
            Server_Status_Ping_Label.Text = "Ping: " & sw
            ' Dropping the last four characters removes "ms" and the line break, so "23ms" plus CR
            ' LF becomes "23". CInt throws if what remains is not a number.
            sw = sw.Substring(0, sw.Length - 4)
            Dim n As Integer
            n = CInt(sw)
            ' The checks are separate Ifs, not ElseIf, so on a shared boundary the later block
            ' wins. At n = 30 the result is "Good", and at n = 50 it is "Not Great".
            If n < 10 Then
                Server_Status_Quality_Label.Text = "Connection: Excellent :D"
                Server_Status_Quality_Label.ForeColor = Color.Green
                Server_Status_Ping_Label.ForeColor = Color.Green
            End If
            If n >= 10 And n <= 30 Then
                Server_Status_Quality_Label.Text = "Connection: Pretty Decent ;)"
                Server_Status_Quality_Label.ForeColor = Color.DarkGreen
                Server_Status_Ping_Label.ForeColor = Color.DarkGreen
            End If
            If n >= 30 And n <= 50 Then
                Server_Status_Quality_Label.Text = "Connection: Good :)"
                Server_Status_Quality_Label.ForeColor = Color.Orange
                Server_Status_Ping_Label.ForeColor = Color.Orange
            End If
            If n >= 50 And n <= 90 Then
                Server_Status_Quality_Label.Text = "Connection: Not Great :/"
                Server_Status_Quality_Label.ForeColor = Color.OrangeRed
                Server_Status_Ping_Label.ForeColor = Color.OrangeRed
            End If
            If n > 90 Then
                Server_Status_Quality_Label.Text = "Connection: Really Bad :("
                Server_Status_Quality_Label.ForeColor = Color.Red
                Server_Status_Ping_Label.ForeColor = Color.Red
            End If
        Else
            Server_Status_Quality_Label.Text = "Server Connection: N/A"
            Server_Status_Quality_Label.ForeColor = Color.Red
            Server_Status_Ping_Label.Text = "Ping: N/A"
            Server_Status_Ping_Label.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Server_Status_Quality_Button_Click(sender As Object, e As EventArgs) Handles Server_Status_Quality_Button.Click
        Dim command As New Process()
        ' The netstat TCP listing is piped through find, so only lines containing the typed text
        ' are shown. Quotes are removed for the same reason as in the ping command.
        Dim commandstart As New ProcessStartInfo("cmd.exe", " /c netstat -ano -p tcp |find """ & Server_Status_Quality_TextBox.Text.Replace("""", "") & """")
        commandstart.UseShellExecute = False
        commandstart.RedirectStandardOutput = True
        commandstart.CreateNoWindow = True
        command.StartInfo = commandstart
        command.Start()
        Dim output As String
        Dim localIP As String = String.Empty
        Using reader As StreamReader = command.StandardOutput
            output = reader.ReadToEnd
        End Using
        command.WaitForExit()
        command.Dispose()
        Server_Status_Quality_TextBox1.Text = output
        ' Each IPv4 address overwrites localIP, so the last one in the host's list is shown. If
        ' there is none, the label ends with an empty value.
        For Each thing As IPAddress In Dns.GetHostEntry(Dns.GetHostName).AddressList
            If thing.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then
                localIP = thing.ToString
            End If
        Next
        Local_IP_Label.Text = "Your IP: " & localIP
    End Sub

    Private Sub Activate_Label_Click(sender As Object, e As EventArgs) Handles Activate_Label.Click, ToolStripMenuItem12.Click
        ActivateWindow.Show()
    End Sub

    Private Sub Launch_Add_Game_Button_Click(sender As Object, e As EventArgs) Handles Launch_Add_Game_Button.Click
        If Launch_TextBox1.Text = "" Then
            MsgBox("No game .exe selected.")
        Else
            If File.Exists(Launch_TextBox1.Text) = True Then
                Dim commandstart As New ToolStripMenuItem(Launch_TextBox1.Text)
                ' Index 1 places the new entry after the first context-menu item. The list box
                ' gets the same path, but the remove handler below only touches the list box.
                ContextMenuStrip1.Items.Insert(1, commandstart)
                Launch_Games_ListBox.Items.Add(Launch_TextBox1.Text)
            Else
                MsgBox("Game path is incorrect could not find the game .exe.")
            End If
        End If
    End Sub

    Private Sub Launch_Browse_Button1_Click(sender As Object, e As EventArgs) Handles Launch_Browse_Button1.Click
        OpenFileDialog1.FileName = ""
        ' The filter has an empty description and the pattern *.exe, so the dialog lists only
        ' executables.
        OpenFileDialog1.Filter = "|*.exe"
        Dim result As DialogResult = Me.OpenFileDialog1.ShowDialog()
        If result = DialogResult.OK Then
            Launch_TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Launch_Game_Button_Click(sender As Object, e As EventArgs) Handles Launch_Game_Button.Click
        ' With nothing selected, SelectedItem is Nothing, which VB's string comparison treats as
        ' equal to "". That stops the launch here.
        If Launch_Games_ListBox.SelectedItem = "" Then
            MsgBox("What would you like to launch? Make sure you select a game from the games list before pressing Launch Game!")
            Exit Sub
        End If
        If Launch_Tab_Game_Launch_Optimise_CheckBox.Checked = True Then
            Dim command As New Process
            ' ProcessIdleTasks runs pending idle tasks before the game starts. WaitForExit makes
            ' the launch wait until it finishes.
            Dim commandstart As New ProcessStartInfo("cmd.exe", " /c Rundll32.exe advapi32.dll,ProcessIdleTasks")
            commandstart.UseShellExecute = False
            commandstart.RedirectStandardOutput = True
            commandstart.CreateNoWindow = True
            command.StartInfo = commandstart
            command.Start()
            command.WaitForExit()
        End If
        ' Timer1 is stopped only while the process starts, and it is restarted on both the success
        ' path and the failure path.
        Timer1.Stop()
        Dim g As New System.Diagnostics.Process
        g.StartInfo.FileName = CStr(Launch_Games_ListBox.SelectedItem)
        g.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        g.StartInfo.UseShellExecute = True
        Try
            g.Start()
        Catch ex As System.ComponentModel.Win32Exception
            Timer1.Start()
            MsgBox("Game path is incorrect could not find the game .exe.")
            Exit Sub
        End Try
        Timer1.Start()
        Launch_Priority_Label.Text = "Game Launching"
    End Sub

    Private Sub Launch_Remove_Game_Button_Click(sender As Object, e As EventArgs) Handles Launch_Remove_Game_Button.Click
        Launch_Games_ListBox.Items.Remove(Launch_Games_ListBox.SelectedItem)
    End Sub

    Private Sub Launch_Start_Game_Windows_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Launch_Start_Game_Windows_CheckBox.CheckedChanged
        ' Toggling the checkbox clears the chosen game. The user must then reselect from the list
        ' before saving with the checkbox on.
        Launch_Game_Selected_Label.Text = ""
    End Sub

    Private Sub Launch_Save_Priority_Setting_Button_Click(sender As Object, e As EventArgs) Handles Launch_Save_Priority_Setting_Button.Click
        ' While Activate_Label is visible, saving is refused once the list holds more than three
        ' games, and the purchase label is shown instead.
        If Activate_Label.Visible = True Then
            If Launch_Games_ListBox.Items.Count > 3 Then
                Launch_Save_Purchase_Pro_Label.Visible = True
                Settings_Saved_Label2.Visible = False
            Else
                Settings_Saved_Label2.Visible = True
                SaveSettingsSub()
            End If
        Else
            If Launch_Start_Game_Windows_CheckBox.Checked = True Then
                ' An empty label means no game was selected since the checkbox last changed, so
                ' nothing is saved.
                If Launch_Game_Selected_Label.Text = "" Then
                    MsgBox("Whoops! You forgot to select the game from the list that you would like to start with Windows.")
                Else
                    Settings_Saved_Label2.Visible = True
                    SaveSettingsSub()
                End If
            Else
                Settings_Saved_Label2.Visible = True
                SaveSettingsSub()
            End If
        End If
    End Sub

    Private Sub Launch_Games_ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Launch_Games_ListBox.SelectedIndexChanged
        ' The selection is copied only when Activate_Label is hidden and start-with-Windows is
        ' checked. This is the label the save handler tests.
        If Activate_Label.Visible = False Then
            If Launch_Start_Game_Windows_CheckBox.Checked = True Then
                Launch_Game_Selected_Label.Text = CStr(Launch_Games_ListBox.SelectedItem)
            End If
        End If
    End Sub

End Class
