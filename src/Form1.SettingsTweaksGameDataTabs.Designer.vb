Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Settings_Saved_Label.ForeColor = System.Drawing.Color.White
        Me.Settings_Saved_Label.Location = New System.Drawing.Point(643, 258)
        Me.Settings_Saved_Label.Name = "Settings_Saved_Label"
        Me.Settings_Saved_Label.Size = New System.Drawing.Size(83, 15)
        Me.Settings_Saved_Label.TabIndex = 37
        Me.Settings_Saved_Label.Text = "Settings Saved"
        Me.Settings_Saved_Label.Visible = False
        '
        'Settings_Ubisoft_Connect_Path_TextBox_Browse_Label
        '
        Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.ForeColor = System.Drawing.Color.Yellow
        Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.Location = New System.Drawing.Point(537, 261)
        Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.Name = "Settings_Ubisoft_Connect_Path_TextBox_Browse_Label"
        Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.Size = New System.Drawing.Size(24, 20)
        Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.TabIndex = 70
        Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.Text = "📁"
        Me.Settings_Ubisoft_Connect_Path_TextBox_Browse_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(27, 61)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(273, 15)
        Me.Label98.TabIndex = 65
        Me.Label98.Text = "Hide ""new update"" notification window on startup"
        '
        'egu_version
        '
        Me.egu_version.AutoSize = True
        Me.egu_version.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.egu_version.ForeColor = System.Drawing.Color.White
        Me.egu_version.Location = New System.Drawing.Point(624, 5)
        Me.egu_version.Name = "egu_version"
        Me.egu_version.Size = New System.Drawing.Size(95, 17)
        Me.egu_version.TabIndex = 26
        Me.egu_version.Text = "Version: 0.0.0.0"
        '
        'ValdaNix_Label
        '
        Me.ValdaNix_Label.ForeColor = System.Drawing.Color.White
        Me.ValdaNix_Label.Location = New System.Drawing.Point(568, 47)
        Me.ValdaNix_Label.Name = "ValdaNix_Label"
        Me.ValdaNix_Label.Size = New System.Drawing.Size(167, 13)
        Me.ValdaNix_Label.TabIndex = 106
        Me.ValdaNix_Label.Text = "ValdaNix"
        Me.ValdaNix_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(7, 261)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(75, 15)
        Me.Label119.TabIndex = 69
        Me.Label119.Text = "Ubisoft Path:"
        '
        'Check_For_Updates_Label
        '
        Me.Check_For_Updates_Label.AutoSize = True
        Me.Check_For_Updates_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_For_Updates_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_For_Updates_Label.ForeColor = System.Drawing.Color.White
        Me.Check_For_Updates_Label.Location = New System.Drawing.Point(624, 22)
        Me.Check_For_Updates_Label.Name = "Check_For_Updates_Label"
        Me.Check_For_Updates_Label.Size = New System.Drawing.Size(114, 17)
        Me.Check_For_Updates_Label.TabIndex = 22
        Me.Check_For_Updates_Label.Text = "Check for updates"
        '
        'Settings_Start_With_Windows_CheckBox
        '
        Me.Settings_Start_With_Windows_CheckBox.AutoSize = True
        Me.Settings_Start_With_Windows_CheckBox.Checked = True
        Me.Settings_Start_With_Windows_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Settings_Start_With_Windows_CheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Start_With_Windows_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Start_With_Windows_CheckBox.Location = New System.Drawing.Point(10, 10)
        Me.Settings_Start_With_Windows_CheckBox.Name = "Settings_Start_With_Windows_CheckBox"
        Me.Settings_Start_With_Windows_CheckBox.Size = New System.Drawing.Size(446, 19)
        Me.Settings_Start_With_Windows_CheckBox.TabIndex = 35
        Me.Settings_Start_With_Windows_CheckBox.Text = "Start Easy Gamer Utility with Windows (It will start minimised in the system tray)"
        Me.Settings_Start_With_Windows_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_Ubisoft_Connect_Path_TextBox
        '
        Me.Settings_Ubisoft_Connect_Path_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Settings_Ubisoft_Connect_Path_TextBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Ubisoft_Connect_Path_TextBox.Location = New System.Drawing.Point(88, 260)
        Me.Settings_Ubisoft_Connect_Path_TextBox.Name = "Settings_Ubisoft_Connect_Path_TextBox"
        Me.Settings_Ubisoft_Connect_Path_TextBox.Size = New System.Drawing.Size(475, 22)
        Me.Settings_Ubisoft_Connect_Path_TextBox.TabIndex = 68
        Me.Settings_Ubisoft_Connect_Path_TextBox.Text = "C:\Program Files (x86)\Ubisoft\Ubisoft Game Launcher\UbisoftConnect.exe"
        '
        'Settings_Save_Button
        '
        Me.Settings_Save_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Settings_Save_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Save_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Save_Button.ForeColor = System.Drawing.Color.White
        Me.Settings_Save_Button.Location = New System.Drawing.Point(576, 204)
        Me.Settings_Save_Button.Name = "Settings_Save_Button"
        Me.Settings_Save_Button.Size = New System.Drawing.Size(150, 50)
        Me.Settings_Save_Button.TabIndex = 36
        Me.Settings_Save_Button.Text = "Save Settings"
        Me.Settings_Save_Button.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(27, 86)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(393, 15)
        Me.Label100.TabIndex = 67
        Me.Label100.Text = "Automatically update Easy Gamer Utility (Untick to turn off auto updates)"
        '
        'Settings_Show_Update_Window_CheckBox
        '
        Me.Settings_Show_Update_Window_CheckBox.AutoSize = True
        Me.Settings_Show_Update_Window_CheckBox.Enabled = False
        Me.Settings_Show_Update_Window_CheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Show_Update_Window_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Show_Update_Window_CheckBox.Location = New System.Drawing.Point(10, 60)
        Me.Settings_Show_Update_Window_CheckBox.Name = "Settings_Show_Update_Window_CheckBox"
        Me.Settings_Show_Update_Window_CheckBox.Size = New System.Drawing.Size(292, 19)
        Me.Settings_Show_Update_Window_CheckBox.TabIndex = 38
        Me.Settings_Show_Update_Window_CheckBox.Text = "Hide ""new update"" notification window on startup"
        Me.Settings_Show_Update_Window_CheckBox.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(27, 136)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(549, 15)
        Me.Label99.TabIndex = 66
        Me.Label99.Text = "GL2 enable Game Booster when launching a game (This also includes launching a gam" &
    "e using widgets)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label52.Location = New System.Drawing.Point(308, 62)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(55, 13)
        Me.Label52.TabIndex = 43
        Me.Label52.Text = "Pro Only"
        '
        'Settings_Auto_Update_CheckBox
        '
        Me.Settings_Auto_Update_CheckBox.AutoSize = True
        Me.Settings_Auto_Update_CheckBox.Checked = True
        Me.Settings_Auto_Update_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Settings_Auto_Update_CheckBox.Enabled = False
        Me.Settings_Auto_Update_CheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Auto_Update_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Auto_Update_CheckBox.Location = New System.Drawing.Point(10, 85)
        Me.Settings_Auto_Update_CheckBox.Name = "Settings_Auto_Update_CheckBox"
        Me.Settings_Auto_Update_CheckBox.Size = New System.Drawing.Size(412, 19)
        Me.Settings_Auto_Update_CheckBox.TabIndex = 45
        Me.Settings_Auto_Update_CheckBox.Text = "Automatically update Easy Gamer Utility (Untick to turn off auto updates)"
        Me.Settings_Auto_Update_CheckBox.UseVisualStyleBackColor = True
        '
        'Main_Feedback_PictureBox
        '
        Me.Main_Feedback_PictureBox.Image = CType(resources.GetObject("Main_Feedback_PictureBox.Image"), System.Drawing.Image)
        Me.Main_Feedback_PictureBox.Location = New System.Drawing.Point(597, 6)
        Me.Main_Feedback_PictureBox.Name = "Main_Feedback_PictureBox"
        Me.Main_Feedback_PictureBox.Size = New System.Drawing.Size(26, 26)
        Me.Main_Feedback_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Main_Feedback_PictureBox.TabIndex = 90
        Me.Main_Feedback_PictureBox.TabStop = False
        '
        'Main_Notification_PictureBox_Label
        '
        Me.Main_Notification_PictureBox_Label.BackColor = System.Drawing.Color.White
        Me.Main_Notification_PictureBox_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Notification_PictureBox_Label.ForeColor = System.Drawing.Color.Firebrick
        Me.Main_Notification_PictureBox_Label.Location = New System.Drawing.Point(574, 10)
        Me.Main_Notification_PictureBox_Label.Name = "Main_Notification_PictureBox_Label"
        Me.Main_Notification_PictureBox_Label.Size = New System.Drawing.Size(13, 13)
        Me.Main_Notification_PictureBox_Label.TabIndex = 63
        Me.Main_Notification_PictureBox_Label.Text = "0"
        Me.Main_Notification_PictureBox_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(27, 36)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(334, 15)
        Me.Label97.TabIndex = 64
        Me.Label97.Text = "Clear GPU cache files / DirectX cache files on Windows startup"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Cyan
        Me.Label88.Location = New System.Drawing.Point(428, 87)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(80, 13)
        Me.Label88.TabIndex = 46
        Me.Label88.Text = "Lifetime Only"
        '
        'Main_Notification_PictureBox
        '
        Me.Main_Notification_PictureBox.Image = CType(resources.GetObject("Main_Notification_PictureBox.Image"), System.Drawing.Image)
        Me.Main_Notification_PictureBox.Location = New System.Drawing.Point(568, 5)
        Me.Main_Notification_PictureBox.Name = "Main_Notification_PictureBox"
        Me.Main_Notification_PictureBox.Size = New System.Drawing.Size(26, 26)
        Me.Main_Notification_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Main_Notification_PictureBox.TabIndex = 58
        Me.Main_Notification_PictureBox.TabStop = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label94.Location = New System.Drawing.Point(584, 137)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(55, 13)
        Me.Label94.TabIndex = 63
        Me.Label94.Text = "Pro Only"
        '
        'Settings_Clear_Cache_Windows_Startup_CheckBox
        '
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox.AutoSize = True
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox.Enabled = False
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox.Location = New System.Drawing.Point(10, 35)
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox.Name = "Settings_Clear_Cache_Windows_Startup_CheckBox"
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox.Size = New System.Drawing.Size(353, 19)
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox.TabIndex = 49
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox.Text = "Clear GPU cache files / DirectX cache files on Windows startup"
        Me.Settings_Clear_Cache_Windows_Startup_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_GL2_Enable_Game_Booster_CheckBox
        '
        Me.Settings_GL2_Enable_Game_Booster_CheckBox.AutoSize = True
        Me.Settings_GL2_Enable_Game_Booster_CheckBox.Enabled = False
        Me.Settings_GL2_Enable_Game_Booster_CheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_GL2_Enable_Game_Booster_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_GL2_Enable_Game_Booster_CheckBox.Location = New System.Drawing.Point(10, 135)
        Me.Settings_GL2_Enable_Game_Booster_CheckBox.Name = "Settings_GL2_Enable_Game_Booster_CheckBox"
        Me.Settings_GL2_Enable_Game_Booster_CheckBox.Size = New System.Drawing.Size(568, 19)
        Me.Settings_GL2_Enable_Game_Booster_CheckBox.TabIndex = 62
        Me.Settings_GL2_Enable_Game_Booster_CheckBox.Text = "GL2 enable Game Booster when launching a game (This also includes launching a gam" &
    "e using widgets)"
        Me.Settings_GL2_Enable_Game_Booster_CheckBox.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label89.Location = New System.Drawing.Point(369, 37)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(55, 13)
        Me.Label89.TabIndex = 50
        Me.Label89.Text = "Pro Only"
        '
        'Settings_Startup_Tab_ComboBox2
        '
        Me.Settings_Startup_Tab_ComboBox2.FormattingEnabled = True
        Me.Settings_Startup_Tab_ComboBox2.Items.AddRange(New Object() {"Game Launchers", "Graphics", "Games Apps", "Troubleshoot", "Server Status", "Game Launching", "GL2", "Windows Launching", "Force Game High Priority", "Games", "Emulators", "Custom Game Fixing"})
        Me.Settings_Startup_Tab_ComboBox2.Location = New System.Drawing.Point(229, 231)
        Me.Settings_Startup_Tab_ComboBox2.Name = "Settings_Startup_Tab_ComboBox2"
        Me.Settings_Startup_Tab_ComboBox2.Size = New System.Drawing.Size(141, 21)
        Me.Settings_Startup_Tab_ComboBox2.TabIndex = 61
        Me.Settings_Startup_Tab_ComboBox2.Text = "Game Launchers"
        '
        'Settings_GL2_Show_Non_Detected_Games_CheckBox
        '
        Me.Settings_GL2_Show_Non_Detected_Games_CheckBox.AutoSize = True
        Me.Settings_GL2_Show_Non_Detected_Games_CheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_GL2_Show_Non_Detected_Games_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_GL2_Show_Non_Detected_Games_CheckBox.Location = New System.Drawing.Point(10, 110)
        Me.Settings_GL2_Show_Non_Detected_Games_CheckBox.Name = "Settings_GL2_Show_Non_Detected_Games_CheckBox"
        Me.Settings_GL2_Show_Non_Detected_Games_CheckBox.Size = New System.Drawing.Size(516, 19)
        Me.Settings_GL2_Show_Non_Detected_Games_CheckBox.TabIndex = 58
        Me.Settings_GL2_Show_Non_Detected_Games_CheckBox.Text = "GL2 show games that are installed but not detected by the game launcher for examp" &
    "le Steam"
        Me.Settings_GL2_Show_Non_Detected_Games_CheckBox.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(7, 233)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(69, 15)
        Me.Label29.TabIndex = 60
        Me.Label29.Text = "Startup Tab:"
        '
        'Settings_Startup_Tab_ComboBox1
        '
        Me.Settings_Startup_Tab_ComboBox1.FormattingEnabled = True
        Me.Settings_Startup_Tab_ComboBox1.Items.AddRange(New Object() {"Clean Tab", "Files Tab", "Graphics Tab", "Network Tab", "Launch Tab", "Fix Tab", "Tweaks Tab"})
        Me.Settings_Startup_Tab_ComboBox1.Location = New System.Drawing.Point(82, 231)
        Me.Settings_Startup_Tab_ComboBox1.Name = "Settings_Startup_Tab_ComboBox1"
        Me.Settings_Startup_Tab_ComboBox1.Size = New System.Drawing.Size(141, 21)
        Me.Settings_Startup_Tab_ComboBox1.TabIndex = 59
        Me.Settings_Startup_Tab_ComboBox1.Text = "Clean Tab"
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage29.Controls.Add(Me.Settings_Tab_Legacy_ComboBox)
        Me.TabPage29.Controls.Add(Me.Activate_Panel1)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(746, 289)
        Me.TabPage29.TabIndex = 1
        Me.TabPage29.Text = "Activate"
        '
        'Settings_Tab_Legacy_ComboBox
        '
        Me.Settings_Tab_Legacy_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Settings_Tab_Legacy_ComboBox.FormattingEnabled = True
        Me.Settings_Tab_Legacy_ComboBox.Items.AddRange(New Object() {"Legacy", "New"})
        Me.Settings_Tab_Legacy_ComboBox.Location = New System.Drawing.Point(649, 6)
        Me.Settings_Tab_Legacy_ComboBox.Name = "Settings_Tab_Legacy_ComboBox"
        Me.Settings_Tab_Legacy_ComboBox.Size = New System.Drawing.Size(86, 21)
        Me.Settings_Tab_Legacy_ComboBox.TabIndex = 121
        '
        'Activate_Panel1
        '
        Me.Activate_Panel1.Controls.Add(Me.Settings_Tab_Activate_PRO_TextBox_Label)
        Me.Activate_Panel1.Controls.Add(Me.Settings_Tab_Activate_PRO_Email_TextBox_Label)
        Me.Activate_Panel1.Controls.Add(Me.Settings_Tab_Activate_PRO_Email_TextBox)
        Me.Activate_Panel1.Controls.Add(Me.PictureBox14)
        Me.Activate_Panel1.Controls.Add(Me.Label167)
        Me.Activate_Panel1.Controls.Add(Me.Settings_Tab_Purchase_PRO_Button)
        Me.Activate_Panel1.Controls.Add(Me.Settings_Tab_Activate_PRO_Button)
        Me.Activate_Panel1.Controls.Add(Me.Settings_Tab_Activate_PRO_TextBox)
        Me.Activate_Panel1.Controls.Add(Me.Label168)
        Me.Activate_Panel1.Controls.Add(Me.Label169)
        Me.Activate_Panel1.Location = New System.Drawing.Point(31, 20)
        Me.Activate_Panel1.Name = "Activate_Panel1"
        Me.Activate_Panel1.Size = New System.Drawing.Size(660, 253)
        Me.Activate_Panel1.TabIndex = 120
        '
        'Settings_Tab_Activate_PRO_TextBox_Label
        '
        Me.Settings_Tab_Activate_PRO_TextBox_Label.AutoSize = True
        Me.Settings_Tab_Activate_PRO_TextBox_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Tab_Activate_PRO_TextBox_Label.ForeColor = System.Drawing.Color.White
        Me.Settings_Tab_Activate_PRO_TextBox_Label.Location = New System.Drawing.Point(65, 118)
        Me.Settings_Tab_Activate_PRO_TextBox_Label.Name = "Settings_Tab_Activate_PRO_TextBox_Label"
        Me.Settings_Tab_Activate_PRO_TextBox_Label.Size = New System.Drawing.Size(79, 17)
        Me.Settings_Tab_Activate_PRO_TextBox_Label.TabIndex = 121
        Me.Settings_Tab_Activate_PRO_TextBox_Label.Text = "Product key:"
        '
        'Settings_Tab_Activate_PRO_Email_TextBox_Label
        '
        Me.Settings_Tab_Activate_PRO_Email_TextBox_Label.AutoSize = True
        Me.Settings_Tab_Activate_PRO_Email_TextBox_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Tab_Activate_PRO_Email_TextBox_Label.ForeColor = System.Drawing.Color.White
        Me.Settings_Tab_Activate_PRO_Email_TextBox_Label.Location = New System.Drawing.Point(102, 83)
        Me.Settings_Tab_Activate_PRO_Email_TextBox_Label.Name = "Settings_Tab_Activate_PRO_Email_TextBox_Label"
        Me.Settings_Tab_Activate_PRO_Email_TextBox_Label.Size = New System.Drawing.Size(42, 17)
        Me.Settings_Tab_Activate_PRO_Email_TextBox_Label.TabIndex = 120
        Me.Settings_Tab_Activate_PRO_Email_TextBox_Label.Text = "Email:"
        '
        'Settings_Tab_Activate_PRO_Email_TextBox
        '
        Me.Settings_Tab_Activate_PRO_Email_TextBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Tab_Activate_PRO_Email_TextBox.Location = New System.Drawing.Point(150, 78)
        Me.Settings_Tab_Activate_PRO_Email_TextBox.Name = "Settings_Tab_Activate_PRO_Email_TextBox"
        Me.Settings_Tab_Activate_PRO_Email_TextBox.Size = New System.Drawing.Size(438, 22)
        Me.Settings_Tab_Activate_PRO_Email_TextBox.TabIndex = 119
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = Global.Easy_Gamer_Utility.My.Resources.Resources.info_icon_blue
        Me.PictureBox14.Location = New System.Drawing.Point(150, 152)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 118
        Me.PictureBox14.TabStop = False
        '
        'Label167
        '
        Me.Label167.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Location = New System.Drawing.Point(147, 35)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(441, 41)
        Me.Label167.TabIndex = 31
        Me.Label167.Text = "A Easy Gamer Utility lifetime key unlocks PRO in this app. A CS Pro+ key unlocks " &
    "PRO across all included ValdaNix apps."
        '
        'Settings_Tab_Purchase_PRO_Button
        '
        Me.Settings_Tab_Purchase_PRO_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Purchase_PRO_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Settings_Tab_Purchase_PRO_Button.ForeColor = System.Drawing.Color.White
        Me.Settings_Tab_Purchase_PRO_Button.Location = New System.Drawing.Point(150, 193)
        Me.Settings_Tab_Purchase_PRO_Button.Name = "Settings_Tab_Purchase_PRO_Button"
        Me.Settings_Tab_Purchase_PRO_Button.Size = New System.Drawing.Size(215, 48)
        Me.Settings_Tab_Purchase_PRO_Button.TabIndex = 36
        Me.Settings_Tab_Purchase_PRO_Button.Text = "Get Easy Gamer Utility Pro"
        Me.Settings_Tab_Purchase_PRO_Button.UseVisualStyleBackColor = True
        '
        'Settings_Tab_Activate_PRO_Button
        '
        Me.Settings_Tab_Activate_PRO_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Activate_PRO_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Settings_Tab_Activate_PRO_Button.ForeColor = System.Drawing.Color.White
        Me.Settings_Tab_Activate_PRO_Button.Location = New System.Drawing.Point(371, 193)
        Me.Settings_Tab_Activate_PRO_Button.Name = "Settings_Tab_Activate_PRO_Button"
        Me.Settings_Tab_Activate_PRO_Button.Size = New System.Drawing.Size(215, 48)
        Me.Settings_Tab_Activate_PRO_Button.TabIndex = 35
        Me.Settings_Tab_Activate_PRO_Button.Text = "Activate Product Key"
        Me.Settings_Tab_Activate_PRO_Button.UseVisualStyleBackColor = True
        '
        'Settings_Tab_Activate_PRO_TextBox
        '
        Me.Settings_Tab_Activate_PRO_TextBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Tab_Activate_PRO_TextBox.Location = New System.Drawing.Point(150, 113)
        Me.Settings_Tab_Activate_PRO_TextBox.Name = "Settings_Tab_Activate_PRO_TextBox"
        Me.Settings_Tab_Activate_PRO_TextBox.Size = New System.Drawing.Size(438, 22)
        Me.Settings_Tab_Activate_PRO_TextBox.TabIndex = 30
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Location = New System.Drawing.Point(144, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(378, 32)
        Me.Label168.TabIndex = 33
        Me.Label168.Text = "Activate Easy Gamer Utility PRO"
        '
        'Label169
        '
        Me.Label169.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Location = New System.Drawing.Point(180, 140)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(408, 49)
        Me.Label169.TabIndex = 32
        Me.Label169.Text = "Paste your email and product key if you have one into the above box that you rece" &
    "ived in your purchase email. Including letters, numbers and dashes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For help contact:" &
    " help@vendor.example"
        '
        'TabPage33
        '
        Me.TabPage33.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage33.Controls.Add(Me.Label146)
        Me.TabPage33.Controls.Add(Me.Resource_Monitor_Log_RichTextBox)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Size = New System.Drawing.Size(746, 289)
        Me.TabPage33.TabIndex = 2
        Me.TabPage33.Text = "ResourceMonitor"
        '
        'Label146
        '
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(7, 4)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(705, 21)
        Me.Label146.TabIndex = 75
        Me.Label146.Text = "The list below shows processes that have used high resources, which could be affec" &
    "ting your system’s performance."
        '
        'Resource_Monitor_Log_RichTextBox
        '
        Me.Resource_Monitor_Log_RichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Resource_Monitor_Log_RichTextBox.Location = New System.Drawing.Point(8, 28)
        Me.Resource_Monitor_Log_RichTextBox.Name = "Resource_Monitor_Log_RichTextBox"
        Me.Resource_Monitor_Log_RichTextBox.Size = New System.Drawing.Size(725, 265)
        Me.Resource_Monitor_Log_RichTextBox.TabIndex = 0
        Me.Resource_Monitor_Log_RichTextBox.Text = ""
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage8.Controls.Add(Me.Tweaks_Enable_Windows_Builtin_Admin_Button)
        Me.TabPage8.Controls.Add(Me.Tweaks_Clear_Cache_Memory_Button)
        Me.TabPage8.Controls.Add(Me.Label24)
        Me.TabPage8.Controls.Add(Me.Tweaks_Panel)
        Me.TabPage8.Controls.Add(Me.Tweaks_Run_As_Admin_Label)
        Me.TabPage8.Controls.Add(Me.Label86)
        Me.TabPage8.Controls.Add(Me.Tweaks_Upgrade_PRO_Label)
        Me.TabPage8.Controls.Add(Me.Tweaks_Create_Restore_Point_Button)
        Me.TabPage8.Controls.Add(Me.Tweaks_Apply_Button)
        Me.TabPage8.Location = New System.Drawing.Point(4, 36)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(763, 420)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Tweaks"
        '
        'Tweaks_Enable_Windows_Builtin_Admin_Button
        '
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.Enabled = False
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.ForeColor = System.Drawing.Color.White
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.Location = New System.Drawing.Point(316, 75)
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.Name = "Tweaks_Enable_Windows_Builtin_Admin_Button"
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.Size = New System.Drawing.Size(195, 50)
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.TabIndex = 37
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.Text = "Enable Built-in Administrator Account"
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.UseVisualStyleBackColor = True
        Me.Tweaks_Enable_Windows_Builtin_Admin_Button.Visible = False
        '
        'Tweaks_Clear_Cache_Memory_Button
        '
        Me.Tweaks_Clear_Cache_Memory_Button.Enabled = False
        Me.Tweaks_Clear_Cache_Memory_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tweaks_Clear_Cache_Memory_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tweaks_Clear_Cache_Memory_Button.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tweaks_Clear_Cache_Memory_Button.ForeColor = System.Drawing.Color.White
        Me.Tweaks_Clear_Cache_Memory_Button.Location = New System.Drawing.Point(596, 78)
        Me.Tweaks_Clear_Cache_Memory_Button.Name = "Tweaks_Clear_Cache_Memory_Button"
        Me.Tweaks_Clear_Cache_Memory_Button.Size = New System.Drawing.Size(150, 50)
        Me.Tweaks_Clear_Cache_Memory_Button.TabIndex = 36
        Me.Tweaks_Clear_Cache_Memory_Button.Text = "Clear Cache Memory"
        Me.Tweaks_Clear_Cache_Memory_Button.UseVisualStyleBackColor = True
        Me.Tweaks_Clear_Cache_Memory_Button.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(48, 53)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(246, 15)
        Me.Label24.TabIndex = 35
        Me.Label24.Text = "Use the below tweaks to customise Windows."
        '
        'Tweaks_Panel
        '
        Me.Tweaks_Panel.Controls.Add(Me.Tweaks_Notifications_CheckBox)
        Me.Tweaks_Panel.Controls.Add(Me.Tweaks_Hibernate_FastStartUp_CheckBox)
        Me.Tweaks_Panel.Controls.Add(Me.Tweaks_Xbox_Game_Bar_CheckBox)
        Me.Tweaks_Panel.Controls.Add(Me.Tweaks_Ultimate_Power_Plan_CheckBox)
        Me.Tweaks_Panel.Controls.Add(Me.Tweaks_AVX_CheckBox)
        Me.Tweaks_Panel.Controls.Add(Me.Tweaks_MPO_CheckBox)
        Me.Tweaks_Panel.Location = New System.Drawing.Point(51, 75)
        Me.Tweaks_Panel.Name = "Tweaks_Panel"
        Me.Tweaks_Panel.Size = New System.Drawing.Size(259, 187)
        Me.Tweaks_Panel.TabIndex = 19
        '
        'Tweaks_Notifications_CheckBox
        '
        Me.Tweaks_Notifications_CheckBox.AutoSize = True
        Me.Tweaks_Notifications_CheckBox.ForeColor = System.Drawing.Color.LightGray
        Me.Tweaks_Notifications_CheckBox.Location = New System.Drawing.Point(13, 131)
        Me.Tweaks_Notifications_CheckBox.Name = "Tweaks_Notifications_CheckBox"
        Me.Tweaks_Notifications_CheckBox.Size = New System.Drawing.Size(133, 17)
        Me.Tweaks_Notifications_CheckBox.TabIndex = 20
        Me.Tweaks_Notifications_CheckBox.Text = "Disable Notifications"
        Me.Tweaks_Notifications_CheckBox.UseVisualStyleBackColor = True
        '
        'Tweaks_Hibernate_FastStartUp_CheckBox
        '
        Me.Tweaks_Hibernate_FastStartUp_CheckBox.AutoSize = True
        Me.Tweaks_Hibernate_FastStartUp_CheckBox.ForeColor = System.Drawing.Color.LightGray
        Me.Tweaks_Hibernate_FastStartUp_CheckBox.Location = New System.Drawing.Point(13, 108)
        Me.Tweaks_Hibernate_FastStartUp_CheckBox.Name = "Tweaks_Hibernate_FastStartUp_CheckBox"
        Me.Tweaks_Hibernate_FastStartUp_CheckBox.Size = New System.Drawing.Size(198, 17)
        Me.Tweaks_Hibernate_FastStartUp_CheckBox.TabIndex = 18
        Me.Tweaks_Hibernate_FastStartUp_CheckBox.Text = "Disable Hibernate + Fast Start Up"
        Me.Tweaks_Hibernate_FastStartUp_CheckBox.UseVisualStyleBackColor = True
        '
        'Tweaks_Xbox_Game_Bar_CheckBox
        '
        Me.Tweaks_Xbox_Game_Bar_CheckBox.AutoSize = True
        Me.Tweaks_Xbox_Game_Bar_CheckBox.ForeColor = System.Drawing.Color.LightGray
        Me.Tweaks_Xbox_Game_Bar_CheckBox.Location = New System.Drawing.Point(13, 39)
        Me.Tweaks_Xbox_Game_Bar_CheckBox.Name = "Tweaks_Xbox_Game_Bar_CheckBox"
        Me.Tweaks_Xbox_Game_Bar_CheckBox.Size = New System.Drawing.Size(143, 17)
        Me.Tweaks_Xbox_Game_Bar_CheckBox.TabIndex = 6
        Me.Tweaks_Xbox_Game_Bar_CheckBox.Text = "Disable Xbox Game Bar"
        Me.Tweaks_Xbox_Game_Bar_CheckBox.UseVisualStyleBackColor = True
        '
        'Tweaks_Ultimate_Power_Plan_CheckBox
        '
        Me.Tweaks_Ultimate_Power_Plan_CheckBox.AutoSize = True
        Me.Tweaks_Ultimate_Power_Plan_CheckBox.ForeColor = System.Drawing.Color.LightGray
        Me.Tweaks_Ultimate_Power_Plan_CheckBox.Location = New System.Drawing.Point(13, 16)
        Me.Tweaks_Ultimate_Power_Plan_CheckBox.Name = "Tweaks_Ultimate_Power_Plan_CheckBox"
        Me.Tweaks_Ultimate_Power_Plan_CheckBox.Size = New System.Drawing.Size(153, 17)
        Me.Tweaks_Ultimate_Power_Plan_CheckBox.TabIndex = 0
        Me.Tweaks_Ultimate_Power_Plan_CheckBox.Text = "Add Ultimate Power Plan"
        Me.Tweaks_Ultimate_Power_Plan_CheckBox.UseVisualStyleBackColor = True
        '
        'Tweaks_AVX_CheckBox
        '
        Me.Tweaks_AVX_CheckBox.AutoSize = True
        Me.Tweaks_AVX_CheckBox.ForeColor = System.Drawing.Color.LightGray
        Me.Tweaks_AVX_CheckBox.Location = New System.Drawing.Point(13, 85)
        Me.Tweaks_AVX_CheckBox.Name = "Tweaks_AVX_CheckBox"
        Me.Tweaks_AVX_CheckBox.Size = New System.Drawing.Size(83, 17)
        Me.Tweaks_AVX_CheckBox.TabIndex = 17
        Me.Tweaks_AVX_CheckBox.Text = "Enable AVX"
        Me.Tweaks_AVX_CheckBox.UseVisualStyleBackColor = True
        '
        'Tweaks_MPO_CheckBox
        '
        Me.Tweaks_MPO_CheckBox.AutoSize = True
        Me.Tweaks_MPO_CheckBox.ForeColor = System.Drawing.Color.LightGray
        Me.Tweaks_MPO_CheckBox.Location = New System.Drawing.Point(13, 62)
        Me.Tweaks_MPO_CheckBox.Name = "Tweaks_MPO_CheckBox"
        Me.Tweaks_MPO_CheckBox.Size = New System.Drawing.Size(202, 17)
        Me.Tweaks_MPO_CheckBox.TabIndex = 5
        Me.Tweaks_MPO_CheckBox.Text = "Disable MPO (Multiplane Support)"
        Me.Tweaks_MPO_CheckBox.UseVisualStyleBackColor = True
        '
        'Tweaks_Run_As_Admin_Label
        '
        Me.Tweaks_Run_As_Admin_Label.AutoSize = True
        Me.Tweaks_Run_As_Admin_Label.ForeColor = System.Drawing.Color.IndianRed
        Me.Tweaks_Run_As_Admin_Label.Location = New System.Drawing.Point(48, 16)
        Me.Tweaks_Run_As_Admin_Label.Name = "Tweaks_Run_As_Admin_Label"
        Me.Tweaks_Run_As_Admin_Label.Size = New System.Drawing.Size(104, 13)
        Me.Tweaks_Run_As_Admin_Label.TabIndex = 18
        Me.Tweaks_Run_As_Admin_Label.Text = "INFO About Admin"
        Me.Tweaks_Run_As_Admin_Label.Visible = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(47, 265)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(164, 21)
        Me.Label86.TabIndex = 16
        Me.Label86.Text = "More tweaks to come!"
        '
        'Tweaks_Upgrade_PRO_Label
        '
        Me.Tweaks_Upgrade_PRO_Label.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tweaks_Upgrade_PRO_Label.ForeColor = System.Drawing.Color.White
        Me.Tweaks_Upgrade_PRO_Label.Location = New System.Drawing.Point(191, 11)
        Me.Tweaks_Upgrade_PRO_Label.Name = "Tweaks_Upgrade_PRO_Label"
        Me.Tweaks_Upgrade_PRO_Label.Size = New System.Drawing.Size(414, 37)
        Me.Tweaks_Upgrade_PRO_Label.TabIndex = 10
        Me.Tweaks_Upgrade_PRO_Label.Text = "Upgrade to PRO to use Tweaks"
        Me.Tweaks_Upgrade_PRO_Label.Visible = False
        '
        'Tweaks_Create_Restore_Point_Button
        '
        Me.Tweaks_Create_Restore_Point_Button.Enabled = False
        Me.Tweaks_Create_Restore_Point_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tweaks_Create_Restore_Point_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tweaks_Create_Restore_Point_Button.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tweaks_Create_Restore_Point_Button.ForeColor = System.Drawing.Color.White
        Me.Tweaks_Create_Restore_Point_Button.Location = New System.Drawing.Point(48, 298)
        Me.Tweaks_Create_Restore_Point_Button.Name = "Tweaks_Create_Restore_Point_Button"
        Me.Tweaks_Create_Restore_Point_Button.Size = New System.Drawing.Size(150, 50)
        Me.Tweaks_Create_Restore_Point_Button.TabIndex = 4
        Me.Tweaks_Create_Restore_Point_Button.Text = "Create Restore Point"
        Me.Tweaks_Create_Restore_Point_Button.UseVisualStyleBackColor = True
        '
        'Tweaks_Apply_Button
        '
        Me.Tweaks_Apply_Button.Enabled = False
        Me.Tweaks_Apply_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tweaks_Apply_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tweaks_Apply_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tweaks_Apply_Button.ForeColor = System.Drawing.Color.White
        Me.Tweaks_Apply_Button.Location = New System.Drawing.Point(596, 298)
        Me.Tweaks_Apply_Button.Name = "Tweaks_Apply_Button"
        Me.Tweaks_Apply_Button.Size = New System.Drawing.Size(150, 50)
        Me.Tweaks_Apply_Button.TabIndex = 3
        Me.Tweaks_Apply_Button.Text = "Apply"
        Me.Tweaks_Apply_Button.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage22.Controls.Add(Me.Label45)
        Me.TabPage22.Controls.Add(Me.Game_Points_Per_Click_Label)
        Me.TabPage22.Controls.Add(Me.Game_TabControl_Unlocks_Label)
        Me.TabPage22.Controls.Add(Me.Label53)
        Me.TabPage22.Controls.Add(Me.Game_TabControl_Upgrades_Label)
        Me.TabPage22.Controls.Add(Me.Game_Points_Label)
        Me.TabPage22.Controls.Add(Me.Panel3)
        Me.TabPage22.Controls.Add(Me.Game_PictureBox)
        Me.TabPage22.Location = New System.Drawing.Point(4, 36)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(763, 420)
        Me.TabPage22.TabIndex = 8
        Me.TabPage22.Text = "Game"
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.Location = New System.Drawing.Point(44, 5)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(470, 24)
        Me.Label45.TabIndex = 11
        Me.Label45.Text = "Highscores"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Game_Points_Per_Click_Label
        '
        Me.Game_Points_Per_Click_Label.Location = New System.Drawing.Point(175, 66)
        Me.Game_Points_Per_Click_Label.Name = "Game_Points_Per_Click_Label"
        Me.Game_Points_Per_Click_Label.Size = New System.Drawing.Size(94, 13)
        Me.Game_Points_Per_Click_Label.TabIndex = 4
        Me.Game_Points_Per_Click_Label.Text = "1"
        Me.Game_Points_Per_Click_Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Game_TabControl_Unlocks_Label
        '
        Me.Game_TabControl_Unlocks_Label.AutoSize = True
        Me.Game_TabControl_Unlocks_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_TabControl_Unlocks_Label.ForeColor = System.Drawing.Color.White
        Me.Game_TabControl_Unlocks_Label.Location = New System.Drawing.Point(689, 11)
        Me.Game_TabControl_Unlocks_Label.Name = "Game_TabControl_Unlocks_Label"
        Me.Game_TabControl_Unlocks_Label.Size = New System.Drawing.Size(51, 15)
        Me.Game_TabControl_Unlocks_Label.TabIndex = 10
        Me.Game_TabControl_Unlocks_Label.Text = "Unlocks"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(275, 66)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(26, 13)
        Me.Label53.TabIndex = 3
        Me.Label53.Text = "PPC"
        '
        'Game_TabControl_Upgrades_Label
        '
        Me.Game_TabControl_Upgrades_Label.AutoSize = True
        Me.Game_TabControl_Upgrades_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_TabControl_Upgrades_Label.ForeColor = System.Drawing.Color.White
        Me.Game_TabControl_Upgrades_Label.Location = New System.Drawing.Point(584, 12)
        Me.Game_TabControl_Upgrades_Label.Name = "Game_TabControl_Upgrades_Label"
        Me.Game_TabControl_Upgrades_Label.Size = New System.Drawing.Size(60, 15)
        Me.Game_TabControl_Upgrades_Label.TabIndex = 0
        Me.Game_TabControl_Upgrades_Label.Text = "Upgrades"
        '
        'Game_Points_Label
        '
        Me.Game_Points_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Game_Points_Label.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Points_Label.Location = New System.Drawing.Point(44, 35)
        Me.Game_Points_Label.Name = "Game_Points_Label"
        Me.Game_Points_Label.Size = New System.Drawing.Size(470, 24)
        Me.Game_Points_Label.TabIndex = 1
        Me.Game_Points_Label.Text = "1"
        Me.Game_Points_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Game_TabControl)
        Me.Panel3.Location = New System.Drawing.Point(520, 31)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(267, 390)
        Me.Panel3.TabIndex = 0
        '
        'Game_TabControl
        '
        Me.Game_TabControl.Controls.Add(Me.TabPage23)
        Me.Game_TabControl.Controls.Add(Me.TabPage24)
        Me.Game_TabControl.Controls.Add(Me.TabPage25)
        Me.Game_TabControl.Location = New System.Drawing.Point(-12, -4)
        Me.Game_TabControl.Name = "Game_TabControl"
        Me.Game_TabControl.SelectedIndex = 0
        Me.Game_TabControl.Size = New System.Drawing.Size(274, 393)
        Me.Game_TabControl.TabIndex = 14
        '
        'TabPage23
        '
        Me.TabPage23.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage23.Controls.Add(Me.Game_Upgrade_Points_Per_Click_Button)
        Me.TabPage23.Controls.Add(Me.Button4)
        Me.TabPage23.Controls.Add(Me.Game_Idle_Timer_Button)
        Me.TabPage23.Controls.Add(Me.Button3)
        Me.TabPage23.Controls.Add(Me.Button2)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(266, 367)
        Me.TabPage23.TabIndex = 0
        Me.TabPage23.Text = "Upgrades"
        '
        'Game_Upgrade_Points_Per_Click_Button
        '
        Me.Game_Upgrade_Points_Per_Click_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Upgrade_Points_Per_Click_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Upgrade_Points_Per_Click_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Upgrade_Points_Per_Click_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Upgrade_Points_Per_Click_Button.Location = New System.Drawing.Point(20, 31)
        Me.Game_Upgrade_Points_Per_Click_Button.Name = "Game_Upgrade_Points_Per_Click_Button"
        Me.Game_Upgrade_Points_Per_Click_Button.Size = New System.Drawing.Size(174, 30)
        Me.Game_Upgrade_Points_Per_Click_Button.TabIndex = 9
        Me.Game_Upgrade_Points_Per_Click_Button.Text = "Upgrade Points Per Click"
        Me.Game_Upgrade_Points_Per_Click_Button.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(21, 175)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(174, 30)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "Buy Launch Game PPC"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Game_Idle_Timer_Button
        '
        Me.Game_Idle_Timer_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Idle_Timer_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Idle_Timer_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Idle_Timer_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Idle_Timer_Button.Location = New System.Drawing.Point(20, 67)
        Me.Game_Idle_Timer_Button.Name = "Game_Idle_Timer_Button"
        Me.Game_Idle_Timer_Button.Size = New System.Drawing.Size(174, 30)
        Me.Game_Idle_Timer_Button.TabIndex = 8
        Me.Game_Idle_Timer_Button.Text = "Buy Idle Timer"
        Me.Game_Idle_Timer_Button.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(20, 139)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(174, 30)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Buy Sub Menu PPC"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(20, 103)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(174, 30)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Buy Menu PPC"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage24.Controls.Add(Me.Settings_Enable_Custom_Background_Color_Blue_PictureBox)
        Me.TabPage24.Controls.Add(Me.Settings_Enable_Custom_Background_Color_White_PictureBox)
        Me.TabPage24.Controls.Add(Me.Settings_Enable_Custom_Background_Text_Color_PictureBox)
        Me.TabPage24.Controls.Add(Me.Settings_Enable_Custom_Background_Text_Color_CheckBox)
        Me.TabPage24.Controls.Add(Me.Settings_Enable_Custom_Background_Color_CheckBox)
        Me.TabPage24.Controls.Add(Me.Settings_Enable_Light_Theme_CheckBox)
        Me.TabPage24.Controls.Add(Me.Settings_Enable_Custom_Background_Color_PictureBox)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(266, 367)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "Unlocks"
        '
        'Settings_Enable_Custom_Background_Color_Blue_PictureBox
        '
        Me.Settings_Enable_Custom_Background_Color_Blue_PictureBox.BackColor = System.Drawing.Color.SteelBlue
        Me.Settings_Enable_Custom_Background_Color_Blue_PictureBox.Location = New System.Drawing.Point(53, 92)
        Me.Settings_Enable_Custom_Background_Color_Blue_PictureBox.Name = "Settings_Enable_Custom_Background_Color_Blue_PictureBox"
        Me.Settings_Enable_Custom_Background_Color_Blue_PictureBox.Size = New System.Drawing.Size(30, 30)
        Me.Settings_Enable_Custom_Background_Color_Blue_PictureBox.TabIndex = 6
        Me.Settings_Enable_Custom_Background_Color_Blue_PictureBox.TabStop = False
        '
        'Settings_Enable_Custom_Background_Color_White_PictureBox
        '
        Me.Settings_Enable_Custom_Background_Color_White_PictureBox.BackColor = System.Drawing.Color.White
        Me.Settings_Enable_Custom_Background_Color_White_PictureBox.Location = New System.Drawing.Point(17, 92)
        Me.Settings_Enable_Custom_Background_Color_White_PictureBox.Name = "Settings_Enable_Custom_Background_Color_White_PictureBox"
        Me.Settings_Enable_Custom_Background_Color_White_PictureBox.Size = New System.Drawing.Size(30, 30)
        Me.Settings_Enable_Custom_Background_Color_White_PictureBox.TabIndex = 5
        Me.Settings_Enable_Custom_Background_Color_White_PictureBox.TabStop = False
        '
        'Settings_Enable_Custom_Background_Text_Color_PictureBox
        '
        Me.Settings_Enable_Custom_Background_Text_Color_PictureBox.BackColor = System.Drawing.Color.IndianRed
        Me.Settings_Enable_Custom_Background_Text_Color_PictureBox.Location = New System.Drawing.Point(194, 270)
        Me.Settings_Enable_Custom_Background_Text_Color_PictureBox.Name = "Settings_Enable_Custom_Background_Text_Color_PictureBox"
        Me.Settings_Enable_Custom_Background_Text_Color_PictureBox.Size = New System.Drawing.Size(30, 27)
        Me.Settings_Enable_Custom_Background_Text_Color_PictureBox.TabIndex = 4
        Me.Settings_Enable_Custom_Background_Text_Color_PictureBox.TabStop = False
        '
        'Settings_Enable_Custom_Background_Text_Color_CheckBox
        '
        Me.Settings_Enable_Custom_Background_Text_Color_CheckBox.AutoSize = True
        Me.Settings_Enable_Custom_Background_Text_Color_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Enable_Custom_Background_Text_Color_CheckBox.Location = New System.Drawing.Point(17, 194)
        Me.Settings_Enable_Custom_Background_Text_Color_CheckBox.Name = "Settings_Enable_Custom_Background_Text_Color_CheckBox"
        Me.Settings_Enable_Custom_Background_Text_Color_CheckBox.Size = New System.Drawing.Size(210, 17)
        Me.Settings_Enable_Custom_Background_Text_Color_CheckBox.TabIndex = 3
        Me.Settings_Enable_Custom_Background_Text_Color_CheckBox.Text = "Custom Background Text Color (LV2)"
        Me.Settings_Enable_Custom_Background_Text_Color_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_Enable_Custom_Background_Color_CheckBox
        '
        Me.Settings_Enable_Custom_Background_Color_CheckBox.AutoSize = True
        Me.Settings_Enable_Custom_Background_Color_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Enable_Custom_Background_Color_CheckBox.Location = New System.Drawing.Point(17, 69)
        Me.Settings_Enable_Custom_Background_Color_CheckBox.Name = "Settings_Enable_Custom_Background_Color_CheckBox"
        Me.Settings_Enable_Custom_Background_Color_CheckBox.Size = New System.Drawing.Size(187, 17)
        Me.Settings_Enable_Custom_Background_Color_CheckBox.TabIndex = 1
        Me.Settings_Enable_Custom_Background_Color_CheckBox.Text = "Custom Background Color (LV2)"
        Me.Settings_Enable_Custom_Background_Color_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_Enable_Light_Theme_CheckBox
        '
        Me.Settings_Enable_Light_Theme_CheckBox.AutoSize = True
        Me.Settings_Enable_Light_Theme_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Settings_Enable_Light_Theme_CheckBox.Location = New System.Drawing.Point(17, 34)
        Me.Settings_Enable_Light_Theme_CheckBox.Name = "Settings_Enable_Light_Theme_CheckBox"
        Me.Settings_Enable_Light_Theme_CheckBox.Size = New System.Drawing.Size(170, 17)
        Me.Settings_Enable_Light_Theme_CheckBox.TabIndex = 0
        Me.Settings_Enable_Light_Theme_CheckBox.Text = "Enable Light Theme (Level 2)"
        Me.Settings_Enable_Light_Theme_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_Enable_Custom_Background_Color_PictureBox
        '
        Me.Settings_Enable_Custom_Background_Color_PictureBox.BackColor = System.Drawing.Color.IndianRed
        Me.Settings_Enable_Custom_Background_Color_PictureBox.Location = New System.Drawing.Point(74, 270)
        Me.Settings_Enable_Custom_Background_Color_PictureBox.Name = "Settings_Enable_Custom_Background_Color_PictureBox"
        Me.Settings_Enable_Custom_Background_Color_PictureBox.Size = New System.Drawing.Size(30, 27)
        Me.Settings_Enable_Custom_Background_Color_PictureBox.TabIndex = 2
        Me.Settings_Enable_Custom_Background_Color_PictureBox.TabStop = False
        '
        'TabPage25
        '
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(266, 367)
        Me.TabPage25.TabIndex = 2
        Me.TabPage25.Text = "Highscores"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'Game_PictureBox
        '
        Me.Game_PictureBox.Location = New System.Drawing.Point(44, 88)
        Me.Game_PictureBox.Name = "Game_PictureBox"
        Me.Game_PictureBox.Size = New System.Drawing.Size(470, 267)
        Me.Game_PictureBox.TabIndex = 2
        Me.Game_PictureBox.TabStop = False
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage27.Controls.Add(Me.Label143)
        Me.TabPage27.Controls.Add(Me.Label93)
        Me.TabPage27.Controls.Add(Me.SaveDataBackup_Save_Selection_Button)
        Me.TabPage27.Controls.Add(Me.SaveDataBackup_Enable_Auto_Backups_CheckBox)
        Me.TabPage27.Controls.Add(Me.Label122)
        Me.TabPage27.Controls.Add(Me.SaveDataBackup_Backup_Path_Browse_Button_Label)
        Me.TabPage27.Controls.Add(Me.Label121)
        Me.TabPage27.Controls.Add(Me.SaveDataBackup_Backup_Path_TextBox)
        Me.TabPage27.Controls.Add(Me.SaveDataBackup_Backup_Path_Backup_Button)
        Me.TabPage27.Controls.Add(Me.SaveDataBackup_Games_Backup_CheckedListBox)
        Me.TabPage27.Location = New System.Drawing.Point(4, 36)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(763, 420)
        Me.TabPage27.TabIndex = 9
        Me.TabPage27.Text = "Save Data Backup"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Location = New System.Drawing.Point(165, 80)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(211, 13)
        Me.Label143.TabIndex = 78
        Me.Label143.Text = "Run automatic backup when EGU starts"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label93.Location = New System.Drawing.Point(376, 80)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(102, 13)
        Me.Label93.TabIndex = 77
        Me.Label93.Text = "Pro / Share Only"
        '
        'SaveDataBackup_Save_Selection_Button
        '
        Me.SaveDataBackup_Save_Selection_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.SaveDataBackup_Save_Selection_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveDataBackup_Save_Selection_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveDataBackup_Save_Selection_Button.ForeColor = System.Drawing.Color.White
        Me.SaveDataBackup_Save_Selection_Button.Location = New System.Drawing.Point(618, 76)
        Me.SaveDataBackup_Save_Selection_Button.Name = "SaveDataBackup_Save_Selection_Button"
        Me.SaveDataBackup_Save_Selection_Button.Size = New System.Drawing.Size(97, 22)
        Me.SaveDataBackup_Save_Selection_Button.TabIndex = 76
    End Sub
End Class
