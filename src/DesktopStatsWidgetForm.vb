Public Class DesktopStatsWidgetForm

    'Form Load
    Private Sub DesktopStatsWidgetForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Sizing and Positioning Code
        Dim LongBarWidgetWidth = (Screen.PrimaryScreen.WorkingArea.Width + "20")
        ' Me.Width ends up 20 pixels wider than the working area, e.g. 1920 becomes 1940.
        Me.Width = LongBarWidgetWidth
        ' The top edge sits at the working area's height, just below the working area when it
        ' starts at y 0.
        Dim LongBarWidgetY = Screen.PrimaryScreen.WorkingArea.Height
        ' Half of the negative overhang, e.g. (1920 - 1940) \ 2 = -10, so the extra 20 pixels
        ' stick out equally past both screen edges.
        Dim LongBarWidth = ((Screen.PrimaryScreen.WorkingArea.Width - Me.Width) \ 2)
        Me.Location = New Point(LongBarWidth, LongBarWidgetY)

        'Open Easy Gamer Utility Button
        Open_EGU_Button.Text = "Hide EGU"

    End Sub

    'Pressing the Booster Tab Game Boost Mode Button with code
    Private Sub Booster_Tab_Game_Boost_Mode_Button_Click(sender As Object, e As EventArgs) Handles Booster_Tab_Game_Boost_Mode_Button.Click
        'Run the main form's Game Boost Mode Button, whatever page or window shows
        Form1.Booster_Tab_Game_Boost_Mode_Button_Click(Form1.Booster_Tab_Game_Boost_Mode_Button, EventArgs.Empty)
    End Sub

    'Pressing the Hide/Show EGU Button
    Private Sub Open_EGU_Button_Click(sender As Object, e As EventArgs) Handles Open_EGU_Button.Click

        'Minimizing and maximizing the Easy Gamer Utility form
        If Open_EGU_Button.Text = "Hide EGU" Then

            ' The button text is the only record of Form1's state, so any other text makes neither
            ' branch run.
            Form1.WindowState = FormWindowState.Minimized
            Form1.ShowInTaskbar = False
            Form1.Hide()
            Open_EGU_Button.Text = "Show EGU"

        ElseIf Open_EGU_Button.Text = "Show EGU" Then

            Form1.Show()
            Form1.WindowState = FormWindowState.Normal
            Form1.ShowInTaskbar = True
            Open_EGU_Button.Text = "Hide EGU"

        End If

    End Sub

#Region "Open Utility Buttons"

    'Opening Steam
    Private Sub Open_Steam_Button_Click(sender As Object, e As EventArgs) Handles Open_Steam_Button.Click
        'Open code
        Try
            ' Only explorer.exe is started here; it passes the URI to whatever handles that
            ' protocol, so the Catch covers a failure to start explorer.exe.
            Process.Start("explorer.exe", "steam://open/main")
        Catch
            MessageBox.Show("Steam could not be opened.", "Easy Gamer Utility", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Opening the Epic Games Launcher
    Private Sub Open_EpicGames_Button_Click(sender As Object, e As EventArgs) Handles Open_EpicGames_Button.Click
        'Open code
        Try
            Process.Start("explorer.exe", "com.epicgames.launcher://apps")
        Catch
            MessageBox.Show("Epic Games Launcher could not be opened.", "Easy Gamer Utility", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Opening the EA App
    Private Sub Open_EAApp_Button_Click(sender As Object, e As EventArgs) Handles Open_EAApp_Button.Click
        'Open code
        Try
            Process.Start("explorer.exe", "origin://")
        Catch
            MessageBox.Show("EA App could not be opened.", "Easy Gamer Utility", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Opening the Task Manager
    Friend Sub Open_Task_Manager_Button_Click(sender As Object, e As EventArgs) Handles Open_Task_Manager_Button.Click
        'Open code
        Try
            Process.Start("taskmgr.exe")
        Catch
            MessageBox.Show("Task Manager could not be opened.", "Easy Gamer Utility", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Opening the Xbox App
    Friend Sub Open_Xbox_Button_Click(sender As Object, e As EventArgs) Handles Open_Xbox_Button.Click
        'Open code
        Try
            Process.Start("explorer.exe", "xbox://")
        Catch
            MessageBox.Show("Xbox app could not be opened.", "Easy Gamer Utility", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

End Class
