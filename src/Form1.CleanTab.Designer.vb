Partial Class Form1
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.Main_TabControl.Controls.Add(Me.TabPage6)
        Me.Main_TabControl.Controls.Add(Me.TabPage7)
        Me.Main_TabControl.Controls.Add(Me.TabPage8)
        Me.Main_TabControl.Controls.Add(Me.TabPage22)
        Me.Main_TabControl.Controls.Add(Me.TabPage27)
        Me.Main_TabControl.Controls.Add(Me.TabPage31)
        Me.Main_TabControl.Controls.Add(Me.TabPage32)
        Me.Main_TabControl.Controls.Add(Me.TabPage35)
        Me.Main_TabControl.Controls.Add(Me.TabPage37)
        Me.Main_TabControl.Location = New System.Drawing.Point(-31, -6)
        Me.Main_TabControl.Name = "Main_TabControl"
        Me.Main_TabControl.Padding = New System.Drawing.Point(10, 10)
        Me.Main_TabControl.SelectedIndex = 0
        Me.Main_TabControl.Size = New System.Drawing.Size(771, 460)
        Me.Main_TabControl.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScrollMargin = New System.Drawing.Size(0, 10)
        Me.TabPage1.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage1.Controls.Add(Me.Clean_Tab_TabControl_Apps_Label)
        Me.TabPage1.Controls.Add(Me.Clean_Tab_TabControl_Games_Label)
        Me.TabPage1.Controls.Add(Me.Clean_Tab_TabControl_Cleaner_Label)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Clean_Tab_Menu_Border_Panel)
        Me.TabPage1.Controls.Add(Me.Clean_Tab_TabControl_Game_Launchers_Label)
        Me.TabPage1.Controls.Add(Me.Clean_Tab_TabControl_Panel)
        Me.TabPage1.Controls.Add(Me.Clean_Tab_TabControl_Graphics_Label)
        Me.TabPage1.Location = New System.Drawing.Point(4, 36)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(763, 420)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Clean Cache"
        '
        'Clean_Tab_TabControl_Apps_Label
        '
        Me.Clean_Tab_TabControl_Apps_Label.AutoSize = True
        Me.Clean_Tab_TabControl_Apps_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clean_Tab_TabControl_Apps_Label.ForeColor = System.Drawing.Color.White
        Me.Clean_Tab_TabControl_Apps_Label.Location = New System.Drawing.Point(711, 10)
        Me.Clean_Tab_TabControl_Apps_Label.Name = "Clean_Tab_TabControl_Apps_Label"
        Me.Clean_Tab_TabControl_Apps_Label.Size = New System.Drawing.Size(39, 17)
        Me.Clean_Tab_TabControl_Apps_Label.TabIndex = 54
        Me.Clean_Tab_TabControl_Apps_Label.Text = "Apps"
        Me.Clean_Tab_TabControl_Apps_Label.Visible = False
        '
        'Clean_Tab_TabControl_Games_Label
        '
        Me.Clean_Tab_TabControl_Games_Label.AutoSize = True
        Me.Clean_Tab_TabControl_Games_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clean_Tab_TabControl_Games_Label.ForeColor = System.Drawing.Color.White
        Me.Clean_Tab_TabControl_Games_Label.Location = New System.Drawing.Point(659, 10)
        Me.Clean_Tab_TabControl_Games_Label.Name = "Clean_Tab_TabControl_Games_Label"
        Me.Clean_Tab_TabControl_Games_Label.Size = New System.Drawing.Size(49, 17)
        Me.Clean_Tab_TabControl_Games_Label.TabIndex = 2
        Me.Clean_Tab_TabControl_Games_Label.Text = "Games"
        Me.Clean_Tab_TabControl_Games_Label.Visible = False
        '
        'Clean_Tab_TabControl_Cleaner_Label
        '
        Me.Clean_Tab_TabControl_Cleaner_Label.AutoSize = True
        Me.Clean_Tab_TabControl_Cleaner_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clean_Tab_TabControl_Cleaner_Label.ForeColor = System.Drawing.Color.White
        Me.Clean_Tab_TabControl_Cleaner_Label.Location = New System.Drawing.Point(258, 10)
        Me.Clean_Tab_TabControl_Cleaner_Label.Name = "Clean_Tab_TabControl_Cleaner_Label"
        Me.Clean_Tab_TabControl_Cleaner_Label.Size = New System.Drawing.Size(118, 17)
        Me.Clean_Tab_TabControl_Cleaner_Label.TabIndex = 55
        Me.Clean_Tab_TabControl_Cleaner_Label.Text = "Advanced Cleaner"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label8.Location = New System.Drawing.Point(463, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(299, 26)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "-------If you need to make a change to the TAB Control enable AUTOSCROLL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on MAIN Tab Control then you will s" &
    "ee all items------"
        Me.Label8.Visible = False
        '
        'Clean_Tab_Menu_Border_Panel
        '
        Me.Clean_Tab_Menu_Border_Panel.BackColor = System.Drawing.Color.Black
        Me.Clean_Tab_Menu_Border_Panel.Location = New System.Drawing.Point(12, 33)
        Me.Clean_Tab_Menu_Border_Panel.Name = "Clean_Tab_Menu_Border_Panel"
        Me.Clean_Tab_Menu_Border_Panel.Size = New System.Drawing.Size(757, 5)
        Me.Clean_Tab_Menu_Border_Panel.TabIndex = 53
        '
        'Clean_Tab_TabControl_Game_Launchers_Label
        '
        Me.Clean_Tab_TabControl_Game_Launchers_Label.AutoSize = True
        Me.Clean_Tab_TabControl_Game_Launchers_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clean_Tab_TabControl_Game_Launchers_Label.ForeColor = System.Drawing.Color.White
        Me.Clean_Tab_TabControl_Game_Launchers_Label.Location = New System.Drawing.Point(40, 10)
        Me.Clean_Tab_TabControl_Game_Launchers_Label.Name = "Clean_Tab_TabControl_Game_Launchers_Label"
        Me.Clean_Tab_TabControl_Game_Launchers_Label.Size = New System.Drawing.Size(109, 17)
        Me.Clean_Tab_TabControl_Game_Launchers_Label.TabIndex = 0
        Me.Clean_Tab_TabControl_Game_Launchers_Label.Text = "Game Launchers"
        '
        'Clean_Tab_TabControl_Panel
        '
        Me.Clean_Tab_TabControl_Panel.Controls.Add(Me.Clean_Tab_TabControl)
        Me.Clean_Tab_TabControl_Panel.Location = New System.Drawing.Point(30, 40)
        Me.Clean_Tab_TabControl_Panel.Name = "Clean_Tab_TabControl_Panel"
        Me.Clean_Tab_TabControl_Panel.Size = New System.Drawing.Size(715, 368)
        Me.Clean_Tab_TabControl_Panel.TabIndex = 51
        '
        'Clean_Tab_TabControl
        '
        Me.Clean_Tab_TabControl.Controls.Add(Me.TabPage9)
        Me.Clean_Tab_TabControl.Controls.Add(Me.TabPage10)
        Me.Clean_Tab_TabControl.Controls.Add(Me.TabPage11)
        Me.Clean_Tab_TabControl.Controls.Add(Me.TabPage19)
        Me.Clean_Tab_TabControl.Controls.Add(Me.TabPage36)
        Me.Clean_Tab_TabControl.Location = New System.Drawing.Point(-10, -7)
        Me.Clean_Tab_TabControl.Name = "Clean_Tab_TabControl"
        Me.Clean_Tab_TabControl.SelectedIndex = 0
        Me.Clean_Tab_TabControl.Size = New System.Drawing.Size(730, 380)
        Me.Clean_Tab_TabControl.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.AutoScrollMinSize = New System.Drawing.Size(0, 430)
        Me.TabPage9.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage9.Controls.Add(Me.RiotClient_Analyze_Button)
        Me.TabPage9.Controls.Add(Me.Label126)
        Me.TabPage9.Controls.Add(Me.RiotClient_Clean_Button)
        Me.TabPage9.Controls.Add(Me.Ubisoft_Analyze_Button)
        Me.TabPage9.Controls.Add(Me.Steam_Analyze_Button)
        Me.TabPage9.Controls.Add(Me.Epic_Analyze_Button)
        Me.TabPage9.Controls.Add(Me.EA_Analyze_Button)
        Me.TabPage9.Controls.Add(Me.Battlenet_Analyze_Button)
        Me.TabPage9.Controls.Add(Me.Label90)
        Me.TabPage9.Controls.Add(Me.Ubisoft_Clean_Button)
        Me.TabPage9.Controls.Add(Me.MSStore_Clean_Button)
        Me.TabPage9.Controls.Add(Me.Label1)
        Me.TabPage9.Controls.Add(Me.Label2)
        Me.TabPage9.Controls.Add(Me.Label3)
        Me.TabPage9.Controls.Add(Me.Label4)
        Me.TabPage9.Controls.Add(Me.Label5)
        Me.TabPage9.Controls.Add(Me.Steam_Clean_Button)
        Me.TabPage9.Controls.Add(Me.Epic_Clean_Button)
        Me.TabPage9.Controls.Add(Me.EA_Clean_Button)
        Me.TabPage9.Controls.Add(Me.Battlenet_Clean_Button)
        Me.TabPage9.Controls.Add(Me.Steam_Open_Folder_Label)
        Me.TabPage9.Controls.Add(Me.Epic_Open_Folder_Label)
        Me.TabPage9.Controls.Add(Me.Ubisoft_Open_Folder_Label)
        Me.TabPage9.Controls.Add(Me.EA_Open_Folder_Label)
        Me.TabPage9.Controls.Add(Me.Battlenet_Open_Folder_Label)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(722, 354)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Game Launchers"
        '
        'RiotClient_Analyze_Button
        '
        Me.RiotClient_Analyze_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.RiotClient_Analyze_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RiotClient_Analyze_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiotClient_Analyze_Button.ForeColor = System.Drawing.Color.White
        Me.RiotClient_Analyze_Button.Location = New System.Drawing.Point(492, 342)
        Me.RiotClient_Analyze_Button.Name = "RiotClient_Analyze_Button"
        Me.RiotClient_Analyze_Button.Size = New System.Drawing.Size(150, 50)
        Me.RiotClient_Analyze_Button.TabIndex = 41
        Me.RiotClient_Analyze_Button.Text = "Analyze"
        Me.RiotClient_Analyze_Button.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(26, 356)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(197, 20)
        Me.Label126.TabIndex = 39
        Me.Label126.Text = "Clear Riot Client cache files"
        '
        'RiotClient_Clean_Button
        '
        Me.RiotClient_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.RiotClient_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RiotClient_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiotClient_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.RiotClient_Clean_Button.Location = New System.Drawing.Point(336, 342)
        Me.RiotClient_Clean_Button.Name = "RiotClient_Clean_Button"
        Me.RiotClient_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.RiotClient_Clean_Button.TabIndex = 40
        Me.RiotClient_Clean_Button.Text = "Clean"
        Me.RiotClient_Clean_Button.UseVisualStyleBackColor = True
        '
        'Ubisoft_Analyze_Button
        '
        Me.Ubisoft_Analyze_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Ubisoft_Analyze_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ubisoft_Analyze_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ubisoft_Analyze_Button.ForeColor = System.Drawing.Color.White
        Me.Ubisoft_Analyze_Button.Location = New System.Drawing.Point(492, 118)
        Me.Ubisoft_Analyze_Button.Name = "Ubisoft_Analyze_Button"
        Me.Ubisoft_Analyze_Button.Size = New System.Drawing.Size(150, 50)
        Me.Ubisoft_Analyze_Button.TabIndex = 36
        Me.Ubisoft_Analyze_Button.Text = "Analyze"
        Me.Ubisoft_Analyze_Button.UseVisualStyleBackColor = True
        '
        'Steam_Analyze_Button
        '
        Me.Steam_Analyze_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Steam_Analyze_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Steam_Analyze_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Steam_Analyze_Button.ForeColor = System.Drawing.Color.White
        Me.Steam_Analyze_Button.Location = New System.Drawing.Point(492, 6)
        Me.Steam_Analyze_Button.Name = "Steam_Analyze_Button"
        Me.Steam_Analyze_Button.Size = New System.Drawing.Size(150, 50)
        Me.Steam_Analyze_Button.TabIndex = 34
        Me.Steam_Analyze_Button.Text = "Analyze"
        Me.Steam_Analyze_Button.UseVisualStyleBackColor = True
        '
        'Epic_Analyze_Button
        '
        Me.Epic_Analyze_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Epic_Analyze_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Epic_Analyze_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Epic_Analyze_Button.ForeColor = System.Drawing.Color.White
        Me.Epic_Analyze_Button.Location = New System.Drawing.Point(492, 62)
        Me.Epic_Analyze_Button.Name = "Epic_Analyze_Button"
        Me.Epic_Analyze_Button.Size = New System.Drawing.Size(150, 50)
        Me.Epic_Analyze_Button.TabIndex = 35
        Me.Epic_Analyze_Button.Text = "Analyze"
        Me.Epic_Analyze_Button.UseVisualStyleBackColor = True
        '
        'EA_Analyze_Button
        '
        Me.EA_Analyze_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.EA_Analyze_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EA_Analyze_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA_Analyze_Button.ForeColor = System.Drawing.Color.White
        Me.EA_Analyze_Button.Location = New System.Drawing.Point(492, 174)
        Me.EA_Analyze_Button.Name = "EA_Analyze_Button"
        Me.EA_Analyze_Button.Size = New System.Drawing.Size(150, 50)
        Me.EA_Analyze_Button.TabIndex = 37
        Me.EA_Analyze_Button.Text = "Analyze"
        Me.EA_Analyze_Button.UseVisualStyleBackColor = True
        '
        'Battlenet_Analyze_Button
        '
        Me.Battlenet_Analyze_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Battlenet_Analyze_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Battlenet_Analyze_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Battlenet_Analyze_Button.ForeColor = System.Drawing.Color.White
        Me.Battlenet_Analyze_Button.Location = New System.Drawing.Point(492, 230)
        Me.Battlenet_Analyze_Button.Name = "Battlenet_Analyze_Button"
        Me.Battlenet_Analyze_Button.Size = New System.Drawing.Size(150, 50)
        Me.Battlenet_Analyze_Button.TabIndex = 38
        Me.Battlenet_Analyze_Button.Text = "Analyze"
        Me.Battlenet_Analyze_Button.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(26, 302)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(233, 20)
        Me.Label90.TabIndex = 33
        Me.Label90.Text = "Clear Microsoft Store cache files"
        '
        'Ubisoft_Clean_Button
        '
        Me.Ubisoft_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Ubisoft_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ubisoft_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ubisoft_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.Ubisoft_Clean_Button.Location = New System.Drawing.Point(336, 118)
        Me.Ubisoft_Clean_Button.Name = "Ubisoft_Clean_Button"
        Me.Ubisoft_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.Ubisoft_Clean_Button.TabIndex = 9
        Me.Ubisoft_Clean_Button.Text = "Clean"
        Me.Ubisoft_Clean_Button.UseVisualStyleBackColor = True
        '
        'MSStore_Clean_Button
        '
        Me.MSStore_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.MSStore_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MSStore_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSStore_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.MSStore_Clean_Button.Location = New System.Drawing.Point(336, 286)
        Me.MSStore_Clean_Button.Name = "MSStore_Clean_Button"
        Me.MSStore_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.MSStore_Clean_Button.TabIndex = 32
        Me.MSStore_Clean_Button.Text = "Clean"
        Me.MSStore_Clean_Button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(26, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Clear Steam cache files"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(26, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(272, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Clear Epic Games Launcher cache files"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(26, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(237, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Clear Ubisoft Connect cache files"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(26, 186)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Clear EA App cache files"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(26, 244)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(193, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Clear Battle.net cache files"
        '
        'Steam_Clean_Button
        '
        Me.Steam_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Steam_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Steam_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Steam_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.Steam_Clean_Button.Location = New System.Drawing.Point(336, 6)
        Me.Steam_Clean_Button.Name = "Steam_Clean_Button"
        Me.Steam_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.Steam_Clean_Button.TabIndex = 7
        Me.Steam_Clean_Button.Text = "Clean"
        Me.Steam_Clean_Button.UseVisualStyleBackColor = True
        '
        'Epic_Clean_Button
        '
        Me.Epic_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Epic_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Epic_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Epic_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.Epic_Clean_Button.Location = New System.Drawing.Point(336, 62)
        Me.Epic_Clean_Button.Name = "Epic_Clean_Button"
        Me.Epic_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.Epic_Clean_Button.TabIndex = 8
        Me.Epic_Clean_Button.Text = "Clean"
        Me.Epic_Clean_Button.UseVisualStyleBackColor = True
        '
        'EA_Clean_Button
        '
        Me.EA_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.EA_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EA_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.EA_Clean_Button.Location = New System.Drawing.Point(336, 174)
        Me.EA_Clean_Button.Name = "EA_Clean_Button"
        Me.EA_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.EA_Clean_Button.TabIndex = 10
        Me.EA_Clean_Button.Text = "Clean"
        Me.EA_Clean_Button.UseVisualStyleBackColor = True
        '
        'Battlenet_Clean_Button
        '
        Me.Battlenet_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Battlenet_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Battlenet_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Battlenet_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.Battlenet_Clean_Button.Location = New System.Drawing.Point(336, 230)
        Me.Battlenet_Clean_Button.Name = "Battlenet_Clean_Button"
        Me.Battlenet_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.Battlenet_Clean_Button.TabIndex = 11
        Me.Battlenet_Clean_Button.Text = "Clean"
        Me.Battlenet_Clean_Button.UseVisualStyleBackColor = True
        '
        'Steam_Open_Folder_Label
        '
        Me.Steam_Open_Folder_Label.AutoSize = True
        Me.Steam_Open_Folder_Label.Enabled = False
        Me.Steam_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Steam_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Steam_Open_Folder_Label.Location = New System.Drawing.Point(238, 25)
        Me.Steam_Open_Folder_Label.Name = "Steam_Open_Folder_Label"
        Me.Steam_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.Steam_Open_Folder_Label.TabIndex = 15
        Me.Steam_Open_Folder_Label.Text = "Open folder location"
        Me.Steam_Open_Folder_Label.Visible = False
        '
        'Epic_Open_Folder_Label
        '
        Me.Epic_Open_Folder_Label.AutoSize = True
        Me.Epic_Open_Folder_Label.Enabled = False
        Me.Epic_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Epic_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Epic_Open_Folder_Label.Location = New System.Drawing.Point(238, 79)
        Me.Epic_Open_Folder_Label.Name = "Epic_Open_Folder_Label"
        Me.Epic_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.Epic_Open_Folder_Label.TabIndex = 16
        Me.Epic_Open_Folder_Label.Text = "Open folder location"
        Me.Epic_Open_Folder_Label.Visible = False
        '
        'Ubisoft_Open_Folder_Label
        '
        Me.Ubisoft_Open_Folder_Label.AutoSize = True
        Me.Ubisoft_Open_Folder_Label.Enabled = False
        Me.Ubisoft_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ubisoft_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Ubisoft_Open_Folder_Label.Location = New System.Drawing.Point(238, 135)
        Me.Ubisoft_Open_Folder_Label.Name = "Ubisoft_Open_Folder_Label"
        Me.Ubisoft_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.Ubisoft_Open_Folder_Label.TabIndex = 17
        Me.Ubisoft_Open_Folder_Label.Text = "Open folder location"
        Me.Ubisoft_Open_Folder_Label.Visible = False
        '
        'EA_Open_Folder_Label
        '
        Me.EA_Open_Folder_Label.AutoSize = True
        Me.EA_Open_Folder_Label.Enabled = False
        Me.EA_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.EA_Open_Folder_Label.Location = New System.Drawing.Point(238, 191)
        Me.EA_Open_Folder_Label.Name = "EA_Open_Folder_Label"
        Me.EA_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.EA_Open_Folder_Label.TabIndex = 18
        Me.EA_Open_Folder_Label.Text = "Open folder location"
        Me.EA_Open_Folder_Label.Visible = False
        '
        'Battlenet_Open_Folder_Label
        '
        Me.Battlenet_Open_Folder_Label.AutoSize = True
        Me.Battlenet_Open_Folder_Label.Enabled = False
        Me.Battlenet_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Battlenet_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Battlenet_Open_Folder_Label.Location = New System.Drawing.Point(238, 247)
        Me.Battlenet_Open_Folder_Label.Name = "Battlenet_Open_Folder_Label"
        Me.Battlenet_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.Battlenet_Open_Folder_Label.TabIndex = 19
        Me.Battlenet_Open_Folder_Label.Text = "Open folder location"
        Me.Battlenet_Open_Folder_Label.Visible = False
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage10.Controls.Add(Me.DirectX_Open_Folder_Label)
        Me.TabPage10.Controls.Add(Me.Label6)
        Me.TabPage10.Controls.Add(Me.DirectX_Clean_Button)
        Me.TabPage10.Controls.Add(Me.AMD_Driver_Open_Folder_Label)
        Me.TabPage10.Controls.Add(Me.Label7)
        Me.TabPage10.Controls.Add(Me.Label80)
        Me.TabPage10.Controls.Add(Me.AMD_Driver_Clean_Button)
        Me.TabPage10.Controls.Add(Me.Nvidia_Clean_Button)
        Me.TabPage10.Controls.Add(Me.Amd_Clean_Button)
        Me.TabPage10.Controls.Add(Me.Label16)
        Me.TabPage10.Controls.Add(Me.Nvidia_Open_Folder_Label)
        Me.TabPage10.Controls.Add(Me.Intel_Open_Folder_Label)
        Me.TabPage10.Controls.Add(Me.Nvidia_Driver_Open_Folder_Label)
        Me.TabPage10.Controls.Add(Me.Amd_Open_Folder_Label)
        Me.TabPage10.Controls.Add(Me.Intel_Clean_Button)
        Me.TabPage10.Controls.Add(Me.Nvidia_Driver_Clean_Button)
        Me.TabPage10.Controls.Add(Me.Label12)
        Me.TabPage10.Controls.Add(Me.Label13)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(722, 354)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "Graphics"
        '
        'DirectX_Open_Folder_Label
        '
        Me.DirectX_Open_Folder_Label.AutoSize = True
        Me.DirectX_Open_Folder_Label.Enabled = False
        Me.DirectX_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectX_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.DirectX_Open_Folder_Label.Location = New System.Drawing.Point(508, 191)
        Me.DirectX_Open_Folder_Label.Name = "DirectX_Open_Folder_Label"
        Me.DirectX_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.DirectX_Open_Folder_Label.TabIndex = 31
        Me.DirectX_Open_Folder_Label.Text = "Open folder location"
        Me.DirectX_Open_Folder_Label.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(26, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(178, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Clear NVIDIA cache files"
        '
        'DirectX_Clean_Button
        '
        Me.DirectX_Clean_Button.Enabled = False
        Me.DirectX_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.DirectX_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DirectX_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectX_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.DirectX_Clean_Button.Location = New System.Drawing.Point(336, 174)
        Me.DirectX_Clean_Button.Name = "DirectX_Clean_Button"
        Me.DirectX_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.DirectX_Clean_Button.TabIndex = 30
        Me.DirectX_Clean_Button.Text = "Clean"
        Me.DirectX_Clean_Button.UseVisualStyleBackColor = True
        '
        'AMD_Driver_Open_Folder_Label
        '
        Me.AMD_Driver_Open_Folder_Label.AutoSize = True
        Me.AMD_Driver_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AMD_Driver_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.AMD_Driver_Open_Folder_Label.Location = New System.Drawing.Point(491, 303)
        Me.AMD_Driver_Open_Folder_Label.Name = "AMD_Driver_Open_Folder_Label"
        Me.AMD_Driver_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.AMD_Driver_Open_Folder_Label.TabIndex = 9
        Me.AMD_Driver_Open_Folder_Label.Text = "Open folder location"
        Me.AMD_Driver_Open_Folder_Label.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(26, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 20)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Clear AMD cache files"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(26, 188)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(228, 20)
        Me.Label80.TabIndex = 29
        Me.Label80.Text = "Clear DirectX Shader cache files"
        '
        'AMD_Driver_Clean_Button
        '
        Me.AMD_Driver_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.AMD_Driver_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AMD_Driver_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AMD_Driver_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.AMD_Driver_Clean_Button.Location = New System.Drawing.Point(335, 286)
        Me.AMD_Driver_Clean_Button.Name = "AMD_Driver_Clean_Button"
        Me.AMD_Driver_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.AMD_Driver_Clean_Button.TabIndex = 7
        Me.AMD_Driver_Clean_Button.Text = "Clean"
        Me.AMD_Driver_Clean_Button.UseVisualStyleBackColor = True
        '
        'Nvidia_Clean_Button
        '
        Me.Nvidia_Clean_Button.Enabled = False
        Me.Nvidia_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Nvidia_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Nvidia_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nvidia_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.Nvidia_Clean_Button.Location = New System.Drawing.Point(336, 6)
        Me.Nvidia_Clean_Button.Name = "Nvidia_Clean_Button"
        Me.Nvidia_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.Nvidia_Clean_Button.TabIndex = 12
        Me.Nvidia_Clean_Button.Text = "Clean"
        Me.Nvidia_Clean_Button.UseVisualStyleBackColor = True
        '
        'Amd_Clean_Button
        '
        Me.Amd_Clean_Button.Enabled = False
        Me.Amd_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Amd_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Amd_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amd_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.Amd_Clean_Button.Location = New System.Drawing.Point(336, 62)
        Me.Amd_Clean_Button.Name = "Amd_Clean_Button"
        Me.Amd_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.Amd_Clean_Button.TabIndex = 13
        Me.Amd_Clean_Button.Text = "Clean"
        Me.Amd_Clean_Button.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(26, 300)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(184, 20)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Remove AMD old drivers"
        '
        'Nvidia_Open_Folder_Label
        '
        Me.Nvidia_Open_Folder_Label.AutoSize = True
        Me.Nvidia_Open_Folder_Label.Enabled = False
        Me.Nvidia_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nvidia_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Nvidia_Open_Folder_Label.Location = New System.Drawing.Point(508, 23)
        Me.Nvidia_Open_Folder_Label.Name = "Nvidia_Open_Folder_Label"
        Me.Nvidia_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.Nvidia_Open_Folder_Label.TabIndex = 20
        Me.Nvidia_Open_Folder_Label.Text = "Open folder location"
        Me.Nvidia_Open_Folder_Label.Visible = False
        '
        'Intel_Open_Folder_Label
        '
        Me.Intel_Open_Folder_Label.AutoSize = True
        Me.Intel_Open_Folder_Label.Enabled = False
        Me.Intel_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Intel_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Intel_Open_Folder_Label.Location = New System.Drawing.Point(508, 135)
        Me.Intel_Open_Folder_Label.Name = "Intel_Open_Folder_Label"
        Me.Intel_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.Intel_Open_Folder_Label.TabIndex = 24
        Me.Intel_Open_Folder_Label.Text = "Open folder location"
        Me.Intel_Open_Folder_Label.Visible = False
        '
        'Nvidia_Driver_Open_Folder_Label
        '
        Me.Nvidia_Driver_Open_Folder_Label.AutoSize = True
        Me.Nvidia_Driver_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nvidia_Driver_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Nvidia_Driver_Open_Folder_Label.Location = New System.Drawing.Point(491, 247)
        Me.Nvidia_Driver_Open_Folder_Label.Name = "Nvidia_Driver_Open_Folder_Label"
        Me.Nvidia_Driver_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.Nvidia_Driver_Open_Folder_Label.TabIndex = 3
        Me.Nvidia_Driver_Open_Folder_Label.Text = "Open folder location"
        Me.Nvidia_Driver_Open_Folder_Label.Visible = False
        '
        'Amd_Open_Folder_Label
        '
        Me.Amd_Open_Folder_Label.AutoSize = True
        Me.Amd_Open_Folder_Label.Enabled = False
        Me.Amd_Open_Folder_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amd_Open_Folder_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Amd_Open_Folder_Label.Location = New System.Drawing.Point(508, 79)
        Me.Amd_Open_Folder_Label.Name = "Amd_Open_Folder_Label"
        Me.Amd_Open_Folder_Label.Size = New System.Drawing.Size(117, 15)
        Me.Amd_Open_Folder_Label.TabIndex = 21
        Me.Amd_Open_Folder_Label.Text = "Open folder location"
        Me.Amd_Open_Folder_Label.Visible = False
        '
        'Intel_Clean_Button
        '
        Me.Intel_Clean_Button.Enabled = False
        Me.Intel_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Intel_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Intel_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Intel_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.Intel_Clean_Button.Location = New System.Drawing.Point(336, 118)
        Me.Intel_Clean_Button.Name = "Intel_Clean_Button"
        Me.Intel_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.Intel_Clean_Button.TabIndex = 23
        Me.Intel_Clean_Button.Text = "Clean"
        Me.Intel_Clean_Button.UseVisualStyleBackColor = True
        '
        'Nvidia_Driver_Clean_Button
        '
        Me.Nvidia_Driver_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Nvidia_Driver_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Nvidia_Driver_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nvidia_Driver_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.Nvidia_Driver_Clean_Button.Location = New System.Drawing.Point(335, 230)
        Me.Nvidia_Driver_Clean_Button.Name = "Nvidia_Driver_Clean_Button"
        Me.Nvidia_Driver_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.Nvidia_Driver_Clean_Button.TabIndex = 2
        Me.Nvidia_Driver_Clean_Button.Text = "Clean"
        Me.Nvidia_Driver_Clean_Button.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(26, 132)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(156, 20)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Clear Intel cache files"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(26, 244)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(202, 20)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Remove NVIDIA old drivers"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage11.Controls.Add(Me.Label47)
        Me.TabPage11.Controls.Add(Me.Label14)
        Me.TabPage11.Controls.Add(Me.Game_CheckedListBox)
        Me.TabPage11.Controls.Add(Me.Clean_Game_Files_Button)
        Me.TabPage11.Controls.Add(Me.Analyze_Clean_Game_Files_Button)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(722, 354)
        Me.TabPage11.TabIndex = 2
        Me.TabPage11.Text = "Games"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label47.Location = New System.Drawing.Point(683, 256)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(26, 13)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = "Pro"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(30, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 15)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "Select a game"
        '
        'Game_CheckedListBox
        '
        Me.Game_CheckedListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Game_CheckedListBox.CheckOnClick = True
        Me.Game_CheckedListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_CheckedListBox.ForeColor = System.Drawing.Color.White
        Me.Game_CheckedListBox.FormattingEnabled = True
        Me.Game_CheckedListBox.Items.AddRange(New Object() {"Back 4 Blood", "Battlefield 2042", "COD MW2 / MW3 / Warzone", "CSGO", "Cyberpunk 2077", "FC 24", "FIFA 23", "Fortnite", "GTA V", "Hogwarts Legacy", "Madden 24", "PalWorld", "Starfield", "The Crew Motorfest", "The Finals", "The Sims 4", "Valorant", "XDefiant"})
        Me.Game_CheckedListBox.Location = New System.Drawing.Point(30, 35)
        Me.Game_CheckedListBox.Name = "Game_CheckedListBox"
        Me.Game_CheckedListBox.Size = New System.Drawing.Size(683, 197)
        Me.Game_CheckedListBox.Sorted = True
        Me.Game_CheckedListBox.TabIndex = 45
        '
        'Clean_Game_Files_Button
        '
        Me.Clean_Game_Files_Button.Enabled = False
        Me.Clean_Game_Files_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Clean_Game_Files_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clean_Game_Files_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clean_Game_Files_Button.ForeColor = System.Drawing.Color.White
        Me.Clean_Game_Files_Button.Location = New System.Drawing.Point(543, 251)
        Me.Clean_Game_Files_Button.Name = "Clean_Game_Files_Button"
        Me.Clean_Game_Files_Button.Size = New System.Drawing.Size(170, 50)
        Me.Clean_Game_Files_Button.TabIndex = 9
        Me.Clean_Game_Files_Button.Text = "Clean Junk files"
        Me.Clean_Game_Files_Button.UseVisualStyleBackColor = True
        '
        'Analyze_Clean_Game_Files_Button
        '
        Me.Analyze_Clean_Game_Files_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Analyze_Clean_Game_Files_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Analyze_Clean_Game_Files_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Analyze_Clean_Game_Files_Button.ForeColor = System.Drawing.Color.White
        Me.Analyze_Clean_Game_Files_Button.Location = New System.Drawing.Point(30, 251)
        Me.Analyze_Clean_Game_Files_Button.Name = "Analyze_Clean_Game_Files_Button"
        Me.Analyze_Clean_Game_Files_Button.Size = New System.Drawing.Size(170, 50)
        Me.Analyze_Clean_Game_Files_Button.TabIndex = 44
        Me.Analyze_Clean_Game_Files_Button.Text = "Analyze Junk Files"
        Me.Analyze_Clean_Game_Files_Button.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage19.Controls.Add(Me.Label19)
        Me.TabPage19.Controls.Add(Me.Label23)
        Me.TabPage19.Controls.Add(Me.Software_CheckedListBox)
        Me.TabPage19.Controls.Add(Me.Clean_Software_Button)
        Me.TabPage19.Controls.Add(Me.Analyze_Clean_Software_Button)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(722, 354)
        Me.TabPage19.TabIndex = 3
        Me.TabPage19.Text = "Apps"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label19.Location = New System.Drawing.Point(683, 256)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 13)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "Pro"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(30, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 15)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "Select Apps"
        '
        'Software_CheckedListBox
        '
        Me.Software_CheckedListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Software_CheckedListBox.CheckOnClick = True
        Me.Software_CheckedListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Software_CheckedListBox.ForeColor = System.Drawing.Color.White
        Me.Software_CheckedListBox.FormattingEnabled = True
        Me.Software_CheckedListBox.Items.AddRange(New Object() {"Andy Android Emulator", "BlueStacks X", "Discord", "GameLoop", "NoxPlayer", "OBS Studio"})
        Me.Software_CheckedListBox.Location = New System.Drawing.Point(30, 35)
        Me.Software_CheckedListBox.Name = "Software_CheckedListBox"
        Me.Software_CheckedListBox.Size = New System.Drawing.Size(683, 197)
        Me.Software_CheckedListBox.Sorted = True
        Me.Software_CheckedListBox.TabIndex = 50
        '
        'Clean_Software_Button
        '
        Me.Clean_Software_Button.Enabled = False
        Me.Clean_Software_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Clean_Software_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clean_Software_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clean_Software_Button.ForeColor = System.Drawing.Color.White
        Me.Clean_Software_Button.Location = New System.Drawing.Point(543, 251)
        Me.Clean_Software_Button.Name = "Clean_Software_Button"
        Me.Clean_Software_Button.Size = New System.Drawing.Size(170, 50)
        Me.Clean_Software_Button.TabIndex = 47
        Me.Clean_Software_Button.Text = "Clean Junk files"
        Me.Clean_Software_Button.UseVisualStyleBackColor = True
        '
        'Analyze_Clean_Software_Button
        '
        Me.Analyze_Clean_Software_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Analyze_Clean_Software_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Analyze_Clean_Software_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Analyze_Clean_Software_Button.ForeColor = System.Drawing.Color.White
        Me.Analyze_Clean_Software_Button.Location = New System.Drawing.Point(30, 251)
        Me.Analyze_Clean_Software_Button.Name = "Analyze_Clean_Software_Button"
        Me.Analyze_Clean_Software_Button.Size = New System.Drawing.Size(170, 50)
        Me.Analyze_Clean_Software_Button.TabIndex = 49
        Me.Analyze_Clean_Software_Button.Text = "Analyze Junk Files"
        Me.Analyze_Clean_Software_Button.UseVisualStyleBackColor = True
        '
        'TabPage36
        '
        Me.TabPage36.AutoScrollMargin = New System.Drawing.Size(0, 50)
        Me.TabPage36.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage36.Controls.Add(Me.CleanerTab_DataGridView_Search_TextBox_Panel)
        Me.TabPage36.Controls.Add(Me.CleanerTab_DataGridView_Apps_Filter_Button)
        Me.TabPage36.Controls.Add(Me.CleanerTab_DataGridView_Games_Filter_Button)
        Me.TabPage36.Controls.Add(Me.CleanerTab_DataGridView_All_Filter_Button)
        Me.TabPage36.Controls.Add(Me.CleanerTab_DataGridView_Back_Button)
        Me.TabPage36.Controls.Add(Me.CleanerTab_Preview_Grid)
        Me.TabPage36.Controls.Add(Me.CleanerTab_Panel9)
        Me.TabPage36.Controls.Add(Me.CleanerTab_Panel8)
        Me.TabPage36.Controls.Add(Me.CleanerTab_Panel7)
        Me.TabPage36.Controls.Add(Me.CleanerTab_Panel6)
        Me.TabPage36.Controls.Add(Me.CleanerTab_Panel5)
        Me.TabPage36.Controls.Add(Me.CleanerTab_DataGridView_Description_Label)
        Me.TabPage36.Controls.Add(Me.Label149)
        Me.TabPage36.Controls.Add(Me.CleanerTab_DataGridView)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Size = New System.Drawing.Size(722, 354)
        Me.TabPage36.TabIndex = 4
        Me.TabPage36.Text = "Cleaner"
        '
        'CleanerTab_DataGridView_Search_TextBox_Panel
        '
        Me.CleanerTab_DataGridView_Search_TextBox_Panel.Controls.Add(Me.Label150)
        Me.CleanerTab_DataGridView_Search_TextBox_Panel.Controls.Add(Me.CleanerTab_DataGridView_Search_TextBox)
        Me.CleanerTab_DataGridView_Search_TextBox_Panel.Location = New System.Drawing.Point(394, 88)
        Me.CleanerTab_DataGridView_Search_TextBox_Panel.Name = "CleanerTab_DataGridView_Search_TextBox_Panel"
        Me.CleanerTab_DataGridView_Search_TextBox_Panel.Size = New System.Drawing.Size(322, 25)
        Me.CleanerTab_DataGridView_Search_TextBox_Panel.TabIndex = 48
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Location = New System.Drawing.Point(3, 3)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(26, 17)
        Me.Label150.TabIndex = 49
        Me.Label150.Text = "🔍"
        '
        'CleanerTab_DataGridView_Search_TextBox
        '
        Me.CleanerTab_DataGridView_Search_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CleanerTab_DataGridView_Search_TextBox.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_DataGridView_Search_TextBox.Location = New System.Drawing.Point(29, 5)
        Me.CleanerTab_DataGridView_Search_TextBox.Name = "CleanerTab_DataGridView_Search_TextBox"
        Me.CleanerTab_DataGridView_Search_TextBox.Size = New System.Drawing.Size(289, 15)
        Me.CleanerTab_DataGridView_Search_TextBox.TabIndex = 0
        '
        'CleanerTab_DataGridView_Apps_Filter_Button
        '
        Me.CleanerTab_DataGridView_Apps_Filter_Button.FlatAppearance.BorderSize = 0
        Me.CleanerTab_DataGridView_Apps_Filter_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CleanerTab_DataGridView_Apps_Filter_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_DataGridView_Apps_Filter_Button.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_DataGridView_Apps_Filter_Button.Location = New System.Drawing.Point(218, 88)
        Me.CleanerTab_DataGridView_Apps_Filter_Button.Name = "CleanerTab_DataGridView_Apps_Filter_Button"
        Me.CleanerTab_DataGridView_Apps_Filter_Button.Size = New System.Drawing.Size(100, 25)
        Me.CleanerTab_DataGridView_Apps_Filter_Button.TabIndex = 47
        Me.CleanerTab_DataGridView_Apps_Filter_Button.Text = "APPS"
        Me.CleanerTab_DataGridView_Apps_Filter_Button.UseVisualStyleBackColor = True
        '
        'CleanerTab_DataGridView_Games_Filter_Button
        '
        Me.CleanerTab_DataGridView_Games_Filter_Button.FlatAppearance.BorderSize = 0
        Me.CleanerTab_DataGridView_Games_Filter_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CleanerTab_DataGridView_Games_Filter_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_DataGridView_Games_Filter_Button.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_DataGridView_Games_Filter_Button.Location = New System.Drawing.Point(112, 88)
        Me.CleanerTab_DataGridView_Games_Filter_Button.Name = "CleanerTab_DataGridView_Games_Filter_Button"
        Me.CleanerTab_DataGridView_Games_Filter_Button.Size = New System.Drawing.Size(100, 25)
        Me.CleanerTab_DataGridView_Games_Filter_Button.TabIndex = 46
        Me.CleanerTab_DataGridView_Games_Filter_Button.Text = "GAMES"
        Me.CleanerTab_DataGridView_Games_Filter_Button.UseVisualStyleBackColor = True
        '
        'CleanerTab_DataGridView_All_Filter_Button
        '
        Me.CleanerTab_DataGridView_All_Filter_Button.FlatAppearance.BorderSize = 0
        Me.CleanerTab_DataGridView_All_Filter_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CleanerTab_DataGridView_All_Filter_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_DataGridView_All_Filter_Button.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_DataGridView_All_Filter_Button.Location = New System.Drawing.Point(6, 88)
        Me.CleanerTab_DataGridView_All_Filter_Button.Name = "CleanerTab_DataGridView_All_Filter_Button"
        Me.CleanerTab_DataGridView_All_Filter_Button.Size = New System.Drawing.Size(100, 25)
        Me.CleanerTab_DataGridView_All_Filter_Button.TabIndex = 45
        Me.CleanerTab_DataGridView_All_Filter_Button.Text = "ALL"
        Me.CleanerTab_DataGridView_All_Filter_Button.UseVisualStyleBackColor = True
        '
        'CleanerTab_DataGridView_Back_Button
        '
        Me.CleanerTab_DataGridView_Back_Button.FlatAppearance.BorderSize = 0
        Me.CleanerTab_DataGridView_Back_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CleanerTab_DataGridView_Back_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_DataGridView_Back_Button.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_DataGridView_Back_Button.Location = New System.Drawing.Point(9, 56)
        Me.CleanerTab_DataGridView_Back_Button.Name = "CleanerTab_DataGridView_Back_Button"
        Me.CleanerTab_DataGridView_Back_Button.Size = New System.Drawing.Size(109, 26)
        Me.CleanerTab_DataGridView_Back_Button.TabIndex = 45
        Me.CleanerTab_DataGridView_Back_Button.Text = "Back to results"
        Me.CleanerTab_DataGridView_Back_Button.UseVisualStyleBackColor = True
        Me.CleanerTab_DataGridView_Back_Button.Visible = False
        '
        'CleanerTab_Preview_Grid
        '
        Me.CleanerTab_Preview_Grid.BackgroundColor = System.Drawing.Color.White
        Me.CleanerTab_Preview_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CleanerTab_Preview_Grid.Location = New System.Drawing.Point(306, 144)
        Me.CleanerTab_Preview_Grid.Name = "CleanerTab_Preview_Grid"
        Me.CleanerTab_Preview_Grid.Size = New System.Drawing.Size(382, 118)
        Me.CleanerTab_Preview_Grid.TabIndex = 17
        Me.CleanerTab_Preview_Grid.Visible = False
        '
        'CleanerTab_Panel9
        '
        Me.CleanerTab_Panel9.Controls.Add(Me.Label156)
        Me.CleanerTab_Panel9.Controls.Add(Me.CleanerTab_Panel9_Header_Label)
        Me.CleanerTab_Panel9.Controls.Add(Me.CleanerTab_Clean_Button)
        Me.CleanerTab_Panel9.Controls.Add(Me.CleanerTab_Status_Label)
        Me.CleanerTab_Panel9.Controls.Add(Me.CleanerTab_ProgressBar)
        Me.CleanerTab_Panel9.Controls.Add(Me.CleanerTab_Analyze_Button)
        Me.CleanerTab_Panel9.Controls.Add(Me.CleanerTab_Add_Custom_Game_Path_Button)
        Me.CleanerTab_Panel9.Location = New System.Drawing.Point(222, 285)
        Me.CleanerTab_Panel9.Name = "CleanerTab_Panel9"
        Me.CleanerTab_Panel9.Size = New System.Drawing.Size(496, 77)
        Me.CleanerTab_Panel9.TabIndex = 16
        '
        'Label156
        '
        Me.Label156.AutoSize = True
    End Sub

End Class
