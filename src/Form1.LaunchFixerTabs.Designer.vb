Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Launch_Priority_Label.Name = "Launch_Priority_Label"
        Me.Launch_Priority_Label.Size = New System.Drawing.Size(310, 34)
        Me.Launch_Priority_Label.TabIndex = 37
        Me.Launch_Priority_Label.Text = "Any changes to this tab needs to be saved by clicking on save settings"
        Me.Launch_Priority_Label.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkGray
        Me.Label32.Location = New System.Drawing.Point(660, 114)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 13)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "High"
        '
        'Launch_Games_ListBox
        '
        Me.Launch_Games_ListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Launch_Games_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Games_ListBox.ForeColor = System.Drawing.Color.White
        Me.Launch_Games_ListBox.FormattingEnabled = True
        Me.Launch_Games_ListBox.HorizontalScrollbar = True
        Me.Launch_Games_ListBox.ItemHeight = 16
        Me.Launch_Games_ListBox.Location = New System.Drawing.Point(19, 56)
        Me.Launch_Games_ListBox.Name = "Launch_Games_ListBox"
        Me.Launch_Games_ListBox.Size = New System.Drawing.Size(355, 274)
        Me.Launch_Games_ListBox.TabIndex = 30
        '
        'Launch_Save_Priority_Setting_Button
        '
        Me.Launch_Save_Priority_Setting_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Launch_Save_Priority_Setting_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Launch_Save_Priority_Setting_Button.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Save_Priority_Setting_Button.ForeColor = System.Drawing.Color.White
        Me.Launch_Save_Priority_Setting_Button.Location = New System.Drawing.Point(560, 302)
        Me.Launch_Save_Priority_Setting_Button.Name = "Launch_Save_Priority_Setting_Button"
        Me.Launch_Save_Priority_Setting_Button.Size = New System.Drawing.Size(150, 28)
        Me.Launch_Save_Priority_Setting_Button.TabIndex = 33
        Me.Launch_Save_Priority_Setting_Button.Text = "Save Settings"
        Me.Launch_Save_Priority_Setting_Button.UseVisualStyleBackColor = True
        '
        'Launch_Browse_Button1
        '
        Me.Launch_Browse_Button1.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Launch_Browse_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Launch_Browse_Button1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Browse_Button1.ForeColor = System.Drawing.Color.White
        Me.Launch_Browse_Button1.Location = New System.Drawing.Point(532, 22)
        Me.Launch_Browse_Button1.Name = "Launch_Browse_Button1"
        Me.Launch_Browse_Button1.Size = New System.Drawing.Size(85, 28)
        Me.Launch_Browse_Button1.TabIndex = 32
        Me.Launch_Browse_Button1.Text = "Browse"
        Me.Launch_Browse_Button1.UseVisualStyleBackColor = True
        '
        'Launch_Game_Button
        '
        Me.Launch_Game_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Launch_Game_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Launch_Game_Button.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Game_Button.ForeColor = System.Drawing.Color.White
        Me.Launch_Game_Button.Location = New System.Drawing.Point(382, 150)
        Me.Launch_Game_Button.Name = "Launch_Game_Button"
        Me.Launch_Game_Button.Size = New System.Drawing.Size(161, 28)
        Me.Launch_Game_Button.TabIndex = 1
        Me.Launch_Game_Button.Text = "Launch Game"
        Me.Launch_Game_Button.UseVisualStyleBackColor = True
        '
        'Launch_Help_Label
        '
        Me.Launch_Help_Label.AutoSize = True
        Me.Launch_Help_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Help_Label.ForeColor = System.Drawing.Color.White
        Me.Launch_Help_Label.Location = New System.Drawing.Point(468, 5)
        Me.Launch_Help_Label.Name = "Launch_Help_Label"
        Me.Launch_Help_Label.Size = New System.Drawing.Size(17, 17)
        Me.Launch_Help_Label.TabIndex = 44
        Me.Launch_Help_Label.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Launch_Help_Label, resources.GetString("Launch_Help_Label.ToolTip"))
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(19, 7)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(446, 15)
        Me.Label33.TabIndex = 34
        Me.Label33.Text = "Enter the games .exe and select Add Game to add it to the list and your system tr" &
    "ay."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label39.Location = New System.Drawing.Point(692, 115)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(26, 13)
        Me.Label39.TabIndex = 42
        Me.Label39.Text = "Pro"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(387, 56)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(294, 15)
        Me.Label34.TabIndex = 35
        Me.Label34.Text = "Change the priority that all the games in the list run in:"
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.DimGray
        Me.TabPage18.Controls.Add(Me.Label69)
        Me.TabPage18.Controls.Add(Me.Launch_Enter_Bios_Button)
        Me.TabPage18.Controls.Add(Me.Label54)
        Me.TabPage18.Controls.Add(Me.Label63)
        Me.TabPage18.Controls.Add(Me.Label59)
        Me.TabPage18.Controls.Add(Me.Launch_Enter_Troubleshoot_Button)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(732, 435)
        Me.TabPage18.TabIndex = 2
        Me.TabPage18.Text = "Windows Launching"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.DarkGray
        Me.Label69.Location = New System.Drawing.Point(38, 94)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(221, 13)
        Me.Label69.TabIndex = 61
        Me.Label69.Text = "This option is not available for all systems"
        '
        'Launch_Enter_Bios_Button
        '
        Me.Launch_Enter_Bios_Button.Enabled = False
        Me.Launch_Enter_Bios_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Launch_Enter_Bios_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Launch_Enter_Bios_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Enter_Bios_Button.ForeColor = System.Drawing.Color.White
        Me.Launch_Enter_Bios_Button.Location = New System.Drawing.Point(372, 94)
        Me.Launch_Enter_Bios_Button.Name = "Launch_Enter_Bios_Button"
        Me.Launch_Enter_Bios_Button.Size = New System.Drawing.Size(150, 50)
        Me.Launch_Enter_Bios_Button.TabIndex = 46
        Me.Launch_Enter_Bios_Button.Text = "Enter BIOS"
        Me.Launch_Enter_Bios_Button.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.DarkGray
        Me.Label54.Location = New System.Drawing.Point(34, 31)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(329, 20)
        Me.Label54.TabIndex = 47
        Me.Label54.Text = "Restart and enter into Windows Troubleshoot"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.Red
        Me.Label63.Location = New System.Drawing.Point(26, 131)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(342, 13)
        Me.Label63.TabIndex = 59
        Me.Label63.Text = "You will need to be running Easy Gamer Utility as a administrator."
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.DarkGray
        Me.Label59.Location = New System.Drawing.Point(34, 110)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(316, 20)
        Me.Label59.TabIndex = 54
        Me.Label59.Text = "Restart and enter into your computers BIOS"
        '
        'Launch_Enter_Troubleshoot_Button
        '
        Me.Launch_Enter_Troubleshoot_Button.Enabled = False
        Me.Launch_Enter_Troubleshoot_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Launch_Enter_Troubleshoot_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Launch_Enter_Troubleshoot_Button.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Enter_Troubleshoot_Button.ForeColor = System.Drawing.Color.White
        Me.Launch_Enter_Troubleshoot_Button.Location = New System.Drawing.Point(372, 16)
        Me.Launch_Enter_Troubleshoot_Button.Name = "Launch_Enter_Troubleshoot_Button"
        Me.Launch_Enter_Troubleshoot_Button.Size = New System.Drawing.Size(150, 50)
        Me.Launch_Enter_Troubleshoot_Button.TabIndex = 55
        Me.Launch_Enter_Troubleshoot_Button.Text = "Enter Troubleshoot"
        Me.Launch_Enter_Troubleshoot_Button.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.DimGray
        Me.TabPage17.Controls.Add(Me.Launch_Force_Priority_Button)
        Me.TabPage17.Controls.Add(Me.Launch_TextBox2)
        Me.TabPage17.Controls.Add(Me.Launch_Browse_Button2)
        Me.TabPage17.Controls.Add(Me.Launch_Force_Priority_CheckBox)
        Me.TabPage17.Controls.Add(Me.Force_Game_Priority_ListBox)
        Me.TabPage17.Controls.Add(Me.Launch_Remove_Force_Game_Button)
        Me.TabPage17.Controls.Add(Me.Label37)
        Me.TabPage17.Controls.Add(Me.Label42)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(732, 435)
        Me.TabPage17.TabIndex = 1
        Me.TabPage17.Text = "Force Game High Priority"
        '
        'Launch_Force_Priority_Button
        '
        Me.Launch_Force_Priority_Button.Enabled = False
        Me.Launch_Force_Priority_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Launch_Force_Priority_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Launch_Force_Priority_Button.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Force_Priority_Button.ForeColor = System.Drawing.Color.White
        Me.Launch_Force_Priority_Button.Location = New System.Drawing.Point(555, 55)
        Me.Launch_Force_Priority_Button.Name = "Launch_Force_Priority_Button"
        Me.Launch_Force_Priority_Button.Size = New System.Drawing.Size(150, 28)
        Me.Launch_Force_Priority_Button.TabIndex = 20
        Me.Launch_Force_Priority_Button.Text = "Force Priority"
        Me.Launch_Force_Priority_Button.UseVisualStyleBackColor = True
        '
        'Launch_TextBox2
        '
        Me.Launch_TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Launch_TextBox2.Enabled = False
        Me.Launch_TextBox2.ForeColor = System.Drawing.Color.White
        Me.Launch_TextBox2.Location = New System.Drawing.Point(22, 62)
        Me.Launch_TextBox2.Name = "Launch_TextBox2"
        Me.Launch_TextBox2.Size = New System.Drawing.Size(371, 22)
        Me.Launch_TextBox2.TabIndex = 21
        '
        'Launch_Browse_Button2
        '
        Me.Launch_Browse_Button2.Enabled = False
        Me.Launch_Browse_Button2.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Launch_Browse_Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Launch_Browse_Button2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Browse_Button2.ForeColor = System.Drawing.Color.White
        Me.Launch_Browse_Button2.Location = New System.Drawing.Point(399, 56)
        Me.Launch_Browse_Button2.Name = "Launch_Browse_Button2"
        Me.Launch_Browse_Button2.Size = New System.Drawing.Size(150, 28)
        Me.Launch_Browse_Button2.TabIndex = 22
        Me.Launch_Browse_Button2.Text = "Browse"
        Me.Launch_Browse_Button2.UseVisualStyleBackColor = True
        '
        'Launch_Force_Priority_CheckBox
        '
        Me.Launch_Force_Priority_CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Launch_Force_Priority_CheckBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Launch_Force_Priority_CheckBox.Location = New System.Drawing.Point(22, 90)
        Me.Launch_Force_Priority_CheckBox.Name = "Launch_Force_Priority_CheckBox"
        Me.Launch_Force_Priority_CheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Launch_Force_Priority_CheckBox.Size = New System.Drawing.Size(683, 35)
        Me.Launch_Force_Priority_CheckBox.TabIndex = 23
        Me.Launch_Force_Priority_CheckBox.Text = resources.GetString("Launch_Force_Priority_CheckBox.Text")
        Me.Launch_Force_Priority_CheckBox.UseVisualStyleBackColor = True
        '
        'Force_Game_Priority_ListBox
        '
        Me.Force_Game_Priority_ListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Force_Game_Priority_ListBox.Enabled = False
        Me.Force_Game_Priority_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force_Game_Priority_ListBox.ForeColor = System.Drawing.Color.White
        Me.Force_Game_Priority_ListBox.FormattingEnabled = True
        Me.Force_Game_Priority_ListBox.ItemHeight = 16
        Me.Force_Game_Priority_ListBox.Location = New System.Drawing.Point(22, 131)
        Me.Force_Game_Priority_ListBox.Name = "Force_Game_Priority_ListBox"
        Me.Force_Game_Priority_ListBox.Size = New System.Drawing.Size(683, 146)
        Me.Force_Game_Priority_ListBox.TabIndex = 32
        '
        'Launch_Remove_Force_Game_Button
        '
        Me.Launch_Remove_Force_Game_Button.Enabled = False
        Me.Launch_Remove_Force_Game_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Launch_Remove_Force_Game_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Launch_Remove_Force_Game_Button.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Remove_Force_Game_Button.ForeColor = System.Drawing.Color.White
        Me.Launch_Remove_Force_Game_Button.Location = New System.Drawing.Point(555, 292)
        Me.Launch_Remove_Force_Game_Button.Name = "Launch_Remove_Force_Game_Button"
        Me.Launch_Remove_Force_Game_Button.Size = New System.Drawing.Size(150, 28)
        Me.Launch_Remove_Force_Game_Button.TabIndex = 39
        Me.Launch_Remove_Force_Game_Button.Text = "Remove Priority"
        Me.Launch_Remove_Force_Game_Button.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DarkGray
        Me.Label37.Location = New System.Drawing.Point(44, 292)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(505, 22)
        Me.Label37.TabIndex = 40
        Me.Label37.Text = "Don't want to Force Priority anymore? Select the game from the list and click Rem" &
    "ove Priority."
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DarkGray
        Me.Label42.Location = New System.Drawing.Point(19, 16)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(683, 35)
        Me.Label42.TabIndex = 43
        Me.Label42.Text = resources.GetString("Label42.Text")
        '
        'TabPage21
        '
        Me.TabPage21.BackColor = System.Drawing.Color.DimGray
        Me.TabPage21.Controls.Add(Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label)
        Me.TabPage21.Controls.Add(Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox)
        Me.TabPage21.Controls.Add(Me.LaunchTab_Game_launching2_Tab_Roblox_Label)
        Me.TabPage21.Controls.Add(Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox)
        Me.TabPage21.Controls.Add(Me.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label)
        Me.TabPage21.Controls.Add(Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox)
        Me.TabPage21.Controls.Add(Me.Label44)
        Me.TabPage21.Controls.Add(Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar)
        Me.TabPage21.Controls.Add(Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox)
        Me.TabPage21.Controls.Add(Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox)
        Me.TabPage21.Controls.Add(Me.LaunchTab_Game_launching2_Tab_Xbox_App_Label)
        Me.TabPage21.Controls.Add(Me.LaunchTab_Game_launching2_Tab_EA_App_Label)
        Me.TabPage21.Controls.Add(Me.LaunchTab_Game_launching2_Tab_All_Games_Label)
        Me.TabPage21.Controls.Add(Me.LaunchTab_Game_launching2_Tab_Steam_Label)
        Me.TabPage21.Controls.Add(Me.LaunchTab_Game_launching2_Tab_ListView)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(732, 435)
        Me.TabPage21.TabIndex = 3
        Me.TabPage21.Text = "Game Launching 2"
        '
        'LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label
        '
        Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.AutoSize = True
        Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.BackColor = System.Drawing.Color.White
        Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.Location = New System.Drawing.Point(643, 41)
        Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.Name = "LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label"
        Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.Size = New System.Drawing.Size(73, 13)
        Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.TabIndex = 74
        Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.Text = "Add Game +"
        Me.LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.Visible = False
        '
        'Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox
        '
        Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.AutoSize = True
        Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Location = New System.Drawing.Point(402, 11)
        Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Name = "Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox"
        Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Size = New System.Drawing.Size(149, 17)
        Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.TabIndex = 73
        Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Text = "Roblox Desktop Widget"
        Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.UseVisualStyleBackColor = True
        Me.Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Visible = False
        '
        'LaunchTab_Game_launching2_Tab_Roblox_Label
        '
        Me.LaunchTab_Game_launching2_Tab_Roblox_Label.AutoSize = True
        Me.LaunchTab_Game_launching2_Tab_Roblox_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaunchTab_Game_launching2_Tab_Roblox_Label.ForeColor = System.Drawing.Color.White
        Me.LaunchTab_Game_launching2_Tab_Roblox_Label.Location = New System.Drawing.Point(337, 9)
        Me.LaunchTab_Game_launching2_Tab_Roblox_Label.Name = "LaunchTab_Game_launching2_Tab_Roblox_Label"
        Me.LaunchTab_Game_launching2_Tab_Roblox_Label.Size = New System.Drawing.Size(51, 17)
        Me.LaunchTab_Game_launching2_Tab_Roblox_Label.TabIndex = 72
        Me.LaunchTab_Game_launching2_Tab_Roblox_Label.Text = "Roblox"
        '
        'Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox
        '
        Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.AutoSize = True
        Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Location = New System.Drawing.Point(402, 11)
        Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Name = "Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox"
        Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Size = New System.Drawing.Size(175, 17)
        Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.TabIndex = 71
        Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Text = "Ubisoft App Desktop Widget"
        Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.UseVisualStyleBackColor = True
        Me.Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Visible = False
        '
        'LaunchTab_Game_launching2_Tab_Ubisoft_App_Label
        '
        Me.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label.AutoSize = True
        Me.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label.ForeColor = System.Drawing.Color.White
        Me.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label.Location = New System.Drawing.Point(276, 9)
        Me.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label.Name = "LaunchTab_Game_launching2_Tab_Ubisoft_App_Label"
        Me.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label.Size = New System.Drawing.Size(53, 17)
        Me.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label.TabIndex = 70
        Me.LaunchTab_Game_launching2_Tab_Ubisoft_App_Label.Text = "Ubisoft"
        '
        'Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox
        '
        Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.AutoSize = True
        Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Location = New System.Drawing.Point(402, 11)
        Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Name = "Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox"
        Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Size = New System.Drawing.Size(162, 17)
        Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.TabIndex = 69
        Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Text = "Xbox App Desktop Widget"
        Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.UseVisualStyleBackColor = True
        Me.Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(575, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(49, 13)
        Me.Label44.TabIndex = 68
        Me.Label44.Text = "Opacity:"
        '
        'Settings_GL2_DesktopGL2Forms_Opacity_TrackBar
        '
        Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.AutoSize = False
        Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Location = New System.Drawing.Point(617, 9)
        Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Maximum = 100
        Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Minimum = 25
        Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Name = "Settings_GL2_DesktopGL2Forms_Opacity_TrackBar"
        Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Size = New System.Drawing.Size(104, 22)
        Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.TabIndex = 67
        Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value = 100
        '
        'Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox
        '
        Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.AutoSize = True
        Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Location = New System.Drawing.Point(402, 11)
        Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Name = "Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox"
        Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Size = New System.Drawing.Size(150, 17)
        Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.TabIndex = 66
        Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Text = "EA App Desktop Widget"
        Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.UseVisualStyleBackColor = True
        Me.Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Visible = False
        '
        'Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox
        '
        Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.AutoSize = True
        Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Location = New System.Drawing.Point(402, 11)
        Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Name = "Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox"
        Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Size = New System.Drawing.Size(144, 17)
        Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.TabIndex = 65
        Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Text = "Steam Desktop Widget"
        Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.UseVisualStyleBackColor = True
        Me.Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Visible = False
        '
        'LaunchTab_Game_launching2_Tab_Xbox_App_Label
        '
        Me.LaunchTab_Game_launching2_Tab_Xbox_App_Label.AutoSize = True
        Me.LaunchTab_Game_launching2_Tab_Xbox_App_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaunchTab_Game_launching2_Tab_Xbox_App_Label.ForeColor = System.Drawing.Color.White
        Me.LaunchTab_Game_launching2_Tab_Xbox_App_Label.Location = New System.Drawing.Point(200, 9)
        Me.LaunchTab_Game_launching2_Tab_Xbox_App_Label.Name = "LaunchTab_Game_launching2_Tab_Xbox_App_Label"
        Me.LaunchTab_Game_launching2_Tab_Xbox_App_Label.Size = New System.Drawing.Size(69, 17)
        Me.LaunchTab_Game_launching2_Tab_Xbox_App_Label.TabIndex = 64
        Me.LaunchTab_Game_launching2_Tab_Xbox_App_Label.Text = "Xbox App"
        '
        'LaunchTab_Game_launching2_Tab_EA_App_Label
        '
        Me.LaunchTab_Game_launching2_Tab_EA_App_Label.AutoSize = True
        Me.LaunchTab_Game_launching2_Tab_EA_App_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaunchTab_Game_launching2_Tab_EA_App_Label.ForeColor = System.Drawing.Color.White
        Me.LaunchTab_Game_launching2_Tab_EA_App_Label.Location = New System.Drawing.Point(137, 9)
        Me.LaunchTab_Game_launching2_Tab_EA_App_Label.Name = "LaunchTab_Game_launching2_Tab_EA_App_Label"
        Me.LaunchTab_Game_launching2_Tab_EA_App_Label.Size = New System.Drawing.Size(53, 17)
        Me.LaunchTab_Game_launching2_Tab_EA_App_Label.TabIndex = 63
        Me.LaunchTab_Game_launching2_Tab_EA_App_Label.Text = "EA App"
        '
        'LaunchTab_Game_launching2_Tab_All_Games_Label
        '
        Me.LaunchTab_Game_launching2_Tab_All_Games_Label.AutoSize = True
        Me.LaunchTab_Game_launching2_Tab_All_Games_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaunchTab_Game_launching2_Tab_All_Games_Label.ForeColor = System.Drawing.Color.White
        Me.LaunchTab_Game_launching2_Tab_All_Games_Label.Location = New System.Drawing.Point(7, 9)
        Me.LaunchTab_Game_launching2_Tab_All_Games_Label.Name = "LaunchTab_Game_launching2_Tab_All_Games_Label"
        Me.LaunchTab_Game_launching2_Tab_All_Games_Label.Size = New System.Drawing.Size(70, 17)
        Me.LaunchTab_Game_launching2_Tab_All_Games_Label.TabIndex = 62
        Me.LaunchTab_Game_launching2_Tab_All_Games_Label.Text = "All Games"
        '
        'LaunchTab_Game_launching2_Tab_Steam_Label
        '
        Me.LaunchTab_Game_launching2_Tab_Steam_Label.AutoSize = True
        Me.LaunchTab_Game_launching2_Tab_Steam_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaunchTab_Game_launching2_Tab_Steam_Label.ForeColor = System.Drawing.Color.White
        Me.LaunchTab_Game_launching2_Tab_Steam_Label.Location = New System.Drawing.Point(85, 9)
        Me.LaunchTab_Game_launching2_Tab_Steam_Label.Name = "LaunchTab_Game_launching2_Tab_Steam_Label"
        Me.LaunchTab_Game_launching2_Tab_Steam_Label.Size = New System.Drawing.Size(46, 17)
        Me.LaunchTab_Game_launching2_Tab_Steam_Label.TabIndex = 61
        Me.LaunchTab_Game_launching2_Tab_Steam_Label.Text = "Steam"
        '
        'LaunchTab_Game_launching2_Tab_ListView
        '
        Me.LaunchTab_Game_launching2_Tab_ListView.BackColor = System.Drawing.Color.White
        Me.LaunchTab_Game_launching2_Tab_ListView.ContextMenuStrip = Me.LaunchTab_Game_launching2_Tab_ListView_ContextMenuStrip
        Me.LaunchTab_Game_launching2_Tab_ListView.HideSelection = False
        Me.LaunchTab_Game_launching2_Tab_ListView.Location = New System.Drawing.Point(10, 36)
        Me.LaunchTab_Game_launching2_Tab_ListView.MultiSelect = False
        Me.LaunchTab_Game_launching2_Tab_ListView.Name = "LaunchTab_Game_launching2_Tab_ListView"
        Me.LaunchTab_Game_launching2_Tab_ListView.Size = New System.Drawing.Size(711, 312)
        Me.LaunchTab_Game_launching2_Tab_ListView.TabIndex = 0
        Me.LaunchTab_Game_launching2_Tab_ListView.UseCompatibleStateImageBehavior = False
        '
        'LaunchTab_Game_launching2_Tab_ListView_ContextMenuStrip
        '
        Me.LaunchTab_Game_launching2_Tab_ListView_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearGameCacheToolStripMenuItem, Me.AttemptFixGameToolStripMenuItem, Me.AddRobloxGameToolStripMenuItem})
        Me.LaunchTab_Game_launching2_Tab_ListView_ContextMenuStrip.Name = "ContextMenuStrip2"
        Me.LaunchTab_Game_launching2_Tab_ListView_ContextMenuStrip.ShowImageMargin = False
        Me.LaunchTab_Game_launching2_Tab_ListView_ContextMenuStrip.Size = New System.Drawing.Size(181, 70)
        '
        'ClearGameCacheToolStripMenuItem
        '
        Me.ClearGameCacheToolStripMenuItem.Name = "ClearGameCacheToolStripMenuItem"
        Me.ClearGameCacheToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ClearGameCacheToolStripMenuItem.Text = "Clear Game Cache (PRO)"
        Me.ClearGameCacheToolStripMenuItem.Visible = False
        '
        'AttemptFixGameToolStripMenuItem
        '
        Me.AttemptFixGameToolStripMenuItem.Name = "AttemptFixGameToolStripMenuItem"
        Me.AttemptFixGameToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AttemptFixGameToolStripMenuItem.Text = "Attempt Fix Game (PRO)"
        Me.AttemptFixGameToolStripMenuItem.Visible = False
        '
        'AddRobloxGameToolStripMenuItem
        '
        Me.AddRobloxGameToolStripMenuItem.Name = "AddRobloxGameToolStripMenuItem"
        Me.AddRobloxGameToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AddRobloxGameToolStripMenuItem.Text = "Add Roblox Game"
        Me.AddRobloxGameToolStripMenuItem.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label38.Location = New System.Drawing.Point(622, 13)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(34, 13)
        Me.Label38.TabIndex = 41
        Me.Label38.Text = "(Pro)"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label62.Location = New System.Drawing.Point(415, 13)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(34, 13)
        Me.Label62.TabIndex = 58
        Me.Label62.Text = "(Pro)"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScrollMargin = New System.Drawing.Size(0, 10)
        Me.TabPage6.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage6.Controls.Add(Me.Game_Fixer_Tab_TabControl_Dead_Pixel_Label)
        Me.TabPage6.Controls.Add(Me.Game_Fixer_Tab_TabControl_GameLauncher_Label)
        Me.TabPage6.Controls.Add(Me.Game_Fixer_Tab_TabControl_Emulators_Label)
        Me.TabPage6.Controls.Add(Me.Game_Fixer_Tab_Menu_Border_Panel)
        Me.TabPage6.Controls.Add(Me.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label)
        Me.TabPage6.Controls.Add(Me.Game_Fixer_Tab_TabControl_Games_Label)
        Me.TabPage6.Controls.Add(Me.Game_Fixer_Tab_TabControl_Panel)
        Me.TabPage6.Controls.Add(Me.Game_Fixer_Label_Trial2)
        Me.TabPage6.Controls.Add(Me.Game_Fixer_Label_Trial)
        Me.TabPage6.Controls.Add(Me.Game_Fixer_Label_Trial3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 36)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(763, 420)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Game Fixer"
        '
        'Game_Fixer_Tab_TabControl_Dead_Pixel_Label
        '
        Me.Game_Fixer_Tab_TabControl_Dead_Pixel_Label.AutoSize = True
        Me.Game_Fixer_Tab_TabControl_Dead_Pixel_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Tab_TabControl_Dead_Pixel_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Tab_TabControl_Dead_Pixel_Label.Location = New System.Drawing.Point(372, 10)
        Me.Game_Fixer_Tab_TabControl_Dead_Pixel_Label.Name = "Game_Fixer_Tab_TabControl_Dead_Pixel_Label"
        Me.Game_Fixer_Tab_TabControl_Dead_Pixel_Label.Size = New System.Drawing.Size(74, 17)
        Me.Game_Fixer_Tab_TabControl_Dead_Pixel_Label.TabIndex = 83
        Me.Game_Fixer_Tab_TabControl_Dead_Pixel_Label.Text = "Dead Pixel"
        '
        'Game_Fixer_Tab_TabControl_GameLauncher_Label
        '
        Me.Game_Fixer_Tab_TabControl_GameLauncher_Label.AutoSize = True
        Me.Game_Fixer_Tab_TabControl_GameLauncher_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Tab_TabControl_GameLauncher_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Tab_TabControl_GameLauncher_Label.Location = New System.Drawing.Point(459, 10)
        Me.Game_Fixer_Tab_TabControl_GameLauncher_Label.Name = "Game_Fixer_Tab_TabControl_GameLauncher_Label"
        Me.Game_Fixer_Tab_TabControl_GameLauncher_Label.Size = New System.Drawing.Size(109, 17)
        Me.Game_Fixer_Tab_TabControl_GameLauncher_Label.TabIndex = 82
        Me.Game_Fixer_Tab_TabControl_GameLauncher_Label.Text = "Game Launchers"
        '
        'Game_Fixer_Tab_TabControl_Emulators_Label
        '
        Me.Game_Fixer_Tab_TabControl_Emulators_Label.AutoSize = True
        Me.Game_Fixer_Tab_TabControl_Emulators_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Tab_TabControl_Emulators_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Tab_TabControl_Emulators_Label.Location = New System.Drawing.Point(119, 10)
        Me.Game_Fixer_Tab_TabControl_Emulators_Label.Name = "Game_Fixer_Tab_TabControl_Emulators_Label"
        Me.Game_Fixer_Tab_TabControl_Emulators_Label.Size = New System.Drawing.Size(70, 17)
        Me.Game_Fixer_Tab_TabControl_Emulators_Label.TabIndex = 80
        Me.Game_Fixer_Tab_TabControl_Emulators_Label.Text = "Emulators"
        '
        'Game_Fixer_Tab_Menu_Border_Panel
        '
        Me.Game_Fixer_Tab_Menu_Border_Panel.BackColor = System.Drawing.Color.Black
        Me.Game_Fixer_Tab_Menu_Border_Panel.Location = New System.Drawing.Point(12, 33)
        Me.Game_Fixer_Tab_Menu_Border_Panel.Name = "Game_Fixer_Tab_Menu_Border_Panel"
        Me.Game_Fixer_Tab_Menu_Border_Panel.Size = New System.Drawing.Size(789, 5)
        Me.Game_Fixer_Tab_Menu_Border_Panel.TabIndex = 56
        '
        'Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label
        '
        Me.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label.AutoSize = True
        Me.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label.Location = New System.Drawing.Point(216, 10)
        Me.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label.Name = "Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label"
        Me.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label.Size = New System.Drawing.Size(136, 17)
        Me.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label.TabIndex = 79
        Me.Game_Fixer_Tab_TabControl_Custom_Game_Fixing_Label.Text = "Custom Game Fixing"
        '
        'Game_Fixer_Tab_TabControl_Games_Label
        '
        Me.Game_Fixer_Tab_TabControl_Games_Label.AutoSize = True
        Me.Game_Fixer_Tab_TabControl_Games_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Tab_TabControl_Games_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Tab_TabControl_Games_Label.Location = New System.Drawing.Point(40, 10)
        Me.Game_Fixer_Tab_TabControl_Games_Label.Name = "Game_Fixer_Tab_TabControl_Games_Label"
        Me.Game_Fixer_Tab_TabControl_Games_Label.Size = New System.Drawing.Size(49, 17)
        Me.Game_Fixer_Tab_TabControl_Games_Label.TabIndex = 78
        Me.Game_Fixer_Tab_TabControl_Games_Label.Text = "Games"
        '
        'Game_Fixer_Tab_TabControl_Panel
        '
        Me.Game_Fixer_Tab_TabControl_Panel.Controls.Add(Me.Game_Fixer_Tab_TabControl)
        Me.Game_Fixer_Tab_TabControl_Panel.Location = New System.Drawing.Point(30, 40)
        Me.Game_Fixer_Tab_TabControl_Panel.Name = "Game_Fixer_Tab_TabControl_Panel"
        Me.Game_Fixer_Tab_TabControl_Panel.Size = New System.Drawing.Size(716, 331)
        Me.Game_Fixer_Tab_TabControl_Panel.TabIndex = 51
        '
        'Game_Fixer_Tab_TabControl
        '
        Me.Game_Fixer_Tab_TabControl.Controls.Add(Me.TabPage14)
        Me.Game_Fixer_Tab_TabControl.Controls.Add(Me.TabPage15)
        Me.Game_Fixer_Tab_TabControl.Controls.Add(Me.TabPage20)
        Me.Game_Fixer_Tab_TabControl.Controls.Add(Me.TabPage26)
        Me.Game_Fixer_Tab_TabControl.Controls.Add(Me.TabPage30)
        Me.Game_Fixer_Tab_TabControl.Location = New System.Drawing.Point(-10, -7)
        Me.Game_Fixer_Tab_TabControl.Name = "Game_Fixer_Tab_TabControl"
        Me.Game_Fixer_Tab_TabControl.SelectedIndex = 0
        Me.Game_Fixer_Tab_TabControl.Size = New System.Drawing.Size(730, 360)
        Me.Game_Fixer_Tab_TabControl.TabIndex = 0
        '
        'TabPage14
        '
        Me.TabPage14.AutoScroll = True
        Me.TabPage14.AutoScrollMinSize = New System.Drawing.Size(0, 420)
        Me.TabPage14.BackColor = System.Drawing.Color.DimGray
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label)
        Me.TabPage14.Controls.Add(Me.Label128)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Riot_Vanguard_TextBox)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Riot_Vanguard_Button)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Riot_Vanguard_Label)
        Me.TabPage14.Controls.Add(Me.Label127)
        Me.TabPage14.Controls.Add(Me.Games_Fixer_ProgressBar)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Backup_Folder_Button_Help_Label)
        Me.TabPage14.Controls.Add(Me.Label49)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Roblox_Button)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Roblox_Label)
        Me.TabPage14.Controls.Add(Me.Label51)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Minecraft_Button)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Minecraft_Label)
        Me.TabPage14.Controls.Add(Me.Label64)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Upgrade_PRO_Label)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Backup_Folder_Button)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Fortnite_Button)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Fortnite_Label)
        Me.TabPage14.Controls.Add(Me.Label71)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Warzone_Button)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Warzone_Label)
        Me.TabPage14.Controls.Add(Me.Label72)
        Me.TabPage14.Controls.Add(Me.Label74)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Roblox_App_Button)
        Me.TabPage14.Controls.Add(Me.Game_Fixer_Roblox_App_Label)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(722, 334)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "Games"
        '
        'Game_Fixer_Riot_Vanguard_Textbox_Browse_Label
        '
        Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.ForeColor = System.Drawing.Color.Yellow
        Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.Location = New System.Drawing.Point(547, 377)
        Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.Name = "Game_Fixer_Riot_Vanguard_Textbox_Browse_Label"
        Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.Size = New System.Drawing.Size(24, 20)
        Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.TabIndex = 95
        Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.Text = "📁"
        Me.Game_Fixer_Riot_Vanguard_Textbox_Browse_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(17, 377)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(80, 15)
        Me.Label128.TabIndex = 94
        Me.Label128.Text = "Valorant Path:"
        '
        'Game_Fixer_Riot_Vanguard_TextBox
        '
        Me.Game_Fixer_Riot_Vanguard_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Game_Fixer_Riot_Vanguard_TextBox.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Riot_Vanguard_TextBox.Location = New System.Drawing.Point(98, 376)
        Me.Game_Fixer_Riot_Vanguard_TextBox.Name = "Game_Fixer_Riot_Vanguard_TextBox"
        Me.Game_Fixer_Riot_Vanguard_TextBox.Size = New System.Drawing.Size(475, 22)
        Me.Game_Fixer_Riot_Vanguard_TextBox.TabIndex = 93
        '
        'Game_Fixer_Riot_Vanguard_Button
        '
        Me.Game_Fixer_Riot_Vanguard_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Fixer_Riot_Vanguard_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Fixer_Riot_Vanguard_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Riot_Vanguard_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Riot_Vanguard_Button.Location = New System.Drawing.Point(154, 320)
        Me.Game_Fixer_Riot_Vanguard_Button.Name = "Game_Fixer_Riot_Vanguard_Button"
        Me.Game_Fixer_Riot_Vanguard_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Fixer_Riot_Vanguard_Button.TabIndex = 90
        Me.Game_Fixer_Riot_Vanguard_Button.Text = "Attempt Fix"
        Me.Game_Fixer_Riot_Vanguard_Button.UseVisualStyleBackColor = True
        '
        'Game_Fixer_Riot_Vanguard_Label
        '
        Me.Game_Fixer_Riot_Vanguard_Label.AutoSize = True
        Me.Game_Fixer_Riot_Vanguard_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Riot_Vanguard_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Riot_Vanguard_Label.Location = New System.Drawing.Point(310, 340)
        Me.Game_Fixer_Riot_Vanguard_Label.Name = "Game_Fixer_Riot_Vanguard_Label"
        Me.Game_Fixer_Riot_Vanguard_Label.Size = New System.Drawing.Size(28, 13)
        Me.Game_Fixer_Riot_Vanguard_Label.TabIndex = 91
        Me.Game_Fixer_Riot_Vanguard_Label.Text = "Info"
        Me.Game_Fixer_Riot_Vanguard_Label.Visible = False
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(16, 332)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(115, 34)
        Me.Label127.TabIndex = 92
        Me.Label127.Text = "Riot Vanguard (Anti-Cheat)"
        '
        'Games_Fixer_ProgressBar
        '
        Me.Games_Fixer_ProgressBar.Location = New System.Drawing.Point(19, 11)
        Me.Games_Fixer_ProgressBar.Name = "Games_Fixer_ProgressBar"
        Me.Games_Fixer_ProgressBar.Size = New System.Drawing.Size(540, 23)
        Me.Games_Fixer_ProgressBar.TabIndex = 88
        '
        'Game_Fixer_Backup_Folder_Button_Help_Label
        '
        Me.Game_Fixer_Backup_Folder_Button_Help_Label.AutoSize = True
        Me.Game_Fixer_Backup_Folder_Button_Help_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Backup_Folder_Button_Help_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Backup_Folder_Button_Help_Label.Location = New System.Drawing.Point(701, 13)
        Me.Game_Fixer_Backup_Folder_Button_Help_Label.Name = "Game_Fixer_Backup_Folder_Button_Help_Label"
        Me.Game_Fixer_Backup_Folder_Button_Help_Label.Size = New System.Drawing.Size(17, 21)
        Me.Game_Fixer_Backup_Folder_Button_Help_Label.TabIndex = 81
        Me.Game_Fixer_Backup_Folder_Button_Help_Label.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Game_Fixer_Backup_Folder_Button_Help_Label, resources.GetString("Game_Fixer_Backup_Folder_Button_Help_Label.ToolTip"))
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(16, 47)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(129, 34)
        Me.Label49.TabIndex = 34
        Me.Label49.Text = "Roblox" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Webbrowser Version"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Game_Fixer_Roblox_Button
        '
        Me.Game_Fixer_Roblox_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Fixer_Roblox_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Fixer_Roblox_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Roblox_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Roblox_Button.Location = New System.Drawing.Point(154, 40)
        Me.Game_Fixer_Roblox_Button.Name = "Game_Fixer_Roblox_Button"
        Me.Game_Fixer_Roblox_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Fixer_Roblox_Button.TabIndex = 33
        Me.Game_Fixer_Roblox_Button.Text = "Attempt Fix"
        Me.Game_Fixer_Roblox_Button.UseVisualStyleBackColor = True
        '
        'Game_Fixer_Roblox_Label
        '
        Me.Game_Fixer_Roblox_Label.AutoSize = True
        Me.Game_Fixer_Roblox_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Roblox_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Roblox_Label.Location = New System.Drawing.Point(310, 59)
        Me.Game_Fixer_Roblox_Label.Name = "Game_Fixer_Roblox_Label"
        Me.Game_Fixer_Roblox_Label.Size = New System.Drawing.Size(28, 13)
        Me.Game_Fixer_Roblox_Label.TabIndex = 46
        Me.Game_Fixer_Roblox_Label.Text = "Info"
        Me.Game_Fixer_Roblox_Label.Visible = False
        '
        'Label51
        '
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(462, 108)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(224, 29)
        Me.Label51.TabIndex = 47
        Me.Label51.Text = "You will need to be running Easy Gamer Utility as a administrator for best result" &
    "s."
        Me.Label51.Visible = False
        '
        'Game_Fixer_Minecraft_Button
        '
        Me.Game_Fixer_Minecraft_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Fixer_Minecraft_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Fixer_Minecraft_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Minecraft_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Minecraft_Button.Location = New System.Drawing.Point(154, 152)
        Me.Game_Fixer_Minecraft_Button.Name = "Game_Fixer_Minecraft_Button"
        Me.Game_Fixer_Minecraft_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Fixer_Minecraft_Button.TabIndex = 50
        Me.Game_Fixer_Minecraft_Button.Text = "Attempt Fix"
        Me.Game_Fixer_Minecraft_Button.UseVisualStyleBackColor = True
        '
        'Game_Fixer_Minecraft_Label
        '
        Me.Game_Fixer_Minecraft_Label.AutoSize = True
        Me.Game_Fixer_Minecraft_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Minecraft_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Minecraft_Label.Location = New System.Drawing.Point(310, 172)
        Me.Game_Fixer_Minecraft_Label.Name = "Game_Fixer_Minecraft_Label"
        Me.Game_Fixer_Minecraft_Label.Size = New System.Drawing.Size(28, 13)
        Me.Game_Fixer_Minecraft_Label.TabIndex = 51
        Me.Game_Fixer_Minecraft_Label.Text = "Info"
        Me.Game_Fixer_Minecraft_Label.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(16, 169)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(63, 17)
        Me.Label64.TabIndex = 52
        Me.Label64.Text = "Minecraft"
        '
        'Game_Fixer_Upgrade_PRO_Label
        '
        Me.Game_Fixer_Upgrade_PRO_Label.AutoSize = True
        Me.Game_Fixer_Upgrade_PRO_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Upgrade_PRO_Label.ForeColor = System.Drawing.Color.DarkOrange
        Me.Game_Fixer_Upgrade_PRO_Label.Location = New System.Drawing.Point(431, 40)
        Me.Game_Fixer_Upgrade_PRO_Label.Name = "Game_Fixer_Upgrade_PRO_Label"
        Me.Game_Fixer_Upgrade_PRO_Label.Size = New System.Drawing.Size(267, 13)
        Me.Game_Fixer_Upgrade_PRO_Label.TabIndex = 62
        Me.Game_Fixer_Upgrade_PRO_Label.Text = "0 attempts left! For unlimited upgrade to PRO."
        Me.Game_Fixer_Upgrade_PRO_Label.Visible = False
        '
        'Game_Fixer_Backup_Folder_Button
        '
        Me.Game_Fixer_Backup_Folder_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Fixer_Backup_Folder_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Fixer_Backup_Folder_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Backup_Folder_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Backup_Folder_Button.Location = New System.Drawing.Point(565, 4)
        Me.Game_Fixer_Backup_Folder_Button.Name = "Game_Fixer_Backup_Folder_Button"
        Me.Game_Fixer_Backup_Folder_Button.Size = New System.Drawing.Size(133, 30)
        Me.Game_Fixer_Backup_Folder_Button.TabIndex = 53
        Me.Game_Fixer_Backup_Folder_Button.Text = "Backup Folder"
        Me.Game_Fixer_Backup_Folder_Button.UseVisualStyleBackColor = True
        '
        'Game_Fixer_Fortnite_Button
        '
        Me.Game_Fixer_Fortnite_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Fixer_Fortnite_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Fixer_Fortnite_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Fortnite_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Fortnite_Button.Location = New System.Drawing.Point(154, 208)
        Me.Game_Fixer_Fortnite_Button.Name = "Game_Fixer_Fortnite_Button"
        Me.Game_Fixer_Fortnite_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Fixer_Fortnite_Button.TabIndex = 56
        Me.Game_Fixer_Fortnite_Button.Text = "Attempt Fix"
        Me.Game_Fixer_Fortnite_Button.UseVisualStyleBackColor = True
        '
        'Game_Fixer_Fortnite_Label
        '
        Me.Game_Fixer_Fortnite_Label.AutoSize = True
        Me.Game_Fixer_Fortnite_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Fortnite_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Fortnite_Label.Location = New System.Drawing.Point(310, 228)
        Me.Game_Fixer_Fortnite_Label.Name = "Game_Fixer_Fortnite_Label"
        Me.Game_Fixer_Fortnite_Label.Size = New System.Drawing.Size(28, 13)
        Me.Game_Fixer_Fortnite_Label.TabIndex = 57
        Me.Game_Fixer_Fortnite_Label.Text = "Info"
        Me.Game_Fixer_Fortnite_Label.Visible = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(16, 225)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(52, 17)
        Me.Label71.TabIndex = 58
        Me.Label71.Text = "Fortnite"
        '
        'Game_Fixer_Warzone_Button
        '
        Me.Game_Fixer_Warzone_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Fixer_Warzone_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Fixer_Warzone_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Warzone_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Warzone_Button.Location = New System.Drawing.Point(154, 264)
        Me.Game_Fixer_Warzone_Button.Name = "Game_Fixer_Warzone_Button"
        Me.Game_Fixer_Warzone_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Fixer_Warzone_Button.TabIndex = 59
        Me.Game_Fixer_Warzone_Button.Text = "Attempt Fix"
        Me.Game_Fixer_Warzone_Button.UseVisualStyleBackColor = True
        '
        'Game_Fixer_Warzone_Label
        '
        Me.Game_Fixer_Warzone_Label.AutoSize = True
        Me.Game_Fixer_Warzone_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Fixer_Warzone_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Fixer_Warzone_Label.Location = New System.Drawing.Point(310, 284)
        Me.Game_Fixer_Warzone_Label.Name = "Game_Fixer_Warzone_Label"
        Me.Game_Fixer_Warzone_Label.Size = New System.Drawing.Size(28, 13)
        Me.Game_Fixer_Warzone_Label.TabIndex = 60
        Me.Game_Fixer_Warzone_Label.Text = "Info"
        Me.Game_Fixer_Warzone_Label.Visible = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(16, 281)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(59, 17)
        Me.Label72.TabIndex = 61
    End Sub
End Class
