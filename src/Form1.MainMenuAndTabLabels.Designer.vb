Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Tab_Control_GPU_Drivers_Label
        '
        Tab_Control_GPU_Drivers_Label.Font = New Drawing.Font("Segoe UI", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_GPU_Drivers_Label.ForeColor = Drawing.Color.White
        Tab_Control_GPU_Drivers_Label.Location = New Drawing.Point(811, 371)
        Tab_Control_GPU_Drivers_Label.Name = "Tab_Control_GPU_Drivers_Label"
        Tab_Control_GPU_Drivers_Label.Size = New Drawing.Size(88, 21)
        Tab_Control_GPU_Drivers_Label.TabIndex = 35
        Tab_Control_GPU_Drivers_Label.Text = "GRAPHICS"
        '
        'Tab_Control_Network_Label
        '
        Tab_Control_Network_Label.AutoSize = True
        Tab_Control_Network_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Network_Label.ForeColor = Drawing.Color.White
        Tab_Control_Network_Label.Location = New Drawing.Point(244, 75)
        Tab_Control_Network_Label.Name = "Tab_Control_Network_Label"
        Tab_Control_Network_Label.Size = New Drawing.Size(66, 15)
        Tab_Control_Network_Label.TabIndex = 36
        Tab_Control_Network_Label.Text = "NETWORK"
        '
        'Tab_Control_Launch_Label
        '
        Tab_Control_Launch_Label.AutoSize = True
        Tab_Control_Launch_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Launch_Label.ForeColor = Drawing.Color.White
        Tab_Control_Launch_Label.Location = New Drawing.Point(138, 75)
        Tab_Control_Launch_Label.Name = "Tab_Control_Launch_Label"
        Tab_Control_Launch_Label.Size = New Drawing.Size(55, 15)
        Tab_Control_Launch_Label.TabIndex = 37
        Tab_Control_Launch_Label.Text = "LAUNCH"
        '
        'Tab_Control_Game_Fixer_Label
        '
        Tab_Control_Game_Fixer_Label.AutoSize = True
        Tab_Control_Game_Fixer_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Game_Fixer_Label.ForeColor = Drawing.Color.White
        Tab_Control_Game_Fixer_Label.Location = New Drawing.Point(570, 75)
        Tab_Control_Game_Fixer_Label.Name = "Tab_Control_Game_Fixer_Label"
        Tab_Control_Game_Fixer_Label.Size = New Drawing.Size(25, 15)
        Tab_Control_Game_Fixer_Label.TabIndex = 38
        Tab_Control_Game_Fixer_Label.Text = "FIX"
        '
        'Easy_Gamer_Utility_Title_Label
        '
        Easy_Gamer_Utility_Title_Label.Font = New Drawing.Font("Segoe UI", 12.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Easy_Gamer_Utility_Title_Label.ForeColor = Drawing.Color.LightGray
        Easy_Gamer_Utility_Title_Label.Location = New Drawing.Point(283, 33)
        Easy_Gamer_Utility_Title_Label.Name = "Easy_Gamer_Utility_Title_Label"
        Easy_Gamer_Utility_Title_Label.Size = New Drawing.Size(185, 21)
        Easy_Gamer_Utility_Title_Label.TabIndex = 40
        Easy_Gamer_Utility_Title_Label.Text = "Easy Gamer Utility"
        Easy_Gamer_Utility_Title_Label.TextAlign = Drawing.ContentAlignment.MiddleCenter
        '
        'Close_Label
        '
        Close_Label.AutoSize = True
        Close_Label.Font = New Drawing.Font("Microsoft Sans Serif", 12.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Close_Label.ForeColor = Drawing.Color.White
        Close_Label.Location = New Drawing.Point(723, 33)
        Close_Label.Name = "Close_Label"
        Close_Label.Size = New Drawing.Size(20, 20)
        Close_Label.TabIndex = 42
        Close_Label.Text = "X"
        '
        'Minimize_Label
        '
        Minimize_Label.AutoSize = True
        Minimize_Label.Font = New Drawing.Font("Microsoft Sans Serif", 20.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Minimize_Label.ForeColor = Drawing.Color.White
        Minimize_Label.Location = New Drawing.Point(694, 24)
        Minimize_Label.Name = "Minimize_Label"
        Minimize_Label.Size = New Drawing.Size(23, 31)
        Minimize_Label.TabIndex = 43
        Minimize_Label.Text = "-"
        '
        'Tab_Control_Settings_Label
        '
        Tab_Control_Settings_Label.AutoSize = True
        Tab_Control_Settings_Label.Font = New Drawing.Font("Segoe UI", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Settings_Label.ForeColor = Drawing.Color.White
        Tab_Control_Settings_Label.Location = New Drawing.Point(811, 344)
        Tab_Control_Settings_Label.Name = "Tab_Control_Settings_Label"
        Tab_Control_Settings_Label.Size = New Drawing.Size(84, 21)
        Tab_Control_Settings_Label.TabIndex = 44
        Tab_Control_Settings_Label.Text = "SETTINGS"
        Tab_Control_Settings_Label.Visible = False
        '
        'Buy_Pro_Label
        '
        Buy_Pro_Label.AutoSize = True
        Buy_Pro_Label.Cursor = Cursors.Hand
        Buy_Pro_Label.Font = New Drawing.Font("Segoe UI Semibold", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Buy_Pro_Label.ForeColor = Drawing.Color.DarkOrange
        Buy_Pro_Label.Location = New Drawing.Point(1285, 8)
        Buy_Pro_Label.MinimumSize = New Drawing.Size(2, 22)
        Buy_Pro_Label.Name = "Buy_Pro_Label"
        Buy_Pro_Label.Size = New Drawing.Size(88, 22)
        Buy_Pro_Label.TabIndex = 45
        Buy_Pro_Label.Text = "BUY PRO NOW"
        Buy_Pro_Label.TextAlign = Drawing.ContentAlignment.MiddleCenter
        '
        'AD_Site_URL_Label
        '
        AD_Site_URL_Label.AutoSize = True
        AD_Site_URL_Label.Location = New Drawing.Point(812, 239)
        AD_Site_URL_Label.Name = "AD_Site_URL_Label"
        AD_Site_URL_Label.Size = New Drawing.Size(103, 13)
        AD_Site_URL_Label.TabIndex = 47
        AD_Site_URL_Label.Text = "AD_Site_URL_Label"
        '
        'AD_Holder_PictureBox_Close_Label
        '
        AD_Holder_PictureBox_Close_Label.AutoSize = True
        AD_Holder_PictureBox_Close_Label.Font = New Drawing.Font("Microsoft Sans Serif", 15.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        AD_Holder_PictureBox_Close_Label.ForeColor = Drawing.Color.White
        AD_Holder_PictureBox_Close_Label.Location = New Drawing.Point(351, 594)
        AD_Holder_PictureBox_Close_Label.Name = "AD_Holder_PictureBox_Close_Label"
        AD_Holder_PictureBox_Close_Label.Size = New Drawing.Size(27, 25)
        AD_Holder_PictureBox_Close_Label.TabIndex = 48
        AD_Holder_PictureBox_Close_Label.Text = "X"
        AD_Holder_PictureBox_Close_Label.Visible = False
        '
        'Timer_Task
        '
        Timer_Task.Interval = 5000
        '
        'Tab_Control_Tweaks_Label
        '
        Tab_Control_Tweaks_Label.AutoSize = True
        Tab_Control_Tweaks_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Tweaks_Label.ForeColor = Drawing.Color.White
        Tab_Control_Tweaks_Label.Location = New Drawing.Point(685, 75)
        Tab_Control_Tweaks_Label.Name = "Tab_Control_Tweaks_Label"
        Tab_Control_Tweaks_Label.Size = New Drawing.Size(55, 15)
        Tab_Control_Tweaks_Label.TabIndex = 49
        Tab_Control_Tweaks_Label.Text = "TWEAKS"
        '
        'EGU_User_Plan_Label
        '
        EGU_User_Plan_Label.AutoSize = True
        EGU_User_Plan_Label.Location = New Drawing.Point(812, 289)
        EGU_User_Plan_Label.Name = "EGU_User_Plan_Label"
        EGU_User_Plan_Label.Size = New Drawing.Size(29, 13)
        EGU_User_Plan_Label.TabIndex = 50
        EGU_User_Plan_Label.Text = "Free"
        '
        'Tab_Control_Tweaks_Pro_Label
        '
        Tab_Control_Tweaks_Pro_Label.AutoSize = True
        Tab_Control_Tweaks_Pro_Label.BackColor = Drawing.Color.Transparent
        Tab_Control_Tweaks_Pro_Label.Font = New Drawing.Font("Segoe UI", 8.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Tweaks_Pro_Label.ForeColor = Drawing.Color.DarkOrange
        Tab_Control_Tweaks_Pro_Label.Location = New Drawing.Point(710, 62)
        Tab_Control_Tweaks_Pro_Label.Name = "Tab_Control_Tweaks_Pro_Label"
        Tab_Control_Tweaks_Pro_Label.Size = New Drawing.Size(37, 13)
        Tab_Control_Tweaks_Pro_Label.TabIndex = 51
        Tab_Control_Tweaks_Pro_Label.Text = "(PRO)"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New Drawing.Font("Segoe UI", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = Drawing.Color.White
        Label17.Location = New Drawing.Point(811, 399)
        Label17.Name = "Label17"
        Label17.Size = New Drawing.Size(74, 21)
        Label17.TabIndex = 52
        Label17.Text = "TWEAKS"
        '
        'ImageList
        '
        ImageList.ColorDepth = ColorDepth.Depth32Bit
        ImageList.ImageSize = New Drawing.Size(64, 64)
        ImageList.TransparentColor = Drawing.Color.Transparent
        '
        'Tab_Control_Game_Progress_Label
        '
        Tab_Control_Game_Progress_Label.AutoSize = True
        Tab_Control_Game_Progress_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Game_Progress_Label.ForeColor = Drawing.Color.White
        Tab_Control_Game_Progress_Label.Location = New Drawing.Point(459, 37)
        Tab_Control_Game_Progress_Label.Name = "Tab_Control_Game_Progress_Label"
        Tab_Control_Game_Progress_Label.Size = New Drawing.Size(46, 15)
        Tab_Control_Game_Progress_Label.TabIndex = 53
        Tab_Control_Game_Progress_Label.Text = "Level: 0"
        Tab_Control_Game_Progress_Label.Visible = False
        '
        'Game_Timer
        '
        Game_Timer.Interval = 1000
        '
        'Game_ColorDialog
        '
        Game_ColorDialog.Color = Drawing.Color.White
        Game_ColorDialog.FullOpen = True
        '
        'Tab_Control_Game_Booster_Label
        '
        Tab_Control_Game_Booster_Label.AutoSize = True
        Tab_Control_Game_Booster_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Game_Booster_Label.ForeColor = Drawing.Color.White
        Tab_Control_Game_Booster_Label.Location = New Drawing.Point(318, 75)
        Tab_Control_Game_Booster_Label.Name = "Tab_Control_Game_Booster_Label"
        Tab_Control_Game_Booster_Label.Size = New Drawing.Size(98, 15)
        Tab_Control_Game_Booster_Label.TabIndex = 54
        Tab_Control_Game_Booster_Label.Text = "GAME BOOSTER"
        '
        'Booster_Tab_Custom_Panel
        '
        Booster_Tab_Custom_Panel.BorderStyle = BorderStyle.FixedSingle
        Booster_Tab_Custom_Panel.Controls.Add(Booster_Tab_Custom_Panel_ListBox3)
        Booster_Tab_Custom_Panel.Controls.Add(Booster_Tab_Custom_Panel_ListBox2)
        Booster_Tab_Custom_Panel.Controls.Add(Booster_Tab_Custom_Panel_Label)
        Booster_Tab_Custom_Panel.Controls.Add(Booster_Tab_Custom_Panel_Close_Label)
        Booster_Tab_Custom_Panel.Controls.Add(Booster_Tab_Custom_Panel_TextBox)
        Booster_Tab_Custom_Panel.Controls.Add(Booster_Tab_Custom_Panel_Add_Button)
        Booster_Tab_Custom_Panel.Controls.Add(Booster_Tab_Custom_Panel_Remove_Button)
        Booster_Tab_Custom_Panel.Controls.Add(Booster_Tab_Custom_Panel_ListBox1)
        Booster_Tab_Custom_Panel.Location = New Drawing.Point(815, 451)
        Booster_Tab_Custom_Panel.Name = "Booster_Tab_Custom_Panel"
        Booster_Tab_Custom_Panel.Size = New Drawing.Size(350, 265)
        Booster_Tab_Custom_Panel.TabIndex = 55
        '
        'Booster_Tab_Custom_Panel_ListBox3
        '
        Booster_Tab_Custom_Panel_ListBox3.FormattingEnabled = True
        Booster_Tab_Custom_Panel_ListBox3.Location = New Drawing.Point(3, 23)
        Booster_Tab_Custom_Panel_ListBox3.Name = "Booster_Tab_Custom_Panel_ListBox3"
        Booster_Tab_Custom_Panel_ListBox3.Size = New Drawing.Size(342, 212)
        Booster_Tab_Custom_Panel_ListBox3.TabIndex = 96
        '
        'Booster_Tab_Custom_Panel_ListBox2
        '
        Booster_Tab_Custom_Panel_ListBox2.FormattingEnabled = True
        Booster_Tab_Custom_Panel_ListBox2.Location = New Drawing.Point(3, 23)
        Booster_Tab_Custom_Panel_ListBox2.Name = "Booster_Tab_Custom_Panel_ListBox2"
        Booster_Tab_Custom_Panel_ListBox2.Size = New Drawing.Size(342, 212)
        Booster_Tab_Custom_Panel_ListBox2.TabIndex = 95
        '
        'Booster_Tab_Custom_Panel_Label
        '
        Booster_Tab_Custom_Panel_Label.AutoSize = True
        Booster_Tab_Custom_Panel_Label.ForeColor = Drawing.Color.White
        Booster_Tab_Custom_Panel_Label.Location = New Drawing.Point(3, 6)
        Booster_Tab_Custom_Panel_Label.Name = "Booster_Tab_Custom_Panel_Label"
        Booster_Tab_Custom_Panel_Label.Size = New Drawing.Size(117, 13)
        Booster_Tab_Custom_Panel_Label.TabIndex = 94
        Booster_Tab_Custom_Panel_Label.Text = "Custom Programs List"
        '
        'Booster_Tab_Custom_Panel_Close_Label
        '
        Booster_Tab_Custom_Panel_Close_Label.AutoSize = True
        Booster_Tab_Custom_Panel_Close_Label.Font = New Drawing.Font("Microsoft Sans Serif", 11.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Booster_Tab_Custom_Panel_Close_Label.ForeColor = Drawing.Color.White
        Booster_Tab_Custom_Panel_Close_Label.Location = New Drawing.Point(326, 2)
        Booster_Tab_Custom_Panel_Close_Label.Name = "Booster_Tab_Custom_Panel_Close_Label"
        Booster_Tab_Custom_Panel_Close_Label.Size = New Drawing.Size(19, 18)
        Booster_Tab_Custom_Panel_Close_Label.TabIndex = 93
        Booster_Tab_Custom_Panel_Close_Label.Text = "X"
        '
        'Booster_Tab_Custom_Panel_TextBox
        '
        Booster_Tab_Custom_Panel_TextBox.Location = New Drawing.Point(3, 238)
        Booster_Tab_Custom_Panel_TextBox.Name = "Booster_Tab_Custom_Panel_TextBox"
        Booster_Tab_Custom_Panel_TextBox.Size = New Drawing.Size(210, 22)
        Booster_Tab_Custom_Panel_TextBox.TabIndex = 92
        '
        'Booster_Tab_Custom_Panel_Add_Button
        '
        Booster_Tab_Custom_Panel_Add_Button.FlatAppearance.BorderColor = Drawing.Color.WhiteSmoke
        Booster_Tab_Custom_Panel_Add_Button.FlatStyle = FlatStyle.Flat
        Booster_Tab_Custom_Panel_Add_Button.Font = New Drawing.Font("Segoe UI", 6.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Booster_Tab_Custom_Panel_Add_Button.ForeColor = Drawing.Color.White
        Booster_Tab_Custom_Panel_Add_Button.Location = New Drawing.Point(219, 238)
        Booster_Tab_Custom_Panel_Add_Button.Name = "Booster_Tab_Custom_Panel_Add_Button"
        Booster_Tab_Custom_Panel_Add_Button.Size = New Drawing.Size(60, 22)
        Booster_Tab_Custom_Panel_Add_Button.TabIndex = 91
        Booster_Tab_Custom_Panel_Add_Button.Text = "Add"
        Booster_Tab_Custom_Panel_Add_Button.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Custom_Panel_Remove_Button
        '
        Booster_Tab_Custom_Panel_Remove_Button.FlatAppearance.BorderColor = Drawing.Color.WhiteSmoke
        Booster_Tab_Custom_Panel_Remove_Button.FlatStyle = FlatStyle.Flat
        Booster_Tab_Custom_Panel_Remove_Button.Font = New Drawing.Font("Segoe UI", 6.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Booster_Tab_Custom_Panel_Remove_Button.ForeColor = Drawing.Color.White
        Booster_Tab_Custom_Panel_Remove_Button.Location = New Drawing.Point(285, 238)
        Booster_Tab_Custom_Panel_Remove_Button.Name = "Booster_Tab_Custom_Panel_Remove_Button"
        Booster_Tab_Custom_Panel_Remove_Button.Size = New Drawing.Size(60, 22)
        Booster_Tab_Custom_Panel_Remove_Button.TabIndex = 90
        Booster_Tab_Custom_Panel_Remove_Button.Text = "Remove"
        Booster_Tab_Custom_Panel_Remove_Button.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Custom_Panel_ListBox1
        '
        Booster_Tab_Custom_Panel_ListBox1.FormattingEnabled = True
        Booster_Tab_Custom_Panel_ListBox1.Location = New Drawing.Point(3, 23)
        Booster_Tab_Custom_Panel_ListBox1.Name = "Booster_Tab_Custom_Panel_ListBox1"
        Booster_Tab_Custom_Panel_ListBox1.Size = New Drawing.Size(342, 212)
        Booster_Tab_Custom_Panel_ListBox1.TabIndex = 0
        '
        'Tab_Control_Community_Label
        '
        Tab_Control_Community_Label.AutoSize = True
        Tab_Control_Community_Label.Cursor = Cursors.Hand
        Tab_Control_Community_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Community_Label.ForeColor = Drawing.Color.White
        Tab_Control_Community_Label.Location = New Drawing.Point(71, 36)
        Tab_Control_Community_Label.Name = "Tab_Control_Community_Label"
        Tab_Control_Community_Label.Size = New Drawing.Size(81, 15)
        Tab_Control_Community_Label.TabIndex = 56
        Tab_Control_Community_Label.Text = "COMMUNITY"
        Tab_Control_Community_Label.TextAlign = Drawing.ContentAlignment.TopRight
        Tab_Control_Community_Label.Visible = False
        '
        'Game_Booster_Timer
        '
        Game_Booster_Timer.Interval = 60000
        '
        'Main_Notification_Panel
        '
        Main_Notification_Panel.Controls.Add(Main_Notification_Close_Label)
        Main_Notification_Panel.Controls.Add(Main_Notification_RichTextBox)
        Main_Notification_Panel.Location = New Drawing.Point(990, 171)
        Main_Notification_Panel.Name = "Main_Notification_Panel"
        Main_Notification_Panel.Size = New Drawing.Size(274, 246)
        Main_Notification_Panel.TabIndex = 59
        Main_Notification_Panel.Visible = False
        '
        'Main_Notification_Close_Label
        '
        Main_Notification_Close_Label.AutoSize = True
        Main_Notification_Close_Label.Font = New Drawing.Font("Microsoft Sans Serif", 11.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_Notification_Close_Label.ForeColor = Drawing.Color.White
        Main_Notification_Close_Label.Location = New Drawing.Point(247, 6)
        Main_Notification_Close_Label.Name = "Main_Notification_Close_Label"
        Main_Notification_Close_Label.Size = New Drawing.Size(19, 18)
        Main_Notification_Close_Label.TabIndex = 60
        Main_Notification_Close_Label.Text = "X"
        '
        'Main_Notification_RichTextBox
        '
        Main_Notification_RichTextBox.BorderStyle = BorderStyle.FixedSingle
        Main_Notification_RichTextBox.Cursor = Cursors.Default
        Main_Notification_RichTextBox.Location = New Drawing.Point(7, 29)
        Main_Notification_RichTextBox.Name = "Main_Notification_RichTextBox"
        Main_Notification_RichTextBox.ReadOnly = True
        Main_Notification_RichTextBox.Size = New Drawing.Size(259, 208)
        Main_Notification_RichTextBox.TabIndex = 0
        Main_Notification_RichTextBox.Text = "No Notifications"
        '
        'Start_EGU_As_Admin_Button
        '
        Start_EGU_As_Admin_Button.FlatAppearance.BorderColor = Drawing.Color.White
        Start_EGU_As_Admin_Button.FlatStyle = FlatStyle.Flat
        Start_EGU_As_Admin_Button.Font = New Drawing.Font("Segoe UI", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Start_EGU_As_Admin_Button.ForeColor = Drawing.Color.White
        Start_EGU_As_Admin_Button.Location = New Drawing.Point(1128, 128)
        Start_EGU_As_Admin_Button.Name = "Start_EGU_As_Admin_Button"
        Start_EGU_As_Admin_Button.Size = New Drawing.Size(119, 29)
        Start_EGU_As_Admin_Button.TabIndex = 61
        Start_EGU_As_Admin_Button.Text = "Start EGU as administrator"
        Start_EGU_As_Admin_Button.UseVisualStyleBackColor = True
        Start_EGU_As_Admin_Button.Visible = False
        '
        'Label103
        '
        Label103.ForeColor = Drawing.Color.Red
        Label103.Location = New Drawing.Point(1032, 84)
        Label103.Name = "Label103"
        Label103.Size = New Drawing.Size(215, 28)
        Label103.TabIndex = 89
        Label103.Text = "You will need to be running Easy Gamer Utility as a administrator for best results." &
    ""
        Label103.Visible = False
        '
        'Game_Booster_Auto_Game_Detect_Timer
        '
        Game_Booster_Auto_Game_Detect_Timer.Interval = 60000
        '
        'Game_Booster_Auto_Free_Memory_Timer
        '
        Game_Booster_Auto_Free_Memory_Timer.Interval = 900000
        '
        'Booster_Tab_Custom_Panel2
        '
        Booster_Tab_Custom_Panel2.BorderStyle = BorderStyle.FixedSingle
        Booster_Tab_Custom_Panel2.Controls.Add(Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox)
        Booster_Tab_Custom_Panel2.Controls.Add(Label114)
        Booster_Tab_Custom_Panel2.Controls.Add(Booster_Tab_Custom_Panel2_ComboBox1)
        Booster_Tab_Custom_Panel2.Controls.Add(Label112)
        Booster_Tab_Custom_Panel2.Controls.Add(Booster_Tab_Custom_Panel2_Close_Label)
        Booster_Tab_Custom_Panel2.Controls.Add(Booster_Tab_Custom_Panel2_Save_Button)
        Booster_Tab_Custom_Panel2.Location = New Drawing.Point(1171, 448)
        Booster_Tab_Custom_Panel2.Name = "Booster_Tab_Custom_Panel2"
        Booster_Tab_Custom_Panel2.Size = New Drawing.Size(350, 265)
        Booster_Tab_Custom_Panel2.TabIndex = 97
        '
        'Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox
        '
        Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.AutoSize = True
        Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.ForeColor = Drawing.Color.White
        Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.Location = New Drawing.Point(20, 73)
        Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.Name = "Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox"
        Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.Size = New Drawing.Size(215, 17)
        Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.TabIndex = 109
        Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.Text = "Show memory optimised notification"
        Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox.UseVisualStyleBackColor = True
        '
        'Label114
        '
        Label114.AutoSize = True
        Label114.ForeColor = Drawing.Color.White
        Label114.Location = New Drawing.Point(17, 50)
        Label114.Name = "Label114"
        Label114.Size = New Drawing.Size(285, 13)
        Label114.TabIndex = 96
        Label114.Text = "Choose how often you would like to free the memory."
        '
        'Booster_Tab_Custom_Panel2_ComboBox1
        '
        Booster_Tab_Custom_Panel2_ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Booster_Tab_Custom_Panel2_ComboBox1.FormattingEnabled = True
        Booster_Tab_Custom_Panel2_ComboBox1.Items.AddRange(New Object() {"15 Minutes", "30 Minutes", "45 Minutes", "60 Minutes"})
        Booster_Tab_Custom_Panel2_ComboBox1.Location = New Drawing.Point(20, 98)
        Booster_Tab_Custom_Panel2_ComboBox1.Name = "Booster_Tab_Custom_Panel2_ComboBox1"
        Booster_Tab_Custom_Panel2_ComboBox1.Size = New Drawing.Size(207, 21)
        Booster_Tab_Custom_Panel2_ComboBox1.TabIndex = 95
        '
        'Label112
        '
        Label112.AutoSize = True
        Label112.ForeColor = Drawing.Color.White
        Label112.Location = New Drawing.Point(3, 6)
        Label112.Name = "Label112"
        Label112.Size = New Drawing.Size(101, 13)
        Label112.TabIndex = 94
        Label112.Text = "Auto Free Memory"
        '
        'Booster_Tab_Custom_Panel2_Close_Label
        '
        Booster_Tab_Custom_Panel2_Close_Label.AutoSize = True
        Booster_Tab_Custom_Panel2_Close_Label.Font = New Drawing.Font("Microsoft Sans Serif", 11.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Booster_Tab_Custom_Panel2_Close_Label.ForeColor = Drawing.Color.White
        Booster_Tab_Custom_Panel2_Close_Label.Location = New Drawing.Point(326, 2)
        Booster_Tab_Custom_Panel2_Close_Label.Name = "Booster_Tab_Custom_Panel2_Close_Label"
        Booster_Tab_Custom_Panel2_Close_Label.Size = New Drawing.Size(19, 18)
        Booster_Tab_Custom_Panel2_Close_Label.TabIndex = 93
        Booster_Tab_Custom_Panel2_Close_Label.Text = "X"
        '
        'Booster_Tab_Custom_Panel2_Save_Button
        '
        Booster_Tab_Custom_Panel2_Save_Button.FlatAppearance.BorderColor = Drawing.Color.WhiteSmoke
        Booster_Tab_Custom_Panel2_Save_Button.FlatStyle = FlatStyle.Flat
        Booster_Tab_Custom_Panel2_Save_Button.Font = New Drawing.Font("Segoe UI", 6.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Booster_Tab_Custom_Panel2_Save_Button.ForeColor = Drawing.Color.White
        Booster_Tab_Custom_Panel2_Save_Button.Location = New Drawing.Point(233, 97)
        Booster_Tab_Custom_Panel2_Save_Button.Name = "Booster_Tab_Custom_Panel2_Save_Button"
        Booster_Tab_Custom_Panel2_Save_Button.Size = New Drawing.Size(60, 22)
        Booster_Tab_Custom_Panel2_Save_Button.TabIndex = 91
        Booster_Tab_Custom_Panel2_Save_Button.Text = "Save"
        Booster_Tab_Custom_Panel2_Save_Button.UseVisualStyleBackColor = True
        '
        'GL2_Tab_Custom_Panel
        '
        GL2_Tab_Custom_Panel.BorderStyle = BorderStyle.FixedSingle
        GL2_Tab_Custom_Panel.Controls.Add(Label115)
        GL2_Tab_Custom_Panel.Controls.Add(GL2_Tab_Custom_Panel_Roblox_Game_ComboBox)
        GL2_Tab_Custom_Panel.Controls.Add(Label118)
        GL2_Tab_Custom_Panel.Controls.Add(Label117)
        GL2_Tab_Custom_Panel.Controls.Add(GL2_Tab_Custom_Panel_Roblox_ID_TextBox)
        GL2_Tab_Custom_Panel.Controls.Add(Label116)
        GL2_Tab_Custom_Panel.Controls.Add(Label113)
        GL2_Tab_Custom_Panel.Controls.Add(GL2_Tab_Custom_Panel_Close_Label)
        GL2_Tab_Custom_Panel.Controls.Add(GL2_Tab_Custom_Panel_Roblox_Name_TextBox)
        GL2_Tab_Custom_Panel.Controls.Add(GL2_Tab_Custom_Panel_Add_Button)
        GL2_Tab_Custom_Panel.Location = New Drawing.Point(1270, 155)
        GL2_Tab_Custom_Panel.Name = "GL2_Tab_Custom_Panel"
        GL2_Tab_Custom_Panel.Size = New Drawing.Size(350, 265)
        GL2_Tab_Custom_Panel.TabIndex = 97
        '
        'Label115
        '
        Label115.AutoSize = True
        Label115.ForeColor = Drawing.Color.White
        Label115.Location = New Drawing.Point(3, 179)
        Label115.Name = "Label115"
        Label115.Size = New Drawing.Size(79, 13)
        Label115.TabIndex = 100
        Label115.Text = "Roblox games"
        '
        'GL2_Tab_Custom_Panel_Roblox_Game_ComboBox
        '
        GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.FormattingEnabled = True
        GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.Items.AddRange(New Object() {"Pet Simulator 99", "Brookhaven", "Fisch", "Volleyball Legends", "Sol's RNG", "SpongeBob Tower Defense", "Adopt Me", "PETS GO", "Welcome to Bloxburg", "Bee Swarm Simulator", "Blue Lock: Rivals"})
        GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.Location = New Drawing.Point(19, 198)
        GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.Name = "GL2_Tab_Custom_Panel_Roblox_Game_ComboBox"
        GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.Size = New Drawing.Size(207, 21)
        GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.TabIndex = 99
        '
        'Label118
        '
        Label118.ForeColor = Drawing.Color.White
        Label118.Location = New Drawing.Point(3, 31)
        Label118.Name = "Label118"
        Label118.Size = New Drawing.Size(312, 59)
        Label118.TabIndex = 98
        Label118.Text = "Fill out the below info to add a Roblox game to GL2 and Roblox desktop Widget. Thi" &
    "s will then allow you to launch directly into the Roblox game or select a game f" &
    "rom the dropdown."
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.ForeColor = Drawing.Color.White
        Label117.Location = New Drawing.Point(3, 136)
        Label117.Name = "Label117"
        Label117.Size = New Drawing.Size(88, 13)
        Label117.TabIndex = 97
        Label117.Text = "Roblox game ID"
        '
        'GL2_Tab_Custom_Panel_Roblox_ID_TextBox
        '
        GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Location = New Drawing.Point(19, 153)
        GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Name = "GL2_Tab_Custom_Panel_Roblox_ID_TextBox"
        GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Size = New Drawing.Size(309, 22)
        GL2_Tab_Custom_Panel_Roblox_ID_TextBox.TabIndex = 96
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.ForeColor = Drawing.Color.White
        Label116.Location = New Drawing.Point(3, 90)
        Label116.Name = "Label116"
        Label116.Size = New Drawing.Size(312, 13)
        Label116.TabIndex = 95
        Label116.Text = "Name of the game or what you want the widget item called"
        '
        'Label113
        '
        Label113.AutoSize = True
        Label113.ForeColor = Drawing.Color.White
        Label113.Location = New Drawing.Point(3, 6)
        Label113.Name = "Label113"
        Label113.Size = New Drawing.Size(99, 13)
        Label113.TabIndex = 94
        Label113.Text = "Add Roblox Game"
        '
        'GL2_Tab_Custom_Panel_Close_Label
        '
        GL2_Tab_Custom_Panel_Close_Label.AutoSize = True
        GL2_Tab_Custom_Panel_Close_Label.Font = New Drawing.Font("Microsoft Sans Serif", 11.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        GL2_Tab_Custom_Panel_Close_Label.ForeColor = Drawing.Color.White
        GL2_Tab_Custom_Panel_Close_Label.Location = New Drawing.Point(326, 2)
        GL2_Tab_Custom_Panel_Close_Label.Name = "GL2_Tab_Custom_Panel_Close_Label"
        GL2_Tab_Custom_Panel_Close_Label.Size = New Drawing.Size(19, 18)
        GL2_Tab_Custom_Panel_Close_Label.TabIndex = 93
        GL2_Tab_Custom_Panel_Close_Label.Text = "X"
        '
        'GL2_Tab_Custom_Panel_Roblox_Name_TextBox
        '
        GL2_Tab_Custom_Panel_Roblox_Name_TextBox.Location = New Drawing.Point(19, 108)
        GL2_Tab_Custom_Panel_Roblox_Name_TextBox.Name = "GL2_Tab_Custom_Panel_Roblox_Name_TextBox"
        GL2_Tab_Custom_Panel_Roblox_Name_TextBox.Size = New Drawing.Size(309, 22)
        GL2_Tab_Custom_Panel_Roblox_Name_TextBox.TabIndex = 92
        '
        'GL2_Tab_Custom_Panel_Add_Button
        '
        GL2_Tab_Custom_Panel_Add_Button.FlatAppearance.BorderColor = Drawing.Color.WhiteSmoke
        GL2_Tab_Custom_Panel_Add_Button.FlatStyle = FlatStyle.Flat
        GL2_Tab_Custom_Panel_Add_Button.Font = New Drawing.Font("Segoe UI", 6.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        GL2_Tab_Custom_Panel_Add_Button.ForeColor = Drawing.Color.White
        GL2_Tab_Custom_Panel_Add_Button.Location = New Drawing.Point(243, 222)
        GL2_Tab_Custom_Panel_Add_Button.Name = "GL2_Tab_Custom_Panel_Add_Button"
        GL2_Tab_Custom_Panel_Add_Button.Size = New Drawing.Size(100, 35)
        GL2_Tab_Custom_Panel_Add_Button.TabIndex = 91
        GL2_Tab_Custom_Panel_Add_Button.Text = "Add"
        GL2_Tab_Custom_Panel_Add_Button.UseVisualStyleBackColor = True
        '
        'LaunchTab_Game_launching2_Tab_RobloxListView
        '
        LaunchTab_Game_launching2_Tab_RobloxListView.BackColor = Drawing.Color.White
        LaunchTab_Game_launching2_Tab_RobloxListView.ContextMenuStrip = LaunchTab_Game_launching2_Tab_ListView_ContextMenuStrip
        LaunchTab_Game_launching2_Tab_RobloxListView.HideSelection = False
        LaunchTab_Game_launching2_Tab_RobloxListView.Location = New Drawing.Point(889, 63)
        LaunchTab_Game_launching2_Tab_RobloxListView.MultiSelect = False
        LaunchTab_Game_launching2_Tab_RobloxListView.Name = "LaunchTab_Game_launching2_Tab_RobloxListView"
        LaunchTab_Game_launching2_Tab_RobloxListView.Size = New Drawing.Size(114, 63)
        LaunchTab_Game_launching2_Tab_RobloxListView.TabIndex = 74
        LaunchTab_Game_launching2_Tab_RobloxListView.UseCompatibleStateImageBehavior = False
        '
        'Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label
        '
        Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label.AutoSize = True
        Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label.Font = New Drawing.Font("Microsoft Sans Serif", 11.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label.ForeColor = Drawing.Color.White
        Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label.Location = New Drawing.Point(423, 1)
        Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label.Name = "Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label"
        Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label.Size = New Drawing.Size(19, 18)
        Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label.TabIndex = 93
        Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label.Text = "X"
        '
        'Game_Fixer_Riot_Vanguard_Custom_Panel
        '
        Game_Fixer_Riot_Vanguard_Custom_Panel.BorderStyle = BorderStyle.FixedSingle
        Game_Fixer_Riot_Vanguard_Custom_Panel.Controls.Add(Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button)
        Game_Fixer_Riot_Vanguard_Custom_Panel.Controls.Add(Label130)
        Game_Fixer_Riot_Vanguard_Custom_Panel.Controls.Add(Label133)
        Game_Fixer_Riot_Vanguard_Custom_Panel.Controls.Add(Game_Fixer_Riot_Vanguard_Custom_Panel_Close_Label)
        Game_Fixer_Riot_Vanguard_Custom_Panel.Controls.Add(Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button)
        Game_Fixer_Riot_Vanguard_Custom_Panel.Location = New Drawing.Point(1171, 730)
        Game_Fixer_Riot_Vanguard_Custom_Panel.Name = "Game_Fixer_Riot_Vanguard_Custom_Panel"
        Game_Fixer_Riot_Vanguard_Custom_Panel.Size = New Drawing.Size(447, 265)
        Game_Fixer_Riot_Vanguard_Custom_Panel.TabIndex = 101
        '
        'Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button
        '
        Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.FlatAppearance.BorderColor = Drawing.Color.WhiteSmoke
        Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.FlatStyle = FlatStyle.Flat
        Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.Font = New Drawing.Font("Segoe UI", 6.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.ForeColor = Drawing.Color.White
        Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.Location = New Drawing.Point(307, 218)
        Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.Name = "Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button"
        Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.Size = New Drawing.Size(99, 35)
        Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.TabIndex = 99
        Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.Text = "Help"
        Game_Fixer_Riot_Vanguard_Custom_Panel_Help_Button.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Label130.Font = New Drawing.Font("Segoe UI", 11.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label130.ForeColor = Drawing.Color.White
        Label130.Location = New Drawing.Point(21, 26)
        Label130.Name = "Label130"
        Label130.Size = New Drawing.Size(427, 190)
        Label130.TabIndex = 98
        Label130.Text = resources.GetString("Label130.Text")
        '
        'Label133
        '
        Label133.AutoSize = True
        Label133.ForeColor = Drawing.Color.White
        Label133.Location = New Drawing.Point(3, 6)
        Label133.Name = "Label133"
        Label133.Size = New Drawing.Size(179, 13)
        Label133.TabIndex = 94
        Label133.Text = "Riot Vanguard Attempt Fix Helper"
        '
        'Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button
        '
        Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.FlatAppearance.BorderColor = Drawing.Color.WhiteSmoke
        Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.FlatStyle = FlatStyle.Flat
        Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.Font = New Drawing.Font("Segoe UI", 6.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.ForeColor = Drawing.Color.White
        Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.Location = New Drawing.Point(46, 218)
        Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.Name = "Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button"
        Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.Size = New Drawing.Size(255, 35)
        Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.TabIndex = 91
        Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.Text = "Valorant Game Files Location"
        Game_Fixer_Riot_Vanguard_Custom_Panel_Locate_Button.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Label129.AutoSize = True
        Label129.Font = New Drawing.Font("Segoe UI", 9.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label129.ForeColor = Drawing.Color.White
        Label129.Location = New Drawing.Point(1402, 39)
        Label129.Name = "Label129"
        Label129.Size = New Drawing.Size(76, 17)
        Label129.TabIndex = 86
        Label129.Text = "Controllers"
        Label129.Visible = False
        '
        'Share_EGU_Unlock_Pro_Features_Button_Label
        '
        Share_EGU_Unlock_Pro_Features_Button_Label.AutoSize = True
        Share_EGU_Unlock_Pro_Features_Button_Label.BorderStyle = BorderStyle.FixedSingle
        Share_EGU_Unlock_Pro_Features_Button_Label.Cursor = Cursors.Hand
        Share_EGU_Unlock_Pro_Features_Button_Label.Font = New Drawing.Font("Segoe UI Semibold", 9.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Share_EGU_Unlock_Pro_Features_Button_Label.ForeColor = Drawing.Color.OrangeRed
        Share_EGU_Unlock_Pro_Features_Button_Label.Location = New Drawing.Point(889, 37)
        Share_EGU_Unlock_Pro_Features_Button_Label.Name = "Share_EGU_Unlock_Pro_Features_Button_Label"
        Share_EGU_Unlock_Pro_Features_Button_Label.Size = New Drawing.Size(410, 19)
        Share_EGU_Unlock_Pro_Features_Button_Label.TabIndex = 102
        Share_EGU_Unlock_Pro_Features_Button_Label.Text = "Click Here to Share EGU and Instantly Unlock some PRO Features!"
        Share_EGU_Unlock_Pro_Features_Button_Label.Visible = False
        '
        'Share_EGU_Custom_Panel
        '
        Share_EGU_Custom_Panel.BorderStyle = BorderStyle.FixedSingle
        Share_EGU_Custom_Panel.Controls.Add(Label142)
        Share_EGU_Custom_Panel.Controls.Add(Label141)
        Share_EGU_Custom_Panel.Controls.Add(Share_EGU_Custom_Panel_Share_Label)
        Share_EGU_Custom_Panel.Controls.Add(Label140)
        Share_EGU_Custom_Panel.Controls.Add(Share_EGU_Custom_Panel_Verify_TextBox)
        Share_EGU_Custom_Panel.Controls.Add(Share_EGU_Custom_Panel_Copy_Link_Button)
        Share_EGU_Custom_Panel.Controls.Add(Label125)
        Share_EGU_Custom_Panel.Controls.Add(Label135)
        Share_EGU_Custom_Panel.Controls.Add(Share_EGU_Custom_Panel_Close_Label)
        Share_EGU_Custom_Panel.Controls.Add(Share_EGU_Custom_Panel_Verify_Button)
        Share_EGU_Custom_Panel.Location = New Drawing.Point(718, 869)
        Share_EGU_Custom_Panel.Name = "Share_EGU_Custom_Panel"
        Share_EGU_Custom_Panel.Size = New Drawing.Size(447, 265)
        Share_EGU_Custom_Panel.TabIndex = 102
        '
        'Label142
        '
        Label142.AutoSize = True
        Label142.ForeColor = Drawing.Color.White
        Label142.Location = New Drawing.Point(26, 137)
        Label142.Name = "Label142"
        Label142.Size = New Drawing.Size(185, 13)
        Label142.TabIndex = 104
        Label142.Text = "URL of Where You Shared the Link:"
        '
        'Label141
        '
        Label141.Font = New Drawing.Font("Segoe UI", 11.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label141.ForeColor = Drawing.Color.White
        Label141.Location = New Drawing.Point(25, 69)
        Label141.Name = "Label141"
        Label141.Size = New Drawing.Size(417, 64)
        Label141.TabIndex = 103
        Label141.Text = "- Unlock Automatic Game Data Backups" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Unlock an extra 2 Fix Attempts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Unlock Auto free memory In Game Booster"
        '
        'Share_EGU_Custom_Panel_Share_Label
        '
        Share_EGU_Custom_Panel_Share_Label.AutoSize = True
        Share_EGU_Custom_Panel_Share_Label.ForeColor = Drawing.Color.White
        Share_EGU_Custom_Panel_Share_Label.Location = New Drawing.Point(22, 197)
        Share_EGU_Custom_Panel_Share_Label.Name = "Share_EGU_Custom_Panel_Share_Label"
        Share_EGU_Custom_Panel_Share_Label.Size = New Drawing.Size(323, 13)
        Share_EGU_Custom_Panel_Share_Label.TabIndex = 102
        Share_EGU_Custom_Panel_Share_Label.Text = "https://downloads.example/downloads/easy-gamer-utility/"
        '
        'Label140
        '
        Label140.AutoSize = True
        Label140.ForeColor = Drawing.Color.White
        Label140.Location = New Drawing.Point(22, 182)
        Label140.Name = "Label140"
        Label140.Size = New Drawing.Size(125, 13)
        Label140.TabIndex = 101
        Label140.Text = "Share your special link:"
        '
        'Share_EGU_Custom_Panel_Verify_TextBox
        '
        Share_EGU_Custom_Panel_Verify_TextBox.Location = New Drawing.Point(25, 153)
        Share_EGU_Custom_Panel_Verify_TextBox.Name = "Share_EGU_Custom_Panel_Verify_TextBox"
        Share_EGU_Custom_Panel_Verify_TextBox.Size = New Drawing.Size(407, 22)
        Share_EGU_Custom_Panel_Verify_TextBox.TabIndex = 100
        '
        'Share_EGU_Custom_Panel_Copy_Link_Button
        '
        Share_EGU_Custom_Panel_Copy_Link_Button.FlatAppearance.BorderColor = Drawing.Color.WhiteSmoke
        Share_EGU_Custom_Panel_Copy_Link_Button.FlatStyle = FlatStyle.Flat
        Share_EGU_Custom_Panel_Copy_Link_Button.Font = New Drawing.Font("Segoe UI", 6.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Share_EGU_Custom_Panel_Copy_Link_Button.ForeColor = Drawing.Color.White
        Share_EGU_Custom_Panel_Copy_Link_Button.Location = New Drawing.Point(307, 218)
        Share_EGU_Custom_Panel_Copy_Link_Button.Name = "Share_EGU_Custom_Panel_Copy_Link_Button"
        Share_EGU_Custom_Panel_Copy_Link_Button.Size = New Drawing.Size(99, 35)
        Share_EGU_Custom_Panel_Copy_Link_Button.TabIndex = 99
        Share_EGU_Custom_Panel_Copy_Link_Button.Text = "Copy Link"
        Share_EGU_Custom_Panel_Copy_Link_Button.UseVisualStyleBackColor = True
        '
        'Label125
        '
        Label125.Font = New Drawing.Font("Segoe UI", 11.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label125.ForeColor = Drawing.Color.White
        Label125.Location = New Drawing.Point(21, 26)
        Label125.Name = "Label125"
        Label125.Size = New Drawing.Size(421, 43)
        Label125.TabIndex = 98
        Label125.Text = "Simply share the link below and once you have done this click VERIFY button."
        '
        'Label135
        '
        Label135.AutoSize = True
        Label135.ForeColor = Drawing.Color.White
        Label135.Location = New Drawing.Point(3, 6)
        Label135.Name = "Label135"
        Label135.Size = New Drawing.Size(130, 13)
        Label135.TabIndex = 94
        Label135.Text = "Share Easy Gamer Utility"
        '
        'Share_EGU_Custom_Panel_Close_Label
        '
        Share_EGU_Custom_Panel_Close_Label.AutoSize = True
        Share_EGU_Custom_Panel_Close_Label.Font = New Drawing.Font("Microsoft Sans Serif", 11.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Share_EGU_Custom_Panel_Close_Label.ForeColor = Drawing.Color.White
        Share_EGU_Custom_Panel_Close_Label.Location = New Drawing.Point(423, 1)
        Share_EGU_Custom_Panel_Close_Label.Name = "Share_EGU_Custom_Panel_Close_Label"
        Share_EGU_Custom_Panel_Close_Label.Size = New Drawing.Size(19, 18)
        Share_EGU_Custom_Panel_Close_Label.TabIndex = 93
        Share_EGU_Custom_Panel_Close_Label.Text = "X"
        '
        'Share_EGU_Custom_Panel_Verify_Button
        '
        Share_EGU_Custom_Panel_Verify_Button.FlatAppearance.BorderColor = Drawing.Color.WhiteSmoke
        Share_EGU_Custom_Panel_Verify_Button.FlatStyle = FlatStyle.Flat
        Share_EGU_Custom_Panel_Verify_Button.Font = New Drawing.Font("Segoe UI", 6.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Share_EGU_Custom_Panel_Verify_Button.ForeColor = Drawing.Color.White
        Share_EGU_Custom_Panel_Verify_Button.Location = New Drawing.Point(46, 218)
        Share_EGU_Custom_Panel_Verify_Button.Name = "Share_EGU_Custom_Panel_Verify_Button"
        Share_EGU_Custom_Panel_Verify_Button.Size = New Drawing.Size(255, 35)
        Share_EGU_Custom_Panel_Verify_Button.TabIndex = 91
        Share_EGU_Custom_Panel_Verify_Button.Text = "Verify Share"
        Share_EGU_Custom_Panel_Verify_Button.UseVisualStyleBackColor = True
        '
        'Label144
        '
        Label144.AutoSize = True
        Label144.Location = New Drawing.Point(1043, 124)
        Label144.Name = "Label144"
        Label144.Size = New Drawing.Size(48, 13)
        Label144.TabIndex = 103
        Label144.Text = "750x688"
        '
        'Tab_Control_Diagnose_Label
        '
        Tab_Control_Diagnose_Label.AutoSize = True
        Tab_Control_Diagnose_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Diagnose_Label.ForeColor = Drawing.Color.White
        Tab_Control_Diagnose_Label.Location = New Drawing.Point(491, 75)
        Tab_Control_Diagnose_Label.Name = "Tab_Control_Diagnose_Label"
        Tab_Control_Diagnose_Label.Size = New Drawing.Size(68, 15)
        Tab_Control_Diagnose_Label.TabIndex = 104
        Tab_Control_Diagnose_Label.Text = "DIAGNOSE"
        '
        'Tab_Control_Monitor_Label
        '
        Tab_Control_Monitor_Label.AutoSize = True
        Tab_Control_Monitor_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Monitor_Label.ForeColor = Drawing.Color.White
        Tab_Control_Monitor_Label.Location = New Drawing.Point(609, 75)
        Tab_Control_Monitor_Label.Name = "Tab_Control_Monitor_Label"
        Tab_Control_Monitor_Label.Size = New Drawing.Size(64, 15)
        Tab_Control_Monitor_Label.TabIndex = 105
        Tab_Control_Monitor_Label.Text = "MONITOR"
        '
        'Price_Monitor_Timer
        '
        Price_Monitor_Timer.Interval = 3600000
        '
        'Resource_Monitor_Alerts_Timer
        '
        Resource_Monitor_Alerts_Timer.Interval = 15000
        '
        'Main_Upgrade_Pro_Button
        '
        Main_Upgrade_Pro_Button.Location = New Drawing.Point(526, 32)
        Main_Upgrade_Pro_Button.Name = "Main_Upgrade_Pro_Button"
        Main_Upgrade_Pro_Button.Size = New Drawing.Size(130, 32)
        Main_Upgrade_Pro_Button.TabIndex = 108
        Main_Upgrade_Pro_Button.Text = "Upgrade to PRO"
        Main_Upgrade_Pro_Button.UseVisualStyleBackColor = True
        '
        'Tab_Control_Game_Data_Label
        '
        Tab_Control_Game_Data_Label.AutoSize = True
        Tab_Control_Game_Data_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Game_Data_Label.ForeColor = Drawing.Color.White
        Tab_Control_Game_Data_Label.Location = New Drawing.Point(10, 75)
        Tab_Control_Game_Data_Label.Name = "Tab_Control_Game_Data_Label"
        Tab_Control_Game_Data_Label.Size = New Drawing.Size(74, 15)
        Tab_Control_Game_Data_Label.TabIndex = 110
        Tab_Control_Game_Data_Label.Text = "GAME DATA"
        '
        'MainMenuStrip
        '
        MainMenuStrip.Items.AddRange(New ToolStripItem() {ToolStripMenuItem1, ToolStripMenuItem2, ToolStripMenuItem3, ToolStripMenuItem15, RunEGUAsAdminToolStripMenuItem})
        MainMenuStrip.Location = New Drawing.Point(0, 0)
        MainMenuStrip.Name = "MainMenuStrip"
        MainMenuStrip.Size = New Drawing.Size(750, 24)
        MainMenuStrip.TabIndex = 111
        MainMenuStrip.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        ToolStripMenuItem1.DropDownItems.AddRange(New ToolStripItem() {ToolStripMenuItem4})
        ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        ToolStripMenuItem1.Size = New Drawing.Size(44, 20)
        ToolStripMenuItem1.Text = "View"
        '
        'ToolStripMenuItem4
        '
        ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        ToolStripMenuItem4.Size = New Drawing.Size(116, 22)
        ToolStripMenuItem4.Text = "Settings"
        '
        'ToolStripMenuItem2
        '
        ToolStripMenuItem2.DropDownItems.AddRange(New ToolStripItem() {ToolStripMenuItem5, ToolStripMenuItem6, ToolStripMenuItem7, ToolStripMenuItem8, ToolStripMenuItem9, ToolStripMenuItem10})
        ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        ToolStripMenuItem2.Size = New Drawing.Size(46, 20)
        ToolStripMenuItem2.Text = "Tools"
        '
        'ToolStripMenuItem5
        '
        ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        ToolStripMenuItem5.Size = New Drawing.Size(178, 22)
        ToolStripMenuItem5.Text = "Advanced Cleaner"
        '
        'ToolStripMenuItem6
        '
        ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        ToolStripMenuItem6.Size = New Drawing.Size(178, 22)
        ToolStripMenuItem6.Text = "Save Data Backup"
        '
        'ToolStripMenuItem7
        '
        ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        ToolStripMenuItem7.Size = New Drawing.Size(178, 22)
        ToolStripMenuItem7.Text = "Ping Tool"
        '
        'ToolStripMenuItem8
        '
        ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        ToolStripMenuItem8.Size = New Drawing.Size(178, 22)
        ToolStripMenuItem8.Text = "Game Launcher"
        '
        'ToolStripMenuItem9
        '
        ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        ToolStripMenuItem9.Size = New Drawing.Size(178, 22)
        ToolStripMenuItem9.Text = "Force Game Priority"
        '
        'ToolStripMenuItem10
        '
        ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        ToolStripMenuItem10.Size = New Drawing.Size(178, 22)
        ToolStripMenuItem10.Text = "Monitor Resources"
        '
        'ToolStripMenuItem3
        '
        ToolStripMenuItem3.DropDownItems.AddRange(New ToolStripItem() {ToolStripMenuItem11, ToolStripMenuItem12, ToolStripSeparator2, ToolStripMenuItem13, ToolStripMenuItem14})
        ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        ToolStripMenuItem3.Size = New Drawing.Size(44, 20)
        ToolStripMenuItem3.Text = "Help"
        '
        'ToolStripMenuItem11
        '
        ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        ToolStripMenuItem11.Size = New Drawing.Size(161, 22)
        ToolStripMenuItem11.Text = "Purchase Pro"
        '
        'ToolStripMenuItem12
        '
        ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        ToolStripMenuItem12.Size = New Drawing.Size(161, 22)
        ToolStripMenuItem12.Text = "Activate Pro"
        '
        'ToolStripSeparator2
        '
        ToolStripSeparator2.Name = "ToolStripSeparator2"
        ToolStripSeparator2.Size = New Drawing.Size(158, 6)
        '
        'ToolStripMenuItem13
        '
        ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        ToolStripMenuItem13.Size = New Drawing.Size(161, 22)
        ToolStripMenuItem13.Text = "Contact Support"
        '
        'ToolStripMenuItem14
        '
        ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        ToolStripMenuItem14.Size = New Drawing.Size(161, 22)
        ToolStripMenuItem14.Text = "Report Bug"
        '
        'ToolStripMenuItem15
        '
        ToolStripMenuItem15.DropDownItems.AddRange(New ToolStripItem() {ToolStripMenuItem16, ToolStripMenuItem17, ToolStripMenuItem18, ToolStripMenuItem20, ToolStripMenuItem21, ToolStripMenuItem19})
        ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        ToolStripMenuItem15.Size = New Drawing.Size(92, 20)
        ToolStripMenuItem15.Text = "Quick Launch"
        '
        'ToolStripMenuItem16
        '
        ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        ToolStripMenuItem16.Size = New Drawing.Size(146, 22)
        ToolStripMenuItem16.Text = "Steam"
        '
        'ToolStripMenuItem17
        '
        ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        ToolStripMenuItem17.Size = New Drawing.Size(146, 22)
        ToolStripMenuItem17.Text = "Epic Games"
        '
        'ToolStripMenuItem18
        '
        ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        ToolStripMenuItem18.Size = New Drawing.Size(146, 22)
        ToolStripMenuItem18.Text = "EA App"
        '
        'ToolStripMenuItem20
        '
        ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        ToolStripMenuItem20.Size = New Drawing.Size(146, 22)
        ToolStripMenuItem20.Text = "Battle.net"
        '
        'ToolStripMenuItem21
        '
        ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        ToolStripMenuItem21.Size = New Drawing.Size(146, 22)
        ToolStripMenuItem21.Text = "Xbox App"
        '
        'ToolStripMenuItem19
        '
        ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        ToolStripMenuItem19.Size = New Drawing.Size(146, 22)
        ToolStripMenuItem19.Text = "Task Manager"
        '
        'RunEGUAsAdminToolStripMenuItem
        '
        RunEGUAsAdminToolStripMenuItem.Name = "RunEGUAsAdminToolStripMenuItem"
        RunEGUAsAdminToolStripMenuItem.Size = New Drawing.Size(116, 20)
        RunEGUAsAdminToolStripMenuItem.Text = "Run EGU as admin"
        '
        'Tab_Control_Performance_Advisor_Label
        '
        Tab_Control_Performance_Advisor_Label.AutoSize = True
        Tab_Control_Performance_Advisor_Label.Font = New Drawing.Font("Segoe UI", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tab_Control_Performance_Advisor_Label.ForeColor = Drawing.Color.White
        Tab_Control_Performance_Advisor_Label.Location = New Drawing.Point(422, 75)
        Tab_Control_Performance_Advisor_Label.Name = "Tab_Control_Performance_Advisor_Label"
        Tab_Control_Performance_Advisor_Label.Size = New Drawing.Size(60, 15)
        Tab_Control_Performance_Advisor_Label.TabIndex = 112
        Tab_Control_Performance_Advisor_Label.Text = "ADVISOR"
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.Location = New Drawing.Point(36, 824)
        Label164.Name = "Label164"
        Label164.Size = New Drawing.Size(273, 78)
        Label164.TabIndex = 114
        Label164.Text = "notes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Change resolution while gaming" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set highest refresh rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Disable secondary monitors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Disable HDR while gaming" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Restore display settings when Game Boost turns off"
        '
        'Tab_Control_Settings_PictureBox
        '
        Tab_Control_Settings_PictureBox.Image = CType(resources.GetObject("Tab_Control_Settings_PictureBox.Image"), Drawing.Image)
        Tab_Control_Settings_PictureBox.Location = New Drawing.Point(662, 29)
        Tab_Control_Settings_PictureBox.Name = "Tab_Control_Settings_PictureBox"
        Tab_Control_Settings_PictureBox.Size = New Drawing.Size(26, 26)
        Tab_Control_Settings_PictureBox.SizeMode = PictureBoxSizeMode.StretchImage
        Tab_Control_Settings_PictureBox.TabIndex = 57
        Tab_Control_Settings_PictureBox.TabStop = False
        '
        'AD_Holder_PictureBox
        '
        AD_Holder_PictureBox.BorderStyle = BorderStyle.FixedSingle
        AD_Holder_PictureBox.Cursor = Cursors.Hand
        AD_Holder_PictureBox.Location = New Drawing.Point(7, 533)
        AD_Holder_PictureBox.Name = "AD_Holder_PictureBox"
        AD_Holder_PictureBox.Size = New Drawing.Size(736, 150)
        AD_Holder_PictureBox.SizeMode = PictureBoxSizeMode.StretchImage
        AD_Holder_PictureBox.TabIndex = 46
        AD_Holder_PictureBox.TabStop = False
        '
        'EGU_Pro_Logo_PictureBox
        '
        EGU_Pro_Logo_PictureBox.Image = CType(resources.GetObject("EGU_Pro_Logo_PictureBox.Image"), Drawing.Image)
        EGU_Pro_Logo_PictureBox.Location = New Drawing.Point(803, 52)
        EGU_Pro_Logo_PictureBox.Name = "EGU_Pro_Logo_PictureBox"
        EGU_Pro_Logo_PictureBox.Size = New Drawing.Size(40, 40)
        EGU_Pro_Logo_PictureBox.SizeMode = PictureBoxSizeMode.StretchImage
        EGU_Pro_Logo_PictureBox.TabIndex = 41
        EGU_Pro_Logo_PictureBox.TabStop = False
        '
        'EGU_Logo_PictureBox
        '
        EGU_Logo_PictureBox.Image = CType(resources.GetObject("EGU_Logo_PictureBox.Image"), Drawing.Image)
        EGU_Logo_PictureBox.Location = New Drawing.Point(15, 32)
        EGU_Logo_PictureBox.Name = "EGU_Logo_PictureBox"
        EGU_Logo_PictureBox.Size = New Drawing.Size(40, 40)
        EGU_Logo_PictureBox.SizeMode = PictureBoxSizeMode.StretchImage
        EGU_Logo_PictureBox.TabIndex = 39
        EGU_Logo_PictureBox.TabStop = False
        EGU_Logo_PictureBox.Visible = False
        '
        'Panel5
        '
        Panel5.Controls.Add(Label124)
        Panel5.Controls.Add(Settings_Current_Subscription_Label)
        Panel5.Controls.Add(Label123)
        Panel5.Controls.Add(Settings_EGU_PRO_Show_Product_key_Label)
        Panel5.Controls.Add(Settings_Membership_Faq_Button)
        Panel5.Controls.Add(Label18)
    End Sub

End Class
