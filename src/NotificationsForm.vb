' Places a notification window at the bottom-right of the primary screen and handles the buttons
' on its panels, which act on the main form's task timer, tabs, booster buttons and settings. A
' shared NotificationsCurrentTask value is read and cleared on load and decides whether the window
' hides itself on a timer. The game boost change runs from a timer tick that stops its timer after
' one run, and a cancel button can stop that timer first. Other buttons open web pages or save
' choices to a file or to settings.
Imports System.IO

Public Class NotificationsForm
    Private Sub NotificationsForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        Dim x, y As Integer

        ' WorkingArea leaves out the taskbar, so subtracting the form's size puts its lower-right
        ' corner at that edge. A 1920x1040 area and a 300x150 form give (1620, 890).
        x = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Right
        y = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Bottom

        Dim dx, dy As Integer
        dx = Me.Width
        dy = Me.Height

        Me.Location = New Point(x - dx, y - dy)

        ' Clearing the task afterwards keeps a later load of this form from starting the hide
        ' timer again.
        If NotificationsCurrentTask = "MemoryOptimizer" Then

            Form_Hide_Timer.Enabled = Me.Enabled
            Form_Hide_Timer.Start()

            NotificationsCurrentTask = ""

        End If


    End Sub

    Private Sub Game_Launch_Tab_Cancel_Cancel_Launch_Button_Click(sender As System.Object, e As System.EventArgs) Handles Game_Launch_Tab_Cancel_Cancel_Launch_Button.Click
        Form1.Timer_Task.Stop()
        ' Stopping the task timer and clearing this flag keeps the pending startup game launch
        ' from firing.
        StartupGameLaunchDue = "False"
        Me.Close()
    End Sub

    Private Sub Game_Launch_Tab_Delay_Launch_Button_Click(sender As System.Object, e As System.EventArgs) Handles Game_Launch_Tab_Delay_Launch_Button.Click
        Form1.Timer_Task.Stop()
        ' 300000 ms is five minutes, and restarting counts the delay from now.
        Form1.Timer_Task.Interval = 300000
        Form1.Timer_Task.Start()
        Me.Close()
    End Sub

    Private Sub Close_Label_Click(sender As System.Object, e As System.EventArgs) Handles Close_Label.Click
        Me.Close()
    End Sub

    Private Sub AD_Popup_Button_Click(sender As System.Object, e As System.EventArgs) Handles AD_Popup_Button.Click
        System.Diagnostics.Process.Start("explorer.exe", "https://valdanix.com/software/easy-gamer-utility-pro-checkout/")
    End Sub

    Private Sub Feedback_Popup_Button_Click(sender As System.Object, e As System.EventArgs) Handles Feedback_Popup_Button.Click
        System.Diagnostics.Process.Start("explorer.exe", "https://valdanix.com/feedback/")
    End Sub

    Private Sub AD_Popup_PictureBox_Click(sender As System.Object, e As System.EventArgs) Handles AD_Popup_PictureBox.Click
        System.Diagnostics.Process.Start("explorer.exe", Form1.AD_Site_URL_Label.Text)
    End Sub


    Private Sub Game_Boost_Timer_Tick(sender As System.Object, e As System.EventArgs) Handles Game_Boost_Timer.Tick

        ' Both menu texts lead to the same toggle call. Any other text leaves the timer running,
        ' so the check repeats on the next tick.
        If Form1.Game_Boost_ToolStripMenuItem.Text = "Turn On Game Boost" Then

            Form1.Main_TabControl.SelectedIndex = 2

            Form1.Booster_Tab_Game_Boost_Mode_Button_Click(Form1.Booster_Tab_Game_Boost_Mode_Button, EventArgs.Empty)

            Me.Hide()

            Game_Boost_Timer.Enabled = False

            Game_Boost_Timer.Stop()

        ElseIf Form1.Game_Boost_ToolStripMenuItem.Text = "Turn Off Game Boost" Then

            Form1.Main_TabControl.SelectedIndex = 2

            Form1.Booster_Tab_Game_Boost_Mode_Button_Click(Form1.Booster_Tab_Game_Boost_Mode_Button, EventArgs.Empty)

            Me.Hide()

            Game_Boost_Timer.Enabled = False

            Game_Boost_Timer.Stop()

        End If

    End Sub

    Private Sub Game_Boost_Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Game_Boost_Cancel_Button.Click

        ' Stopping the timer before it ticks means the game boost toggle never runs.
        Game_Boost_Timer.Enabled = False

        Game_Boost_Timer.Stop()

    End Sub

    Private Sub Optimizer_Settings_Button_Click(sender As System.Object, e As System.EventArgs) Handles Optimizer_Settings_Button.Click

        ' The tab is selected before the click. The main form is then shown, restored and put back
        ' on the taskbar.
        Form1.Main_TabControl.SelectedIndex = 2

        Form1.Booster_Tab_Custom_Auto_Free_Memory_Button.PerformClick()

        Form1.Show()

        Form1.WindowState = FormWindowState.Normal

        Form1.ShowInTaskbar = True

    End Sub

    Private Sub Form_Hide_Timer_Tick(sender As System.Object, e As System.EventArgs) Handles Form_Hide_Timer.Tick

        ' Disabling and stopping the timer makes the hide happen only once.
        Form_Hide_Timer.Enabled = False

        Form_Hide_Timer.Stop()

        Me.Hide()

    End Sub

    Private Sub AD_Popup_No_Thanks_Label_Click(sender As System.Object, e As System.EventArgs) Handles AD_Popup_No_Thanks_Label.Click

        Dim ConfigPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ValdaNix\Easy Gamer Utility\notificationconfig.txt"


        ' CreateDirectory makes any missing folders on the path, so the write below has its
        ' folder.
        Directory.CreateDirectory(IO.Path.GetDirectoryName(ConfigPath))

        ' The title and info are joined with no separator and overwrite the file's earlier
        ' contents.
        IO.File.WriteAllText(ConfigPath, AD_Popup_Title_Label.Text & AD_Popup_Info_Label.Text)

        Me.Close()

    End Sub

    Private Sub NewUpdate_Dont_Show_Label_Click(sender As System.Object, e As System.EventArgs) Handles NewUpdate_Dont_Show_Label.Click

        ' Saving the settings after checking the box keeps the choice after this window closes.
        Form1.Settings_Disable_System_Tray_Update_Notification_CheckBox.Checked = True

        Form1.SaveSettingsSub()

        Me.Close()

    End Sub

    Private Sub NewUpdate_Button_Click(sender As System.Object, e As System.EventArgs) Handles NewUpdate_Button.Click
        System.Diagnostics.Process.Start("explorer.exe", "https://valdanix.com/downloads/easy-gamer-utility/")
    End Sub
End Class
