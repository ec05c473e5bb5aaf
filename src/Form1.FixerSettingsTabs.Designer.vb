Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label72.Text = "Warzone"
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(16, 103)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(86, 34)
        Me.Label74.TabIndex = 65
        Me.Label74.Text = "Roblox" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Store Version"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Game_Fixer_Roblox_App_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Fixer_Roblox_App_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Fixer_Roblox_App_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Roblox_App_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Roblox_App_Button.Location = New System.Drawing.Point(154, 96)
        Me.Game_Fixer_Roblox_App_Button.Name = "Game_Fixer_Roblox_App_Button"
        Me.Game_Fixer_Roblox_App_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Fixer_Roblox_App_Button.TabIndex = 63
        Me.Game_Fixer_Roblox_App_Button.Text = "Attempt Fix"
        Me.Game_Fixer_Roblox_App_Button.UseVisualStyleBackColor = True
        Me.Game_Fixer_Roblox_App_Label.AutoSize = True
        Me.Game_Fixer_Roblox_App_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Roblox_App_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Roblox_App_Label.Location = New System.Drawing.Point(310, 115)
        Me.Game_Fixer_Roblox_App_Label.Name = "Game_Fixer_Roblox_App_Label"
        Me.Game_Fixer_Roblox_App_Label.Size = New System.Drawing.Size(28, 13)
        Me.Game_Fixer_Roblox_App_Label.TabIndex = 64
        Me.Game_Fixer_Roblox_App_Label.Text = "Info"
        Me.Game_Fixer_Roblox_App_Label.Visible = False
        'TabPage15
        Me.TabPage15.BackColor = System.Drawing.Color.DimGray
        Me.TabPage15.Controls.Add(Me.Label101)
        Me.TabPage15.Controls.Add(Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox)
        Me.TabPage15.Controls.Add(Me.Custom_Game_Fixer_ProgressBar)
        Me.TabPage15.Controls.Add(Me.Game_Fixer_Upgrade_PRO_Label2)
        Me.TabPage15.Controls.Add(Me.Label87)
        Me.TabPage15.Controls.Add(Me.Label78)
        Me.TabPage15.Controls.Add(Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button)
        Me.TabPage15.Controls.Add(Me.Game_Fixer_Attempt_Fix_All_Games_Button)
        Me.TabPage15.Controls.Add(Me.Game_Fixer_All_Games_Label)
        Me.TabPage15.Controls.Add(Me.Game_Fixer_Locate_Game_TextBox)
        Me.TabPage15.Controls.Add(Me.Label79)
        Me.TabPage15.Controls.Add(Me.Game_Fixer_Launcher_Client_ComboBox)
        Me.TabPage15.Controls.Add(Me.Game_Fixer_Locate_Browse_Button)
        Me.TabPage15.Controls.Add(Me.Label77)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(722, 334)
        Me.TabPage15.TabIndex = 1
        Me.TabPage15.Text = "Custom Game Fixing"
        'Label101
        Me.Label101.ForeColor = System.Drawing.Color.Red
        Me.Label101.Location = New System.Drawing.Point(148, 221)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(224, 33)
        Me.Label101.TabIndex = 88
        Me.Label101.Text = "You will need to be running Easy Gamer Utility as a administrator for best result" &
    "s."
        Me.Label101.Visible = False
        'Game_Fixer_Do_Whatever_To_Fix_CheckBox
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox.AutoSize = True
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox.ForeColor = System.Drawing.Color.Cyan
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox.Location = New System.Drawing.Point(199, 147)
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox.Name = "Game_Fixer_Do_Whatever_To_Fix_CheckBox"
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox.Size = New System.Drawing.Size(517, 24)
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox.TabIndex = 87
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox.Text = "Do whatever it takes to fix my game (experimental) Save your work first"
        Me.ToolTip1.SetToolTip(Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox, "This will not make changes to your system, but make sure you save everything befo" &
        "re ticking this option.")
        Me.Game_Fixer_Do_Whatever_To_Fix_CheckBox.UseVisualStyleBackColor = True
        'Custom_Game_Fixer_ProgressBar
        Me.Custom_Game_Fixer_ProgressBar.Location = New System.Drawing.Point(19, 270)
        Me.Custom_Game_Fixer_ProgressBar.Name = "Custom_Game_Fixer_ProgressBar"
        Me.Custom_Game_Fixer_ProgressBar.Size = New System.Drawing.Size(697, 23)
        Me.Custom_Game_Fixer_ProgressBar.TabIndex = 86
        Me.Custom_Game_Fixer_ProgressBar.Visible = False
        'Game_Fixer_Upgrade_PRO_Label2
        Me.Game_Fixer_Upgrade_PRO_Label2.AutoSize = True
        Me.Game_Fixer_Upgrade_PRO_Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Upgrade_PRO_Label2.ForeColor = System.Drawing.Color.DarkOrange
        Me.Game_Fixer_Upgrade_PRO_Label2.Location = New System.Drawing.Point(47, 4)
        Me.Game_Fixer_Upgrade_PRO_Label2.Name = "Game_Fixer_Upgrade_PRO_Label2"
        Me.Game_Fixer_Upgrade_PRO_Label2.Size = New System.Drawing.Size(267, 13)
        Me.Game_Fixer_Upgrade_PRO_Label2.TabIndex = 85
        Me.Game_Fixer_Upgrade_PRO_Label2.Text = "0 attempts left! For unlimited upgrade to PRO."
        Me.Game_Fixer_Upgrade_PRO_Label2.Visible = False
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label87.Location = New System.Drawing.Point(536, 194)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(26, 13)
        Me.Label87.TabIndex = 80
        Me.Label87.Text = "Pro"
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(15, 69)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(293, 13)
        Me.Label78.TabIndex = 73
        Me.Label78.Text = "Locate the games .exe that you would like to try and fix."
        'Game_Fixer_Attempt_Deep_Fix_All_Games_Button
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button.Location = New System.Drawing.Point(534, 192)
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button.Name = "Game_Fixer_Attempt_Deep_Fix_All_Games_Button"
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button.Size = New System.Drawing.Size(182, 62)
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button.TabIndex = 79
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button.Text = "Attempt Deep Fix/Analyze"
        Me.Game_Fixer_Attempt_Deep_Fix_All_Games_Button.UseVisualStyleBackColor = True
        'Game_Fixer_Attempt_Fix_All_Games_Button
        Me.Game_Fixer_Attempt_Fix_All_Games_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Fixer_Attempt_Fix_All_Games_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Fixer_Attempt_Fix_All_Games_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Attempt_Fix_All_Games_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Attempt_Fix_All_Games_Button.Location = New System.Drawing.Point(378, 204)
        Me.Game_Fixer_Attempt_Fix_All_Games_Button.Name = "Game_Fixer_Attempt_Fix_All_Games_Button"
        Me.Game_Fixer_Attempt_Fix_All_Games_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Fixer_Attempt_Fix_All_Games_Button.TabIndex = 69
        Me.Game_Fixer_Attempt_Fix_All_Games_Button.Text = "Attempt Fix"
        Me.Game_Fixer_Attempt_Fix_All_Games_Button.UseVisualStyleBackColor = True
        'Game_Fixer_All_Games_Label
        Me.Game_Fixer_All_Games_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_All_Games_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_All_Games_Label.Location = New System.Drawing.Point(250, 174)
        Me.Game_Fixer_All_Games_Label.Name = "Game_Fixer_All_Games_Label"
        Me.Game_Fixer_All_Games_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Game_Fixer_All_Games_Label.Size = New System.Drawing.Size(466, 13)
        Me.Game_Fixer_All_Games_Label.TabIndex = 76
        Me.Game_Fixer_All_Games_Label.Text = "Use one of the below buttons to try and fix the game you have selected."
        Me.Game_Fixer_All_Games_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Game_Fixer_Locate_Game_TextBox
        Me.Game_Fixer_Locate_Game_TextBox.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Locate_Game_TextBox.Location = New System.Drawing.Point(18, 85)
        Me.Game_Fixer_Locate_Game_TextBox.Name = "Game_Fixer_Locate_Game_TextBox"
        Me.Game_Fixer_Locate_Game_TextBox.Size = New System.Drawing.Size(542, 22)
        Me.Game_Fixer_Locate_Game_TextBox.TabIndex = 70
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(119, 117)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(219, 13)
        Me.Label79.TabIndex = 75
        Me.Label79.Text = "Now choose the launcher the game uses."
        'Game_Fixer_Launcher_Client_ComboBox
        Me.Game_Fixer_Launcher_Client_ComboBox.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Launcher_Client_ComboBox.FormattingEnabled = True
        Me.Game_Fixer_Launcher_Client_ComboBox.Items.AddRange(New Object() {"Steam", "EA App", "Xbox App/Microsoft Store", "Epic Games Launcher", "Battle.net", "Ubisoft Connect", "No Launcher"})
        Me.Game_Fixer_Launcher_Client_ComboBox.Location = New System.Drawing.Point(344, 114)
        Me.Game_Fixer_Launcher_Client_ComboBox.Name = "Game_Fixer_Launcher_Client_ComboBox"
        Me.Game_Fixer_Launcher_Client_ComboBox.Size = New System.Drawing.Size(216, 21)
        Me.Game_Fixer_Launcher_Client_ComboBox.TabIndex = 71
        'Game_Fixer_Locate_Browse_Button
        Me.Game_Fixer_Locate_Browse_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Fixer_Locate_Browse_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Fixer_Locate_Browse_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Locate_Browse_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Locate_Browse_Button.Location = New System.Drawing.Point(566, 85)
        Me.Game_Fixer_Locate_Browse_Button.Name = "Game_Fixer_Locate_Browse_Button"
        Me.Game_Fixer_Locate_Browse_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Fixer_Locate_Browse_Button.TabIndex = 74
        Me.Game_Fixer_Locate_Browse_Button.Text = "Browse"
        Me.Game_Fixer_Locate_Browse_Button.UseVisualStyleBackColor = True
        'Label77
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(15, 29)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(701, 41)
        Me.Label77.TabIndex = 72
        Me.Label77.Text = "Use the below to attempt to fix a game on your Windows computer. Just make sure th" &
    "e game is closed and the launcher thats used to play it is also closed. And you " &
    "have saved everything before running."
        'TabPage20
        Me.TabPage20.BackColor = System.Drawing.Color.DimGray
        Me.TabPage20.Controls.Add(Me.Label102)
        Me.TabPage20.Controls.Add(Me.Emulators_Fixer_ProgressBar)
        Me.TabPage20.Controls.Add(Me.Game_Fixer_Upgrade_PRO_Label3)
        Me.TabPage20.Controls.Add(Me.Label46)
        Me.TabPage20.Controls.Add(Me.Emulator_Fixer_Backup_Folder_Button)
        Me.TabPage20.Controls.Add(Me.Emulator_Fixer_NoxPlayer_Button)
        Me.TabPage20.Controls.Add(Me.Emulator_Fixer_NoxPlayer_Label)
        Me.TabPage20.Controls.Add(Me.Label43)
        Me.TabPage20.Controls.Add(Me.Emulator_Fixer_BlueStacksX_Button)
        Me.TabPage20.Controls.Add(Me.Emulator_Fixer_BlueStacksX_Label)
        Me.TabPage20.Controls.Add(Me.Label28)
        Me.TabPage20.Controls.Add(Me.Emulator_Fixer_GameLoop_Button)
        Me.TabPage20.Controls.Add(Me.Emulator_Fixer_GameLoop_Label)
        Me.TabPage20.Controls.Add(Me.Label35)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(722, 334)
        Me.TabPage20.TabIndex = 2
        Me.TabPage20.Text = "Emulators"
        'Label102
        Me.Label102.ForeColor = System.Drawing.Color.Red
        Me.Label102.Location = New System.Drawing.Point(489, 262)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(224, 33)
        Me.Label102.TabIndex = 88
        Me.Label102.Text = "You will need to be running Easy Gamer Utility as a administrator for best result" &
    "s."
        Me.Label102.Visible = False
        'Emulators_Fixer_ProgressBar
        Me.Emulators_Fixer_ProgressBar.Location = New System.Drawing.Point(19, 11)
        Me.Emulators_Fixer_ProgressBar.Name = "Emulators_Fixer_ProgressBar"
        Me.Emulators_Fixer_ProgressBar.Size = New System.Drawing.Size(540, 23)
        Me.Emulators_Fixer_ProgressBar.TabIndex = 87
        'Game_Fixer_Upgrade_PRO_Label3
        Me.Game_Fixer_Upgrade_PRO_Label3.AutoSize = True
        Me.Game_Fixer_Upgrade_PRO_Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Upgrade_PRO_Label3.ForeColor = System.Drawing.Color.DarkOrange
        Me.Game_Fixer_Upgrade_PRO_Label3.Location = New System.Drawing.Point(431, 40)
        Me.Game_Fixer_Upgrade_PRO_Label3.Name = "Game_Fixer_Upgrade_PRO_Label3"
        Me.Game_Fixer_Upgrade_PRO_Label3.Size = New System.Drawing.Size(267, 13)
        Me.Game_Fixer_Upgrade_PRO_Label3.TabIndex = 84
        Me.Game_Fixer_Upgrade_PRO_Label3.Text = "0 attempts left! For unlimited upgrade to PRO."
        Me.Game_Fixer_Upgrade_PRO_Label3.Visible = False
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(701, 13)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 21)
        Me.Label46.TabIndex = 83
        Me.Label46.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Label46, resources.GetString("Label46.ToolTip"))
        'Emulator_Fixer_Backup_Folder_Button
        Me.Emulator_Fixer_Backup_Folder_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Emulator_Fixer_Backup_Folder_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Emulator_Fixer_Backup_Folder_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emulator_Fixer_Backup_Folder_Button.ForeColor = System.Drawing.Color.White
        Me.Emulator_Fixer_Backup_Folder_Button.Location = New System.Drawing.Point(565, 4)
        Me.Emulator_Fixer_Backup_Folder_Button.Name = "Emulator_Fixer_Backup_Folder_Button"
        Me.Emulator_Fixer_Backup_Folder_Button.Size = New System.Drawing.Size(133, 30)
        Me.Emulator_Fixer_Backup_Folder_Button.TabIndex = 82
        Me.Emulator_Fixer_Backup_Folder_Button.Text = "Backup Folder"
        Me.Emulator_Fixer_Backup_Folder_Button.UseVisualStyleBackColor = True
        'Emulator_Fixer_NoxPlayer_Button
        Me.Emulator_Fixer_NoxPlayer_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Emulator_Fixer_NoxPlayer_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Emulator_Fixer_NoxPlayer_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emulator_Fixer_NoxPlayer_Button.ForeColor = System.Drawing.Color.White
        Me.Emulator_Fixer_NoxPlayer_Button.Location = New System.Drawing.Point(154, 152)
        Me.Emulator_Fixer_NoxPlayer_Button.Name = "Emulator_Fixer_NoxPlayer_Button"
        Me.Emulator_Fixer_NoxPlayer_Button.Size = New System.Drawing.Size(150, 50)
        Me.Emulator_Fixer_NoxPlayer_Button.TabIndex = 65
        Me.Emulator_Fixer_NoxPlayer_Button.Text = "Attempt Fix"
        Me.Emulator_Fixer_NoxPlayer_Button.UseVisualStyleBackColor = True
        'Emulator_Fixer_NoxPlayer_Label
        Me.Emulator_Fixer_NoxPlayer_Label.AutoSize = True
        Me.Emulator_Fixer_NoxPlayer_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emulator_Fixer_NoxPlayer_Label.ForeColor = System.Drawing.Color.White
        Me.Emulator_Fixer_NoxPlayer_Label.Location = New System.Drawing.Point(310, 172)
        Me.Emulator_Fixer_NoxPlayer_Label.Name = "Emulator_Fixer_NoxPlayer_Label"
        Me.Emulator_Fixer_NoxPlayer_Label.Size = New System.Drawing.Size(28, 13)
        Me.Emulator_Fixer_NoxPlayer_Label.TabIndex = 66
        Me.Emulator_Fixer_NoxPlayer_Label.Text = "Info"
        Me.Emulator_Fixer_NoxPlayer_Label.Visible = False
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(16, 169)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(67, 17)
        Me.Label43.TabIndex = 67
        Me.Label43.Text = "NoxPlayer"
        'Emulator_Fixer_BlueStacksX_Button
        Me.Emulator_Fixer_BlueStacksX_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Emulator_Fixer_BlueStacksX_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Emulator_Fixer_BlueStacksX_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emulator_Fixer_BlueStacksX_Button.ForeColor = System.Drawing.Color.White
        Me.Emulator_Fixer_BlueStacksX_Button.Location = New System.Drawing.Point(154, 40)
        Me.Emulator_Fixer_BlueStacksX_Button.Name = "Emulator_Fixer_BlueStacksX_Button"
        Me.Emulator_Fixer_BlueStacksX_Button.Size = New System.Drawing.Size(150, 50)
        Me.Emulator_Fixer_BlueStacksX_Button.TabIndex = 59
        Me.Emulator_Fixer_BlueStacksX_Button.Text = "Attempt Fix"
        Me.Emulator_Fixer_BlueStacksX_Button.UseVisualStyleBackColor = True
        'Emulator_Fixer_BlueStacksX_Label
        Me.Emulator_Fixer_BlueStacksX_Label.AutoSize = True
        Me.Emulator_Fixer_BlueStacksX_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emulator_Fixer_BlueStacksX_Label.ForeColor = System.Drawing.Color.White
        Me.Emulator_Fixer_BlueStacksX_Label.Location = New System.Drawing.Point(310, 60)
        Me.Emulator_Fixer_BlueStacksX_Label.Name = "Emulator_Fixer_BlueStacksX_Label"
        Me.Emulator_Fixer_BlueStacksX_Label.Size = New System.Drawing.Size(28, 13)
        Me.Emulator_Fixer_BlueStacksX_Label.TabIndex = 60
        Me.Emulator_Fixer_BlueStacksX_Label.Text = "Info"
        Me.Emulator_Fixer_BlueStacksX_Label.Visible = False
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(16, 57)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 17)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "BlueStacks X"
        'Emulator_Fixer_GameLoop_Button
        Me.Emulator_Fixer_GameLoop_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Emulator_Fixer_GameLoop_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Emulator_Fixer_GameLoop_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emulator_Fixer_GameLoop_Button.ForeColor = System.Drawing.Color.White
        Me.Emulator_Fixer_GameLoop_Button.Location = New System.Drawing.Point(154, 96)
        Me.Emulator_Fixer_GameLoop_Button.Name = "Emulator_Fixer_GameLoop_Button"
        Me.Emulator_Fixer_GameLoop_Button.Size = New System.Drawing.Size(150, 50)
        Me.Emulator_Fixer_GameLoop_Button.TabIndex = 62
        Me.Emulator_Fixer_GameLoop_Button.Text = "Attempt Fix"
        Me.Emulator_Fixer_GameLoop_Button.UseVisualStyleBackColor = True
        'Emulator_Fixer_GameLoop_Label
        Me.Emulator_Fixer_GameLoop_Label.AutoSize = True
        Me.Emulator_Fixer_GameLoop_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emulator_Fixer_GameLoop_Label.ForeColor = System.Drawing.Color.White
        Me.Emulator_Fixer_GameLoop_Label.Location = New System.Drawing.Point(310, 116)
        Me.Emulator_Fixer_GameLoop_Label.Name = "Emulator_Fixer_GameLoop_Label"
        Me.Emulator_Fixer_GameLoop_Label.Size = New System.Drawing.Size(28, 13)
        Me.Emulator_Fixer_GameLoop_Label.TabIndex = 63
        Me.Emulator_Fixer_GameLoop_Label.Text = "Info"
        Me.Emulator_Fixer_GameLoop_Label.Visible = False
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(16, 113)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 17)
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "GameLoop"
        'TabPage26
        Me.TabPage26.BackColor = System.Drawing.Color.DimGray
        Me.TabPage26.Controls.Add(Me.Dead_Pixel_Tab_Border_Panel)
        Me.TabPage26.Controls.Add(Me.Label104)
        Me.TabPage26.Controls.Add(Me.Label107)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Run_Fixer_Button)
        Me.TabPage26.Controls.Add(Me.Label106)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Start_Test_Button)
        Me.TabPage26.Controls.Add(Me.Label105)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox)
        Me.TabPage26.Controls.Add(Me.Dead_PixelTab_Start_Test_White_Color_PictureBox)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(722, 334)
        Me.TabPage26.TabIndex = 3
        Me.TabPage26.Text = "Dead Pixel"
        'Dead_Pixel_Tab_Border_Panel
        Me.Dead_Pixel_Tab_Border_Panel.BackColor = System.Drawing.Color.Black
        Me.Dead_Pixel_Tab_Border_Panel.Location = New System.Drawing.Point(362, 45)
        Me.Dead_Pixel_Tab_Border_Panel.Name = "Dead_Pixel_Tab_Border_Panel"
        Me.Dead_Pixel_Tab_Border_Panel.Size = New System.Drawing.Size(5, 408)
        Me.Dead_Pixel_Tab_Border_Panel.TabIndex = 55
        'Label104
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(392, 227)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(320, 64)
        Me.Label104.TabIndex = 14
        Me.Label104.Text = resources.GetString("Label104.Text")
        'Label107
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(389, 74)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(320, 55)
        Me.Label107.TabIndex = 13
        Me.Label107.Text = "If you have found a problematic pixel you can use the below button to run a fix th" &
    "at might be able to resolve the problem but it depends if the pixel is completly" &
    " dead or stuck."
        'Dead_PixelTab_Run_Fixer_Button
        Me.Dead_PixelTab_Run_Fixer_Button.BackColor = System.Drawing.Color.DarkGray
        Me.Dead_PixelTab_Run_Fixer_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Dead_PixelTab_Run_Fixer_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dead_PixelTab_Run_Fixer_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dead_PixelTab_Run_Fixer_Button.ForeColor = System.Drawing.Color.White
        Me.Dead_PixelTab_Run_Fixer_Button.Location = New System.Drawing.Point(458, 148)
        Me.Dead_PixelTab_Run_Fixer_Button.Name = "Dead_PixelTab_Run_Fixer_Button"
        Me.Dead_PixelTab_Run_Fixer_Button.Size = New System.Drawing.Size(162, 50)
        Me.Dead_PixelTab_Run_Fixer_Button.TabIndex = 12
        Me.Dead_PixelTab_Run_Fixer_Button.Text = "Attempt Fix"
        Me.Dead_PixelTab_Run_Fixer_Button.UseVisualStyleBackColor = False
        'Label106
        Me.Label106.AutoSize = True
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(19, 15)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(534, 13)
        Me.Label106.TabIndex = 11
        Me.Label106.Text = "Check for dead and stuck pixels on your screen. And hopefully fix stuck pixels usi" &
    "ng the below button."
        'Dead_PixelTab_Start_Test_Button
        Me.Dead_PixelTab_Start_Test_Button.BackColor = System.Drawing.Color.DarkGray
        Me.Dead_PixelTab_Start_Test_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Dead_PixelTab_Start_Test_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dead_PixelTab_Start_Test_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dead_PixelTab_Start_Test_Button.ForeColor = System.Drawing.Color.White
        Me.Dead_PixelTab_Start_Test_Button.Location = New System.Drawing.Point(91, 247)
        Me.Dead_PixelTab_Start_Test_Button.Name = "Dead_PixelTab_Start_Test_Button"
        Me.Dead_PixelTab_Start_Test_Button.Size = New System.Drawing.Size(162, 50)
        Me.Dead_PixelTab_Start_Test_Button.TabIndex = 10
        Me.Dead_PixelTab_Start_Test_Button.Text = "Start Test"
        Me.Dead_PixelTab_Start_Test_Button.UseVisualStyleBackColor = False
        'Label105
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(26, 52)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(320, 64)
        Me.Label105.TabIndex = 9
        Me.Label105.Text = "Click on the below colours to open them in fullscreen to check for dead pixels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When in" &
    " fullscreen click anywere to display the controls"
        'Dead_PixelTab_Start_Test_Custom_Color_PictureBox
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.Location = New System.Drawing.Point(296, 180)
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Custom_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.TabIndex = 8
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.TabStop = False
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.Visible = False
        'Dead_PixelTab_Start_Test_Orange_Color_PictureBox
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.BackColor = System.Drawing.Color.Orange
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.Location = New System.Drawing.Point(174, 180)
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Orange_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.TabIndex = 7
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.TabStop = False
        'Dead_PixelTab_Start_Test_Pink_Color_PictureBox
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.BackColor = System.Drawing.Color.Fuchsia
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.Location = New System.Drawing.Point(230, 180)
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Pink_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.TabIndex = 6
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.TabStop = False
        'Dead_PixelTab_Start_Test_Yellow_Color_PictureBox
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.BackColor = System.Drawing.Color.Yellow
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.Location = New System.Drawing.Point(118, 180)
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Yellow_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.TabIndex = 5
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.TabStop = False
        'Dead_PixelTab_Start_Test_Blue_Color_PictureBox
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.BackColor = System.Drawing.Color.Blue
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.Location = New System.Drawing.Point(62, 180)
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Blue_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.TabIndex = 4
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.TabStop = False
        'Dead_PixelTab_Start_Test_Green_Color_PictureBox
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.BackColor = System.Drawing.Color.GreenYellow
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.Location = New System.Drawing.Point(230, 124)
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Green_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.TabIndex = 3
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.TabStop = False
        'Dead_PixelTab_Start_Test_Red_Color_PictureBox
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.BackColor = System.Drawing.Color.Red
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.Location = New System.Drawing.Point(174, 124)
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Red_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.TabIndex = 2
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.TabStop = False
        'Dead_PixelTab_Start_Test_Black_Color_PictureBox
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.BackColor = System.Drawing.Color.Black
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.Location = New System.Drawing.Point(118, 124)
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Black_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.TabIndex = 1
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.TabStop = False
        'Dead_PixelTab_Start_Test_White_Color_PictureBox
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.BackColor = System.Drawing.Color.White
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.Location = New System.Drawing.Point(62, 124)
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_White_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.TabIndex = 0
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.TabStop = False
        'TabPage30
        Me.TabPage30.BackColor = System.Drawing.Color.DimGray
        Me.TabPage30.Controls.Add(Me.GameLauncher_Fixer_ProgressBar)
        Me.TabPage30.Controls.Add(Me.Game_Fixer_Upgrade_PRO_Label4)
        Me.TabPage30.Controls.Add(Me.Label131)
        Me.TabPage30.Controls.Add(Me.GameLauncher_Fixer_Backup_Folder_Button)
        Me.TabPage30.Controls.Add(Me.Button5)
        Me.TabPage30.Controls.Add(Me.Label132)
        Me.TabPage30.Controls.Add(Me.Label134)
        Me.TabPage30.Controls.Add(Me.GameLauncher_Fixer_RiotClient_Button)
        Me.TabPage30.Controls.Add(Me.GameLauncher_Fixer_RiotClient_Label)
        Me.TabPage30.Controls.Add(Me.Label136)
        Me.TabPage30.Controls.Add(Me.Button7)
        Me.TabPage30.Controls.Add(Me.Label137)
        Me.TabPage30.Controls.Add(Me.Label138)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Size = New System.Drawing.Size(722, 334)
        Me.TabPage30.TabIndex = 4
        Me.TabPage30.Text = "Game Launchers"
        'GameLauncher_Fixer_ProgressBar
        Me.GameLauncher_Fixer_ProgressBar.Location = New System.Drawing.Point(19, 11)
        Me.GameLauncher_Fixer_ProgressBar.Name = "GameLauncher_Fixer_ProgressBar"
        Me.GameLauncher_Fixer_ProgressBar.Size = New System.Drawing.Size(540, 23)
        Me.GameLauncher_Fixer_ProgressBar.TabIndex = 100
        'Game_Fixer_Upgrade_PRO_Label4
        Me.Game_Fixer_Upgrade_PRO_Label4.AutoSize = True
        Me.Game_Fixer_Upgrade_PRO_Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Upgrade_PRO_Label4.ForeColor = System.Drawing.Color.DarkOrange
        Me.Game_Fixer_Upgrade_PRO_Label4.Location = New System.Drawing.Point(431, 40)
        Me.Game_Fixer_Upgrade_PRO_Label4.Name = "Game_Fixer_Upgrade_PRO_Label4"
        Me.Game_Fixer_Upgrade_PRO_Label4.Size = New System.Drawing.Size(267, 13)
        Me.Game_Fixer_Upgrade_PRO_Label4.TabIndex = 99
        Me.Game_Fixer_Upgrade_PRO_Label4.Text = "0 attempts left! For unlimited upgrade to PRO."
        Me.Game_Fixer_Upgrade_PRO_Label4.Visible = False
        'Label131
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(701, 13)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(17, 21)
        Me.Label131.TabIndex = 98
        Me.Label131.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Label131, resources.GetString("Label131.ToolTip"))
        'GameLauncher_Fixer_Backup_Folder_Button
        Me.GameLauncher_Fixer_Backup_Folder_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.GameLauncher_Fixer_Backup_Folder_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GameLauncher_Fixer_Backup_Folder_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameLauncher_Fixer_Backup_Folder_Button.ForeColor = System.Drawing.Color.White
        Me.GameLauncher_Fixer_Backup_Folder_Button.Location = New System.Drawing.Point(565, 4)
        Me.GameLauncher_Fixer_Backup_Folder_Button.Name = "GameLauncher_Fixer_Backup_Folder_Button"
        Me.GameLauncher_Fixer_Backup_Folder_Button.Size = New System.Drawing.Size(133, 30)
        Me.GameLauncher_Fixer_Backup_Folder_Button.TabIndex = 97
        Me.GameLauncher_Fixer_Backup_Folder_Button.Text = "Backup Folder"
        Me.GameLauncher_Fixer_Backup_Folder_Button.UseVisualStyleBackColor = True
        'Button5
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(154, 152)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 50)
        Me.Button5.TabIndex = 94
        Me.Button5.Text = "Attempt Fix"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        'Label132
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Location = New System.Drawing.Point(310, 172)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(28, 13)
        Me.Label132.TabIndex = 95
        Me.Label132.Text = "Info"
        Me.Label132.Visible = False
        'Label134
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(16, 169)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(67, 17)
        Me.Label134.TabIndex = 96
        Me.Label134.Text = "NoxPlayer"
        Me.Label134.Visible = False
        'GameLauncher_Fixer_RiotClient_Button
        Me.GameLauncher_Fixer_RiotClient_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.GameLauncher_Fixer_RiotClient_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GameLauncher_Fixer_RiotClient_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameLauncher_Fixer_RiotClient_Button.ForeColor = System.Drawing.Color.White
        Me.GameLauncher_Fixer_RiotClient_Button.Location = New System.Drawing.Point(154, 40)
        Me.GameLauncher_Fixer_RiotClient_Button.Name = "GameLauncher_Fixer_RiotClient_Button"
        Me.GameLauncher_Fixer_RiotClient_Button.Size = New System.Drawing.Size(150, 50)
        Me.GameLauncher_Fixer_RiotClient_Button.TabIndex = 88
        Me.GameLauncher_Fixer_RiotClient_Button.Text = "Attempt Fix"
        Me.GameLauncher_Fixer_RiotClient_Button.UseVisualStyleBackColor = True
        'GameLauncher_Fixer_RiotClient_Label
        Me.GameLauncher_Fixer_RiotClient_Label.AutoSize = True
        Me.GameLauncher_Fixer_RiotClient_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameLauncher_Fixer_RiotClient_Label.ForeColor = System.Drawing.Color.White
        Me.GameLauncher_Fixer_RiotClient_Label.Location = New System.Drawing.Point(310, 60)
        Me.GameLauncher_Fixer_RiotClient_Label.Name = "GameLauncher_Fixer_RiotClient_Label"
        Me.GameLauncher_Fixer_RiotClient_Label.Size = New System.Drawing.Size(28, 13)
        Me.GameLauncher_Fixer_RiotClient_Label.TabIndex = 89
        Me.GameLauncher_Fixer_RiotClient_Label.Text = "Info"
        Me.GameLauncher_Fixer_RiotClient_Label.Visible = False
        'Label136
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Location = New System.Drawing.Point(16, 57)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(67, 17)
        Me.Label136.TabIndex = 90
        Me.Label136.Text = "Riot Client"
        'Button7
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(154, 96)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(150, 50)
        Me.Button7.TabIndex = 91
        Me.Button7.Text = "Attempt Fix"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        'Label137
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Location = New System.Drawing.Point(310, 116)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(28, 13)
        Me.Label137.TabIndex = 92
        Me.Label137.Text = "Info"
        Me.Label137.Visible = False
        'Label138
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Location = New System.Drawing.Point(16, 113)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(72, 17)
        Me.Label138.TabIndex = 93
        Me.Label138.Text = "GameLoop"
        Me.Label138.Visible = False
        'Game_Fixer_Label_Trial2
        Me.Game_Fixer_Label_Trial2.AutoSize = True
        Me.Game_Fixer_Label_Trial2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Label_Trial2.ForeColor = System.Drawing.Color.Red
        Me.Game_Fixer_Label_Trial2.Location = New System.Drawing.Point(660, 8)
        Me.Game_Fixer_Label_Trial2.Name = "Game_Fixer_Label_Trial2"
        Me.Game_Fixer_Label_Trial2.Size = New System.Drawing.Size(103, 21)
        Me.Game_Fixer_Label_Trial2.TabIndex = 49
        Me.Game_Fixer_Label_Trial2.Text = "Attempts Left"
        'Game_Fixer_Label_Trial
        Me.Game_Fixer_Label_Trial.AutoSize = True
        Me.Game_Fixer_Label_Trial.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Label_Trial.ForeColor = System.Drawing.Color.Red
        Me.Game_Fixer_Label_Trial.Location = New System.Drawing.Point(647, 8)
        Me.Game_Fixer_Label_Trial.Name = "Game_Fixer_Label_Trial"
        Me.Game_Fixer_Label_Trial.Size = New System.Drawing.Size(19, 21)
        Me.Game_Fixer_Label_Trial.TabIndex = 48
        Me.Game_Fixer_Label_Trial.Text = "2"
        'Game_Fixer_Label_Trial3
        Me.Game_Fixer_Label_Trial3.AutoSize = True
        Me.Game_Fixer_Label_Trial3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Label_Trial3.ForeColor = System.Drawing.Color.DarkOrange
        Me.Game_Fixer_Label_Trial3.Location = New System.Drawing.Point(627, 13)
        Me.Game_Fixer_Label_Trial3.Name = "Game_Fixer_Label_Trial3"
        Me.Game_Fixer_Label_Trial3.Size = New System.Drawing.Size(14, 13)
        Me.Game_Fixer_Label_Trial3.TabIndex = 77
        Me.Game_Fixer_Label_Trial3.Text = "2"
        Me.Game_Fixer_Label_Trial3.Visible = False
        'TabPage7
        Me.TabPage7.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage7.Controls.Add(Me.Settings_Tab_TabControl_Resource_Monitor_Alerts_Label)
        Me.TabPage7.Controls.Add(Me.Settings_Tab_TabControl_Activate_Label)
        Me.TabPage7.Controls.Add(Me.Settings_Tab_TabControl_Settings_Label)
        Me.TabPage7.Controls.Add(Me.Settings_Tab_Panel)
        Me.TabPage7.Controls.Add(Me.Settings_Tab_Main_TabControl_Panel)
        Me.TabPage7.Location = New System.Drawing.Point(4, 36)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(763, 420)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Settings"
        'Settings_Tab_TabControl_Resource_Monitor_Alerts_Label
        Me.Settings_Tab_TabControl_Resource_Monitor_Alerts_Label.AutoSize = True
        Me.Settings_Tab_TabControl_Resource_Monitor_Alerts_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Tab_TabControl_Resource_Monitor_Alerts_Label.ForeColor = System.Drawing.Color.White
        Me.Settings_Tab_TabControl_Resource_Monitor_Alerts_Label.Location = New System.Drawing.Point(231, 10)
        Me.Settings_Tab_TabControl_Resource_Monitor_Alerts_Label.Name = "Settings_Tab_TabControl_Resource_Monitor_Alerts_Label"
        Me.Settings_Tab_TabControl_Resource_Monitor_Alerts_Label.Size = New System.Drawing.Size(184, 17)
        Me.Settings_Tab_TabControl_Resource_Monitor_Alerts_Label.TabIndex = 102
        Me.Settings_Tab_TabControl_Resource_Monitor_Alerts_Label.Text = "Resource Monitor Alerts Log"
        'Settings_Tab_TabControl_Activate_Label
        Me.Settings_Tab_TabControl_Activate_Label.AutoSize = True
        Me.Settings_Tab_TabControl_Activate_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Tab_TabControl_Activate_Label.ForeColor = System.Drawing.Color.White
        Me.Settings_Tab_TabControl_Activate_Label.Location = New System.Drawing.Point(117, 10)
        Me.Settings_Tab_TabControl_Activate_Label.Name = "Settings_Tab_TabControl_Activate_Label"
        Me.Settings_Tab_TabControl_Activate_Label.Size = New System.Drawing.Size(88, 17)
        Me.Settings_Tab_TabControl_Activate_Label.TabIndex = 101
        Me.Settings_Tab_TabControl_Activate_Label.Text = "Activate PRO"
        'Settings_Tab_TabControl_Settings_Label
        Me.Settings_Tab_TabControl_Settings_Label.AutoSize = True
        Me.Settings_Tab_TabControl_Settings_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Tab_TabControl_Settings_Label.ForeColor = System.Drawing.Color.White
        Me.Settings_Tab_TabControl_Settings_Label.Location = New System.Drawing.Point(40, 10)
        Me.Settings_Tab_TabControl_Settings_Label.Name = "Settings_Tab_TabControl_Settings_Label"
        Me.Settings_Tab_TabControl_Settings_Label.Size = New System.Drawing.Size(58, 17)
        Me.Settings_Tab_TabControl_Settings_Label.TabIndex = 100
        Me.Settings_Tab_TabControl_Settings_Label.Text = "Settings"
        'Settings_Tab_Panel
        Me.Settings_Tab_Panel.BackColor = System.Drawing.Color.Black
        Me.Settings_Tab_Panel.Location = New System.Drawing.Point(12, 33)
        Me.Settings_Tab_Panel.Name = "Settings_Tab_Panel"
        Me.Settings_Tab_Panel.Size = New System.Drawing.Size(789, 5)
        Me.Settings_Tab_Panel.TabIndex = 57
        'Settings_Tab_Main_TabControl_Panel
        Me.Settings_Tab_Main_TabControl_Panel.Controls.Add(Me.Settings_Tab_Main_TabControl)
        Me.Settings_Tab_Main_TabControl_Panel.Location = New System.Drawing.Point(30, 59)
        Me.Settings_Tab_Main_TabControl_Panel.Name = "Settings_Tab_Main_TabControl_Panel"
        Me.Settings_Tab_Main_TabControl_Panel.Size = New System.Drawing.Size(748, 298)
        Me.Settings_Tab_Main_TabControl_Panel.TabIndex = 99
        'Settings_Tab_Main_TabControl
        Me.Settings_Tab_Main_TabControl.Controls.Add(Me.TabPage28)
        Me.Settings_Tab_Main_TabControl.Controls.Add(Me.TabPage29)
        Me.Settings_Tab_Main_TabControl.Controls.Add(Me.TabPage33)
        Me.Settings_Tab_Main_TabControl.Location = New System.Drawing.Point(-9, -9)
        Me.Settings_Tab_Main_TabControl.Name = "Settings_Tab_Main_TabControl"
        Me.Settings_Tab_Main_TabControl.SelectedIndex = 0
        Me.Settings_Tab_Main_TabControl.Size = New System.Drawing.Size(754, 315)
        Me.Settings_Tab_Main_TabControl.TabIndex = 0
        'TabPage28
        Me.TabPage28.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage28.Controls.Add(Me.Settings_Share_Usage_Analytics_CheckBox)
        Me.TabPage28.Controls.Add(Me.Settings_Resource_Monitor_Alerts_CheckBox)
        Me.TabPage28.Controls.Add(Me.Settings_Disable_System_Tray_Update_Notification_CheckBox)
        Me.TabPage28.Controls.Add(Me.Settings_Saved_Label)
        Me.TabPage28.Controls.Add(Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label)
        Me.TabPage28.Controls.Add(Me.Label98)
        Me.TabPage28.Controls.Add(Me.egu_version)
        Me.TabPage28.Controls.Add(Me.ValdaNix_Label)
        Me.TabPage28.Controls.Add(Me.ComputerSluggish_Label)
        Me.TabPage28.Controls.Add(Me.Label119)
        Me.TabPage28.Controls.Add(Me.Check_For_Updates_Label)
        Me.TabPage28.Controls.Add(Me.Settings_Start_With_Windows_CheckBox)
        Me.TabPage28.Controls.Add(Me.Settings_Ubisoft_Connect_Path_TextBox)
        Me.TabPage28.Controls.Add(Me.Settings_Save_Button)
        Me.TabPage28.Controls.Add(Me.Label100)
        Me.TabPage28.Controls.Add(Me.Settings_Show_Update_Window_CheckBox)
        Me.TabPage28.Controls.Add(Me.Label99)
        Me.TabPage28.Controls.Add(Me.Label52)
        Me.TabPage28.Controls.Add(Me.Settings_Auto_Update_CheckBox)
        Me.TabPage28.Controls.Add(Me.Main_Feedback_PictureBox)
        Me.TabPage28.Controls.Add(Me.Main_Notification_PictureBox_Label)
        Me.TabPage28.Controls.Add(Me.Label97)
        Me.TabPage28.Controls.Add(Me.Label88)
        Me.TabPage28.Controls.Add(Me.Main_Notification_PictureBox)
        Me.TabPage28.Controls.Add(Me.Label94)
        Me.TabPage28.Controls.Add(Me.Settings_Clear_Cache_Windows_Startup_CheckBox)
        Me.TabPage28.Controls.Add(Me.Settings_GL2_Enable_Game_Booster_CheckBox)
        Me.TabPage28.Controls.Add(Me.Label89)
        Me.TabPage28.Controls.Add(Me.Settings_Startup_Tab_ComboBox2)
        Me.TabPage28.Controls.Add(Me.Settings_GL2_Show_Non_Detected_Games_CheckBox)
        Me.TabPage28.Controls.Add(Me.Label29)
        Me.TabPage28.Controls.Add(Me.Settings_Startup_Tab_ComboBox1)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(746, 289)
        Me.TabPage28.TabIndex = 0
        Me.TabPage28.Text = "Settings"
        'Settings_Share_Usage_Analytics_CheckBox
        Me.Settings_Share_Usage_Analytics_CheckBox.AutoSize = True
        Me.Settings_Share_Usage_Analytics_CheckBox.Checked = True
        Me.Settings_Share_Usage_Analytics_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Settings_Share_Usage_Analytics_CheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Share_Usage_Analytics_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Share_Usage_Analytics_CheckBox.Location = New System.Drawing.Point(10, 208)
        Me.Settings_Share_Usage_Analytics_CheckBox.Name = "Settings_Share_Usage_Analytics_CheckBox"
        Me.Settings_Share_Usage_Analytics_CheckBox.Size = New System.Drawing.Size(402, 19)
        Me.Settings_Share_Usage_Analytics_CheckBox.TabIndex = 91
        Me.Settings_Share_Usage_Analytics_CheckBox.Text = "Help improve Easy Gamer Utility by sharing anonymous usage statistics"
        Me.ToolTip1.SetToolTip(Me.Settings_Share_Usage_Analytics_CheckBox, "Anonymous feature usage information is used to help improve Easy Gamer Utility. T" &
        "his setting can be disabled at any time.")
        Me.Settings_Share_Usage_Analytics_CheckBox.UseVisualStyleBackColor = True
        'Settings_Resource_Monitor_Alerts_CheckBox
        Me.Settings_Resource_Monitor_Alerts_CheckBox.AutoSize = True
        Me.Settings_Resource_Monitor_Alerts_CheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Resource_Monitor_Alerts_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Resource_Monitor_Alerts_CheckBox.Location = New System.Drawing.Point(10, 183)
        Me.Settings_Resource_Monitor_Alerts_CheckBox.Name = "Settings_Resource_Monitor_Alerts_CheckBox"
        Me.Settings_Resource_Monitor_Alerts_CheckBox.Size = New System.Drawing.Size(191, 19)
        Me.Settings_Resource_Monitor_Alerts_CheckBox.TabIndex = 72
        Me.Settings_Resource_Monitor_Alerts_CheckBox.Text = "Enable Resource Monitor Alerts"
        Me.Settings_Resource_Monitor_Alerts_CheckBox.UseVisualStyleBackColor = True
        'Settings_Disable_System_Tray_Update_Notification_CheckBox
        Me.Settings_Disable_System_Tray_Update_Notification_CheckBox.AutoSize = True
        Me.Settings_Disable_System_Tray_Update_Notification_CheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Disable_System_Tray_Update_Notification_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Disable_System_Tray_Update_Notification_CheckBox.Location = New System.Drawing.Point(10, 158)
        Me.Settings_Disable_System_Tray_Update_Notification_CheckBox.Name = "Settings_Disable_System_Tray_Update_Notification_CheckBox"
        Me.Settings_Disable_System_Tray_Update_Notification_CheckBox.Size = New System.Drawing.Size(253, 19)
        Me.Settings_Disable_System_Tray_Update_Notification_CheckBox.TabIndex = 71
        Me.Settings_Disable_System_Tray_Update_Notification_CheckBox.Text = "Don't show system tray update notification"
        Me.Settings_Disable_System_Tray_Update_Notification_CheckBox.UseVisualStyleBackColor = True
        'Settings_Saved_Label
        Me.Settings_Saved_Label.AutoSize = True
        Me.Settings_Saved_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
