<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DesktopStatsWidgetForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DesktopStatsWidgetForm))
        Me.Main_Notifications_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Open_Task_Manager_Button = New System.Windows.Forms.Button()
        Me.Open_EAApp_Button = New System.Windows.Forms.Button()
        Me.Open_EpicGames_Button = New System.Windows.Forms.Button()
        Me.Open_Steam_Button = New System.Windows.Forms.Button()
        Me.Open_EGU_Button = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Game_Booster_All_Time_Label = New System.Windows.Forms.Label()
        Me.Game_Booster_Current_Time_Label = New System.Windows.Forms.Label()
        Me.Booster_Tab_Game_Boost_Mode_Button = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Main_Notifications_TabControl_Panel = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Open_Xbox_Button = New System.Windows.Forms.Button()
        Me.Main_Notifications_TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Main_Notifications_TabControl_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Main_Notifications_TabControl
        '
        Me.Main_Notifications_TabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage1)
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage2)
        Me.Main_Notifications_TabControl.Location = New System.Drawing.Point(0, 0)
        Me.Main_Notifications_TabControl.Name = "Main_Notifications_TabControl"
        Me.Main_Notifications_TabControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Main_Notifications_TabControl.SelectedIndex = 0
        Me.Main_Notifications_TabControl.Size = New System.Drawing.Size(1010, 70)
        Me.Main_Notifications_TabControl.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage1.Controls.Add(Me.Open_Xbox_Button)
        Me.TabPage1.Controls.Add(Me.Open_Task_Manager_Button)
        Me.TabPage1.Controls.Add(Me.Open_EAApp_Button)
        Me.TabPage1.Controls.Add(Me.Open_EpicGames_Button)
        Me.TabPage1.Controls.Add(Me.Open_Steam_Button)
        Me.TabPage1.Controls.Add(Me.Open_EGU_Button)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Game_Booster_All_Time_Label)
        Me.TabPage1.Controls.Add(Me.Game_Booster_Current_Time_Label)
        Me.TabPage1.Controls.Add(Me.Booster_Tab_Game_Boost_Mode_Button)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1002, 44)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "GameBoosterEnabled"
        '
        'Open_Task_Manager_Button
        '
        Me.Open_Task_Manager_Button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Open_Task_Manager_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Open_Task_Manager_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Open_Task_Manager_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open_Task_Manager_Button.ForeColor = System.Drawing.Color.White
        Me.Open_Task_Manager_Button.Location = New System.Drawing.Point(392, 11)
        Me.Open_Task_Manager_Button.Name = "Open_Task_Manager_Button"
        Me.Open_Task_Manager_Button.Size = New System.Drawing.Size(90, 30)
        Me.Open_Task_Manager_Button.TabIndex = 92
        Me.Open_Task_Manager_Button.Text = "Task Manager"
        Me.Open_Task_Manager_Button.UseVisualStyleBackColor = True
        '
        'Open_EAApp_Button
        '
        Me.Open_EAApp_Button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Open_EAApp_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Open_EAApp_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Open_EAApp_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open_EAApp_Button.ForeColor = System.Drawing.Color.White
        Me.Open_EAApp_Button.Location = New System.Drawing.Point(296, 11)
        Me.Open_EAApp_Button.Name = "Open_EAApp_Button"
        Me.Open_EAApp_Button.Size = New System.Drawing.Size(90, 30)
        Me.Open_EAApp_Button.TabIndex = 91
        Me.Open_EAApp_Button.Text = "EA App"
        Me.Open_EAApp_Button.UseVisualStyleBackColor = True
        '
        'Open_EpicGames_Button
        '
        Me.Open_EpicGames_Button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Open_EpicGames_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Open_EpicGames_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Open_EpicGames_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open_EpicGames_Button.ForeColor = System.Drawing.Color.White
        Me.Open_EpicGames_Button.Location = New System.Drawing.Point(104, 11)
        Me.Open_EpicGames_Button.Name = "Open_EpicGames_Button"
        Me.Open_EpicGames_Button.Size = New System.Drawing.Size(90, 30)
        Me.Open_EpicGames_Button.TabIndex = 90
        Me.Open_EpicGames_Button.Text = "Epic Games"
        Me.Open_EpicGames_Button.UseVisualStyleBackColor = True
        '
        'Open_Steam_Button
        '
        Me.Open_Steam_Button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Open_Steam_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Open_Steam_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Open_Steam_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open_Steam_Button.ForeColor = System.Drawing.Color.White
        Me.Open_Steam_Button.Location = New System.Drawing.Point(8, 11)
        Me.Open_Steam_Button.Name = "Open_Steam_Button"
        Me.Open_Steam_Button.Size = New System.Drawing.Size(90, 30)
        Me.Open_Steam_Button.TabIndex = 89
        Me.Open_Steam_Button.Text = "Steam"
        Me.Open_Steam_Button.UseVisualStyleBackColor = True
        '
        'Open_EGU_Button
        '
        Me.Open_EGU_Button.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Open_EGU_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Open_EGU_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Open_EGU_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open_EGU_Button.ForeColor = System.Drawing.Color.White
        Me.Open_EGU_Button.Location = New System.Drawing.Point(659, 11)
        Me.Open_EGU_Button.Name = "Open_EGU_Button"
        Me.Open_EGU_Button.Size = New System.Drawing.Size(100, 30)
        Me.Open_EGU_Button.TabIndex = 88
        Me.Open_EGU_Button.Text = "Hide EGU"
        Me.Open_EGU_Button.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(498, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "All Time Run Time:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(499, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Current Run Time:"
        '
        'Game_Booster_All_Time_Label
        '
        Me.Game_Booster_All_Time_Label.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Game_Booster_All_Time_Label.AutoSize = True
        Me.Game_Booster_All_Time_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Booster_All_Time_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Booster_All_Time_Label.Location = New System.Drawing.Point(605, 28)
        Me.Game_Booster_All_Time_Label.Name = "Game_Booster_All_Time_Label"
        Me.Game_Booster_All_Time_Label.Size = New System.Drawing.Size(49, 13)
        Me.Game_Booster_All_Time_Label.TabIndex = 85
        Me.Game_Booster_All_Time_Label.Text = "00:00:00"
        '
        'Game_Booster_Current_Time_Label
        '
        Me.Game_Booster_Current_Time_Label.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Game_Booster_Current_Time_Label.AutoSize = True
        Me.Game_Booster_Current_Time_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Booster_Current_Time_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Booster_Current_Time_Label.Location = New System.Drawing.Point(605, 11)
        Me.Game_Booster_Current_Time_Label.Name = "Game_Booster_Current_Time_Label"
        Me.Game_Booster_Current_Time_Label.Size = New System.Drawing.Size(49, 13)
        Me.Game_Booster_Current_Time_Label.TabIndex = 84
        Me.Game_Booster_Current_Time_Label.Text = "00:00:00"
        '
        'Booster_Tab_Game_Boost_Mode_Button
        '
        Me.Booster_Tab_Game_Boost_Mode_Button.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Booster_Tab_Game_Boost_Mode_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Booster_Tab_Game_Boost_Mode_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Booster_Tab_Game_Boost_Mode_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Game_Boost_Mode_Button.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Game_Boost_Mode_Button.Location = New System.Drawing.Point(765, 11)
        Me.Booster_Tab_Game_Boost_Mode_Button.Name = "Booster_Tab_Game_Boost_Mode_Button"
        Me.Booster_Tab_Game_Boost_Mode_Button.Size = New System.Drawing.Size(226, 30)
        Me.Booster_Tab_Game_Boost_Mode_Button.TabIndex = 83
        Me.Booster_Tab_Game_Boost_Mode_Button.Text = "Turn Off Game Boost Mode"
        Me.Booster_Tab_Game_Boost_Mode_Button.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1002, 44)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Main_Notifications_TabControl_Panel
        '
        Me.Main_Notifications_TabControl_Panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Main_Notifications_TabControl_Panel.Controls.Add(Me.Main_Notifications_TabControl)
        Me.Main_Notifications_TabControl_Panel.Location = New System.Drawing.Point(0, -19)
        Me.Main_Notifications_TabControl_Panel.Name = "Main_Notifications_TabControl_Panel"
        Me.Main_Notifications_TabControl_Panel.Size = New System.Drawing.Size(1010, 70)
        Me.Main_Notifications_TabControl_Panel.TabIndex = 10
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'Open_Xbox_Button
        '
        Me.Open_Xbox_Button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Open_Xbox_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Open_Xbox_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Open_Xbox_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open_Xbox_Button.ForeColor = System.Drawing.Color.White
        Me.Open_Xbox_Button.Location = New System.Drawing.Point(200, 11)
        Me.Open_Xbox_Button.Name = "Open_Xbox_Button"
        Me.Open_Xbox_Button.Size = New System.Drawing.Size(90, 30)
        Me.Open_Xbox_Button.TabIndex = 93
        Me.Open_Xbox_Button.Text = "Xbox"
        Me.Open_Xbox_Button.UseVisualStyleBackColor = True
        '
        'DesktopStatsWidgetForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 50)
        Me.Controls.Add(Me.Main_Notifications_TabControl_Panel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DesktopStatsWidgetForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Easy Gamer Utility"
        Me.Main_Notifications_TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Main_Notifications_TabControl_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Main_Notifications_TabControl As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Main_Notifications_TabControl_Panel As Panel
    Friend WithEvents Booster_Tab_Game_Boost_Mode_Button As Button
    Friend WithEvents Game_Booster_All_Time_Label As Label
    Friend WithEvents Game_Booster_Current_Time_Label As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Open_EGU_Button As Button
    Friend WithEvents Open_EpicGames_Button As Button
    Friend WithEvents Open_Steam_Button As Button
    Friend WithEvents Open_Task_Manager_Button As Button
    Friend WithEvents Open_EAApp_Button As Button
    Friend WithEvents Open_Xbox_Button As Button
End Class
