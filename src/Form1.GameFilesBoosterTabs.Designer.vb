Imports System
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Diagnostics.Eventing
Imports System.Runtime.InteropServices
Imports System.Media
Imports Microsoft.Win32
Imports System.Management
Imports System.Threading.Thread
Imports System.Threading.Timer
Imports System.Net.NetworkInformation
Imports System.Net.Http
Imports System.Net.Http.Headers

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label156.Location = New System.Drawing.Point(442, 22)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(26, 13)
        Me.Label156.TabIndex = 44
        Me.Label156.Text = "Pro"
        '
        'CleanerTab_Panel9_Header_Label
        '
        Me.CleanerTab_Panel9_Header_Label.AutoSize = True
        Me.CleanerTab_Panel9_Header_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_Panel9_Header_Label.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_Panel9_Header_Label.Location = New System.Drawing.Point(6, 8)
        Me.CleanerTab_Panel9_Header_Label.Name = "CleanerTab_Panel9_Header_Label"
        Me.CleanerTab_Panel9_Header_Label.Size = New System.Drawing.Size(75, 13)
        Me.CleanerTab_Panel9_Header_Label.TabIndex = 9
        Me.CleanerTab_Panel9_Header_Label.Text = "SCAN STATUS"
        '
        'CleanerTab_Clean_Button
        '
        Me.CleanerTab_Clean_Button.FlatAppearance.BorderSize = 0
        Me.CleanerTab_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CleanerTab_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_Clean_Button.Location = New System.Drawing.Point(356, 20)
        Me.CleanerTab_Clean_Button.Name = "CleanerTab_Clean_Button"
        Me.CleanerTab_Clean_Button.Size = New System.Drawing.Size(128, 45)
        Me.CleanerTab_Clean_Button.TabIndex = 6
        Me.CleanerTab_Clean_Button.Text = "CLEAN SELECTED"
        Me.CleanerTab_Clean_Button.UseVisualStyleBackColor = True
        '
        'CleanerTab_Status_Label
        '
        Me.CleanerTab_Status_Label.AutoSize = True
        Me.CleanerTab_Status_Label.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_Status_Label.Location = New System.Drawing.Point(6, 24)
        Me.CleanerTab_Status_Label.Name = "CleanerTab_Status_Label"
        Me.CleanerTab_Status_Label.Size = New System.Drawing.Size(19, 13)
        Me.CleanerTab_Status_Label.TabIndex = 3
        Me.CleanerTab_Status_Label.Text = "...."
        '
        'CleanerTab_ProgressBar
        '
        Me.CleanerTab_ProgressBar.Location = New System.Drawing.Point(9, 40)
        Me.CleanerTab_ProgressBar.Name = "CleanerTab_ProgressBar"
        Me.CleanerTab_ProgressBar.Size = New System.Drawing.Size(207, 11)
        Me.CleanerTab_ProgressBar.TabIndex = 4
        '
        'CleanerTab_Analyze_Button
        '
        Me.CleanerTab_Analyze_Button.FlatAppearance.BorderSize = 0
        Me.CleanerTab_Analyze_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CleanerTab_Analyze_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_Analyze_Button.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_Analyze_Button.Location = New System.Drawing.Point(224, 20)
        Me.CleanerTab_Analyze_Button.Name = "CleanerTab_Analyze_Button"
        Me.CleanerTab_Analyze_Button.Size = New System.Drawing.Size(128, 45)
        Me.CleanerTab_Analyze_Button.TabIndex = 1
        Me.CleanerTab_Analyze_Button.Text = "ANALYZE JUNK FILES"
        Me.CleanerTab_Analyze_Button.UseVisualStyleBackColor = True
        '
        'CleanerTab_Add_Custom_Game_Path_Button
        '
        Me.CleanerTab_Add_Custom_Game_Path_Button.Location = New System.Drawing.Point(123, 4)
        Me.CleanerTab_Add_Custom_Game_Path_Button.Name = "CleanerTab_Add_Custom_Game_Path_Button"
        Me.CleanerTab_Add_Custom_Game_Path_Button.Size = New System.Drawing.Size(75, 23)
        Me.CleanerTab_Add_Custom_Game_Path_Button.TabIndex = 5
        Me.CleanerTab_Add_Custom_Game_Path_Button.Text = "Custom add"
        Me.CleanerTab_Add_Custom_Game_Path_Button.UseVisualStyleBackColor = True
        Me.CleanerTab_Add_Custom_Game_Path_Button.Visible = False
        '
        'CleanerTab_Panel8
        '
        Me.CleanerTab_Panel8.Controls.Add(Me.Label152)
        Me.CleanerTab_Panel8.Controls.Add(Me.CleanerTab_Panel8_Header_Label)
        Me.CleanerTab_Panel8.Location = New System.Drawing.Point(6, 285)
        Me.CleanerTab_Panel8.Name = "CleanerTab_Panel8"
        Me.CleanerTab_Panel8.Size = New System.Drawing.Size(210, 77)
        Me.CleanerTab_Panel8.TabIndex = 15
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.ForeColor = System.Drawing.Color.White
        Me.Label152.Location = New System.Drawing.Point(14, 20)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(175, 52)
        Me.Label152.TabIndex = 1
        Me.Label152.Text = "Frees up disk space" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Improves game performance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reduces load times" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Keeps your s" &
    "ystem clean and fast"
        '
        'CleanerTab_Panel8_Header_Label
        '
        Me.CleanerTab_Panel8_Header_Label.AutoSize = True
        Me.CleanerTab_Panel8_Header_Label.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_Panel8_Header_Label.Location = New System.Drawing.Point(14, 4)
        Me.CleanerTab_Panel8_Header_Label.Name = "CleanerTab_Panel8_Header_Label"
        Me.CleanerTab_Panel8_Header_Label.Size = New System.Drawing.Size(130, 13)
        Me.CleanerTab_Panel8_Header_Label.TabIndex = 0
        Me.CleanerTab_Panel8_Header_Label.Text = "WHY CLEAN JUNK FILES?"
        '
        'CleanerTab_Panel7
        '
        Me.CleanerTab_Panel7.Controls.Add(Me.CleanerTab_Largest_Game_Size_Label)
        Me.CleanerTab_Panel7.Controls.Add(Me.Label155)
        Me.CleanerTab_Panel7.Controls.Add(Me.CleanerTab_Largest_Game_Label)
        Me.CleanerTab_Panel7.Location = New System.Drawing.Point(538, 11)
        Me.CleanerTab_Panel7.Name = "CleanerTab_Panel7"
        Me.CleanerTab_Panel7.Size = New System.Drawing.Size(180, 69)
        Me.CleanerTab_Panel7.TabIndex = 14
        '
        'CleanerTab_Largest_Game_Size_Label
        '
        Me.CleanerTab_Largest_Game_Size_Label.AutoSize = True
        Me.CleanerTab_Largest_Game_Size_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_Largest_Game_Size_Label.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_Largest_Game_Size_Label.Location = New System.Drawing.Point(5, 48)
        Me.CleanerTab_Largest_Game_Size_Label.Name = "CleanerTab_Largest_Game_Size_Label"
        Me.CleanerTab_Largest_Game_Size_Label.Size = New System.Drawing.Size(79, 13)
        Me.CleanerTab_Largest_Game_Size_Label.TabIndex = 11
        Me.CleanerTab_Largest_Game_Size_Label.Text = "BIGGEST FIND"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(5, 5)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(79, 13)
        Me.Label155.TabIndex = 10
        Me.Label155.Text = "BIGGEST FIND"
        '
        'CleanerTab_Largest_Game_Label
        '
        Me.CleanerTab_Largest_Game_Label.AutoSize = True
        Me.CleanerTab_Largest_Game_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_Largest_Game_Label.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_Largest_Game_Label.Location = New System.Drawing.Point(12, 24)
        Me.CleanerTab_Largest_Game_Label.Name = "CleanerTab_Largest_Game_Label"
        Me.CleanerTab_Largest_Game_Label.Size = New System.Drawing.Size(78, 17)
        Me.CleanerTab_Largest_Game_Label.TabIndex = 8
        Me.CleanerTab_Largest_Game_Label.Text = "UNKNOWN"
        '
        'CleanerTab_Panel6
        '
        Me.CleanerTab_Panel6.Controls.Add(Me.Label151)
        Me.CleanerTab_Panel6.Controls.Add(Me.Label154)
        Me.CleanerTab_Panel6.Controls.Add(Me.CleanerTab_Items_Label)
        Me.CleanerTab_Panel6.Location = New System.Drawing.Point(352, 11)
        Me.CleanerTab_Panel6.Name = "CleanerTab_Panel6"
        Me.CleanerTab_Panel6.Size = New System.Drawing.Size(180, 69)
        Me.CleanerTab_Panel6.TabIndex = 13
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.White
        Me.Label151.Location = New System.Drawing.Point(5, 48)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(84, 13)
        Me.Label151.TabIndex = 12
        Me.Label151.Text = "TOTAL GROUPS"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.White
        Me.Label154.Location = New System.Drawing.Point(5, 5)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(121, 13)
        Me.Label154.TabIndex = 9
        Me.Label154.Text = "JUNK GROUPS FOUND"
        '
        'CleanerTab_Items_Label
        '
        Me.CleanerTab_Items_Label.AutoSize = True
        Me.CleanerTab_Items_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_Items_Label.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_Items_Label.Location = New System.Drawing.Point(12, 24)
        Me.CleanerTab_Items_Label.Name = "CleanerTab_Items_Label"
        Me.CleanerTab_Items_Label.Size = New System.Drawing.Size(15, 17)
        Me.CleanerTab_Items_Label.TabIndex = 6
        Me.CleanerTab_Items_Label.Text = "0"
        '
        'CleanerTab_Panel5
        '
        Me.CleanerTab_Panel5.Controls.Add(Me.Label153)
        Me.CleanerTab_Panel5.Controls.Add(Me.CleanerTab_Total_Label)
        Me.CleanerTab_Panel5.Location = New System.Drawing.Point(166, 11)
        Me.CleanerTab_Panel5.Name = "CleanerTab_Panel5"
        Me.CleanerTab_Panel5.Size = New System.Drawing.Size(180, 69)
        Me.CleanerTab_Panel5.TabIndex = 12
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(5, 5)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(141, 13)
        Me.Label153.TabIndex = 8
        Me.Label153.Text = "POTENTIAL SPACE TO FREE"
        '
        'CleanerTab_Total_Label
        '
        Me.CleanerTab_Total_Label.AutoSize = True
        Me.CleanerTab_Total_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanerTab_Total_Label.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_Total_Label.Location = New System.Drawing.Point(12, 24)
        Me.CleanerTab_Total_Label.Name = "CleanerTab_Total_Label"
        Me.CleanerTab_Total_Label.Size = New System.Drawing.Size(46, 17)
        Me.CleanerTab_Total_Label.TabIndex = 7
        Me.CleanerTab_Total_Label.Text = "00 MB"
        '
        'CleanerTab_DataGridView_Description_Label
        '
        Me.CleanerTab_DataGridView_Description_Label.ForeColor = System.Drawing.Color.White
        Me.CleanerTab_DataGridView_Description_Label.Location = New System.Drawing.Point(6, 30)
        Me.CleanerTab_DataGridView_Description_Label.Name = "CleanerTab_DataGridView_Description_Label"
        Me.CleanerTab_DataGridView_Description_Label.Size = New System.Drawing.Size(152, 56)
        Me.CleanerTab_DataGridView_Description_Label.TabIndex = 10
        Me.CleanerTab_DataGridView_Description_Label.Text = "Find and remove unnecessary junk files to free up space and improve performance."
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Location = New System.Drawing.Point(6, 8)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(101, 17)
        Me.Label149.TabIndex = 9
        Me.Label149.Text = "JUNK CLEANER"
        '
        'CleanerTab_DataGridView
        '
        Me.CleanerTab_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CleanerTab_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CleanerTab_DataGridView.Location = New System.Drawing.Point(6, 119)
        Me.CleanerTab_DataGridView.Name = "CleanerTab_DataGridView"
        Me.CleanerTab_DataGridView.Size = New System.Drawing.Size(712, 160)
        Me.CleanerTab_DataGridView.TabIndex = 2
        '
        'Clean_Tab_TabControl_Graphics_Label
        '
        Me.Clean_Tab_TabControl_Graphics_Label.AutoSize = True
        Me.Clean_Tab_TabControl_Graphics_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clean_Tab_TabControl_Graphics_Label.ForeColor = System.Drawing.Color.White
        Me.Clean_Tab_TabControl_Graphics_Label.Location = New System.Drawing.Point(170, 10)
        Me.Clean_Tab_TabControl_Graphics_Label.Name = "Clean_Tab_TabControl_Graphics_Label"
        Me.Clean_Tab_TabControl_Graphics_Label.Size = New System.Drawing.Size(61, 17)
        Me.Clean_Tab_TabControl_Graphics_Label.TabIndex = 1
        Me.Clean_Tab_TabControl_Graphics_Label.Text = "Graphics"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScrollMargin = New System.Drawing.Size(0, 10)
        Me.TabPage2.BackColor = System.Drawing.Color.DimGray
        Me.TabPage2.Controls.Add(Me.GameFiles_Tab_IGPU_Detect_Label)
        Me.TabPage2.Controls.Add(Me.GameFiles_Tab_SaveData_Backup_Button)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3)
        Me.TabPage2.Controls.Add(Me.Game_Files_Tab_Border_Panel)
        Me.TabPage2.Controls.Add(Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2)
        Me.TabPage2.Controls.Add(Me.Game_Files_Give_Feedback_Label)
        Me.TabPage2.Controls.Add(Me.Mods_Button)
        Me.TabPage2.Controls.Add(Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1)
        Me.TabPage2.Controls.Add(Me.Steam_ID3_Help_Label)
        Me.TabPage2.Controls.Add(Me.SteamID_TextBox)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label85)
        Me.TabPage2.Controls.Add(Me.Config_Button)
        Me.TabPage2.Controls.Add(Me.Save_Data_Button)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Game_ListBox)
        Me.TabPage2.Controls.Add(Me.LinkLabel1)
        Me.TabPage2.Controls.Add(Me.Label81)
        Me.TabPage2.Controls.Add(Me.GPU_Tab_Graphics_Name_Label)
        Me.TabPage2.Location = New System.Drawing.Point(4, 36)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(763, 420)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Game Files"
        '
        'GameFiles_Tab_IGPU_Detect_Label
        '
        Me.GameFiles_Tab_IGPU_Detect_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameFiles_Tab_IGPU_Detect_Label.ForeColor = System.Drawing.Color.White
        Me.GameFiles_Tab_IGPU_Detect_Label.Location = New System.Drawing.Point(459, 165)
        Me.GameFiles_Tab_IGPU_Detect_Label.Name = "GameFiles_Tab_IGPU_Detect_Label"
        Me.GameFiles_Tab_IGPU_Detect_Label.Size = New System.Drawing.Size(288, 60)
        Me.GameFiles_Tab_IGPU_Detect_Label.TabIndex = 62
        Me.GameFiles_Tab_IGPU_Detect_Label.Text = "Label73"
        '
        'GameFiles_Tab_SaveData_Backup_Button
        '
        Me.GameFiles_Tab_SaveData_Backup_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.GameFiles_Tab_SaveData_Backup_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GameFiles_Tab_SaveData_Backup_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameFiles_Tab_SaveData_Backup_Button.ForeColor = System.Drawing.Color.White
        Me.GameFiles_Tab_SaveData_Backup_Button.Location = New System.Drawing.Point(326, 355)
        Me.GameFiles_Tab_SaveData_Backup_Button.Name = "GameFiles_Tab_SaveData_Backup_Button"
        Me.GameFiles_Tab_SaveData_Backup_Button.Size = New System.Drawing.Size(114, 28)
        Me.GameFiles_Tab_SaveData_Backup_Button.TabIndex = 61
        Me.GameFiles_Tab_SaveData_Backup_Button.Text = "Save Backup"
        Me.GameFiles_Tab_SaveData_Backup_Button.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(456, 250)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(281, 29)
        Me.Label50.TabIndex = 60
        Me.Label50.Text = "The below links will take you to guides on our website on how to update your graph" &
    "ics card."
        '
        'Label48
        '
        Me.Label48.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label48.Location = New System.Drawing.Point(459, 334)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(299, 26)
        Me.Label48.TabIndex = 59
        Me.Label48.Text = "-------If you need to make a change to the TAB Control enable AUTOSCROLL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on MAIN Tab Control then you will see all items-----" &
    "-"
        Me.Label48.Visible = False
        '
        'GPU_Tab_Graphics_Guides_Links_LinkLabel3
        '
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3.AutoSize = True
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3.ForeColor = System.Drawing.Color.White
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3.LinkColor = System.Drawing.Color.White
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3.Location = New System.Drawing.Point(457, 322)
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3.Name = "GPU_Tab_Graphics_Guides_Links_LinkLabel3"
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3.Size = New System.Drawing.Size(180, 13)
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3.TabIndex = 58
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3.TabStop = True
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel3.Text = "How To Update Intel Driver Guide"
        '
        'Game_Files_Tab_Border_Panel
        '
        Me.Game_Files_Tab_Border_Panel.BackColor = System.Drawing.Color.Black
        Me.Game_Files_Tab_Border_Panel.Location = New System.Drawing.Point(445, -7)
        Me.Game_Files_Tab_Border_Panel.Name = "Game_Files_Tab_Border_Panel"
        Me.Game_Files_Tab_Border_Panel.Size = New System.Drawing.Size(5, 408)
        Me.Game_Files_Tab_Border_Panel.TabIndex = 54
        '
        'GPU_Tab_Graphics_Guides_Links_LinkLabel2
        '
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2.AutoSize = True
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2.ForeColor = System.Drawing.Color.White
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2.Location = New System.Drawing.Point(457, 304)
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2.Name = "GPU_Tab_Graphics_Guides_Links_LinkLabel2"
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2.Size = New System.Drawing.Size(182, 13)
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2.TabIndex = 57
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2.TabStop = True
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel2.Text = "How To Update AMD Driver Guide"
        '
        'Game_Files_Give_Feedback_Label
        '
        Me.Game_Files_Give_Feedback_Label.AutoSize = True
        Me.Game_Files_Give_Feedback_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Game_Files_Give_Feedback_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Files_Give_Feedback_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Files_Give_Feedback_Label.Location = New System.Drawing.Point(35, 329)
        Me.Game_Files_Give_Feedback_Label.Name = "Game_Files_Give_Feedback_Label"
        Me.Game_Files_Give_Feedback_Label.Size = New System.Drawing.Size(158, 15)
        Me.Game_Files_Give_Feedback_Label.TabIndex = 49
        Me.Game_Files_Give_Feedback_Label.Text = "Request a Game to be added"
        '
        'Mods_Button
        '
        Me.Mods_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Mods_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mods_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mods_Button.ForeColor = System.Drawing.Color.White
        Me.Mods_Button.Location = New System.Drawing.Point(230, 355)
        Me.Mods_Button.Name = "Mods_Button"
        Me.Mods_Button.Size = New System.Drawing.Size(90, 28)
        Me.Mods_Button.TabIndex = 8
        Me.Mods_Button.Text = "Mod files"
        Me.Mods_Button.UseVisualStyleBackColor = True
        '
        'GPU_Tab_Graphics_Guides_Links_LinkLabel1
        '
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1.AutoSize = True
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1.ForeColor = System.Drawing.Color.White
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1.Location = New System.Drawing.Point(457, 286)
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1.Name = "GPU_Tab_Graphics_Guides_Links_LinkLabel1"
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1.Size = New System.Drawing.Size(193, 13)
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1.TabIndex = 56
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1.TabStop = True
        Me.GPU_Tab_Graphics_Guides_Links_LinkLabel1.Text = "How To Update NVIDIA Driver Guide"
        '
        'Steam_ID3_Help_Label
        '
        Me.Steam_ID3_Help_Label.AutoSize = True
        Me.Steam_ID3_Help_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Steam_ID3_Help_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Steam_ID3_Help_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Steam_ID3_Help_Label.Location = New System.Drawing.Point(269, 327)
        Me.Steam_ID3_Help_Label.Name = "Steam_ID3_Help_Label"
        Me.Steam_ID3_Help_Label.Size = New System.Drawing.Size(14, 17)
        Me.Steam_ID3_Help_Label.TabIndex = 7
        Me.Steam_ID3_Help_Label.Text = "?"
        '
        'SteamID_TextBox
        '
        Me.SteamID_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SteamID_TextBox.ForeColor = System.Drawing.Color.White
        Me.SteamID_TextBox.Location = New System.Drawing.Point(285, 325)
        Me.SteamID_TextBox.Name = "SteamID_TextBox"
        Me.SteamID_TextBox.Size = New System.Drawing.Size(155, 22)
        Me.SteamID_TextBox.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(200, 327)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 17)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Steam ID3"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(455, 3)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(110, 20)
        Me.Label85.TabIndex = 55
        Me.Label85.Text = "Graphics Card:"
        '
        'Config_Button
        '
        Me.Config_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Config_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config_Button.ForeColor = System.Drawing.Color.White
        Me.Config_Button.Location = New System.Drawing.Point(134, 355)
        Me.Config_Button.Name = "Config_Button"
        Me.Config_Button.Size = New System.Drawing.Size(90, 28)
        Me.Config_Button.TabIndex = 3
        Me.Config_Button.Text = "Config files"
        Me.Config_Button.UseVisualStyleBackColor = True
        '
        'Save_Data_Button
        '
        Me.Save_Data_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Save_Data_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save_Data_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Data_Button.ForeColor = System.Drawing.Color.White
        Me.Save_Data_Button.Location = New System.Drawing.Point(38, 355)
        Me.Save_Data_Button.Name = "Save_Data_Button"
        Me.Save_Data_Button.Size = New System.Drawing.Size(90, 28)
        Me.Save_Data_Button.TabIndex = 2
        Me.Save_Data_Button.Text = "Saved data"
        Me.Save_Data_Button.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(38, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(235, 17)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Choose a game installed on your PC:"
        '
        'Game_ListBox
        '
        Me.Game_ListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Game_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_ListBox.ForeColor = System.Drawing.Color.White
        Me.Game_ListBox.FormattingEnabled = True
        Me.Game_ListBox.Items.AddRange(New Object() {"Age of Darkness: Final Stand", "ARMORED CORE VI FIRES OF RUBICON", "Atomfall", "Atomic Heart", "Back 4 Blood", "BattleBit Remastered", "Battlefield 2042", "Battlefield 4", "Battlefield 6", "Battlefield V", "Black Myth Wukong", "Call Of Duty MW2 / MW3 / Warzone", "CSGO", "Cyberpunk 2077", "Diablo 4", "Dota 2", "Dune: Awakening", "Dynasty Warriors: Origins", "EA SPORTS FC 25", "Echoes of the End", "Elden Ring", "Elden Ring Nightreign", "Ender Magnolia: Bloom in the Mist", "Eternal Strands", "FC 24", "FIFA 23", "Final Fantasy VII Rebirth", "Fortnite", "Grounded 2", "GTA V", "Hades II", "Hogwarts Legacy", "InZOI", "Killing Floor 3", "Kingdom Come: Deliverance II", "Lego 2K Drive", "Madden 24", "Mafia The Old Country", "Marvel Spider-Man 2", "Naraka: Bladepoint", "Ninja Gaiden 2 Black", "NINJA GAIDEN Ragebound", "PalWorld Steam", "PalWorld Xbox Version", "Payday 3", "PUBG", "Redfall", "Rise of the Ronin", "RuneScape: Dragonwilds", "Satisfactory", "Sid Meier's Civilization VII", "Sniper Elite 5", "Sniper Elite 5 Xbox Version", "Sniper Elite Resistance", "Split Fiction", "Star Wars Jedi Survivor", "Starfield", "Starfield Xbox Version", "The Crew Motorfest", "The Elder Scrolls IV: Oblivion Remastered", "The Finals", "The Sims 4", "Valorant", "Warhammer 40,000: Dawn of War - Definitive Edition", "XDefiant"})
        Me.Game_ListBox.Location = New System.Drawing.Point(38, 23)
        Me.Game_ListBox.Name = "Game_ListBox"
        Me.Game_ListBox.Size = New System.Drawing.Size(402, 288)
        Me.Game_ListBox.Sorted = True
        Me.Game_ListBox.TabIndex = 0
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.ForeColor = System.Drawing.Color.White
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(525, 108)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(186, 13)
        Me.LinkLabel1.TabIndex = 19
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "GPU_Tab_Graphics_Links_LinkLabel"
        '
        'Label81
        '
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(456, 33)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(281, 61)
        Me.Label81.TabIndex = 20
        Me.Label81.Text = "See below the graphics card thats fitted to your system, and use the driver downl" &
    "oad link next to your GPU to go to the manufacturers website to get the latest dr" &
    "iver."
        '
        'GPU_Tab_Graphics_Name_Label
        '
        Me.GPU_Tab_Graphics_Name_Label.AutoSize = True
        Me.GPU_Tab_Graphics_Name_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPU_Tab_Graphics_Name_Label.ForeColor = System.Drawing.Color.White
        Me.GPU_Tab_Graphics_Name_Label.Location = New System.Drawing.Point(457, 108)
        Me.GPU_Tab_Graphics_Name_Label.Name = "GPU_Tab_Graphics_Name_Label"
        Me.GPU_Tab_Graphics_Name_Label.Size = New System.Drawing.Size(47, 15)
        Me.GPU_Tab_Graphics_Name_Label.TabIndex = 16
        Me.GPU_Tab_Graphics_Name_Label.Text = "Label73"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScrollMargin = New System.Drawing.Size(0, 50)
        Me.TabPage3.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage3.Controls.Add(Me.Label166)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Close_Overlays_CheckBox)
        Me.TabPage3.Controls.Add(Me.Label165)
        Me.TabPage3.Controls.Add(Me.Label163)
        Me.TabPage3.Controls.Add(Me.Label162)
        Me.TabPage3.Controls.Add(Me.Label161)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Disable_Secondary_Monitors_CheckBox)
        Me.TabPage3.Controls.Add(Me.Label159)
        Me.TabPage3.Controls.Add(Me.Label160)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Custom_Auto_Free_Memory_Button)
        Me.TabPage3.Controls.Add(Me.Label111)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Auto_Free_Memory_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Free_Memory_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Game_Boost_Auto_Games_Label)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Custom_Auto_Games_Button)
        Me.TabPage3.Controls.Add(Me.Label82)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Game_Boost_Auto_Games_CheckBox)
        Me.TabPage3.Controls.Add(Me.Label96)
        Me.TabPage3.Controls.Add(Me.Label95)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Game_Booster_All_Time_Label)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Show_GB_Bar_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Pause_Windows_Updates_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Windows_Game_Mode_CheckBox)
        Me.TabPage3.Controls.Add(Me.Label83)
        Me.TabPage3.Controls.Add(Me.Label76)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Close_GPU_Panels_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Custom_Close_Services_Button)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Custom_Close_Programs_Button)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Custom_Close_Services_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Custom_Close_Programs_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Game_Boost_Mode_ProgressBar)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Game_Boost_Mode_Button_Label)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Game_Boost_Mode_Button)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Change_Power_Plan_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Reduce_Priority_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Close_Web_Browsers_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Stop_Windows_Services_CheckBox)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Stop_Windows_Explorer_CheckBox)
        Me.TabPage3.Controls.Add(Me.Label75)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Overall_ProgressBar_Value_Label)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_HDD_ProgressBar_Value_Label)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Ram_ProgressBar_Value_Label)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Graphics_ProgressBar_Value_Label)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_CPU_ProgressBar_Value_Label)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Overall_ProgressBar)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_HDD_ProgressBar)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Ram_ProgressBar)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Gaming_Graphics_ProgressBar)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_Graphics_ProgressBar)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.Booster_Tab_CPU_ProgressBar)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 36)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(763, 420)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Booster"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label166.Location = New System.Drawing.Point(249, 231)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(26, 13)
        Me.Label166.TabIndex = 119
        Me.Label166.Text = "Pro"
        '
        'Booster_Tab_Close_Overlays_CheckBox
        '
        Me.Booster_Tab_Close_Overlays_CheckBox.AutoSize = True
        Me.Booster_Tab_Close_Overlays_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Close_Overlays_CheckBox.Location = New System.Drawing.Point(47, 228)
        Me.Booster_Tab_Close_Overlays_CheckBox.Name = "Booster_Tab_Close_Overlays_CheckBox"
        Me.Booster_Tab_Close_Overlays_CheckBox.Size = New System.Drawing.Size(202, 17)
        Me.Booster_Tab_Close_Overlays_CheckBox.TabIndex = 118
        Me.Booster_Tab_Close_Overlays_CheckBox.Text = "Close overlays and recording apps"
        Me.Booster_Tab_Close_Overlays_CheckBox.UseVisualStyleBackColor = True
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label165.Location = New System.Drawing.Point(198, 196)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(26, 13)
        Me.Label165.TabIndex = 117
        Me.Label165.Text = "Pro"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.White
        Me.Label163.Location = New System.Drawing.Point(38, 2)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(468, 21)
        Me.Label163.TabIndex = 116
        Me.Label163.Text = "OPTIMISE YOUR PC FOR MAXIMUM GAMING PERFORMANCE"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label162.Location = New System.Drawing.Point(214, 172)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(26, 13)
        Me.Label162.TabIndex = 115
        Me.Label162.Text = "Pro"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.GreenYellow
        Me.Label161.Location = New System.Drawing.Point(530, 50)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(165, 17)
        Me.Label161.TabIndex = 114
        Me.Label161.Text = "GAMING OPTIMISATIONS"
        '
        'Booster_Tab_Disable_Secondary_Monitors_CheckBox
        '
        Me.Booster_Tab_Disable_Secondary_Monitors_CheckBox.AutoSize = True
        Me.Booster_Tab_Disable_Secondary_Monitors_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Disable_Secondary_Monitors_CheckBox.Location = New System.Drawing.Point(47, 171)
        Me.Booster_Tab_Disable_Secondary_Monitors_CheckBox.Name = "Booster_Tab_Disable_Secondary_Monitors_CheckBox"
        Me.Booster_Tab_Disable_Secondary_Monitors_CheckBox.Size = New System.Drawing.Size(168, 17)
        Me.Booster_Tab_Disable_Secondary_Monitors_CheckBox.TabIndex = 110
        Me.Booster_Tab_Disable_Secondary_Monitors_CheckBox.Text = "Disable secondary monitors"
        Me.Booster_Tab_Disable_Secondary_Monitors_CheckBox.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Violet
        Me.Label159.Location = New System.Drawing.Point(279, 50)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(161, 17)
        Me.Label159.TabIndex = 111
        Me.Label159.Text = "SYSTEM OPTIMISATIONS"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label160.Location = New System.Drawing.Point(44, 50)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(206, 17)
        Me.Label160.TabIndex = 113
        Me.Label160.Text = "PERFORMANCE OPTIMISATIONS"
        '
        'Booster_Tab_Custom_Auto_Free_Memory_Button
        '
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button.Location = New System.Drawing.Point(675, 234)
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button.Name = "Booster_Tab_Custom_Auto_Free_Memory_Button"
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button.Size = New System.Drawing.Size(60, 22)
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button.TabIndex = 108
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button.Text = "Configure"
        Me.Booster_Tab_Custom_Auto_Free_Memory_Button.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label111.Location = New System.Drawing.Point(643, 234)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(26, 13)
        Me.Label111.TabIndex = 107
        Me.Label111.Text = "Pro"
        '
        'Booster_Tab_Auto_Free_Memory_CheckBox
        '
        Me.Booster_Tab_Auto_Free_Memory_CheckBox.AutoSize = True
        Me.Booster_Tab_Auto_Free_Memory_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Auto_Free_Memory_CheckBox.Location = New System.Drawing.Point(533, 216)
        Me.Booster_Tab_Auto_Free_Memory_CheckBox.Name = "Booster_Tab_Auto_Free_Memory_CheckBox"
        Me.Booster_Tab_Auto_Free_Memory_CheckBox.Size = New System.Drawing.Size(205, 17)
        Me.Booster_Tab_Auto_Free_Memory_CheckBox.TabIndex = 106
        Me.Booster_Tab_Auto_Free_Memory_CheckBox.Text = "Auto free memory every 15 minutes"
        Me.Booster_Tab_Auto_Free_Memory_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Free_Memory_CheckBox
        '
        Me.Booster_Tab_Free_Memory_CheckBox.AutoSize = True
        Me.Booster_Tab_Free_Memory_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Free_Memory_CheckBox.Location = New System.Drawing.Point(47, 73)
        Me.Booster_Tab_Free_Memory_CheckBox.Name = "Booster_Tab_Free_Memory_CheckBox"
        Me.Booster_Tab_Free_Memory_CheckBox.Size = New System.Drawing.Size(108, 17)
        Me.Booster_Tab_Free_Memory_CheckBox.TabIndex = 105
        Me.Booster_Tab_Free_Memory_CheckBox.Text = "Free up memory"
        Me.Booster_Tab_Free_Memory_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Game_Boost_Auto_Games_Label
        '
        Me.Booster_Tab_Game_Boost_Auto_Games_Label.AutoSize = True
        Me.Booster_Tab_Game_Boost_Auto_Games_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Game_Boost_Auto_Games_Label.ForeColor = System.Drawing.Color.Firebrick
        Me.Booster_Tab_Game_Boost_Auto_Games_Label.Location = New System.Drawing.Point(581, 21)
        Me.Booster_Tab_Game_Boost_Auto_Games_Label.Name = "Booster_Tab_Game_Boost_Auto_Games_Label"
        Me.Booster_Tab_Game_Boost_Auto_Games_Label.Size = New System.Drawing.Size(173, 13)
        Me.Booster_Tab_Game_Boost_Auto_Games_Label.TabIndex = 104
        Me.Booster_Tab_Game_Boost_Auto_Games_Label.Text = "Auto Game Detect: Currently Off"
        Me.Booster_Tab_Game_Boost_Auto_Games_Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Booster_Tab_Custom_Auto_Games_Button
        '
        Me.Booster_Tab_Custom_Auto_Games_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Booster_Tab_Custom_Auto_Games_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Booster_Tab_Custom_Auto_Games_Button.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Custom_Auto_Games_Button.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Custom_Auto_Games_Button.Location = New System.Drawing.Point(675, 185)
        Me.Booster_Tab_Custom_Auto_Games_Button.Name = "Booster_Tab_Custom_Auto_Games_Button"
        Me.Booster_Tab_Custom_Auto_Games_Button.Size = New System.Drawing.Size(60, 22)
        Me.Booster_Tab_Custom_Auto_Games_Button.TabIndex = 103
        Me.Booster_Tab_Custom_Auto_Games_Button.Text = "Configure"
        Me.Booster_Tab_Custom_Auto_Games_Button.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label82.Location = New System.Drawing.Point(643, 185)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(26, 13)
        Me.Label82.TabIndex = 102
        Me.Label82.Text = "Pro"
        '
        'Booster_Tab_Game_Boost_Auto_Games_CheckBox
        '
        Me.Booster_Tab_Game_Boost_Auto_Games_CheckBox.AutoSize = True
        Me.Booster_Tab_Game_Boost_Auto_Games_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Game_Boost_Auto_Games_CheckBox.Location = New System.Drawing.Point(533, 168)
        Me.Booster_Tab_Game_Boost_Auto_Games_CheckBox.Name = "Booster_Tab_Game_Boost_Auto_Games_CheckBox"
        Me.Booster_Tab_Game_Boost_Auto_Games_CheckBox.Size = New System.Drawing.Size(178, 17)
        Me.Booster_Tab_Game_Boost_Auto_Games_CheckBox.TabIndex = 101
        Me.Booster_Tab_Game_Boost_Auto_Games_CheckBox.Text = "Auto detect games and boost"
        Me.Booster_Tab_Game_Boost_Auto_Games_CheckBox.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label96.Location = New System.Drawing.Point(480, 133)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(26, 13)
        Me.Label96.TabIndex = 100
        Me.Label96.Text = "Pro"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(540, 6)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(165, 13)
        Me.Label95.TabIndex = 99
        Me.Label95.Text = "Game Boost All Time Run Time:"
        '
        'Booster_Tab_Game_Booster_All_Time_Label
        '
        Me.Booster_Tab_Game_Booster_All_Time_Label.AutoSize = True
        Me.Booster_Tab_Game_Booster_All_Time_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Game_Booster_All_Time_Label.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Game_Booster_All_Time_Label.Location = New System.Drawing.Point(705, 6)
        Me.Booster_Tab_Game_Booster_All_Time_Label.Name = "Booster_Tab_Game_Booster_All_Time_Label"
        Me.Booster_Tab_Game_Booster_All_Time_Label.Size = New System.Drawing.Size(49, 13)
        Me.Booster_Tab_Game_Booster_All_Time_Label.TabIndex = 98
        Me.Booster_Tab_Game_Booster_All_Time_Label.Text = "00:00:00"
        '
        'Booster_Tab_Show_GB_Bar_CheckBox
        '
        Me.Booster_Tab_Show_GB_Bar_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Show_GB_Bar_CheckBox.Location = New System.Drawing.Point(282, 130)
        Me.Booster_Tab_Show_GB_Bar_CheckBox.Name = "Booster_Tab_Show_GB_Bar_CheckBox"
        Me.Booster_Tab_Show_GB_Bar_CheckBox.Size = New System.Drawing.Size(203, 34)
        Me.Booster_Tab_Show_GB_Bar_CheckBox.TabIndex = 97
        Me.Booster_Tab_Show_GB_Bar_CheckBox.Text = "Disable GB Bar when Explorer and Taskbar are paused"
        Me.Booster_Tab_Show_GB_Bar_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Pause_Windows_Updates_CheckBox
        '
        Me.Booster_Tab_Pause_Windows_Updates_CheckBox.AutoSize = True
        Me.Booster_Tab_Pause_Windows_Updates_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Pause_Windows_Updates_CheckBox.Location = New System.Drawing.Point(282, 208)
        Me.Booster_Tab_Pause_Windows_Updates_CheckBox.Name = "Booster_Tab_Pause_Windows_Updates_CheckBox"
        Me.Booster_Tab_Pause_Windows_Updates_CheckBox.Size = New System.Drawing.Size(195, 17)
        Me.Booster_Tab_Pause_Windows_Updates_CheckBox.TabIndex = 95
        Me.Booster_Tab_Pause_Windows_Updates_CheckBox.Text = "Pause Windows updates (Admin)"
        Me.Booster_Tab_Pause_Windows_Updates_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Windows_Game_Mode_CheckBox
        '
        Me.Booster_Tab_Windows_Game_Mode_CheckBox.AutoSize = True
        Me.Booster_Tab_Windows_Game_Mode_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Windows_Game_Mode_CheckBox.Location = New System.Drawing.Point(47, 144)
        Me.Booster_Tab_Windows_Game_Mode_CheckBox.Name = "Booster_Tab_Windows_Game_Mode_CheckBox"
        Me.Booster_Tab_Windows_Game_Mode_CheckBox.Size = New System.Drawing.Size(178, 17)
        Me.Booster_Tab_Windows_Game_Mode_CheckBox.TabIndex = 94
        Me.Booster_Tab_Windows_Game_Mode_CheckBox.Text = "Enable Windows Game Mode"
        Me.Booster_Tab_Windows_Game_Mode_CheckBox.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label83.Location = New System.Drawing.Point(643, 139)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(26, 13)
        Me.Label83.TabIndex = 92
        Me.Label83.Text = "Pro"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label76.Location = New System.Drawing.Point(643, 92)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(26, 13)
        Me.Label76.TabIndex = 91
        Me.Label76.Text = "Pro"
        '
        'Booster_Tab_Close_GPU_Panels_CheckBox
        '
        Me.Booster_Tab_Close_GPU_Panels_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Close_GPU_Panels_CheckBox.Location = New System.Drawing.Point(282, 166)
        Me.Booster_Tab_Close_GPU_Panels_CheckBox.Name = "Booster_Tab_Close_GPU_Panels_CheckBox"
        Me.Booster_Tab_Close_GPU_Panels_CheckBox.Size = New System.Drawing.Size(226, 37)
        Me.Booster_Tab_Close_GPU_Panels_CheckBox.TabIndex = 90
        Me.Booster_Tab_Close_GPU_Panels_CheckBox.Text = "Close all GPU Control Panels and there background services"
        Me.Booster_Tab_Close_GPU_Panels_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Custom_Close_Services_Button
        '
        Me.Booster_Tab_Custom_Close_Services_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Booster_Tab_Custom_Close_Services_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Booster_Tab_Custom_Close_Services_Button.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Custom_Close_Services_Button.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Custom_Close_Services_Button.Location = New System.Drawing.Point(675, 139)
        Me.Booster_Tab_Custom_Close_Services_Button.Name = "Booster_Tab_Custom_Close_Services_Button"
        Me.Booster_Tab_Custom_Close_Services_Button.Size = New System.Drawing.Size(60, 22)
        Me.Booster_Tab_Custom_Close_Services_Button.TabIndex = 89
        Me.Booster_Tab_Custom_Close_Services_Button.Text = "Configure"
        Me.Booster_Tab_Custom_Close_Services_Button.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Custom_Close_Programs_Button
        '
        Me.Booster_Tab_Custom_Close_Programs_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Booster_Tab_Custom_Close_Programs_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Booster_Tab_Custom_Close_Programs_Button.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Custom_Close_Programs_Button.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Custom_Close_Programs_Button.Location = New System.Drawing.Point(675, 92)
        Me.Booster_Tab_Custom_Close_Programs_Button.Name = "Booster_Tab_Custom_Close_Programs_Button"
        Me.Booster_Tab_Custom_Close_Programs_Button.Size = New System.Drawing.Size(60, 22)
        Me.Booster_Tab_Custom_Close_Programs_Button.TabIndex = 88
        Me.Booster_Tab_Custom_Close_Programs_Button.Text = "Configure"
        Me.Booster_Tab_Custom_Close_Programs_Button.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Custom_Close_Services_CheckBox
        '
        Me.Booster_Tab_Custom_Close_Services_CheckBox.AutoSize = True
        Me.Booster_Tab_Custom_Close_Services_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Custom_Close_Services_CheckBox.Location = New System.Drawing.Point(533, 122)
        Me.Booster_Tab_Custom_Close_Services_CheckBox.Name = "Booster_Tab_Custom_Close_Services_CheckBox"
        Me.Booster_Tab_Custom_Close_Services_CheckBox.Size = New System.Drawing.Size(177, 17)
        Me.Booster_Tab_Custom_Close_Services_CheckBox.TabIndex = 87
        Me.Booster_Tab_Custom_Close_Services_CheckBox.Text = "(Custom) Pause services in list"
        Me.Booster_Tab_Custom_Close_Services_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Custom_Close_Programs_CheckBox
        '
        Me.Booster_Tab_Custom_Close_Programs_CheckBox.AutoSize = True
        Me.Booster_Tab_Custom_Close_Programs_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Custom_Close_Programs_CheckBox.Location = New System.Drawing.Point(533, 75)
        Me.Booster_Tab_Custom_Close_Programs_CheckBox.Name = "Booster_Tab_Custom_Close_Programs_CheckBox"
        Me.Booster_Tab_Custom_Close_Programs_CheckBox.Size = New System.Drawing.Size(185, 17)
        Me.Booster_Tab_Custom_Close_Programs_CheckBox.TabIndex = 86
        Me.Booster_Tab_Custom_Close_Programs_CheckBox.Text = "(Custom) Close programs in list"
        Me.Booster_Tab_Custom_Close_Programs_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Game_Boost_Mode_ProgressBar
        '
        Me.Booster_Tab_Game_Boost_Mode_ProgressBar.Location = New System.Drawing.Point(306, 291)
        Me.Booster_Tab_Game_Boost_Mode_ProgressBar.Maximum = 0
        Me.Booster_Tab_Game_Boost_Mode_ProgressBar.Name = "Booster_Tab_Game_Boost_Mode_ProgressBar"
        Me.Booster_Tab_Game_Boost_Mode_ProgressBar.Size = New System.Drawing.Size(429, 23)
        Me.Booster_Tab_Game_Boost_Mode_ProgressBar.TabIndex = 85
        '
        'Booster_Tab_Game_Boost_Mode_Button_Label
        '
        Me.Booster_Tab_Game_Boost_Mode_Button_Label.AutoSize = True
        Me.Booster_Tab_Game_Boost_Mode_Button_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Game_Boost_Mode_Button_Label.ForeColor = System.Drawing.Color.Firebrick
        Me.Booster_Tab_Game_Boost_Mode_Button_Label.Location = New System.Drawing.Point(303, 267)
        Me.Booster_Tab_Game_Boost_Mode_Button_Label.Name = "Booster_Tab_Game_Boost_Mode_Button_Label"
        Me.Booster_Tab_Game_Boost_Mode_Button_Label.Size = New System.Drawing.Size(167, 17)
        Me.Booster_Tab_Game_Boost_Mode_Button_Label.TabIndex = 84
        Me.Booster_Tab_Game_Boost_Mode_Button_Label.Text = "Game Boost Currently Off"
        '
        'Booster_Tab_Game_Boost_Mode_Button
        '
        Me.Booster_Tab_Game_Boost_Mode_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Booster_Tab_Game_Boost_Mode_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Booster_Tab_Game_Boost_Mode_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Game_Boost_Mode_Button.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Game_Boost_Mode_Button.Location = New System.Drawing.Point(47, 256)
        Me.Booster_Tab_Game_Boost_Mode_Button.Name = "Booster_Tab_Game_Boost_Mode_Button"
        Me.Booster_Tab_Game_Boost_Mode_Button.Size = New System.Drawing.Size(250, 56)
        Me.Booster_Tab_Game_Boost_Mode_Button.TabIndex = 82
        Me.Booster_Tab_Game_Boost_Mode_Button.Text = "Turn on Game Boost Mode"
        Me.Booster_Tab_Game_Boost_Mode_Button.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Change_Power_Plan_CheckBox
        '
        Me.Booster_Tab_Change_Power_Plan_CheckBox.AutoSize = True
        Me.Booster_Tab_Change_Power_Plan_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Change_Power_Plan_CheckBox.Location = New System.Drawing.Point(47, 119)
        Me.Booster_Tab_Change_Power_Plan_CheckBox.Name = "Booster_Tab_Change_Power_Plan_CheckBox"
        Me.Booster_Tab_Change_Power_Plan_CheckBox.Size = New System.Drawing.Size(199, 17)
        Me.Booster_Tab_Change_Power_Plan_CheckBox.TabIndex = 80
        Me.Booster_Tab_Change_Power_Plan_CheckBox.Text = "Set High Performance power plan"
        Me.Booster_Tab_Change_Power_Plan_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Reduce_Priority_CheckBox
        '
        Me.Booster_Tab_Reduce_Priority_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Reduce_Priority_CheckBox.Location = New System.Drawing.Point(47, 191)
        Me.Booster_Tab_Reduce_Priority_CheckBox.Name = "Booster_Tab_Reduce_Priority_CheckBox"
        Me.Booster_Tab_Reduce_Priority_CheckBox.Size = New System.Drawing.Size(171, 35)
        Me.Booster_Tab_Reduce_Priority_CheckBox.TabIndex = 81
        Me.Booster_Tab_Reduce_Priority_CheckBox.Text = "Lower background apps priority while gaming"
        Me.Booster_Tab_Reduce_Priority_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Close_Web_Browsers_CheckBox
        '
        Me.Booster_Tab_Close_Web_Browsers_CheckBox.AutoSize = True
        Me.Booster_Tab_Close_Web_Browsers_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Close_Web_Browsers_CheckBox.Location = New System.Drawing.Point(47, 96)
    End Sub

End Class
